''' <summary>
''' One copy of each array exists for the whole process, because these are Public fields of a
''' Module. Any form can read or overwrite them, and nothing in this module locks or resets them. In
''' "Name(15)" the 15 is the upper bound, not a length, so every array has 16 slots, 0 through 15,
''' and an index outside that range throws IndexOutOfRangeException. Declarations without "As" are
''' arrays of Object whose slots start as Nothing, and the "As Short" ones start at 0.
''' </summary>
Module Module11
    ''' <summary>
    ''' The 1 to 12 suffix is part of each variable name, not an array index, so code that needs the
    ''' nth YaneHeki has to name that variable itself. All twelve share the bound 15, so the same
    ''' slot number is valid in each.
    ''' </summary>
    Public YaneHeki1(15) '平均傾斜配列
    Public YaneHeki2(15) '平均傾斜配列
    Public YaneHeki3(15) '平均傾斜配列
    Public YaneHeki4(15) '平均傾斜配列
    Public YaneHeki5(15) '平均傾斜配列
    Public YaneHeki6(15) '平均傾斜配列
    Public YaneHeki7(15) '平均傾斜配列
    Public YaneHeki8(15) '平均傾斜配列
    Public YaneHeki9(15) '平均傾斜配列
    Public YaneHeki10(15) '平均傾斜配列
    Public YaneHeki11(15) '平均傾斜配列
    Public YaneHeki12(15) '平均傾斜配列

    ''' <summary>
    ''' Each CHG array matches its plain array name for name and bound for bound, so slot i in
    ''' YaneHeki3 and slot i in YaneHeki3CHG are the same position. This module has no methods, so
    ''' it never copies one set into the other.
    ''' </summary>
    Public YaneHeki1CHG(15) '変更中平均傾斜配列
    Public YaneHeki2CHG(15) '変更中平均傾斜配列
    Public YaneHeki3CHG(15) '変更中平均傾斜配列
    Public YaneHeki4CHG(15) '変更中平均傾斜配列
    Public YaneHeki5CHG(15) '変更中平均傾斜配列
    Public YaneHeki6CHG(15) '変更中平均傾斜配列
    Public YaneHeki7CHG(15) '変更中平均傾斜配列
    Public YaneHeki8CHG(15) '変更中平均傾斜配列
    Public YaneHeki9CHG(15) '変更中平均傾斜配列
    Public YaneHeki10CHG(15) '変更中平均傾斜配列
    Public YaneHeki11CHG(15) '変更中平均傾斜配列
    Public YaneHeki12CHG(15) '変更中平均傾斜配列


    ''' <summary>
    ''' The Kage arrays repeat the YaneHeki layout of twelve plain and twelve CHG arrays with 16
    ''' slots each. This keeps one index valid across YaneHeki, YaneHekiCHG, YaneKage and
    ''' YaneKageCHG.
    ''' </summary>
    Public YaneKage1(15) '平均傾斜配列 陰
    Public YaneKage2(15) '平均傾斜配列 陰
    Public YaneKage3(15) '平均傾斜配列 陰
    Public YaneKage4(15) '平均傾斜配列 陰
    Public YaneKage5(15) '平均傾斜配列 陰
    Public YaneKage6(15) '平均傾斜配列 陰
    Public YaneKage7(15) '平均傾斜配列 陰
    Public YaneKage8(15) '平均傾斜配列 陰
    Public YaneKage9(15) '平均傾斜配列 陰
    Public YaneKage10(15) '平均傾斜配列 陰
    Public YaneKage11(15) '平均傾斜配列 陰
    Public YaneKage12(15) '平均傾斜配列 陰

    ''' <summary>
    ''' These are the CHG counterparts of YaneKage1 to YaneKage12. Their bound of 15 matches the
    ''' plain arrays.
    ''' </summary>
    Public YaneKage1CHG(15) '変更中平均傾斜配列 陰
    Public YaneKage2CHG(15) '変更中平均傾斜配列 陰
    Public YaneKage3CHG(15) '変更中平均傾斜配列 陰
    Public YaneKage4CHG(15) '変更中平均傾斜配列 陰
    Public YaneKage5CHG(15) '変更中平均傾斜配列 陰
    Public YaneKage6CHG(15) '変更中平均傾斜配列 陰
    Public YaneKage7CHG(15) '変更中平均傾斜配列 陰
    Public YaneKage8CHG(15) '変更中平均傾斜配列 陰
    Public YaneKage9CHG(15) '変更中平均傾斜配列 陰
    Public YaneKage10CHG(15) '変更中平均傾斜配列 陰
    Public YaneKage11CHG(15) '変更中平均傾斜配列 陰
    Public YaneKage12CHG(15) '変更中平均傾斜配列 陰


    ''' <summary>
    ''' The GHeki family repeats the Yane layout exactly: plain, CHG, kage and kage CHG, twelve
    ''' arrays each. If the bound or the count changes here, the Yane, U and Glass families need the
    ''' same change, or a shared index will no longer fit all of them.
    ''' </summary>
    Public GHeki1(15) '平均傾斜配列
    Public GHeki2(15) '平均傾斜配列
    Public GHeki3(15) '平均傾斜配列
    Public GHeki4(15) '平均傾斜配列
    Public GHeki5(15) '平均傾斜配列
    Public GHeki6(15) '平均傾斜配列
    Public GHeki7(15) '平均傾斜配列
    Public GHeki8(15) '平均傾斜配列
    Public GHeki9(15) '平均傾斜配列
    Public GHeki10(15) '平均傾斜配列
    Public GHeki11(15) '平均傾斜配列
    Public GHeki12(15) '平均傾斜配列

    ''' <summary>
    ''' These twelve CHG arrays pair one to one with GHeki1 to GHeki12 and have the same 16 slots.
    ''' </summary>
    Public GHeki1CHG(15) '変更中平均傾斜配列
    Public GHeki2CHG(15) '変更中平均傾斜配列
    Public GHeki3CHG(15) '変更中平均傾斜配列
    Public GHeki4CHG(15) '変更中平均傾斜配列
    Public GHeki5CHG(15) '変更中平均傾斜配列
    Public GHeki6CHG(15) '変更中平均傾斜配列
    Public GHeki7CHG(15) '変更中平均傾斜配列
    Public GHeki8CHG(15) '変更中平均傾斜配列
    Public GHeki9CHG(15) '変更中平均傾斜配列
    Public GHeki10CHG(15) '変更中平均傾斜配列
    Public GHeki11CHG(15) '変更中平均傾斜配列
    Public GHeki12CHG(15) '変更中平均傾斜配列


    ''' <summary>
    ''' The shade set for the G family is spelled "Gkage" with a lower-case k, unlike "YaneKage".
    ''' Code that refers to these names has to match this spelling.
    ''' </summary>
    Public Gkage1(15) '平均傾斜配列 陰
    Public Gkage2(15) '平均傾斜配列 陰
    Public Gkage3(15) '平均傾斜配列 陰
    Public Gkage4(15) '平均傾斜配列 陰
    Public Gkage5(15) '平均傾斜配列 陰
    Public Gkage6(15) '平均傾斜配列 陰
    Public Gkage7(15) '平均傾斜配列 陰
    Public Gkage8(15) '平均傾斜配列 陰
    Public Gkage9(15) '平均傾斜配列 陰
    Public Gkage10(15) '平均傾斜配列 陰
    Public Gkage11(15) '平均傾斜配列 陰
    Public Gkage12(15) '平均傾斜配列 陰

    ''' <summary>
    ''' These are the CHG pairs of Gkage1 to Gkage12, with the same bound and the same lower-case
    ''' spelling.
    ''' </summary>
    Public Gkage1CHG(15) '変更中平均傾斜配列 陰
    Public Gkage2CHG(15) '変更中平均傾斜配列 陰
    Public Gkage3CHG(15) '変更中平均傾斜配列 陰
    Public Gkage4CHG(15) '変更中平均傾斜配列 陰
    Public Gkage5CHG(15) '変更中平均傾斜配列 陰
    Public Gkage6CHG(15) '変更中平均傾斜配列 陰
    Public Gkage7CHG(15) '変更中平均傾斜配列 陰
    Public Gkage8CHG(15) '変更中平均傾斜配列 陰
    Public Gkage9CHG(15) '変更中平均傾斜配列 陰
    Public Gkage10CHG(15) '変更中平均傾斜配列 陰
    Public Gkage11CHG(15) '変更中平均傾斜配列 陰
    Public Gkage12CHG(15) '変更中平均傾斜配列 陰


    ''' <summary>
    ''' The UHeki family uses the same four-way layout as Yane and G. That makes 48 arrays of 16
    ''' slots, 768 slots in all, every one starting as Nothing.
    ''' </summary>
    Public UHeki1(15) '平均傾斜配列
    Public UHeki2(15) '平均傾斜配列
    Public UHeki3(15) '平均傾斜配列
    Public UHeki4(15) '平均傾斜配列
    Public UHeki5(15) '平均傾斜配列
    Public UHeki6(15) '平均傾斜配列
    Public UHeki7(15) '平均傾斜配列
    Public UHeki8(15) '平均傾斜配列
    Public UHeki9(15) '平均傾斜配列
    Public UHeki10(15) '平均傾斜配列
    Public UHeki11(15) '平均傾斜配列
    Public UHeki12(15) '平均傾斜配列

    ''' <summary>
    ''' These twelve CHG arrays pair one to one with UHeki1 to UHeki12.
    ''' </summary>
    Public UHeki1CHG(15) '変更中平均傾斜配列
    Public UHeki2CHG(15) '変更中平均傾斜配列
    Public UHeki3CHG(15) '変更中平均傾斜配列
    Public UHeki4CHG(15) '変更中平均傾斜配列
    Public UHeki5CHG(15) '変更中平均傾斜配列
    Public UHeki6CHG(15) '変更中平均傾斜配列
    Public UHeki7CHG(15) '変更中平均傾斜配列
    Public UHeki8CHG(15) '変更中平均傾斜配列
    Public UHeki9CHG(15) '変更中平均傾斜配列
    Public UHeki10CHG(15) '変更中平均傾斜配列
    Public UHeki11CHG(15) '変更中平均傾斜配列
    Public UHeki12CHG(15) '変更中平均傾斜配列


    ''' <summary>
    ''' "Ukage" uses the same lower-case spelling as "Gkage".
    ''' </summary>
    Public Ukage1(15) '平均傾斜配列 陰
    Public Ukage2(15) '平均傾斜配列 陰
    Public Ukage3(15) '平均傾斜配列 陰
    Public Ukage4(15) '平均傾斜配列 陰
    Public Ukage5(15) '平均傾斜配列 陰
    Public Ukage6(15) '平均傾斜配列 陰
    Public Ukage7(15) '平均傾斜配列 陰
    Public Ukage8(15) '平均傾斜配列 陰
    Public Ukage9(15) '平均傾斜配列 陰
    Public Ukage10(15) '平均傾斜配列 陰
    Public Ukage11(15) '平均傾斜配列 陰
    Public Ukage12(15) '平均傾斜配列 陰

    ''' <summary>
    ''' These are the CHG pairs of Ukage1 to Ukage12, with 16 slots each.
    ''' </summary>
    Public Ukage1CHG(15) '変更中平均傾斜配列 陰
    Public Ukage2CHG(15) '変更中平均傾斜配列 陰
    Public Ukage3CHG(15) '変更中平均傾斜配列 陰
    Public Ukage4CHG(15) '変更中平均傾斜配列 陰
    Public Ukage5CHG(15) '変更中平均傾斜配列 陰
    Public Ukage6CHG(15) '変更中平均傾斜配列 陰
    Public Ukage7CHG(15) '変更中平均傾斜配列 陰
    Public Ukage8CHG(15) '変更中平均傾斜配列 陰
    Public Ukage9CHG(15) '変更中平均傾斜配列 陰
    Public Ukage10CHG(15) '変更中平均傾斜配列 陰
    Public Ukage11CHG(15) '変更中平均傾斜配列 陰
    Public Ukage12CHG(15) '変更中平均傾斜配列 陰


    ''' <summary>
    ''' The Glass family repeats the same plain, CHG, kage and kage CHG pattern with twelve arrays
    ''' each. Its slot numbering is the same as the wall and roof families.
    ''' </summary>
    Public Glass1(15) '平均傾斜配列
    Public Glass2(15) '平均傾斜配列
    Public Glass3(15) '平均傾斜配列
    Public Glass4(15) '平均傾斜配列
    Public Glass5(15) '平均傾斜配列
    Public Glass6(15) '平均傾斜配列
    Public Glass7(15) '平均傾斜配列
    Public Glass8(15) '平均傾斜配列
    Public Glass9(15) '平均傾斜配列
    Public Glass10(15) '平均傾斜配列
    Public Glass11(15) '平均傾斜配列
    Public Glass12(15) '平均傾斜配列

    ''' <summary>
    ''' These twelve CHG arrays pair one to one with Glass1 to Glass12.
    ''' </summary>
    Public Glass1CHG(15) '変更中平均傾斜配列
    Public Glass2CHG(15) '変更中平均傾斜配列
    Public Glass3CHG(15) '変更中平均傾斜配列
    Public Glass4CHG(15) '変更中平均傾斜配列
    Public Glass5CHG(15) '変更中平均傾斜配列
    Public Glass6CHG(15) '変更中平均傾斜配列
    Public Glass7CHG(15) '変更中平均傾斜配列
    Public Glass8CHG(15) '変更中平均傾斜配列
    Public Glass9CHG(15) '変更中平均傾斜配列
    Public Glass10CHG(15) '変更中平均傾斜配列
    Public Glass11CHG(15) '変更中平均傾斜配列
    Public Glass12CHG(15) '変更中平均傾斜配列


    ''' <summary>
    ''' "Glasskage" is written as one word with a lower-case k.
    ''' </summary>
    Public Glasskage1(15) '平均傾斜配列 陰
    Public Glasskage2(15) '平均傾斜配列 陰
    Public Glasskage3(15) '平均傾斜配列 陰
    Public Glasskage4(15) '平均傾斜配列 陰
    Public Glasskage5(15) '平均傾斜配列 陰
    Public Glasskage6(15) '平均傾斜配列 陰
    Public Glasskage7(15) '平均傾斜配列 陰
    Public Glasskage8(15) '平均傾斜配列 陰
    Public Glasskage9(15) '平均傾斜配列 陰
    Public Glasskage10(15) '平均傾斜配列 陰
    Public Glasskage11(15) '平均傾斜配列 陰
    Public Glasskage12(15) '平均傾斜配列 陰

    ''' <summary>
    ''' These are the CHG pairs of Glasskage1 to Glasskage12.
    ''' </summary>
    Public Glasskage1CHG(15) '変更中平均傾斜配列 陰
    Public Glasskage2CHG(15) '変更中平均傾斜配列 陰
    Public Glasskage3CHG(15) '変更中平均傾斜配列 陰
    Public Glasskage4CHG(15) '変更中平均傾斜配列 陰
    Public Glasskage5CHG(15) '変更中平均傾斜配列 陰
    Public Glasskage6CHG(15) '変更中平均傾斜配列 陰
    Public Glasskage7CHG(15) '変更中平均傾斜配列 陰
    Public Glasskage8CHG(15) '変更中平均傾斜配列 陰
    Public Glasskage9CHG(15) '変更中平均傾斜配列 陰
    Public Glasskage10CHG(15) '変更中平均傾斜配列 陰
    Public Glasskage11CHG(15) '変更中平均傾斜配列 陰
    Public Glasskage12CHG(15) '変更中平均傾斜配列 陰

    ''' <summary>
    ''' This is the first of the four index sets DOT, DCT, EOT and ECT, each numbered 1 to 12. The
    ''' same four-set pattern repeats for every prefix further down. These are Object arrays, so a
    ''' stored value keeps whatever type was assigned and is converted only when another part of the
    ''' program uses it.
    ''' </summary>
    Public DOTIndex1(15) '屋根面使用インデックス
    Public DOTIndex2(15) '屋根面使用インデックス
    Public DOTIndex3(15) '屋根面使用インデックス
    Public DOTIndex4(15) '屋根面使用インデックス
    Public DOTIndex5(15) '屋根面使用インデックス
    Public DOTIndex6(15) '屋根面使用インデックス
    Public DOTIndex7(15) '屋根面使用インデックス
    Public DOTIndex8(15) '屋根面使用インデックス
    Public DOTIndex9(15) '屋根面使用インデックス
    Public DOTIndex10(15) '屋根面使用インデックス
    Public DOTIndex11(15) '屋根面使用インデックス
    Public DOTIndex12(15) '屋根面使用インデックス

    ''' <summary>
    ''' DCTIndex1 to DCTIndex12 have the same bound as DOTIndex, so DOTIndex n and DCTIndex n can be
    ''' walked with one index.
    ''' </summary>
    Public DCTIndex1(15) '屋根面使用インデックス
    Public DCTIndex2(15) '屋根面使用インデックス
    Public DCTIndex3(15) '屋根面使用インデックス
    Public DCTIndex4(15) '屋根面使用インデックス
    Public DCTIndex5(15) '屋根面使用インデックス
    Public DCTIndex6(15) '屋根面使用インデックス
    Public DCTIndex7(15) '屋根面使用インデックス
    Public DCTIndex8(15) '屋根面使用インデックス
    Public DCTIndex9(15) '屋根面使用インデックス
    Public DCTIndex10(15) '屋根面使用インデックス
    Public DCTIndex11(15) '屋根面使用インデックス
    Public DCTIndex12(15) '屋根面使用インデックス

    ''' <summary>
    ''' This is the EOT set of the DOT, DCT, EOT, ECT group above. It has twelve arrays of 16 Object
    ''' slots.
    ''' </summary>
    Public EOTIndex1(15) '軒
    Public EOTIndex2(15) '軒
    Public EOTIndex3(15) '軒
    Public EOTIndex4(15) '軒
    Public EOTIndex5(15) '軒
    Public EOTIndex6(15) '軒
    Public EOTIndex7(15) '軒
    Public EOTIndex8(15) '軒
    Public EOTIndex9(15) '軒
    Public EOTIndex10(15) '軒
    Public EOTIndex11(15) '軒
    Public EOTIndex12(15) '軒

    ''' <summary>
    ''' This is the ECT set. It closes the four-set group, which makes 48 arrays and 768 slots.
    ''' </summary>
    Public ECTIndex1(15) '軒
    Public ECTIndex2(15) '軒
    Public ECTIndex3(15) '軒
    Public ECTIndex4(15) '軒
    Public ECTIndex5(15) '軒
    Public ECTIndex6(15) '軒
    Public ECTIndex7(15) '軒
    Public ECTIndex8(15) '軒
    Public ECTIndex9(15) '軒
    Public ECTIndex10(15) '軒
    Public ECTIndex11(15) '軒
    Public ECTIndex12(15) '軒

    ''' <summary>
    ''' Ten2Heki has both a plain set and a CHG set, each numbered 1 to 12.
    ''' </summary>
    Public Ten2Heki1(15) '天井面傾斜配列
    Public Ten2Heki2(15) '天井面傾斜配列
    Public Ten2Heki3(15) '天井面傾斜配列
    Public Ten2Heki4(15) '天井面傾斜配列
    Public Ten2Heki5(15) '天井面傾斜配列
    Public Ten2Heki6(15) '天井面傾斜配列
    Public Ten2Heki7(15) '天井面傾斜配列
    Public Ten2Heki8(15) '天井面傾斜配列
    Public Ten2Heki9(15) '天井面傾斜配列
    Public Ten2Heki10(15) '天井面傾斜配列
    Public Ten2Heki11(15) '天井面傾斜配列
    Public Ten2Heki12(15) '天井面傾斜配列

    ''' <summary>
    ''' These CHG arrays pair one to one with Ten2Heki1 to Ten2Heki12.
    ''' </summary>
    Public Ten2Heki1CHG(15) '天井面傾斜配列
    Public Ten2Heki2CHG(15) '天井面傾斜配列
    Public Ten2Heki3CHG(15) '天井面傾斜配列
    Public Ten2Heki4CHG(15) '天井面傾斜配列
    Public Ten2Heki5CHG(15) '天井面傾斜配列
    Public Ten2Heki6CHG(15) '天井面傾斜配列
    Public Ten2Heki7CHG(15) '天井面傾斜配列
    Public Ten2Heki8CHG(15) '天井面傾斜配列
    Public Ten2Heki9CHG(15) '天井面傾斜配列
    Public Ten2Heki10CHG(15) '天井面傾斜配列
    Public Ten2Heki11CHG(15) '天井面傾斜配列
    Public Ten2Heki12CHG(15) '天井面傾斜配列

    ''' <summary>
    ''' In this module the Ten1 arrays exist only with the CHG suffix. No Ten1Heki name without CHG
    ''' is declared here, so a reference to one will not resolve to this module.
    ''' </summary>
    Public Ten1Heki1CHG(15) '天井面傾斜配列
    Public Ten1Heki2CHG(15) '天井面傾斜配列
    Public Ten1Heki3CHG(15) '天井面傾斜配列
    Public Ten1Heki4CHG(15) '天井面傾斜配列
    Public Ten1Heki5CHG(15) '天井面傾斜配列
    Public Ten1Heki6CHG(15) '天井面傾斜配列
    Public Ten1Heki7CHG(15) '天井面傾斜配列
    Public Ten1Heki8CHG(15) '天井面傾斜配列
    Public Ten1Heki9CHG(15) '天井面傾斜配列
    Public Ten1Heki10CHG(15) '天井面傾斜配列
    Public Ten1Heki11CHG(15) '天井面傾斜配列
    Public Ten1Heki12CHG(15) '天井面傾斜配列


    ''' <summary>
    ''' Yuka2Heki follows the Ten2Heki layout of a plain set and a CHG set, twelve arrays each.
    ''' </summary>
    Public Yuka2Heki1(15) '床面傾斜配列
    Public Yuka2Heki2(15) '床面傾斜配列
    Public Yuka2Heki3(15) '床面傾斜配列
    Public Yuka2Heki4(15) '床面傾斜配列
    Public Yuka2Heki5(15) '床面傾斜配列
    Public Yuka2Heki6(15) '床面傾斜配列
    Public Yuka2Heki7(15) '床面傾斜配列
    Public Yuka2Heki8(15) '床面傾斜配列
    Public Yuka2Heki9(15) '床面傾斜配列
    Public Yuka2Heki10(15) '床面傾斜配列
    Public Yuka2Heki11(15) '床面傾斜配列
    Public Yuka2Heki12(15) '床面傾斜配列

    ''' <summary>
    ''' These CHG arrays pair one to one with Yuka2Heki1 to Yuka2Heki12.
    ''' </summary>
    Public Yuka2Heki1CHG(15) '床面傾斜配列
    Public Yuka2Heki2CHG(15) '床面傾斜配列
    Public Yuka2Heki3CHG(15) '床面傾斜配列
    Public Yuka2Heki4CHG(15) '床面傾斜配列
    Public Yuka2Heki5CHG(15) '床面傾斜配列
    Public Yuka2Heki6CHG(15) '床面傾斜配列
    Public Yuka2Heki7CHG(15) '床面傾斜配列
    Public Yuka2Heki8CHG(15) '床面傾斜配列
    Public Yuka2Heki9CHG(15) '床面傾斜配列
    Public Yuka2Heki10CHG(15) '床面傾斜配列
    Public Yuka2Heki11CHG(15) '床面傾斜配列
    Public Yuka2Heki12CHG(15) '床面傾斜配列

    ''' <summary>
    ''' As with Ten1, the Yuka1 arrays exist here only with the CHG suffix.
    ''' </summary>
    Public Yuka1Heki1CHG(15) '床面傾斜配列
    Public Yuka1Heki2CHG(15) '床面傾斜配列
    Public Yuka1Heki3CHG(15) '床面傾斜配列
    Public Yuka1Heki4CHG(15) '床面傾斜配列
    Public Yuka1Heki5CHG(15) '床面傾斜配列
    Public Yuka1Heki6CHG(15) '床面傾斜配列
    Public Yuka1Heki7CHG(15) '床面傾斜配列
    Public Yuka1Heki8CHG(15) '床面傾斜配列
    Public Yuka1Heki9CHG(15) '床面傾斜配列
    Public Yuka1Heki10CHG(15) '床面傾斜配列
    Public Yuka1Heki11CHG(15) '床面傾斜配列
    Public Yuka1Heki12CHG(15) '床面傾斜配列


    ''' <summary>
    ''' The Doma family has only four arrays, numbered 1 to 4, not twelve. Code that handles all
    ''' surface families over 1 to 12 has no DomaHeki5 to DomaHeki12 to reach.
    ''' </summary>
    Public DomaHeki1(15) '土間面傾斜1
    Public DomaHeki2(15) '土間面傾斜2
    Public DomaHeki3(15) '土間面傾斜3
    Public DomaHeki4(15) '土間面傾斜4

    ''' <summary>
    ''' These are the CHG pairs of DomaHeki1 to DomaHeki4, again four arrays only.
    ''' </summary>
    Public DomaHeki1CHG(15) '土間面傾斜1
    Public DomaHeki2CHG(15) '土間面傾斜2
    Public DomaHeki3CHG(15) '土間面傾斜3
    Public DomaHeki4CHG(15) '土間面傾斜4

    ''' <summary>
    ''' Maji2Heki returns to twelve arrays numbered 1 to 12, each with 16 slots.
    ''' </summary>
    Public Maji2Heki1(15) '間仕切面傾斜配列1
    Public Maji2Heki2(15) '2
    Public Maji2Heki3(15) '3
    Public Maji2Heki4(15) '4
    Public Maji2Heki5(15) '5
    Public Maji2Heki6(15) '6
    Public Maji2Heki7(15) '7
    Public Maji2Heki8(15) '8
    Public Maji2Heki9(15) '9
    Public Maji2Heki10(15) '10
    Public Maji2Heki11(15) '11
    Public Maji2Heki12(15) '12


    ''' <summary>
    ''' These CHG arrays pair one to one with Maji2Heki1 to Maji2Heki12 by their number suffix. Rely
    ''' on the suffix rather than the trailing comment.
    ''' </summary>
    Public Maji2Heki1CHG(15) '間仕切面傾斜配列1
    Public Maji2Heki2CHG(15) '間仕切面傾斜配列1
    Public Maji2Heki3CHG(15) '間仕切面傾斜配列1
    Public Maji2Heki4CHG(15) '間仕切面傾斜配列1
    Public Maji2Heki5CHG(15) '間仕切面傾斜配列1
    Public Maji2Heki6CHG(15) '間仕切面傾斜配列1
    Public Maji2Heki7CHG(15) '間仕切面傾斜配列1
    Public Maji2Heki8CHG(15) '間仕切面傾斜配列1
    Public Maji2Heki9CHG(15) '間仕切面傾斜配列1
    Public Maji2Heki10CHG(15) '間仕切面傾斜配列1
    Public Maji2Heki11CHG(15) '間仕切面傾斜配列1
    Public Maji2Heki12CHG(15) '間仕切面傾斜配列1

    ''' <summary>
    ''' The Shomei family has eight arrays, numbered 1 to 8. It matches neither the twelve-array
    ''' families nor the four Doma arrays.
    ''' </summary>
    Public Shomei1(15) '照明
    Public Shomei2(15) '照明
    Public Shomei3(15) '照明
    Public Shomei4(15) '照明
    Public Shomei5(15) '照明
    Public Shomei6(15) '照明 主に日差しの再現？
    Public Shomei7(15) '照明 主に日差しの再現？
    Public Shomei8(15) '照明 主に日差しの再現？

    ''' <summary>
    ''' These eight CHG arrays pair one to one with Shomei1 to Shomei8.
    ''' </summary>
    Public Shomei1CHG(15) '照明
    Public Shomei2CHG(15) '照明
    Public Shomei3CHG(15) '照明
    Public Shomei4CHG(15) '照明
    Public Shomei5CHG(15) '照明
    Public Shomei6CHG(15) '照明
    Public Shomei7CHG(15) '照明
    Public Shomei8CHG(15) '照明


    ''' <summary>
    ''' JDITIndex is declared without a type, so it is an Object array. JSatITIndex and JSunITIndex
    ''' beside it are Short arrays. Moving a value from a JDIT slot into a JSat or JSun slot narrows
    ''' it to Short. Nothing becomes 0, and a fractional value is rounded by VB's CShort rule, which
    ''' rounds halves to the even neighbour, so 2.5 becomes 2 and 3.5 becomes 4.
    ''' </summary>
    Public JDITIndex1(15) '平行光源インデックス
    Public JDITIndex2(15) '平行光源インデックス
    Public JDITIndex3(15) '平行光源インデックス
    Public JDITIndex4(15) '平行光源インデックス
    Public JDITIndex5(15) '平行光源インデックス
    Public JDITIndex6(15) '平行光源インデックス
    Public JDITIndex7(15) '平行光源インデックス
    Public JDITIndex8(15) '平行光源インデックス
    Public JDITIndex9(15) '平行光源インデックス
    Public JDITIndex10(15) '平行光源インデックス
    Public JDITIndex11(15) '平行光源インデックス
    Public JDITIndex12(15) '平行光源インデックス

    ''' <summary>
    ''' Short slots hold whole numbers from -32768 to 32767. A value outside that range cannot be
    ''' stored and raises an OverflowException on conversion instead of wrapping. Unlike the Object
    ''' arrays, every slot reads 0 before anything is written.
    ''' </summary>
    Public JSatITIndex1(15) As Short '平行光源インデックス
    Public JSatITIndex2(15) As Short '平行光源インデックス
    Public JSatITIndex3(15) As Short '平行光源インデックス
    Public JSatITIndex4(15) As Short '平行光源インデックス
    Public JSatITIndex5(15) As Short '平行光源インデックス
    Public JSatITIndex6(15) As Short '平行光源インデックス
    Public JSatITIndex7(15) As Short '平行光源インデックス
    Public JSatITIndex8(15) As Short '平行光源インデックス
    Public JSatITIndex9(15) As Short '平行光源インデックス
    Public JSatITIndex10(15) As Short '平行光源インデックス
    Public JSatITIndex11(15) As Short '平行光源インデックス
    Public JSatITIndex12(15) As Short '平行光源インデックス

    ''' <summary>
    ''' JSunITIndex uses the same Short type and 16-slot bound as JSatITIndex, so slot n in each set
    ''' lines up.
    ''' </summary>
    Public JSunITIndex1(15) As Short '平行光源インデックス
    Public JSunITIndex2(15) As Short '平行光源インデックス
    Public JSunITIndex3(15) As Short '平行光源インデックス
    Public JSunITIndex4(15) As Short '平行光源インデックス
    Public JSunITIndex5(15) As Short '平行光源インデックス
    Public JSunITIndex6(15) As Short '平行光源インデックス
    Public JSunITIndex7(15) As Short '平行光源インデックス
    Public JSunITIndex8(15) As Short '平行光源インデックス
    Public JSunITIndex9(15) As Short '平行光源インデックス
    Public JSunITIndex10(15) As Short '平行光源インデックス
    Public JSunITIndex11(15) As Short '平行光源インデックス
    Public JSunITIndex12(15) As Short '平行光源インデックス

    ''' <summary>
    ''' JDOTIndex is Short, while DOTIndex above is Object. A value copied from DOTIndex into
    ''' JDOTIndex goes through the Short conversion and its range limit.
    ''' </summary>
    Public JDOTIndex1(15) As Short '平行光源インデックス
    Public JDOTIndex2(15) As Short '平行光源インデックス
    Public JDOTIndex3(15) As Short '平行光源インデックス
    Public JDOTIndex4(15) As Short '平行光源インデックス
    Public JDOTIndex5(15) As Short '平行光源インデックス
    Public JDOTIndex6(15) As Short '平行光源インデックス
    Public JDOTIndex7(15) As Short '平行光源インデックス
    Public JDOTIndex8(15) As Short '平行光源インデックス
    Public JDOTIndex9(15) As Short '平行光源インデックス
    Public JDOTIndex10(15) As Short '平行光源インデックス
    Public JDOTIndex11(15) As Short '平行光源インデックス
    Public JDOTIndex12(15) As Short '平行光源インデックス

    ''' <summary>
    ''' JSatOTIndex is Short with bound 15, the same as JDOTIndex.
    ''' </summary>
    Public JSatOTIndex1(15) As Short '平行光源インデックス
    Public JSatOTIndex2(15) As Short '平行光源インデックス
    Public JSatOTIndex3(15) As Short '平行光源インデックス
    Public JSatOTIndex4(15) As Short '平行光源インデックス
    Public JSatOTIndex5(15) As Short '平行光源インデックス
    Public JSatOTIndex6(15) As Short '平行光源インデックス
    Public JSatOTIndex7(15) As Short '平行光源インデックス
    Public JSatOTIndex8(15) As Short '平行光源インデックス
    Public JSatOTIndex9(15) As Short '平行光源インデックス
    Public JSatOTIndex10(15) As Short '平行光源インデックス
    Public JSatOTIndex11(15) As Short '平行光源インデックス
    Public JSatOTIndex12(15) As Short '平行光源インデックス

    ''' <summary>
    ''' JSunOTIndex is Short with bound 15. It completes the JDOT, JSatOT and JSunOT trio.
    ''' </summary>
    Public JSunOTIndex1(15) As Short '平行光源インデックス
    Public JSunOTIndex2(15) As Short '平行光源インデックス
    Public JSunOTIndex3(15) As Short '平行光源インデックス
    Public JSunOTIndex4(15) As Short '平行光源インデックス
    Public JSunOTIndex5(15) As Short '平行光源インデックス
    Public JSunOTIndex6(15) As Short '平行光源インデックス
    Public JSunOTIndex7(15) As Short '平行光源インデックス
    Public JSunOTIndex8(15) As Short '平行光源インデックス
    Public JSunOTIndex9(15) As Short '平行光源インデックス
    Public JSunOTIndex10(15) As Short '平行光源インデックス
    Public JSunOTIndex11(15) As Short '平行光源インデックス
    Public JSunOTIndex12(15) As Short '平行光源インデックス

    ''' <summary>
    ''' JEITIndex is Object again, like JDITIndex, and its JSat and JSun siblings below are Short.
    ''' The same narrowing applies when values move between them.
    ''' </summary>
    Public JEITIndex1(15) '平行光源インデックス
    Public JEITIndex2(15) '平行光源インデックス
    Public JEITIndex3(15) '平行光源インデックス
    Public JEITIndex4(15) '平行光源インデックス
    Public JEITIndex5(15) '平行光源インデックス
    Public JEITIndex6(15) '平行光源インデックス
    Public JEITIndex7(15) '平行光源インデックス
    Public JEITIndex8(15) '平行光源インデックス
    Public JEITIndex9(15) '平行光源インデックス
    Public JEITIndex10(15) '平行光源インデックス
    Public JEITIndex11(15) '平行光源インデックス
    Public JEITIndex12(15) '平行光源インデックス

    ''' <summary>
    ''' These are Short arrays with the 16-slot bound shared by the whole J group.
    ''' </summary>
    Public JSatEITIndex1(15) As Short '平行光源インデックス
    Public JSatEITIndex2(15) As Short '平行光源インデックス
    Public JSatEITIndex3(15) As Short '平行光源インデックス
    Public JSatEITIndex4(15) As Short '平行光源インデックス
    Public JSatEITIndex5(15) As Short '平行光源インデックス
    Public JSatEITIndex6(15) As Short '平行光源インデックス
    Public JSatEITIndex7(15) As Short '平行光源インデックス
    Public JSatEITIndex8(15) As Short '平行光源インデックス
    Public JSatEITIndex9(15) As Short '平行光源インデックス
    Public JSatEITIndex10(15) As Short '平行光源インデックス
    Public JSatEITIndex11(15) As Short '平行光源インデックス
    Public JSatEITIndex12(15) As Short '平行光源インデックス

    ''' <summary>
    ''' These are Short arrays with the same layout as JSatEITIndex.
    ''' </summary>
    Public JSunEITIndex1(15) As Short '平行光源インデックス
    Public JSunEITIndex2(15) As Short '平行光源インデックス
    Public JSunEITIndex3(15) As Short '平行光源インデックス
    Public JSunEITIndex4(15) As Short '平行光源インデックス
    Public JSunEITIndex5(15) As Short '平行光源インデックス
    Public JSunEITIndex6(15) As Short '平行光源インデックス
    Public JSunEITIndex7(15) As Short '平行光源インデックス
    Public JSunEITIndex8(15) As Short '平行光源インデックス
    Public JSunEITIndex9(15) As Short '平行光源インデックス
    Public JSunEITIndex10(15) As Short '平行光源インデックス
    Public JSunEITIndex11(15) As Short '平行光源インデックス
    Public JSunEITIndex12(15) As Short '平行光源インデックス

    ''' <summary>
    ''' JEOTIndex is Short, while EOTIndex above is Object.
    ''' </summary>
    Public JEOTIndex1(15) As Short '平行光源インデックス
    Public JEOTIndex2(15) As Short '平行光源インデックス
    Public JEOTIndex3(15) As Short '平行光源インデックス
    Public JEOTIndex4(15) As Short '平行光源インデックス
    Public JEOTIndex5(15) As Short '平行光源インデックス
    Public JEOTIndex6(15) As Short '平行光源インデックス
    Public JEOTIndex7(15) As Short '平行光源インデックス
    Public JEOTIndex8(15) As Short '平行光源インデックス
    Public JEOTIndex9(15) As Short '平行光源インデックス
    Public JEOTIndex10(15) As Short '平行光源インデックス
    Public JEOTIndex11(15) As Short '平行光源インデックス
    Public JEOTIndex12(15) As Short '平行光源インデックス

    ''' <summary>
    ''' JSatEOTIndex is Short with bound 15.
    ''' </summary>
    Public JSatEOTIndex1(15) As Short '平行光源インデックス
    Public JSatEOTIndex2(15) As Short '平行光源インデックス
    Public JSatEOTIndex3(15) As Short '平行光源インデックス
    Public JSatEOTIndex4(15) As Short '平行光源インデックス
    Public JSatEOTIndex5(15) As Short '平行光源インデックス
    Public JSatEOTIndex6(15) As Short '平行光源インデックス
    Public JSatEOTIndex7(15) As Short '平行光源インデックス
    Public JSatEOTIndex8(15) As Short '平行光源インデックス
    Public JSatEOTIndex9(15) As Short '平行光源インデックス
    Public JSatEOTIndex10(15) As Short '平行光源インデックス
    Public JSatEOTIndex11(15) As Short '平行光源インデックス
    Public JSatEOTIndex12(15) As Short '平行光源インデックス

    ''' <summary>
    ''' JSunEOTIndex is Short with bound 15. It completes the JEOT trio.
    ''' </summary>
    Public JSunEOTIndex1(15) As Short '平行光源インデックス
    Public JSunEOTIndex2(15) As Short '平行光源インデックス
    Public JSunEOTIndex3(15) As Short '平行光源インデックス
    Public JSunEOTIndex4(15) As Short '平行光源インデックス
    Public JSunEOTIndex5(15) As Short '平行光源インデックス
    Public JSunEOTIndex6(15) As Short '平行光源インデックス
    Public JSunEOTIndex7(15) As Short '平行光源インデックス
    Public JSunEOTIndex8(15) As Short '平行光源インデックス
    Public JSunEOTIndex9(15) As Short '平行光源インデックス
    Public JSunEOTIndex10(15) As Short '平行光源インデックス
    Public JSunEOTIndex11(15) As Short '平行光源インデックス
    Public JSunEOTIndex12(15) As Short '平行光源インデックス

    ''' <summary>
    ''' These are two Short arrays with no 1 to 12 family. Their 16 slots start at 0, and values are
    ''' limited to the Short range.
    ''' </summary>
    Public SpaceCHK1(15) As Short
    Public SpaceCHK2(15) As Short

    ''' <summary>
    ''' The W sets repeat the DOT, DCT, EOT, ECT group: four sets of twelve Object arrays, 48 arrays
    ''' and 768 slots in all.
    ''' </summary>
    Public WDOTIndex1(15) '雪の量インデックス
    Public WDOTIndex2(15) '雪の量インデックス
    Public WDOTIndex3(15) '雪の量インデックス
    Public WDOTIndex4(15) '雪の量インデックス
    Public WDOTIndex5(15) '雪の量インデックス
    Public WDOTIndex6(15) '雪の量インデックス
    Public WDOTIndex7(15) '雪の量インデックス
    Public WDOTIndex8(15) '雪の量インデックス
    Public WDOTIndex9(15) '雪の量インデックス
    Public WDOTIndex10(15) '雪の量インデックス
    Public WDOTIndex11(15) '雪の量インデックス
    Public WDOTIndex12(15) '雪の量インデックス

    ''' <summary>
    ''' WDCTIndex has the same 16 slots per array as WDOTIndex.
    ''' </summary>
    Public WDCTIndex1(15) '雪の量インデックス
    Public WDCTIndex2(15) '雪の量インデックス
    Public WDCTIndex3(15) '雪の量インデックス
    Public WDCTIndex4(15) '雪の量インデックス
    Public WDCTIndex5(15) '雪の量インデックス
    Public WDCTIndex6(15) '雪の量インデックス
    Public WDCTIndex7(15) '雪の量インデックス
    Public WDCTIndex8(15) '雪の量インデックス
    Public WDCTIndex9(15) '雪の量インデックス
    Public WDCTIndex10(15) '雪の量インデックス
    Public WDCTIndex11(15) '雪の量インデックス
    Public WDCTIndex12(15) '雪の量インデックス

    ''' <summary>
    ''' This is the W group's EOT set, twelve Object arrays.
    ''' </summary>
    Public WEOTIndex1(15) '雪の量インデックス 軒
    Public WEOTIndex2(15) '雪の量インデックス 軒
    Public WEOTIndex3(15) '雪の量インデックス 軒
    Public WEOTIndex4(15) '雪の量インデックス 軒
    Public WEOTIndex5(15) '雪の量インデックス 軒
    Public WEOTIndex6(15) '雪の量インデックス 軒
    Public WEOTIndex7(15) '雪の量インデックス 軒
    Public WEOTIndex8(15) '雪の量インデックス 軒
    Public WEOTIndex9(15) '雪の量インデックス 軒
    Public WEOTIndex10(15) '雪の量インデックス 軒
    Public WEOTIndex11(15) '雪の量インデックス 軒
    Public WEOTIndex12(15) '雪の量インデックス 軒

    ''' <summary>
    ''' This is the W group's ECT set, twelve Object arrays.
    ''' </summary>
    Public WECTIndex1(15) '雪の量インデックス 軒
    Public WECTIndex2(15) '雪の量インデックス 軒
    Public WECTIndex3(15) '雪の量インデックス 軒
    Public WECTIndex4(15) '雪の量インデックス 軒
    Public WECTIndex5(15) '雪の量インデックス 軒
    Public WECTIndex6(15) '雪の量インデックス 軒
    Public WECTIndex7(15) '雪の量インデックス 軒
    Public WECTIndex8(15) '雪の量インデックス 軒
    Public WECTIndex9(15) '雪の量インデックス 軒
    Public WECTIndex10(15) '雪の量インデックス 軒
    Public WECTIndex11(15) '雪の量インデックス 軒
    Public WECTIndex12(15) '雪の量インデックス 軒


    ''' <summary>
    ''' SW is another copy of the four-set pattern. Prefix n and suffix DOT, DCT, EOT or ECT pick
    ''' one of its 48 arrays.
    ''' </summary>
    Public SWDOTIndex1(15) 'インデックス
    Public SWDOTIndex2(15) 'インデックス
    Public SWDOTIndex3(15) 'インデックス
    Public SWDOTIndex4(15) 'インデックス
    Public SWDOTIndex5(15) 'インデックス
    Public SWDOTIndex6(15) 'インデックス
    Public SWDOTIndex7(15) 'インデックス
    Public SWDOTIndex8(15) 'インデックス
    Public SWDOTIndex9(15) 'インデックス
    Public SWDOTIndex10(15) 'インデックス
    Public SWDOTIndex11(15) 'インデックス
    Public SWDOTIndex12(15) 'インデックス

    Public SWDCTIndex1(15) 'インデックス
    Public SWDCTIndex2(15) 'インデックス
    Public SWDCTIndex3(15) 'インデックス
    Public SWDCTIndex4(15) 'インデックス
    Public SWDCTIndex5(15) 'インデックス
    Public SWDCTIndex6(15) 'インデックス
    Public SWDCTIndex7(15) 'インデックス
    Public SWDCTIndex8(15) 'インデックス
    Public SWDCTIndex9(15) 'インデックス
    Public SWDCTIndex10(15) 'インデックス
    Public SWDCTIndex11(15) 'インデックス
    Public SWDCTIndex12(15) 'インデックス

    Public SWEOTIndex1(15) '軒index
    Public SWEOTIndex2(15) '軒index
    Public SWEOTIndex3(15) '軒index
    Public SWEOTIndex4(15) '軒index
    Public SWEOTIndex5(15) '軒index
    Public SWEOTIndex6(15) '軒index
    Public SWEOTIndex7(15) '軒index
    Public SWEOTIndex8(15) '軒index
    Public SWEOTIndex9(15) '軒index
    Public SWEOTIndex10(15) '軒index
    Public SWEOTIndex11(15) '軒index
    Public SWEOTIndex12(15) '軒index

    Public SWECTIndex1(15) '軒index
    Public SWECTIndex2(15) '軒index
    Public SWECTIndex3(15) '軒index
    Public SWECTIndex4(15) '軒index
    Public SWECTIndex5(15) '軒index
    Public SWECTIndex6(15) '軒index
    Public SWECTIndex7(15) '軒index
    Public SWECTIndex8(15) '軒index
    Public SWECTIndex9(15) '軒index
    Public SWECTIndex10(15) '軒index
    Public SWECTIndex11(15) '軒index
    Public SWECTIndex12(15) '軒index


    ''' <summary>
    ''' TSW uses the same four-set, twelve-array, 16-slot layout.
    ''' </summary>
    Public TSWDOTIndex1(15) 'インデックス
    Public TSWDOTIndex2(15) 'インデックス
    Public TSWDOTIndex3(15) 'インデックス
    Public TSWDOTIndex4(15) 'インデックス
    Public TSWDOTIndex5(15) 'インデックス
    Public TSWDOTIndex6(15) 'インデックス
    Public TSWDOTIndex7(15) 'インデックス
    Public TSWDOTIndex8(15) 'インデックス
    Public TSWDOTIndex9(15) 'インデックス
    Public TSWDOTIndex10(15) 'インデックス
    Public TSWDOTIndex11(15) 'インデックス
    Public TSWDOTIndex12(15) 'インデックス

    Public TSWDCTIndex1(15) 'インデックス
    Public TSWDCTIndex2(15) 'インデックス
    Public TSWDCTIndex3(15) 'インデックス
    Public TSWDCTIndex4(15) 'インデックス
    Public TSWDCTIndex5(15) 'インデックス
    Public TSWDCTIndex6(15) 'インデックス
    Public TSWDCTIndex7(15) 'インデックス
    Public TSWDCTIndex8(15) 'インデックス
    Public TSWDCTIndex9(15) 'インデックス
    Public TSWDCTIndex10(15) 'インデックス
    Public TSWDCTIndex11(15) 'インデックス
    Public TSWDCTIndex12(15) 'インデックス

    Public TSWEOTIndex1(15) '軒index
    Public TSWEOTIndex2(15) '軒index
    Public TSWEOTIndex3(15) '軒index
    Public TSWEOTIndex4(15) '軒index
    Public TSWEOTIndex5(15) '軒index
    Public TSWEOTIndex6(15) '軒index
    Public TSWEOTIndex7(15) '軒index
    Public TSWEOTIndex8(15) '軒index
    Public TSWEOTIndex9(15) '軒index
    Public TSWEOTIndex10(15) '軒index
    Public TSWEOTIndex11(15) '軒index
    Public TSWEOTIndex12(15) '軒index

    Public TSWECTIndex1(15) '軒index
    Public TSWECTIndex2(15) '軒index
    Public TSWECTIndex3(15) '軒index
    Public TSWECTIndex4(15) '軒index
    Public TSWECTIndex5(15) '軒index
    Public TSWECTIndex6(15) '軒index
    Public TSWECTIndex7(15) '軒index
    Public TSWECTIndex8(15) '軒index
    Public TSWECTIndex9(15) '軒index
    Public TSWECTIndex10(15) '軒index
    Public TSWECTIndex11(15) '軒index
    Public TSWECTIndex12(15) '軒index


    ''' <summary>
    ''' YSW uses the same four-set layout.
    ''' </summary>
    Public YSWDOTIndex1(15) 'インデックス
    Public YSWDOTIndex2(15) 'インデックス
    Public YSWDOTIndex3(15) 'インデックス
    Public YSWDOTIndex4(15) 'インデックス
    Public YSWDOTIndex5(15) 'インデックス
    Public YSWDOTIndex6(15) 'インデックス
    Public YSWDOTIndex7(15) 'インデックス
    Public YSWDOTIndex8(15) 'インデックス
    Public YSWDOTIndex9(15) 'インデックス
    Public YSWDOTIndex10(15) 'インデックス
    Public YSWDOTIndex11(15) 'インデックス
    Public YSWDOTIndex12(15) 'インデックス

    Public YSWDCTIndex1(15) 'インデックス
    Public YSWDCTIndex2(15) 'インデックス
    Public YSWDCTIndex3(15) 'インデックス
    Public YSWDCTIndex4(15) 'インデックス
    Public YSWDCTIndex5(15) 'インデックス
    Public YSWDCTIndex6(15) 'インデックス
    Public YSWDCTIndex7(15) 'インデックス
    Public YSWDCTIndex8(15) 'インデックス
    Public YSWDCTIndex9(15) 'インデックス
    Public YSWDCTIndex10(15) 'インデックス
    Public YSWDCTIndex11(15) 'インデックス
    Public YSWDCTIndex12(15) 'インデックス

    Public YSWEOTIndex1(15) '軒index
    Public YSWEOTIndex2(15) '軒index
    Public YSWEOTIndex3(15) '軒index
    Public YSWEOTIndex4(15) '軒index
    Public YSWEOTIndex5(15) '軒index
    Public YSWEOTIndex6(15) '軒index
    Public YSWEOTIndex7(15) '軒index
    Public YSWEOTIndex8(15) '軒index
    Public YSWEOTIndex9(15) '軒index
    Public YSWEOTIndex10(15) '軒index
    Public YSWEOTIndex11(15) '軒index
    Public YSWEOTIndex12(15) '軒index

    Public YSWECTIndex1(15) '軒index
    Public YSWECTIndex2(15) '軒index
    Public YSWECTIndex3(15) '軒index
    Public YSWECTIndex4(15) '軒index
    Public YSWECTIndex5(15) '軒index
    Public YSWECTIndex6(15) '軒index
    Public YSWECTIndex7(15) '軒index
    Public YSWECTIndex8(15) '軒index
    Public YSWECTIndex9(15) '軒index
    Public YSWECTIndex10(15) '軒index
    Public YSWECTIndex11(15) '軒index
    Public YSWECTIndex12(15) '軒index


    ''' <summary>
    ''' GSW uses the same four-set layout, with every slot starting as Nothing.
    ''' </summary>
    Public GSWDOTIndex1(15) '隙間インデックス
    Public GSWDOTIndex2(15) '隙間インデックス
    Public GSWDOTIndex3(15) '隙間インデックス
    Public GSWDOTIndex4(15) '隙間インデックス
    Public GSWDOTIndex5(15) '隙間インデックス
    Public GSWDOTIndex6(15) '隙間インデックス
    Public GSWDOTIndex7(15) '隙間インデックス
    Public GSWDOTIndex8(15) '隙間インデックス
    Public GSWDOTIndex9(15) '隙間インデックス
    Public GSWDOTIndex10(15) '隙間インデックス
    Public GSWDOTIndex11(15) '隙間インデックス
    Public GSWDOTIndex12(15) '隙間インデックス

    Public GSWDCTIndex1(15) '隙間インデックス
    Public GSWDCTIndex2(15) '隙間インデックス
    Public GSWDCTIndex3(15) '隙間インデックス
    Public GSWDCTIndex4(15) '隙間インデックス
    Public GSWDCTIndex5(15) '隙間インデックス
    Public GSWDCTIndex6(15) '隙間インデックス
    Public GSWDCTIndex7(15) '隙間インデックス
    Public GSWDCTIndex8(15) '隙間インデックス
    Public GSWDCTIndex9(15) '隙間インデックス
    Public GSWDCTIndex10(15) '隙間インデックス
    Public GSWDCTIndex11(15) '隙間インデックス
    Public GSWDCTIndex12(15) '隙間インデックス

    Public GSWEOTIndex1(15) '軒index
    Public GSWEOTIndex2(15) '軒index
    Public GSWEOTIndex3(15) '軒index
    Public GSWEOTIndex4(15) '軒index
    Public GSWEOTIndex5(15) '軒index
    Public GSWEOTIndex6(15) '軒index
    Public GSWEOTIndex7(15) '軒index
    Public GSWEOTIndex8(15) '軒index
    Public GSWEOTIndex9(15) '軒index
    Public GSWEOTIndex10(15) '軒index
    Public GSWEOTIndex11(15) '軒index
    Public GSWEOTIndex12(15) '軒index

    Public GSWECTIndex1(15) '軒index
    Public GSWECTIndex2(15) '軒index
    Public GSWECTIndex3(15) '軒index
    Public GSWECTIndex4(15) '軒index
    Public GSWECTIndex5(15) '軒index
    Public GSWECTIndex6(15) '軒index
    Public GSWECTIndex7(15) '軒index
    Public GSWECTIndex8(15) '軒index
    Public GSWECTIndex9(15) '軒index
    Public GSWECTIndex10(15) '軒index
    Public GSWECTIndex11(15) '軒index
    Public GSWECTIndex12(15) '軒index


    ''' <summary>
    ''' UGSW uses the same four-set layout.
    ''' </summary>
    Public UGSWDOTIndex1(15) '隙間インデックス
    Public UGSWDOTIndex2(15) '隙間インデックス
    Public UGSWDOTIndex3(15) '隙間インデックス
    Public UGSWDOTIndex4(15) '隙間インデックス
    Public UGSWDOTIndex5(15) '隙間インデックス
    Public UGSWDOTIndex6(15) '隙間インデックス
    Public UGSWDOTIndex7(15) '隙間インデックス
    Public UGSWDOTIndex8(15) '隙間インデックス
    Public UGSWDOTIndex9(15) '隙間インデックス
    Public UGSWDOTIndex10(15) '隙間インデックス
    Public UGSWDOTIndex11(15) '隙間インデックス
    Public UGSWDOTIndex12(15) '隙間インデックス

    Public UGSWDCTIndex1(15) '隙間インデックス
    Public UGSWDCTIndex2(15) '隙間インデックス
    Public UGSWDCTIndex3(15) '隙間インデックス
    Public UGSWDCTIndex4(15) '隙間インデックス
    Public UGSWDCTIndex5(15) '隙間インデックス
    Public UGSWDCTIndex6(15) '隙間インデックス
    Public UGSWDCTIndex7(15) '隙間インデックス
    Public UGSWDCTIndex8(15) '隙間インデックス
    Public UGSWDCTIndex9(15) '隙間インデックス
    Public UGSWDCTIndex10(15) '隙間インデックス
    Public UGSWDCTIndex11(15) '隙間インデックス
    Public UGSWDCTIndex12(15) '隙間インデックス

    Public UGSWEOTIndex1(15) '軒index
    Public UGSWEOTIndex2(15) '軒index
    Public UGSWEOTIndex3(15) '軒index
    Public UGSWEOTIndex4(15) '軒index
    Public UGSWEOTIndex5(15) '軒index
    Public UGSWEOTIndex6(15) '軒index
    Public UGSWEOTIndex7(15) '軒index
    Public UGSWEOTIndex8(15) '軒index
    Public UGSWEOTIndex9(15) '軒index
    Public UGSWEOTIndex10(15) '軒index
    Public UGSWEOTIndex11(15) '軒index
    Public UGSWEOTIndex12(15) '軒index

    Public UGSWECTIndex1(15) '軒index
    Public UGSWECTIndex2(15) '軒index
    Public UGSWECTIndex3(15) '軒index
    Public UGSWECTIndex4(15) '軒index
    Public UGSWECTIndex5(15) '軒index
    Public UGSWECTIndex6(15) '軒index
    Public UGSWECTIndex7(15) '軒index
    Public UGSWECTIndex8(15) '軒index
    Public UGSWECTIndex9(15) '軒index
    Public UGSWECTIndex10(15) '軒index
    Public UGSWECTIndex11(15) '軒index
    Public UGSWECTIndex12(15) '軒index


    ''' <summary>
    ''' MGSW uses the same four-set layout.
    ''' </summary>
    Public MGSWDOTIndex1(15) '隙間インデックス
    Public MGSWDOTIndex2(15) '隙間インデックス
    Public MGSWDOTIndex3(15) '隙間インデックス
    Public MGSWDOTIndex4(15) '隙間インデックス
    Public MGSWDOTIndex5(15) '隙間インデックス
    Public MGSWDOTIndex6(15) '隙間インデックス
    Public MGSWDOTIndex7(15) '隙間インデックス
    Public MGSWDOTIndex8(15) '隙間インデックス
    Public MGSWDOTIndex9(15) '隙間インデックス
    Public MGSWDOTIndex10(15) '隙間インデックス
    Public MGSWDOTIndex11(15) '隙間インデックス
    Public MGSWDOTIndex12(15) '隙間インデックス

    Public MGSWDCTIndex1(15) '隙間インデックス
    Public MGSWDCTIndex2(15) '隙間インデックス
    Public MGSWDCTIndex3(15) '隙間インデックス
    Public MGSWDCTIndex4(15) '隙間インデックス
    Public MGSWDCTIndex5(15) '隙間インデックス
    Public MGSWDCTIndex6(15) '隙間インデックス
    Public MGSWDCTIndex7(15) '隙間インデックス
    Public MGSWDCTIndex8(15) '隙間インデックス
    Public MGSWDCTIndex9(15) '隙間インデックス
    Public MGSWDCTIndex10(15) '隙間インデックス
    Public MGSWDCTIndex11(15) '隙間インデックス
    Public MGSWDCTIndex12(15) '隙間インデックス

    Public MGSWEOTIndex1(15) '軒index
    Public MGSWEOTIndex2(15) '軒index
    Public MGSWEOTIndex3(15) '軒index
    Public MGSWEOTIndex4(15) '軒index
    Public MGSWEOTIndex5(15) '軒index
    Public MGSWEOTIndex6(15) '軒index
    Public MGSWEOTIndex7(15) '軒index
    Public MGSWEOTIndex8(15) '軒index
    Public MGSWEOTIndex9(15) '軒index
    Public MGSWEOTIndex10(15) '軒index
    Public MGSWEOTIndex11(15) '軒index
    Public MGSWEOTIndex12(15) '軒index

    Public MGSWECTIndex1(15) '軒index
    Public MGSWECTIndex2(15) '軒index
    Public MGSWECTIndex3(15) '軒index
    Public MGSWECTIndex4(15) '軒index
    Public MGSWECTIndex5(15) '軒index
    Public MGSWECTIndex6(15) '軒index
    Public MGSWECTIndex7(15) '軒index
    Public MGSWECTIndex8(15) '軒index
    Public MGSWECTIndex9(15) '軒index
    Public MGSWECTIndex10(15) '軒index
    Public MGSWECTIndex11(15) '軒index
    Public MGSWECTIndex12(15) '軒index


    ''' <summary>
    ''' MUGSW uses the same four-set layout.
    ''' </summary>
    Public MUGSWDOTIndex1(15) '隙間インデックス
    Public MUGSWDOTIndex2(15) '隙間インデックス
    Public MUGSWDOTIndex3(15) '隙間インデックス
    Public MUGSWDOTIndex4(15) '隙間インデックス
    Public MUGSWDOTIndex5(15) '隙間インデックス
    Public MUGSWDOTIndex6(15) '隙間インデックス
    Public MUGSWDOTIndex7(15) '隙間インデックス
    Public MUGSWDOTIndex8(15) '隙間インデックス
    Public MUGSWDOTIndex9(15) '隙間インデックス
    Public MUGSWDOTIndex10(15) '隙間インデックス
    Public MUGSWDOTIndex11(15) '隙間インデックス
    Public MUGSWDOTIndex12(15) '隙間インデックス

    Public MUGSWDCTIndex1(15) '隙間インデックス
    Public MUGSWDCTIndex2(15) '隙間インデックス
    Public MUGSWDCTIndex3(15) '隙間インデックス
    Public MUGSWDCTIndex4(15) '隙間インデックス
    Public MUGSWDCTIndex5(15) '隙間インデックス
    Public MUGSWDCTIndex6(15) '隙間インデックス
    Public MUGSWDCTIndex7(15) '隙間インデックス
    Public MUGSWDCTIndex8(15) '隙間インデックス
    Public MUGSWDCTIndex9(15) '隙間インデックス
    Public MUGSWDCTIndex10(15) '隙間インデックス
    Public MUGSWDCTIndex11(15) '隙間インデックス
    Public MUGSWDCTIndex12(15) '隙間インデックス

    Public MUGSWEOTIndex1(15) '軒index
    Public MUGSWEOTIndex2(15) '軒index
    Public MUGSWEOTIndex3(15) '軒index
    Public MUGSWEOTIndex4(15) '軒index
    Public MUGSWEOTIndex5(15) '軒index
    Public MUGSWEOTIndex6(15) '軒index
    Public MUGSWEOTIndex7(15) '軒index
    Public MUGSWEOTIndex8(15) '軒index
    Public MUGSWEOTIndex9(15) '軒index
    Public MUGSWEOTIndex10(15) '軒index
    Public MUGSWEOTIndex11(15) '軒index
    Public MUGSWEOTIndex12(15) '軒index

    Public MUGSWECTIndex1(15) '軒index
    Public MUGSWECTIndex2(15) '軒index
    Public MUGSWECTIndex3(15) '軒index
    Public MUGSWECTIndex4(15) '軒index
    Public MUGSWECTIndex5(15) '軒index
    Public MUGSWECTIndex6(15) '軒index
    Public MUGSWECTIndex7(15) '軒index
    Public MUGSWECTIndex8(15) '軒index
    Public MUGSWECTIndex9(15) '軒index
    Public MUGSWECTIndex10(15) '軒index
    Public MUGSWECTIndex11(15) '軒index
    Public MUGSWECTIndex12(15) '軒index

    ''' <summary>
    ''' The MW sets have no trailing comments but use the same four-set layout of DOT, DCT, EOT and
    ''' ECT, twelve Object arrays each.
    ''' </summary>
    Public MWDOTIndex1(15)
    Public MWDOTIndex2(15)
    Public MWDOTIndex3(15)
    Public MWDOTIndex4(15)
    Public MWDOTIndex5(15)
    Public MWDOTIndex6(15)
    Public MWDOTIndex7(15)
    Public MWDOTIndex8(15)
    Public MWDOTIndex9(15)
    Public MWDOTIndex10(15)
    Public MWDOTIndex11(15)
    Public MWDOTIndex12(15)

    Public MWDCTIndex1(15)
    Public MWDCTIndex2(15)
    Public MWDCTIndex3(15)
    Public MWDCTIndex4(15)
    Public MWDCTIndex5(15)
    Public MWDCTIndex6(15)
    Public MWDCTIndex7(15)
    Public MWDCTIndex8(15)
    Public MWDCTIndex9(15)
    Public MWDCTIndex10(15)
    Public MWDCTIndex11(15)
    Public MWDCTIndex12(15)

    Public MWEOTIndex1(15)
    Public MWEOTIndex2(15)
    Public MWEOTIndex3(15)
    Public MWEOTIndex4(15)
    Public MWEOTIndex5(15)
    Public MWEOTIndex6(15)
    Public MWEOTIndex7(15)
    Public MWEOTIndex8(15)
    Public MWEOTIndex9(15)
    Public MWEOTIndex10(15)
    Public MWEOTIndex11(15)
    Public MWEOTIndex12(15)

    Public MWECTIndex1(15)
    Public MWECTIndex2(15)
    Public MWECTIndex3(15)
    Public MWECTIndex4(15)
    Public MWECTIndex5(15)
    Public MWECTIndex6(15)
    Public MWECTIndex7(15)
    Public MWECTIndex8(15)
    Public MWECTIndex9(15)
    Public MWECTIndex10(15)
    Public MWECTIndex11(15)
    Public MWECTIndex12(15)

    ''' <summary>
    ''' MSW uses the same four-set layout, with no trailing comments.
    ''' </summary>
    Public MSWDOTIndex1(15)
    Public MSWDOTIndex2(15)
    Public MSWDOTIndex3(15)
    Public MSWDOTIndex4(15)
    Public MSWDOTIndex5(15)
    Public MSWDOTIndex6(15)
    Public MSWDOTIndex7(15)
    Public MSWDOTIndex8(15)
    Public MSWDOTIndex9(15)
    Public MSWDOTIndex10(15)
    Public MSWDOTIndex11(15)
    Public MSWDOTIndex12(15)

    Public MSWDCTIndex1(15)
    Public MSWDCTIndex2(15)
    Public MSWDCTIndex3(15)
    Public MSWDCTIndex4(15)
    Public MSWDCTIndex5(15)
    Public MSWDCTIndex6(15)
    Public MSWDCTIndex7(15)
    Public MSWDCTIndex8(15)
    Public MSWDCTIndex9(15)
    Public MSWDCTIndex10(15)
    Public MSWDCTIndex11(15)
    Public MSWDCTIndex12(15)

    Public MSWEOTIndex1(15)
    Public MSWEOTIndex2(15)
    Public MSWEOTIndex3(15)
    Public MSWEOTIndex4(15)
    Public MSWEOTIndex5(15)
    Public MSWEOTIndex6(15)
    Public MSWEOTIndex7(15)
    Public MSWEOTIndex8(15)
    Public MSWEOTIndex9(15)
    Public MSWEOTIndex10(15)
    Public MSWEOTIndex11(15)
    Public MSWEOTIndex12(15)

    Public MSWECTIndex1(15)
    Public MSWECTIndex2(15)
    Public MSWECTIndex3(15)
    Public MSWECTIndex4(15)
    Public MSWECTIndex5(15)
    Public MSWECTIndex6(15)
    Public MSWECTIndex7(15)
    Public MSWECTIndex8(15)
    Public MSWECTIndex9(15)
    Public MSWECTIndex10(15)
    Public MSWECTIndex11(15)
    Public MSWECTIndex12(15)

    ''' <summary>
    ''' KW uses the same four-set layout, with no trailing comments.
    ''' </summary>
    Public KWDOTIndex1(15)
    Public KWDOTIndex2(15)
    Public KWDOTIndex3(15)
    Public KWDOTIndex4(15)
    Public KWDOTIndex5(15)
    Public KWDOTIndex6(15)
    Public KWDOTIndex7(15)
    Public KWDOTIndex8(15)
    Public KWDOTIndex9(15)
    Public KWDOTIndex10(15)
    Public KWDOTIndex11(15)
    Public KWDOTIndex12(15)

    Public KWDCTIndex1(15)
    Public KWDCTIndex2(15)
    Public KWDCTIndex3(15)
    Public KWDCTIndex4(15)
    Public KWDCTIndex5(15)
    Public KWDCTIndex6(15)
    Public KWDCTIndex7(15)
    Public KWDCTIndex8(15)
    Public KWDCTIndex9(15)
    Public KWDCTIndex10(15)
    Public KWDCTIndex11(15)
    Public KWDCTIndex12(15)

    Public KWEOTIndex1(15)
    Public KWEOTIndex2(15)
    Public KWEOTIndex3(15)
    Public KWEOTIndex4(15)
    Public KWEOTIndex5(15)
    Public KWEOTIndex6(15)
    Public KWEOTIndex7(15)
    Public KWEOTIndex8(15)
    Public KWEOTIndex9(15)
    Public KWEOTIndex10(15)
    Public KWEOTIndex11(15)
    Public KWEOTIndex12(15)

    Public KWECTIndex1(15)
    Public KWECTIndex2(15)
    Public KWECTIndex3(15)
    Public KWECTIndex4(15)
    Public KWECTIndex5(15)
    Public KWECTIndex6(15)
    Public KWECTIndex7(15)
    Public KWECTIndex8(15)
    Public KWECTIndex9(15)
    Public KWECTIndex10(15)
    Public KWECTIndex11(15)
    Public KWECTIndex12(15)

    ''' <summary>
    ''' SGSW uses the same four-set layout.
    ''' </summary>
    Public SGSWDOTIndex1(15) '隙間インデックス
    Public SGSWDOTIndex2(15) '隙間インデックス
    Public SGSWDOTIndex3(15) '隙間インデックス
    Public SGSWDOTIndex4(15) '隙間インデックス
    Public SGSWDOTIndex5(15) '隙間インデックス
    Public SGSWDOTIndex6(15) '隙間インデックス
    Public SGSWDOTIndex7(15) '隙間インデックス
    Public SGSWDOTIndex8(15) '隙間インデックス
    Public SGSWDOTIndex9(15) '隙間インデックス
    Public SGSWDOTIndex10(15) '隙間インデックス
    Public SGSWDOTIndex11(15) '隙間インデックス
    Public SGSWDOTIndex12(15) '隙間インデックス

    Public SGSWDCTIndex1(15) '隙間インデックス
    Public SGSWDCTIndex2(15) '隙間インデックス
    Public SGSWDCTIndex3(15) '隙間インデックス
    Public SGSWDCTIndex4(15) '隙間インデックス
    Public SGSWDCTIndex5(15) '隙間インデックス
    Public SGSWDCTIndex6(15) '隙間インデックス
    Public SGSWDCTIndex7(15) '隙間インデックス
    Public SGSWDCTIndex8(15) '隙間インデックス
    Public SGSWDCTIndex9(15) '隙間インデックス
    Public SGSWDCTIndex10(15) '隙間インデックス
    Public SGSWDCTIndex11(15) '隙間インデックス
    Public SGSWDCTIndex12(15) '隙間インデックス

    Public SGSWEOTIndex1(15) '軒index
    Public SGSWEOTIndex2(15) '軒index
    Public SGSWEOTIndex3(15) '軒index
    Public SGSWEOTIndex4(15) '軒index
    Public SGSWEOTIndex5(15) '軒index
    Public SGSWEOTIndex6(15) '軒index
    Public SGSWEOTIndex7(15) '軒index
    Public SGSWEOTIndex8(15) '軒index
    Public SGSWEOTIndex9(15) '軒index
    Public SGSWEOTIndex10(15) '軒index
    Public SGSWEOTIndex11(15) '軒index
    Public SGSWEOTIndex12(15) '軒index

    Public SGSWECTIndex1(15) '軒index
    Public SGSWECTIndex2(15) '軒index
    Public SGSWECTIndex3(15) '軒index
    Public SGSWECTIndex4(15) '軒index
    Public SGSWECTIndex5(15) '軒index
    Public SGSWECTIndex6(15) '軒index
    Public SGSWECTIndex7(15) '軒index
    Public SGSWECTIndex8(15) '軒index
    Public SGSWECTIndex9(15) '軒index
    Public SGSWECTIndex10(15) '軒index
    Public SGSWECTIndex11(15) '軒index
    Public SGSWECTIndex12(15) '軒index


    ''' <summary>
    ''' SUGSW uses the same four-set layout.
    ''' </summary>
    Public SUGSWDOTIndex1(15) '隙間インデックス
    Public SUGSWDOTIndex2(15) '隙間インデックス
    Public SUGSWDOTIndex3(15) '隙間インデックス
    Public SUGSWDOTIndex4(15) '隙間インデックス
    Public SUGSWDOTIndex5(15) '隙間インデックス
    Public SUGSWDOTIndex6(15) '隙間インデックス
    Public SUGSWDOTIndex7(15) '隙間インデックス
    Public SUGSWDOTIndex8(15) '隙間インデックス
    Public SUGSWDOTIndex9(15) '隙間インデックス
    Public SUGSWDOTIndex10(15) '隙間インデックス
    Public SUGSWDOTIndex11(15) '隙間インデックス
    Public SUGSWDOTIndex12(15) '隙間インデックス

    Public SUGSWDCTIndex1(15) '隙間インデックス
    Public SUGSWDCTIndex2(15) '隙間インデックス
    Public SUGSWDCTIndex3(15) '隙間インデックス
    Public SUGSWDCTIndex4(15) '隙間インデックス
    Public SUGSWDCTIndex5(15) '隙間インデックス
    Public SUGSWDCTIndex6(15) '隙間インデックス
    Public SUGSWDCTIndex7(15) '隙間インデックス
    Public SUGSWDCTIndex8(15) '隙間インデックス
    Public SUGSWDCTIndex9(15) '隙間インデックス
    Public SUGSWDCTIndex10(15) '隙間インデックス
    Public SUGSWDCTIndex11(15) '隙間インデックス
    Public SUGSWDCTIndex12(15) '隙間インデックス

    Public SUGSWEOTIndex1(15) '軒index
    Public SUGSWEOTIndex2(15) '軒index
    Public SUGSWEOTIndex3(15) '軒index
    Public SUGSWEOTIndex4(15) '軒index
    Public SUGSWEOTIndex5(15) '軒index
    Public SUGSWEOTIndex6(15) '軒index
    Public SUGSWEOTIndex7(15) '軒index
    Public SUGSWEOTIndex8(15) '軒index
    Public SUGSWEOTIndex9(15) '軒index
    Public SUGSWEOTIndex10(15) '軒index
    Public SUGSWEOTIndex11(15) '軒index
    Public SUGSWEOTIndex12(15) '軒index

    Public SUGSWECTIndex1(15) '軒index
    Public SUGSWECTIndex2(15) '軒index
    Public SUGSWECTIndex3(15) '軒index
    Public SUGSWECTIndex4(15) '軒index
    Public SUGSWECTIndex5(15) '軒index
    Public SUGSWECTIndex6(15) '軒index
    Public SUGSWECTIndex7(15) '軒index
    Public SUGSWECTIndex8(15) '軒index
    Public SUGSWECTIndex9(15) '軒index
    Public SUGSWECTIndex10(15) '軒index
    Public SUGSWECTIndex11(15) '軒index
    Public SUGSWECTIndex12(15) '軒index


    ''' <summary>
    ''' SGW uses the same four-set layout. It is a separate name from SGSW above, and the two do not
    ''' share storage.
    ''' </summary>
    Public SGWDOTIndex1(15) 'インデックス
    Public SGWDOTIndex2(15) 'インデックス
    Public SGWDOTIndex3(15) 'インデックス
    Public SGWDOTIndex4(15) 'インデックス
    Public SGWDOTIndex5(15) 'インデックス
    Public SGWDOTIndex6(15) 'インデックス
    Public SGWDOTIndex7(15) 'インデックス
    Public SGWDOTIndex8(15) 'インデックス
    Public SGWDOTIndex9(15) 'インデックス
    Public SGWDOTIndex10(15) 'インデックス
    Public SGWDOTIndex11(15) 'インデックス
    Public SGWDOTIndex12(15) 'インデックス

    Public SGWDCTIndex1(15) 'インデックス
    Public SGWDCTIndex2(15) 'インデックス
    Public SGWDCTIndex3(15) 'インデックス
    Public SGWDCTIndex4(15) 'インデックス
    Public SGWDCTIndex5(15) 'インデックス
    Public SGWDCTIndex6(15) 'インデックス
    Public SGWDCTIndex7(15) 'インデックス
    Public SGWDCTIndex8(15) 'インデックス
    Public SGWDCTIndex9(15) 'インデックス
    Public SGWDCTIndex10(15) 'インデックス
    Public SGWDCTIndex11(15) 'インデックス
    Public SGWDCTIndex12(15) 'インデックス

    Public SGWEOTIndex1(15) '軒index
    Public SGWEOTIndex2(15) '軒index
    Public SGWEOTIndex3(15) '軒index
    Public SGWEOTIndex4(15) '軒index
    Public SGWEOTIndex5(15) '軒index
    Public SGWEOTIndex6(15) '軒index
    Public SGWEOTIndex7(15) '軒index
    Public SGWEOTIndex8(15) '軒index
    Public SGWEOTIndex9(15) '軒index
    Public SGWEOTIndex10(15) '軒index
    Public SGWEOTIndex11(15) '軒index
    Public SGWEOTIndex12(15) '軒index

    Public SGWECTIndex1(15) '軒index
    Public SGWECTIndex2(15) '軒index
    Public SGWECTIndex3(15) '軒index
    Public SGWECTIndex4(15) '軒index
    Public SGWECTIndex5(15) '軒index
    Public SGWECTIndex6(15) '軒index
    Public SGWECTIndex7(15) '軒index
    Public SGWECTIndex8(15) '軒index
    Public SGWECTIndex9(15) '軒index
    Public SGWECTIndex10(15) '軒index
    Public SGWECTIndex11(15) '軒index
    Public SGWECTIndex12(15) '軒index


    ''' <summary>
    ''' SSW uses the same four-set layout. It is a separate name from SW, and the two do not share
    ''' storage.
    ''' </summary>
    Public SSWDOTIndex1(15) 'インデックス
    Public SSWDOTIndex2(15) 'インデックス
    Public SSWDOTIndex3(15) 'インデックス
    Public SSWDOTIndex4(15) 'インデックス
    Public SSWDOTIndex5(15) 'インデックス
    Public SSWDOTIndex6(15) 'インデックス
    Public SSWDOTIndex7(15) 'インデックス
    Public SSWDOTIndex8(15) 'インデックス
    Public SSWDOTIndex9(15) 'インデックス
    Public SSWDOTIndex10(15) 'インデックス
    Public SSWDOTIndex11(15) 'インデックス
    Public SSWDOTIndex12(15) 'インデックス

    Public SSWDCTIndex1(15) 'インデックス
    Public SSWDCTIndex2(15) 'インデックス
    Public SSWDCTIndex3(15) 'インデックス
    Public SSWDCTIndex4(15) 'インデックス
    Public SSWDCTIndex5(15) 'インデックス
    Public SSWDCTIndex6(15) 'インデックス
    Public SSWDCTIndex7(15) 'インデックス
    Public SSWDCTIndex8(15) 'インデックス
    Public SSWDCTIndex9(15) 'インデックス
    Public SSWDCTIndex10(15) 'インデックス
    Public SSWDCTIndex11(15) 'インデックス
    Public SSWDCTIndex12(15) 'インデックス

    Public SSWEOTIndex1(15) '軒index
    Public SSWEOTIndex2(15) '軒index
    Public SSWEOTIndex3(15) '軒index
    Public SSWEOTIndex4(15) '軒index
    Public SSWEOTIndex5(15) '軒index
    Public SSWEOTIndex6(15) '軒index
    Public SSWEOTIndex7(15) '軒index
    Public SSWEOTIndex8(15) '軒index
    Public SSWEOTIndex9(15) '軒index
    Public SSWEOTIndex10(15) '軒index
    Public SSWEOTIndex11(15) '軒index
    Public SSWEOTIndex12(15) '軒index

    Public SSWECTIndex1(15) '軒index
    Public SSWECTIndex2(15) '軒index
    Public SSWECTIndex3(15) '軒index
    Public SSWECTIndex4(15) '軒index
    Public SSWECTIndex5(15) '軒index
    Public SSWECTIndex6(15) '軒index
    Public SSWECTIndex7(15) '軒index
    Public SSWECTIndex8(15) '軒index
    Public SSWECTIndex9(15) '軒index
    Public SSWECTIndex10(15) '軒index
    Public SSWECTIndex11(15) '軒index
    Public SSWECTIndex12(15) '軒index

    ''' <summary>
    ''' F is the last copy of the four-set layout: 48 Object arrays, 768 slots, all starting as
    ''' Nothing.
    ''' </summary>
    Public FDOTIndex1(15) 'インデックス
    Public FDOTIndex2(15) 'インデックス
    Public FDOTIndex3(15) 'インデックス
    Public FDOTIndex4(15) 'インデックス
    Public FDOTIndex5(15) 'インデックス
    Public FDOTIndex6(15) 'インデックス
    Public FDOTIndex7(15) 'インデックス
    Public FDOTIndex8(15) 'インデックス
    Public FDOTIndex9(15) 'インデックス
    Public FDOTIndex10(15) 'インデックス
    Public FDOTIndex11(15) 'インデックス
    Public FDOTIndex12(15) 'インデックス

    Public FDCTIndex1(15) 'インデックス
    Public FDCTIndex2(15) 'インデックス
    Public FDCTIndex3(15) 'インデックス
    Public FDCTIndex4(15) 'インデックス
    Public FDCTIndex5(15) 'インデックス
    Public FDCTIndex6(15) 'インデックス
    Public FDCTIndex7(15) 'インデックス
    Public FDCTIndex8(15) 'インデックス
    Public FDCTIndex9(15) 'インデックス
    Public FDCTIndex10(15) 'インデックス
    Public FDCTIndex11(15) 'インデックス
    Public FDCTIndex12(15) 'インデックス

    Public FEOTIndex1(15) '軒index
    Public FEOTIndex2(15) '軒index
    Public FEOTIndex3(15) '軒index
    Public FEOTIndex4(15) '軒index
    Public FEOTIndex5(15) '軒index
    Public FEOTIndex6(15) '軒index
    Public FEOTIndex7(15) '軒index
    Public FEOTIndex8(15) '軒index
    Public FEOTIndex9(15) '軒index
    Public FEOTIndex10(15) '軒index
    Public FEOTIndex11(15) '軒index
    Public FEOTIndex12(15) '軒index

    Public FECTIndex1(15) '軒index
    Public FECTIndex2(15) '軒index
    Public FECTIndex3(15) '軒index
    Public FECTIndex4(15) '軒index
    Public FECTIndex5(15) '軒index
    Public FECTIndex6(15) '軒index
    Public FECTIndex7(15) '軒index
    Public FECTIndex8(15) '軒index
    Public FECTIndex9(15) '軒index
    Public FECTIndex10(15) '軒index
    Public FECTIndex11(15) '軒index
    Public FECTIndex12(15) '軒index
End Module
