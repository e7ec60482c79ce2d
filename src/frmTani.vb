' Resets the program's shared calculation state and then loads building data when the OK button is
' pressed. The handler first returns every shared table, wall, glass, floor, lighting, schedule
' and index array to its defaults, along with counters, date parts, check flags and file paths,
' and only then reads the form. A checked radio button selects a fixed .les file under the
' application folder. With no button checked, the file picked in ListBox1 is used instead, and a
' matching text file is opened in WordPad. Each branch asks for Yes/No confirmation before passing
' the path to OpenFile, and because the reset runs first, answering No still leaves all shared
' state cleared.
Option Strict Off
Option Explicit On
Partial Friend Class frmTani
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Runs on every click of cmdOK and ignores both event arguments; all of its effect goes
	''' through shared variables, the radio buttons, ListBox1 and OpenFile. The reset section has no
	''' branches, so it always completes before any dialog appears. Every later Exit Sub therefore
	''' leaves the program in this freshly reset state, not in the state it had before the click.
	''' </summary>
	Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
        '計算エリアのクリア
        Array.Clear(DataTable, 0, DataTable.Length) '計算用データベースの解除
        ' Assigning Nothing to a value-type variable stores that type's default, so a numeric
        ' pointer becomes 0. That is the same result as the literal 0 used for KTargetRec further
        ' down.
        TargetRec1 = Nothing        '計算用のテーブルポインターをクリアする
        ' MaxRec1 is reset together with DataTable and TargetRec1, so the table, its pointer and
        ' its count all describe the same empty state from here on.
        MaxRec1 = Nothing       '計算用のレコード数をクリア
        ' MaxRec1CHG is cleared in the same group as MaxRec1, so neither the live count nor its
        ' CHG counterpart keeps a value from a building loaded earlier.
        MaxRec1CHG = Nothing        '計算用のレコード数値の保存バッファ
        '屋根体のクリア
        Array.Clear(YaneHeki1, 0, YaneHeki1.Length) '計算用屋根体データベースの解除
        Array.Clear(YaneHeki2, 0, YaneHeki2.Length) '計算用屋根体データベースの解除
        Array.Clear(YaneHeki3, 0, YaneHeki3.Length) '計算用屋根体データベースの解除
        Array.Clear(YaneHeki4, 0, YaneHeki4.Length) '計算用屋根体データベースの解除
        Array.Clear(YaneHeki5, 0, YaneHeki5.Length) '計算用屋根体データベースの解除
        Array.Clear(YaneHeki6, 0, YaneHeki6.Length) '計算用屋根体データベースの解除
        Array.Clear(YaneHeki7, 0, YaneHeki7.Length) '計算用屋根体データベースの解除
        Array.Clear(YaneHeki8, 0, YaneHeki8.Length) '計算用屋根体データベースの解除
        Array.Clear(YaneHeki9, 0, YaneHeki9.Length) '計算用屋根体データベースの解除
        Array.Clear(YaneHeki10, 0, YaneHeki10.Length) '計算用屋根体データベースの解除
        Array.Clear(YaneHeki11, 0, YaneHeki11.Length) '計算用屋根体データベースの解除
        Array.Clear(YaneHeki12, 0, YaneHeki12.Length) '計算用屋根体データベースの解除
        ' YaneKage1 to YaneKage12 mirror the twelve YaneHeki arrays number for number, and the
        ' labels call them the shade counterparts. Both sets are cleared together, so for any
        ' number n, YaneHeki n and YaneKage n start from the same empty state.
        Array.Clear(YaneKage1, 0, YaneKage1.Length) '計算用屋根体日陰データベースの解除
        Array.Clear(YaneKage2, 0, YaneKage2.Length) '計算用屋根体日陰データベースの解除
        Array.Clear(YaneKage3, 0, YaneKage3.Length) '計算用屋根体日陰データベースの解除
        Array.Clear(YaneKage4, 0, YaneKage4.Length) '計算用屋根体日陰データベースの解除
        Array.Clear(YaneKage5, 0, YaneKage5.Length) '計算用屋根体日陰データベースの解除
        Array.Clear(YaneKage6, 0, YaneKage6.Length) '計算用屋根体日陰データベースの解除
        Array.Clear(YaneKage7, 0, YaneKage7.Length) '計算用屋根体日陰データベースの解除
        Array.Clear(YaneKage8, 0, YaneKage8.Length) '計算用屋根体日陰データベースの解除
        Array.Clear(YaneKage9, 0, YaneKage9.Length) '計算用屋根体日陰データベースの解除
        Array.Clear(YaneKage10, 0, YaneKage10.Length) '計算用屋根体日陰データベースの解除
        Array.Clear(YaneKage11, 0, YaneKage11.Length) '計算用屋根体日陰データベースの解除
        Array.Clear(YaneKage12, 0, YaneKage12.Length) '計算用屋根体日陰データベースの解除


        '外壁構造
        Array.Clear(GHeki1, 0, GHeki1.Length) '計算用構造体データベースの解除
        Array.Clear(GHeki2, 0, GHeki2.Length) '計算用構造体データベースの解除
        Array.Clear(GHeki3, 0, GHeki3.Length) '計算用構造体データベースの解除
        Array.Clear(GHeki4, 0, GHeki4.Length) '計算用構造体データベースの解除
        Array.Clear(GHeki5, 0, GHeki5.Length) '計算用構造体データベースの解除
        Array.Clear(GHeki6, 0, GHeki6.Length) '計算用構造体データベースの解除
        Array.Clear(GHeki7, 0, GHeki7.Length) '計算用構造体データベースの解除
        Array.Clear(GHeki8, 0, GHeki8.Length) '計算用構造体データベースの解除
        Array.Clear(GHeki9, 0, GHeki9.Length) '計算用構造体データベースの解除
        Array.Clear(GHeki10, 0, GHeki10.Length) '計算用構造体データベースの解除
        Array.Clear(GHeki11, 0, GHeki11.Length) '計算用構造体データベースの解除
        Array.Clear(GHeki12, 0, GHeki12.Length) '計算用構造体データベースの解除
        ' Gkage numbering follows GHeki one for one. Clearing both sets keeps the pair at each
        ' number in step.
        Array.Clear(Gkage1, 0, Gkage1.Length) '計算用構造体日陰データベースの解除
        Array.Clear(Gkage2, 0, Gkage2.Length) '計算用構造体日陰データベースの解除
        Array.Clear(Gkage3, 0, Gkage3.Length) '計算用構造体日陰データベースの解除
        Array.Clear(Gkage4, 0, Gkage4.Length) '計算用構造体日陰データベースの解除
        Array.Clear(Gkage5, 0, Gkage5.Length) '計算用構造体日陰データベースの解除
        Array.Clear(Gkage6, 0, Gkage6.Length) '計算用構造体日陰データベースの解除
        Array.Clear(Gkage7, 0, Gkage7.Length) '計算用構造体日陰データベースの解除
        Array.Clear(Gkage8, 0, Gkage8.Length) '計算用構造体日陰データベースの解除
        Array.Clear(Gkage9, 0, Gkage9.Length) '計算用構造体日陰データベースの解除
        Array.Clear(Gkage10, 0, Gkage10.Length) '計算用構造体日陰データベースの解除
        Array.Clear(Gkage11, 0, Gkage11.Length) '計算用構造体日陰データベースの解除
        Array.Clear(Gkage12, 0, Gkage12.Length) '計算用構造体日陰データベースの解除
        '内壁構造
        Array.Clear(UHeki1, 0, UHeki1.Length) '計算用構造体データベースの解除
        Array.Clear(UHeki2, 0, UHeki2.Length) '計算用構造体データベースの解除
        Array.Clear(UHeki3, 0, UHeki3.Length) '計算用構造体データベースの解除
        Array.Clear(UHeki4, 0, UHeki4.Length) '計算用構造体データベースの解除
        Array.Clear(UHeki5, 0, UHeki5.Length) '計算用構造体データベースの解除
        Array.Clear(UHeki6, 0, UHeki6.Length) '計算用構造体データベースの解除
        Array.Clear(UHeki7, 0, UHeki7.Length) '計算用構造体データベースの解除
        Array.Clear(UHeki8, 0, UHeki8.Length) '計算用構造体データベースの解除
        Array.Clear(UHeki9, 0, UHeki9.Length) '計算用構造体データベースの解除
        Array.Clear(UHeki10, 0, UHeki10.Length) '計算用構造体データベースの解除
        Array.Clear(UHeki11, 0, UHeki11.Length) '計算用構造体データベースの解除
        Array.Clear(UHeki12, 0, UHeki12.Length) '計算用構造体データベースの解除
        ' Ukage n is reset together with UHeki n, for the same reason as the outer-wall shade
        ' arrays.
        Array.Clear(Ukage1, 0, Ukage1.Length) '計算用構造体日陰データベースの解除
        Array.Clear(Ukage2, 0, Ukage2.Length) '計算用構造体日陰データベースの解除
        Array.Clear(Ukage3, 0, Ukage3.Length) '計算用構造体日陰データベースの解除
        Array.Clear(Ukage4, 0, Ukage4.Length) '計算用構造体日陰データベースの解除
        Array.Clear(Ukage5, 0, Ukage5.Length) '計算用構造体日陰データベースの解除
        Array.Clear(Ukage6, 0, Ukage6.Length) '計算用構造体日陰データベースの解除
        Array.Clear(Ukage7, 0, Ukage7.Length) '計算用構造体日陰データベースの解除
        Array.Clear(Ukage8, 0, Ukage8.Length) '計算用構造体日陰データベースの解除
        Array.Clear(Ukage9, 0, Ukage9.Length) '計算用構造体日陰データベースの解除
        Array.Clear(Ukage10, 0, Ukage10.Length) '計算用構造体日陰データベースの解除
        Array.Clear(Ukage11, 0, Ukage11.Length) '計算用構造体日陰データベースの解除
        Array.Clear(Ukage12, 0, Ukage12.Length) '計算用構造体日陰データベースの解除
        '窓ガラス
        Array.Clear(Glass1, 0, Glass1.Length) '計算用窓データベースの解除
        Array.Clear(Glass2, 0, Glass2.Length) '計算用窓データベースの解除
        Array.Clear(Glass3, 0, Glass3.Length) '計算用窓データベースの解除
        Array.Clear(Glass4, 0, Glass4.Length) '計算用窓データベースの解除
        Array.Clear(Glass5, 0, Glass5.Length) '計算用窓データベースの解除
        Array.Clear(Glass6, 0, Glass6.Length) '計算用窓データベースの解除
        Array.Clear(Glass7, 0, Glass7.Length) '計算用窓データベースの解除
        Array.Clear(Glass8, 0, Glass8.Length) '計算用窓データベースの解除
        Array.Clear(Glass9, 0, Glass9.Length) '計算用窓データベースの解除
        Array.Clear(Glass10, 0, Glass10.Length) '計算用窓データベースの解除
        Array.Clear(Glass11, 0, Glass11.Length) '計算用窓データベースの解除
        Array.Clear(Glass12, 0, Glass12.Length) '計算用窓データベースの解除
        '窓ガラス日陰
        Array.Clear(Glasskage1, 0, Glasskage1.Length) '計算用窓ガラス日陰データベースの解除
        Array.Clear(Glasskage2, 0, Glasskage2.Length) '計算用窓ガラス日陰データベースの解除
        Array.Clear(Glasskage3, 0, Glasskage3.Length) '計算用窓ガラス日陰データベースの解除
        Array.Clear(Glasskage4, 0, Glasskage4.Length) '計算用窓ガラス日陰データベースの解除
        Array.Clear(Glasskage5, 0, Glasskage5.Length) '計算用窓ガラス日陰データベースの解除
        Array.Clear(Glasskage6, 0, Glasskage6.Length) '計算用窓ガラス日陰データベースの解除
        Array.Clear(Glasskage7, 0, Glasskage7.Length) '計算用窓ガラス日陰データベースの解除
        Array.Clear(Glasskage8, 0, Glasskage8.Length) '計算用窓ガラス日陰データベースの解除
        Array.Clear(Glasskage9, 0, Glasskage9.Length) '計算用窓ガラス日陰データベースの解除
        Array.Clear(Glasskage10, 0, Glasskage10.Length) '計算用窓ガラス日陰データベースの解除
        Array.Clear(Glasskage11, 0, Glasskage11.Length) '計算用窓ガラス日陰データベースの解除
        Array.Clear(Glasskage12, 0, Glasskage12.Length) '計算用窓ガラス日陰データベースの解除
        '外壁方位別算定用日積算日射量インデックス
        Array.Clear(DOTIndex1, 0, DOTIndex1.Length)
        Array.Clear(DOTIndex2, 0, DOTIndex2.Length)
        Array.Clear(DOTIndex3, 0, DOTIndex3.Length)
        Array.Clear(DOTIndex4, 0, DOTIndex4.Length)
        Array.Clear(DOTIndex5, 0, DOTIndex5.Length)
        Array.Clear(DOTIndex6, 0, DOTIndex6.Length)
        Array.Clear(DOTIndex7, 0, DOTIndex7.Length)
        Array.Clear(DOTIndex8, 0, DOTIndex8.Length)
        Array.Clear(DOTIndex9, 0, DOTIndex9.Length)
        Array.Clear(DOTIndex10, 0, DOTIndex10.Length)
        Array.Clear(DOTIndex11, 0, DOTIndex11.Length)
        Array.Clear(DOTIndex12, 0, DOTIndex12.Length)

        ' DCTIndex1 to DCTIndex12 share the DOT family's numbering, and the two families are
        ' cleared back to back so both start empty.
        Array.Clear(DCTIndex1, 0, DCTIndex1.Length)
        Array.Clear(DCTIndex2, 0, DCTIndex2.Length)
        Array.Clear(DCTIndex3, 0, DCTIndex3.Length)
        Array.Clear(DCTIndex4, 0, DCTIndex4.Length)
        Array.Clear(DCTIndex5, 0, DCTIndex5.Length)
        Array.Clear(DCTIndex6, 0, DCTIndex6.Length)
        Array.Clear(DCTIndex7, 0, DCTIndex7.Length)
        Array.Clear(DCTIndex8, 0, DCTIndex8.Length)
        Array.Clear(DCTIndex9, 0, DCTIndex9.Length)
        Array.Clear(DCTIndex10, 0, DCTIndex10.Length)
        Array.Clear(DCTIndex11, 0, DCTIndex11.Length)
        Array.Clear(DCTIndex12, 0, DCTIndex12.Length)
        '東面外壁方位別算定用インデックス
        Array.Clear(EOTIndex1, 0, EOTIndex1.Length)
        Array.Clear(EOTIndex2, 0, EOTIndex2.Length)
        Array.Clear(EOTIndex3, 0, EOTIndex3.Length)
        Array.Clear(EOTIndex4, 0, EOTIndex4.Length)
        Array.Clear(EOTIndex5, 0, EOTIndex5.Length)
        Array.Clear(EOTIndex6, 0, EOTIndex6.Length)
        Array.Clear(EOTIndex7, 0, EOTIndex7.Length)
        Array.Clear(EOTIndex8, 0, EOTIndex8.Length)
        Array.Clear(EOTIndex9, 0, EOTIndex9.Length)
        Array.Clear(EOTIndex10, 0, EOTIndex10.Length)
        Array.Clear(EOTIndex11, 0, EOTIndex11.Length)
        Array.Clear(EOTIndex12, 0, EOTIndex12.Length)
        '東面外壁温度方位別算定用インデックス
        Array.Clear(ECTIndex1, 0, ECTIndex1.Length)
        Array.Clear(ECTIndex2, 0, ECTIndex2.Length)
        Array.Clear(ECTIndex3, 0, ECTIndex3.Length)
        Array.Clear(ECTIndex4, 0, ECTIndex4.Length)
        Array.Clear(ECTIndex5, 0, ECTIndex5.Length)
        Array.Clear(ECTIndex6, 0, ECTIndex6.Length)
        Array.Clear(ECTIndex7, 0, ECTIndex7.Length)
        Array.Clear(ECTIndex8, 0, ECTIndex8.Length)
        Array.Clear(ECTIndex9, 0, ECTIndex9.Length)
        Array.Clear(ECTIndex10, 0, ECTIndex10.Length)
        Array.Clear(ECTIndex11, 0, ECTIndex11.Length)
        Array.Clear(ECTIndex12, 0, ECTIndex12.Length)


        ' KPSD with KTargetRec, Kmaxrec and KRecord is the K-prefixed table with its own pointer
        ' and counters. It is reset separately from DataTable because the two tables are tracked
        ' by different variables.
        Array.Clear(KPSD, 0, KPSD.Length) '介護部の計算用データベースの解除
        ' For a numeric variable, 0 and Nothing store the same value, so the mixed spelling in
        ' this group makes no difference to the result.
        KTargetRec = 0      '計算用のテーブルポインターをクリアする
        Kmaxrec = Nothing       '計算用のレコード数をクリア
        KRecord = 0         '計算用レコード数の変数を初期化

        ' The Kaiko walls have six numbered members, not twelve: Kaiko1 to Kaiko6, with Kaikokage1
        ' to Kaikokage6 as partners. This group therefore has half as many Clear calls as the
        ' roof, wall and glass groups.
        Array.Clear(Kaiko1, 0, Kaiko1.Length) '介護壁データベースの解除
        Array.Clear(Kaiko2, 0, Kaiko2.Length) '介護壁データベースの解除
        Array.Clear(Kaiko3, 0, Kaiko3.Length) '介護壁データベースの解除
        Array.Clear(Kaiko4, 0, Kaiko4.Length) '介護壁データベースの解除
        Array.Clear(Kaiko5, 0, Kaiko5.Length) '介護壁データベースの解除
        Array.Clear(Kaiko6, 0, Kaiko6.Length) '介護壁データベースの解除
        ' Kaikokage n is cleared alongside Kaiko n, which keeps the six pairs in step.
        Array.Clear(Kaikokage1, 0, Kaikokage1.Length) '介護壁データベースの解除
        Array.Clear(Kaikokage2, 0, Kaikokage2.Length) '介護壁データベースの解除
        Array.Clear(Kaikokage3, 0, Kaikokage3.Length) '介護壁データベースの解除
        Array.Clear(Kaikokage4, 0, Kaikokage4.Length) '介護壁データベースの解除
        Array.Clear(Kaikokage5, 0, Kaikokage5.Length) '介護壁データベースの解除
        Array.Clear(Kaikokage6, 0, Kaikokage6.Length) '介護壁日陰データベースの解除

        '介護壁方位別算定用インデックス
        Array.Clear(KDOTIndex1, 0, KDOTIndex1.Length)
        Array.Clear(KDOTIndex2, 0, KDOTIndex2.Length)
        Array.Clear(KDOTIndex3, 0, KDOTIndex3.Length)
        Array.Clear(KDOTIndex4, 0, KDOTIndex4.Length)
        Array.Clear(KDOTIndex5, 0, KDOTIndex5.Length)
        Array.Clear(KDOTIndex6, 0, KDOTIndex6.Length)

        ' KDCTIndex1 to KDCTIndex6 share KDOTIndex's six-slot numbering.
        Array.Clear(KDCTIndex1, 0, KDCTIndex1.Length)
        Array.Clear(KDCTIndex2, 0, KDCTIndex2.Length)
        Array.Clear(KDCTIndex3, 0, KDCTIndex3.Length)
        Array.Clear(KDCTIndex4, 0, KDCTIndex4.Length)
        Array.Clear(KDCTIndex5, 0, KDCTIndex5.Length)
        Array.Clear(KDCTIndex6, 0, KDCTIndex6.Length)

        '介護東面外壁方位別算定用インデックス
        Array.Clear(KEOTIndex1, 0, KEOTIndex1.Length)
        Array.Clear(KEOTIndex2, 0, KEOTIndex2.Length)
        Array.Clear(KEOTIndex3, 0, KEOTIndex3.Length)
        Array.Clear(KEOTIndex4, 0, KEOTIndex4.Length)
        Array.Clear(KEOTIndex5, 0, KEOTIndex5.Length)
        Array.Clear(KEOTIndex6, 0, KEOTIndex6.Length)
        '介護東面外壁温度方位別算定用インデックス
        Array.Clear(KECTIndex1, 0, KECTIndex1.Length)
        Array.Clear(KECTIndex2, 0, KECTIndex2.Length)
        Array.Clear(KECTIndex3, 0, KECTIndex3.Length)
        Array.Clear(KECTIndex4, 0, KECTIndex4.Length)
        Array.Clear(KECTIndex5, 0, KECTIndex5.Length)
        Array.Clear(KECTIndex6, 0, KECTIndex6.Length)

        ' Ten2Heki1 to Ten2Heki12 hold the two-side exposed floor data named in the label. Some
        ' lines in this run have no label, but all twelve are cleared the same way.
        Array.Clear(Ten2Heki1, 0, Ten2Heki1.Length) '二辺露出床のデータベースの解除
        Array.Clear(Ten2Heki2, 0, Ten2Heki2.Length) '二辺露出床のデータベースの解除
        Array.Clear(Ten2Heki3, 0, Ten2Heki3.Length) '二辺露出床のデータベースの解除
        Array.Clear(Ten2Heki4, 0, Ten2Heki4.Length) '二辺露出床のデータベースの解除
        Array.Clear(Ten2Heki5, 0, Ten2Heki5.Length)
        Array.Clear(Ten2Heki6, 0, Ten2Heki6.Length) '二辺露出床のデータベースの解除
        Array.Clear(Ten2Heki7, 0, Ten2Heki7.Length) '二辺露出床のデータベースの解除
        Array.Clear(Ten2Heki8, 0, Ten2Heki8.Length) '二辺露出床のデータベースの解除
        Array.Clear(Ten2Heki9, 0, Ten2Heki9.Length)
        Array.Clear(Ten2Heki10, 0, Ten2Heki10.Length)
        Array.Clear(Ten2Heki11, 0, Ten2Heki11.Length)
        Array.Clear(Ten2Heki12, 0, Ten2Heki12.Length) '二辺露出床のデータベースの解除
        ' Yuka2Heki1 to Yuka2Heki12 follow as another twelve-member floor set, numbered over the
        ' same range as Ten2Heki.
        Array.Clear(Yuka2Heki1, 0, Yuka2Heki1.Length)
        Array.Clear(Yuka2Heki2, 0, Yuka2Heki2.Length)
        Array.Clear(Yuka2Heki3, 0, Yuka2Heki3.Length)
        Array.Clear(Yuka2Heki4, 0, Yuka2Heki4.Length)
        Array.Clear(Yuka2Heki5, 0, Yuka2Heki5.Length)
        Array.Clear(Yuka2Heki6, 0, Yuka2Heki6.Length)
        Array.Clear(Yuka2Heki7, 0, Yuka2Heki7.Length)
        Array.Clear(Yuka2Heki8, 0, Yuka2Heki8.Length)
        Array.Clear(Yuka2Heki9, 0, Yuka2Heki9.Length)
        Array.Clear(Yuka2Heki10, 0, Yuka2Heki10.Length)
        Array.Clear(Yuka2Heki11, 0, Yuka2Heki11.Length)
        Array.Clear(Yuka2Heki12, 0, Yuka2Heki12.Length)
        ' DomaHeki has four members, DomaHeki1 to DomaHeki4, and its CHG copy further down keeps
        ' the same size.
        Array.Clear(DomaHeki1, 0, DomaHeki1.Length) '土間床の計算用データベースの解除
        Array.Clear(DomaHeki2, 0, DomaHeki2.Length) '土間床の計算用データベースの解除
        Array.Clear(DomaHeki3, 0, DomaHeki3.Length) '土間床の計算用データベースの解除
        Array.Clear(DomaHeki4, 0, DomaHeki4.Length)
        ' Maji2Heki1 to Maji2Heki12 are labelled as partition indexes for the two-side exposed
        ' floor. They use the same twelve-slot range as Ten2Heki.
        Array.Clear(Maji2Heki1, 0, Maji2Heki1.Length) '二辺露出床間仕切インデックス
        Array.Clear(Maji2Heki2, 0, Maji2Heki2.Length) '二辺露出床間仕切インデックス
        Array.Clear(Maji2Heki3, 0, Maji2Heki3.Length) '二辺露出床間仕切インデックス
        Array.Clear(Maji2Heki4, 0, Maji2Heki4.Length) '二辺露出床間仕切インデックス
        Array.Clear(Maji2Heki5, 0, Maji2Heki5.Length)
        Array.Clear(Maji2Heki6, 0, Maji2Heki6.Length) '二辺露出床間仕切インデックス
        Array.Clear(Maji2Heki7, 0, Maji2Heki7.Length) '二辺露出床間仕切インデックス
        Array.Clear(Maji2Heki8, 0, Maji2Heki8.Length) '二辺露出床間仕切インデックス
        Array.Clear(Maji2Heki9, 0, Maji2Heki9.Length)
        Array.Clear(Maji2Heki10, 0, Maji2Heki10.Length)
        Array.Clear(Maji2Heki11, 0, Maji2Heki11.Length) '二辺露出床間仕切インデックス
        Array.Clear(Maji2Heki12, 0, Maji2Heki12.Length) '二辺露出床間仕切インデックス
        ' The SK families run to ten members instead of twelve. SKDSTIndex, SKDETIndex, SKESTIndex
        ' and SKEETIndex each go from 1 to 10, giving forty Clear calls in this run.
        Array.Clear(SKDSTIndex1, 0, SKDSTIndex1.Length)
        Array.Clear(SKDSTIndex2, 0, SKDSTIndex2.Length)
        Array.Clear(SKDSTIndex3, 0, SKDSTIndex3.Length)
        Array.Clear(SKDSTIndex4, 0, SKDSTIndex4.Length)
        Array.Clear(SKDSTIndex5, 0, SKDSTIndex5.Length)
        Array.Clear(SKDSTIndex6, 0, SKDSTIndex6.Length)
        Array.Clear(SKDSTIndex7, 0, SKDSTIndex7.Length)
        Array.Clear(SKDSTIndex8, 0, SKDSTIndex8.Length)
        Array.Clear(SKDSTIndex9, 0, SKDSTIndex9.Length)
        Array.Clear(SKDSTIndex10, 0, SKDSTIndex10.Length)
        ' SKDETIndex follows SKDSTIndex over the same ten slots. The ST/ET pairing repeats below
        ' for the SKES/SKEE families.
        Array.Clear(SKDETIndex1, 0, SKDETIndex1.Length)
        Array.Clear(SKDETIndex2, 0, SKDETIndex2.Length)
        Array.Clear(SKDETIndex3, 0, SKDETIndex3.Length)
        Array.Clear(SKDETIndex4, 0, SKDETIndex4.Length)
        Array.Clear(SKDETIndex5, 0, SKDETIndex5.Length)
        Array.Clear(SKDETIndex6, 0, SKDETIndex6.Length)
        Array.Clear(SKDETIndex7, 0, SKDETIndex7.Length)
        Array.Clear(SKDETIndex8, 0, SKDETIndex8.Length)
        Array.Clear(SKDETIndex9, 0, SKDETIndex9.Length)
        Array.Clear(SKDETIndex10, 0, SKDETIndex10.Length)
        ' SKESTIndex and SKEETIndex mirror the SKDST/SKDET pair, again ten members each.
        Array.Clear(SKESTIndex1, 0, SKESTIndex1.Length)
        Array.Clear(SKESTIndex2, 0, SKESTIndex2.Length)
        Array.Clear(SKESTIndex3, 0, SKESTIndex3.Length)
        Array.Clear(SKESTIndex4, 0, SKESTIndex4.Length)
        Array.Clear(SKESTIndex5, 0, SKESTIndex5.Length)
        Array.Clear(SKESTIndex6, 0, SKESTIndex6.Length)
        Array.Clear(SKESTIndex7, 0, SKESTIndex7.Length)
        Array.Clear(SKESTIndex8, 0, SKESTIndex8.Length)
        Array.Clear(SKESTIndex9, 0, SKESTIndex9.Length)
        Array.Clear(SKESTIndex10, 0, SKESTIndex10.Length)
        Array.Clear(SKEETIndex1, 0, SKEETIndex1.Length)
        Array.Clear(SKEETIndex2, 0, SKEETIndex2.Length)
        Array.Clear(SKEETIndex3, 0, SKEETIndex3.Length)
        Array.Clear(SKEETIndex4, 0, SKEETIndex4.Length)
        Array.Clear(SKEETIndex5, 0, SKEETIndex5.Length)
        Array.Clear(SKEETIndex6, 0, SKEETIndex6.Length)
        Array.Clear(SKEETIndex7, 0, SKEETIndex7.Length)
        Array.Clear(SKEETIndex8, 0, SKEETIndex8.Length)
        Array.Clear(SKEETIndex9, 0, SKEETIndex9.Length)
        Array.Clear(SKEETIndex10, 0, SKEETIndex10.Length)
        ' Shomei1 to Shomei8 are the lighting-condition arrays, an eight-member set. The last
        ' three have no label but are cleared the same way.
        Array.Clear(Shomei1, 0, Shomei1.Length) '照明条件データベースの解除
        Array.Clear(Shomei2, 0, Shomei2.Length) '照明条件データベースの解除
        Array.Clear(Shomei3, 0, Shomei3.Length) '照明条件データベースの解除
        Array.Clear(Shomei4, 0, Shomei4.Length) '照明条件データベースの解除
        Array.Clear(Shomei5, 0, Shomei5.Length) '照明条件データベースの解除
        Array.Clear(Shomei6, 0, Shomei6.Length)
        Array.Clear(Shomei7, 0, Shomei7.Length)
        Array.Clear(Shomei8, 0, Shomei8.Length)

        ' The SH families have eight members, the same count as Shomei: SHDOnTIndex, SHDOffTIndex,
        ' SHEOnTIndex and SHEOffTIndex, each running 1 to 8 and split into On and Off halves.
        Array.Clear(SHDOnTIndex1, 0, SHDOnTIndex1.Length)
        Array.Clear(SHDOnTIndex2, 0, SHDOnTIndex2.Length)
        Array.Clear(SHDOnTIndex3, 0, SHDOnTIndex3.Length)
        Array.Clear(SHDOnTIndex4, 0, SHDOnTIndex4.Length)
        Array.Clear(SHDOnTIndex5, 0, SHDOnTIndex5.Length)
        Array.Clear(SHDOnTIndex6, 0, SHDOnTIndex6.Length)
        Array.Clear(SHDOnTIndex7, 0, SHDOnTIndex7.Length)
        Array.Clear(SHDOnTIndex8, 0, SHDOnTIndex8.Length)
        ' Each Off family is reset right after its On counterpart, so the On/Off pair at each
        ' number starts empty together.
        Array.Clear(SHDOffTIndex1, 0, SHDOffTIndex1.Length)
        Array.Clear(SHDOffTIndex2, 0, SHDOffTIndex2.Length)
        Array.Clear(SHDOffTIndex3, 0, SHDOffTIndex3.Length)
        Array.Clear(SHDOffTIndex4, 0, SHDOffTIndex4.Length)
        Array.Clear(SHDOffTIndex5, 0, SHDOffTIndex5.Length)
        Array.Clear(SHDOffTIndex6, 0, SHDOffTIndex6.Length)
        Array.Clear(SHDOffTIndex7, 0, SHDOffTIndex7.Length)
        Array.Clear(SHDOffTIndex8, 0, SHDOffTIndex8.Length)
        ' SHEOnTIndex and SHEOffTIndex repeat the D-prefixed On/Off pattern with an E in the
        ' prefix.
        Array.Clear(SHEOnTIndex1, 0, SHEOnTIndex1.Length)
        Array.Clear(SHEOnTIndex2, 0, SHEOnTIndex2.Length)
        Array.Clear(SHEOnTIndex3, 0, SHEOnTIndex3.Length)
        Array.Clear(SHEOnTIndex4, 0, SHEOnTIndex4.Length)
        Array.Clear(SHEOnTIndex5, 0, SHEOnTIndex5.Length)
        Array.Clear(SHEOnTIndex6, 0, SHEOnTIndex6.Length)
        Array.Clear(SHEOnTIndex7, 0, SHEOnTIndex7.Length)
        Array.Clear(SHEOnTIndex8, 0, SHEOnTIndex8.Length)
        Array.Clear(SHEOffTIndex1, 0, SHEOffTIndex1.Length)
        Array.Clear(SHEOffTIndex2, 0, SHEOffTIndex2.Length)
        Array.Clear(SHEOffTIndex3, 0, SHEOffTIndex3.Length)
        Array.Clear(SHEOffTIndex4, 0, SHEOffTIndex4.Length)
        Array.Clear(SHEOffTIndex5, 0, SHEOffTIndex5.Length)
        Array.Clear(SHEOffTIndex6, 0, SHEOffTIndex6.Length)
        Array.Clear(SHEOffTIndex7, 0, SHEOffTIndex7.Length)
        Array.Clear(SHEOffTIndex8, 0, SHEOffTIndex8.Length)
        '二重サッシ方位別算定用日積算日射量インデックス
        Array.Clear(JDITIndex1, 0, JDITIndex1.Length)
        Array.Clear(JDITIndex2, 0, JDITIndex2.Length)
        Array.Clear(JDITIndex3, 0, JDITIndex3.Length)
        Array.Clear(JDITIndex4, 0, JDITIndex4.Length)
        Array.Clear(JDITIndex5, 0, JDITIndex5.Length)
        Array.Clear(JDITIndex6, 0, JDITIndex6.Length)
        Array.Clear(JDITIndex7, 0, JDITIndex7.Length)
        Array.Clear(JDITIndex8, 0, JDITIndex8.Length)
        Array.Clear(JDITIndex9, 0, JDITIndex9.Length)
        Array.Clear(JDITIndex10, 0, JDITIndex10.Length)
        Array.Clear(JDITIndex11, 0, JDITIndex11.Length)
        Array.Clear(JDITIndex12, 0, JDITIndex12.Length)

        ' JDOTIndex n shares its number with JDITIndex n, and both sets are cleared in full.
        Array.Clear(JDOTIndex1, 0, JDOTIndex1.Length)
        Array.Clear(JDOTIndex2, 0, JDOTIndex2.Length)
        Array.Clear(JDOTIndex3, 0, JDOTIndex3.Length)
        Array.Clear(JDOTIndex4, 0, JDOTIndex4.Length)
        Array.Clear(JDOTIndex5, 0, JDOTIndex5.Length)
        Array.Clear(JDOTIndex6, 0, JDOTIndex6.Length)
        Array.Clear(JDOTIndex7, 0, JDOTIndex7.Length)
        Array.Clear(JDOTIndex8, 0, JDOTIndex8.Length)
        Array.Clear(JDOTIndex9, 0, JDOTIndex9.Length)
        Array.Clear(JDOTIndex10, 0, JDOTIndex10.Length)
        Array.Clear(JDOTIndex11, 0, JDOTIndex11.Length)
        Array.Clear(JDOTIndex12, 0, JDOTIndex12.Length)

        '東面二重サッシ方位別算定用インデックス

        Array.Clear(JEITIndex1, 0, JEITIndex1.Length)
        Array.Clear(JEITIndex2, 0, JEITIndex2.Length)
        Array.Clear(JEITIndex3, 0, JEITIndex3.Length)
        Array.Clear(JEITIndex4, 0, JEITIndex4.Length)
        Array.Clear(JEITIndex5, 0, JEITIndex5.Length)
        Array.Clear(JEITIndex6, 0, JEITIndex6.Length)
        Array.Clear(JEITIndex7, 0, JEITIndex7.Length)
        Array.Clear(JEITIndex8, 0, JEITIndex8.Length)
        Array.Clear(JEITIndex9, 0, JEITIndex9.Length)
        Array.Clear(JEITIndex10, 0, JEITIndex10.Length)
        Array.Clear(JEITIndex11, 0, JEITIndex11.Length)
        Array.Clear(JEITIndex12, 0, JEITIndex12.Length)

        ' JEOTIndex1 to JEOTIndex12 close the J block, so all four double-sash families are empty
        ' before any loading starts.
        Array.Clear(JEOTIndex1, 0, JEOTIndex1.Length)
        Array.Clear(JEOTIndex2, 0, JEOTIndex2.Length)
        Array.Clear(JEOTIndex3, 0, JEOTIndex3.Length)
        Array.Clear(JEOTIndex4, 0, JEOTIndex4.Length)
        Array.Clear(JEOTIndex5, 0, JEOTIndex5.Length)
        Array.Clear(JEOTIndex6, 0, JEOTIndex6.Length)
        Array.Clear(JEOTIndex7, 0, JEOTIndex7.Length)
        Array.Clear(JEOTIndex8, 0, JEOTIndex8.Length)
        Array.Clear(JEOTIndex9, 0, JEOTIndex9.Length)
        Array.Clear(JEOTIndex10, 0, JEOTIndex10.Length)
        Array.Clear(JEOTIndex11, 0, JEOTIndex11.Length)
        Array.Clear(JEOTIndex12, 0, JEOTIndex12.Length)

        '方位別算定用インデックス
        Array.Clear(KDSTIndex1, 0, KDSTIndex1.Length)
        Array.Clear(KDSTIndex2, 0, KDSTIndex2.Length)
        Array.Clear(KDSTIndex3, 0, KDSTIndex3.Length)
        Array.Clear(KDSTIndex4, 0, KDSTIndex4.Length)
        Array.Clear(KDSTIndex5, 0, KDSTIndex5.Length)
        Array.Clear(KDSTIndex6, 0, KDSTIndex6.Length)
        Array.Clear(KDSTIndex7, 0, KDSTIndex7.Length)
        Array.Clear(KDSTIndex8, 0, KDSTIndex8.Length)
        Array.Clear(KDSTIndex9, 0, KDSTIndex9.Length)
        Array.Clear(KDSTIndex10, 0, KDSTIndex10.Length)
        Array.Clear(KDSTIndex11, 0, KDSTIndex11.Length)
        Array.Clear(KDSTIndex12, 0, KDSTIndex12.Length)

        ' KDETIndex follows KDSTIndex through the same twelve slots.
        Array.Clear(KDETIndex1, 0, KDETIndex1.Length)
        Array.Clear(KDETIndex2, 0, KDETIndex2.Length)
        Array.Clear(KDETIndex3, 0, KDETIndex3.Length)
        Array.Clear(KDETIndex4, 0, KDETIndex4.Length)
        Array.Clear(KDETIndex5, 0, KDETIndex5.Length)
        Array.Clear(KDETIndex6, 0, KDETIndex6.Length)
        Array.Clear(KDETIndex7, 0, KDETIndex7.Length)
        Array.Clear(KDETIndex8, 0, KDETIndex8.Length)
        Array.Clear(KDETIndex9, 0, KDETIndex9.Length)
        Array.Clear(KDETIndex10, 0, KDETIndex10.Length)
        Array.Clear(KDETIndex11, 0, KDETIndex11.Length)
        Array.Clear(KDETIndex12, 0, KDETIndex12.Length)
        ' KESTIndex and KEETIndex complete this block with twelve each, matching the KDST/KDET
        ' pair.
        Array.Clear(KESTIndex1, 0, KESTIndex1.Length)
        Array.Clear(KESTIndex2, 0, KESTIndex2.Length)
        Array.Clear(KESTIndex3, 0, KESTIndex3.Length)
        Array.Clear(KESTIndex4, 0, KESTIndex4.Length)
        Array.Clear(KESTIndex5, 0, KESTIndex5.Length)
        Array.Clear(KESTIndex6, 0, KESTIndex6.Length)
        Array.Clear(KESTIndex7, 0, KESTIndex7.Length)
        Array.Clear(KESTIndex8, 0, KESTIndex8.Length)
        Array.Clear(KESTIndex9, 0, KESTIndex9.Length)
        Array.Clear(KESTIndex10, 0, KESTIndex10.Length)
        Array.Clear(KESTIndex11, 0, KESTIndex11.Length)
        Array.Clear(KESTIndex12, 0, KESTIndex12.Length)
        Array.Clear(KEETIndex1, 0, KEETIndex1.Length)
        Array.Clear(KEETIndex2, 0, KEETIndex2.Length)
        Array.Clear(KEETIndex3, 0, KEETIndex3.Length)
        Array.Clear(KEETIndex4, 0, KEETIndex4.Length)
        Array.Clear(KEETIndex5, 0, KEETIndex5.Length)
        Array.Clear(KEETIndex6, 0, KEETIndex6.Length)
        Array.Clear(KEETIndex7, 0, KEETIndex7.Length)
        Array.Clear(KEETIndex8, 0, KEETIndex8.Length)
        Array.Clear(KEETIndex9, 0, KEETIndex9.Length)
        Array.Clear(KEETIndex10, 0, KEETIndex10.Length)
        Array.Clear(KEETIndex11, 0, KEETIndex11.Length)
        Array.Clear(KEETIndex12, 0, KEETIndex12.Length)

        ' The G-prefixed ST/ET indexes are single arrays, not numbered families, so four calls
        ' reset the whole external temperature/humidity and enthalpy index set.
        Array.Clear(GDSTIndex, 0, GDSTIndex.Length) '外部温湿度SPTインデックス
        Array.Clear(GDETIndex, 0, GDETIndex.Length) '外部温湿度EPTインデックス
        Array.Clear(GESTIndex, 0, GESTIndex.Length) '外部エンタルピーSPTインデックス
        Array.Clear(GEETIndex, 0, GEETIndex.Length) '外部エンタルピーEPTインデックス

        ' ON1 to ON12 and OFF1 to OFF12 are twelve paired sequences. Clearing all twenty-four
        ' means no On or Off entry from earlier data survives for any number.
        Array.Clear(ON1, 0, ON1.Length)      '一連ON1の配列
        Array.Clear(ON2, 0, ON2.Length)      '一連ON2の配列
        Array.Clear(ON3, 0, ON3.Length)      '一連ON3の配列
        Array.Clear(ON4, 0, ON4.Length)      '一連ON4の配列
        Array.Clear(ON5, 0, ON5.Length)      '一連ON5の配列
        Array.Clear(ON6, 0, ON6.Length)      '一連ON6の配列
        Array.Clear(ON7, 0, ON7.Length)      '一連ON7の配列
        Array.Clear(ON8, 0, ON8.Length)      '一連ON8の配列
        Array.Clear(ON9, 0, ON9.Length)      '一連ON9の配列
        Array.Clear(ON10, 0, ON10.Length)      '一連ON10 の配列
        Array.Clear(ON11, 0, ON11.Length)      '一連ON11の配列
        Array.Clear(ON12, 0, ON12.Length)      '一連ON12の配列
        ' Each OFF n is reset in the same pass as ON n, so neither side of a pair survives alone.
        Array.Clear(OFF1, 0, OFF1.Length)   '一連OFF1 の配列
        Array.Clear(OFF2, 0, OFF2.Length)   '一連OFF2 の配列
        Array.Clear(OFF3, 0, OFF3.Length)   '一連OFF3 の配列
        Array.Clear(OFF4, 0, OFF4.Length)   '一連OFF4 の配列
        Array.Clear(OFF5, 0, OFF5.Length)   '一連OFF5 の配列
        Array.Clear(OFF6, 0, OFF6.Length)   '一連OFF6の配列
        Array.Clear(OFF7, 0, OFF7.Length)   '一連OFF7の配列
        Array.Clear(OFF8, 0, OFF8.Length)   '一連OFF8の配列
        Array.Clear(OFF9, 0, OFF9.Length)   '一連OFF9の配列
        Array.Clear(OFF10, 0, OFF10.Length) '一連OFF10の配列
        Array.Clear(OFF11, 0, OFF11.Length) '一連OFF11の配列
        Array.Clear(OFF12, 0, OFF12.Length) '一連OFF12の配列
        '給気空間チェック時用の変数配列の解除
        Array.Clear(SpaceCHK1, 0, SpaceCHK1.Length) '給気空間名前の配列
        Array.Clear(SpaceCHK2, 0, SpaceCHK2.Length) '給気空間名前の配列
        Rec = 0
        '日数の解除
        Summer = Nothing '夏期日数の解除
        SummerA = Nothing '夏期日数の解除
        Winter = Nothing '冬期日数の解除
        WinterA = Nothing '冬期日数の解除
        All = Nothing '全日数の解除
        AllSummer = Nothing '全夏期日数の解除
        AllWinter = Nothing '全冬期日数の解除

        '印刷するかのチェックボックスの初期化
        Chk1B = Nothing    '印刷するかのチェックボックス値の初期化
        Chk2B = Nothing    '印刷するかのチェックボックス値の初期化
        Chk3B = Nothing    '印刷するかのチェックボックス値の初期化
        Chk4B = Nothing    '印刷するかのチェックボックス値の初期化
        Chk5B = Nothing    '印刷するかのチェックボックス値の初期化
        Chk6B = Nothing    '印刷するかのチェックボックス値の初期化
        Chk7B = Nothing    '印刷するかのチェックボックス値の初期化
        Chk8B = Nothing    '印刷するかのチェックボックス値の初期化
        Chk9B = Nothing    '印刷するかのチェックボックス値の初期化
        Chk10B = Nothing    '印刷するかのチェックボックス値の初期化
        Chk11B = Nothing    '印刷するかのチェックボックス値の初期化
        Chk12B = Nothing    '印刷するかのチェックボックス値の初期化
        Chk13B = Nothing    '印刷するかのチェックボックス値の初期化
        Chk14B = Nothing    '印刷するかのチェックボックス値の初期化
        Chk15B = Nothing    '印刷するかのチェックボックス値の初期化
        '図面のためのポインター配列
        SummerSitudo = Nothing
        SummerMaxSitudo = Nothing
        SummerMinSitudo = Nothing
        WinterSitudo = Nothing
        WinterMaxSitudo = Nothing
        WinterMinSitudo = Nothing
        MiddleSitudo = Nothing
        MiddleMaxSitudo = Nothing
        MiddleMinSitudo = Nothing
        ' Atusa1 to Atusa8 form an eight-member group, and CTypeAtusa is reset in the same run by
        ' plain assignment.
        Atusa1 = Nothing
        Atusa2 = Nothing
        Atusa3 = Nothing
        Atusa4 = Nothing
        Atusa5 = Nothing
        Atusa6 = Nothing
        Atusa7 = Nothing
        Atusa8 = Nothing
        CTypeAtusa = Nothing
        ' The name fields get an empty string while most other fields get Nothing. In VB an =
        ' comparison treats "" and Nothing as equal, but calling a method on a Nothing string
        ' raises NullReferenceException, so "" is the safer default for text that may be used
        ' directly.
        Timei = ""   '物件名
        Tatemono = "" '建物名
        ' Year, month and day are kept in separate variables, and the labels give each suffix its
        ' role. No suffix is the document date, 2 and 3 are the calculation start and end, and 4
        ' and 5 are the planning start and end.
        Nen = Nothing '年
        Tuki = Nothing '月
        Niti = Nothing '日
        Namae = "" '　名前
        SpaceKazu = Nothing '　空間数
        ' Ido and Keido are reset with the other header fields; if they are numeric, Nothing
        ' leaves both at 0.
        Ido = Nothing '　緯度
        Keido = Nothing '　経度
        Nen2 = Nothing '年計算開始日
        Tuki2 = Nothing '月計算開始日
        Niti2 = Nothing '日計算開始日
        Nen3 = Nothing '年計算終了日
        Tuki3 = Nothing '月計算終了日
        Niti3 = Nothing '日計算終了日
        Nen4 = Nothing '年計画開始日
        Tuki4 = Nothing '月計画開始日
        Niti4 = Nothing '日計画開始日
        Nen5 = Nothing '年計画終了日
        Tuki5 = Nothing '月計画終了日
        Niti5 = Nothing '日計画終了日
        Nisu = Nothing '日数
        YobiNisu = Nothing '余備日数
        ' Syurui and Hyoji are reset here, and SyuruiA and HyojiA further down. SyuruiA gets the
        ' literal 0 while HyojiA gets Nothing, which store the same value if both are numeric.
        Syurui = Nothing 's シュルイ
        Hyoji = Nothing 'Atusa
        ' The A-suffixed date parts repeat the 2-to-5 scheme of the base set, so each calculation
        ' and planning boundary has two independent copies, and both are reset here.
        Nen2A = Nothing '年計算開始日
        Tuki2A = Nothing '月計算開始日
        Niti2A = Nothing '日計算開始日
        Nen3A = Nothing '年計算終了日
        Tuki3A = Nothing '月計算終了日
        Niti3A = Nothing '日計算終了日
        Nen4A = Nothing '年計画開始日
        Tuki4A = Nothing '月計画開始日
        Niti4A = Nothing '日計画開始日
        Nen5A = Nothing '年計画終了日
        Tuki5A = Nothing '月計画終了日
        Niti5A = Nothing '日計画終了日
        ' The B-suffixed set covers only start dates: 2B for calculation and 4B for planning, with
        ' no end-date members. The CHG block below has Tuki2BCHG and Tuki4BCHG to match.
        Nen2B = Nothing '年計算開始日
        Tuki2B = Nothing '月計算開始日
        Niti2B = Nothing '日計算開始日
        Nen4B = Nothing '年計画開始日
        Tuki4B = Nothing '月計画開始日
        Niti4B = Nothing '日計画開始日
        ' NenA, TukiA and NitiA get the literal 0, and their label calls this a temporary place.
        ' NenC, a few lines down, stands alone with no month or day partner.
        NenA = 0 '年　一旦ここにおいている
        TukiA = 0 '月　一旦ここにおいている
        NitiA = 0 '日　一旦ここにおいている
        SpaceKazuA = Nothing '　空間数
        SyuruiA = 0   's　シュルイ
        HyojiA = Nothing  'Atusa
        NenC = Nothing
        ' Chk1A to Chk20A are the twenty drawing check flags, five more than the fifteen print
        ' flags Chk1B to Chk15B above.
        Chk1A = Nothing '図面のためのチェックボックス
        Chk2A = Nothing '図面のためのチェックボックス
        Chk3A = Nothing '図面のためのチェックボックス
        Chk4A = Nothing '図面のためのチェックボックス
        Chk5A = Nothing '図面のためのチェックボックス
        Chk6A = Nothing '図面のためのチェックボックス
        Chk7A = Nothing '図面のためのチェックボックス
        Chk8A = Nothing '図面のためのチェックボックス
        Chk9A = Nothing '図面のためのチェックボックス
        Chk10A = Nothing '図面のためのチェックボックス
        Chk11A = Nothing '図面のためのチェックボックス
        Chk12A = Nothing '図面のためのチェックボックス
        Chk13A = Nothing '図面のためのチェックボックス
        Chk14A = Nothing '図面のためのチェックボックス
        Chk15A = Nothing '図面のためのチェックボックス
        Chk16A = Nothing '図面のためのチェックボックス
        Chk17A = Nothing '図面のためのチェックボックス
        Chk18A = Nothing '図面のためのチェックボックス
        Chk19A = Nothing '図面のためのチェックボックス
        Chk20A = Nothing '図面のためのチェックボックス

        ' Filename and Lescom are emptied here. Filename is assigned again below whenever a file
        ' is chosen, so it stays empty only when the handler exits early.
        Filename = ""    '選択されたファイルのパス
        Lescom = "" 'Lescomファイルのパス
        ' PSD with TargetRec and maxrec is the base table with its pointer and count, the same
        ' trio pattern as DataTable and KPSD. Record closes this group.
        Array.Clear(PSD, 0, PSD.Length) 'データベースの解除
        TargetRec = Nothing 'テーブルのポインター
        maxrec = Nothing 'レコード数
        ' Names1 to Names8 are eight parallel name arrays. Array.Clear turns a string element into
        ' Nothing, not an empty string.
        Array.Clear(Names1, 0, Names1.Length) ' 名称１のデータベースの解除
        Array.Clear(Names2, 0, Names2.Length) ' 名称２のデータベースの解除
        Array.Clear(Names3, 0, Names3.Length) ' 名称３のデータベースの解除
        Array.Clear(Names4, 0, Names4.Length) ' 名称４のデータベースの解除
        Array.Clear(Names5, 0, Names5.Length) ' 名称５のデータベースの解除
        Array.Clear(Names6, 0, Names6.Length) ' 名称６のデータベースの解除
        Array.Clear(Names7, 0, Names7.Length) ' 名称７のデータベースの解除
        Array.Clear(Names8, 0, Names8.Length) ' 名称８のデータベースの解除
        ' HType and HTypeIndex are cleared together, so neither keeps entries from an earlier load
        ' while the other is empty.
        Array.Clear(HType, 0, HType.Length) ' 方位／Htypeのデータベースの解除
        Array.Clear(HTypeIndex, 0, HTypeIndex.Length) ' HTypeのインデックス配列の解除
        ' Netudentatu and ZenSosu are single arrays, reset in the same step as the name and type
        ' tables.
        Array.Clear(Netudentatu, 0, Netudentatu.Length) '熱電達のデータベースの解除
        Array.Clear(ZenSosu, 0, ZenSosu.Length) '０サポのデータベースの解除
        ' Cname, Cnameindex and the three arrays CAtusa, CNetuyoryo and CNetuden are cleared as
        ' one set. Their labels describe them as the equipment names with their heat profile, heat
        ' amount and heat transfer data.
        Array.Clear(Cname, 0, Cname.Length) ' Cname の配列解除
        Array.Clear(Cnameindex, 0, Cnameindex.Length) ' 計算用Cname の配列解除
        Array.Clear(CAtusa, 0, CAtusa.Length) ' Cname の機器発熱経過データの解除
        Array.Clear(CNetuyoryo, 0, CNetuyoryo.Length) ' Cname の機器発熱量データの解除
        Array.Clear(CNetuden, 0, CNetuden.Length) ' Cname の機器熱電達データの解除
        ' Record is a counter reset with the literal 0, as are KRecord, Rec and BCHG.
        Record = 0      'レコードNo.の解除
        'データーベースの解除
        Array.Clear(PSDCHG, 0, PSDCHG.Length) 'データーベースの解除
        '名称データーベースの解除
        Array.Clear(Names1CHG, 0, Names1CHG.Length) '名称１８０ケタのデータベースの解除
        Array.Clear(Names2CHG, 0, Names2CHG.Length) '名称１８０ケタのデータベースの解除
        Array.Clear(Names3CHG, 0, Names3CHG.Length) '名称１８０ケタのデータベースの解除
        Array.Clear(Names4CHG, 0, Names4CHG.Length) '名称１８０ケタのデータベースの解除
        Array.Clear(Names5CHG, 0, Names5CHG.Length) '名称１８０ケタのデータベースの解除
        Array.Clear(Names6CHG, 0, Names6CHG.Length) '名称１８０ケタのデータベースの解除
        Array.Clear(Names7CHG, 0, Names7CHG.Length) '名称１８０ケタのデータベースの解除
        Array.Clear(Names8CHG, 0, Names8CHG.Length) '名称１８０ケタのデータベースの解除
        ' NetudentatuCHG and the four C-prefixed CHG arrays are the CHG counterparts of
        ' Netudentatu and the Cname group.
        Array.Clear(NetudentatuCHG, 0, NetudentatuCHG.Length) '能力／熱伝達のデータベースの解除
        Array.Clear(CnameCHG, 0, CnameCHG.Length) ' Cname の配列解除
        Array.Clear(CAtusaCHG, 0, CAtusaCHG.Length) ' Cname の機器発熱経過データの解除
        Array.Clear(CNetuyoryoCHG, 0, CNetuyoryoCHG.Length) ' Cname の機器発熱量データの解除
        Array.Clear(CNetudenCHG, 0, CNetudenCHG.Length) ' Cname の機器熱電達データの解除
        '任意時刻指定の機能の初期化
        '２、４、５月用変数の初期化
        TimeiCHG = "" 'タイトル
        TatemonoCHG = "" '建物名
        TukiCHG = Nothing '月開始日
        NitiCHG = Nothing  '日開始日
        NamaeCHG = Nothing  '名前
        SpaceKazuCHG = Nothing  '空間数
        IdoCHG = Nothing  '緯度
        KeidoCHG = Nothing  '経度
        ' The CHG date fields hold only months and days: the first start, the second starts (2B,
        ' 4B) and the ends (3, 5). No year variable appears in the CHG set.
        Tuki2BCHG = Nothing '月二回目の開始月
        Niti2BCHG = Nothing '日二回目の開始月
        Tuki3CHG = Nothing  '月計算終了月
        Niti3CHG = Nothing  '日計算終了月
        Tuki4BCHG = Nothing '月二回目の計画開始月
        Niti4BCHG = Nothing '日二回目の計画開始月
        Tuki5CHG = Nothing  '月計画終了月
        Niti5CHG = Nothing  '日計画終了月
        NisuCHG = Nothing  '日数
        YobiNisuCHG = Nothing  '余備日数
        SyuruiCHG = Nothing  'シュルイ
        HyojiCHG = Nothing  'Atusa
        '部屋データベースの解除
        Array.Clear(DataTableCHG, 0, DataTableCHG.Length) '計算用データベースの解除
        '屋根体のクリア
        Array.Clear(YaneHeki1CHG, 0, YaneHeki1CHG.Length)
        Array.Clear(YaneHeki2CHG, 0, YaneHeki2CHG.Length)
        Array.Clear(YaneHeki3CHG, 0, YaneHeki3CHG.Length)
        Array.Clear(YaneHeki4CHG, 0, YaneHeki4CHG.Length)
        Array.Clear(YaneHeki5CHG, 0, YaneHeki5CHG.Length)
        Array.Clear(YaneHeki6CHG, 0, YaneHeki6CHG.Length)
        Array.Clear(YaneHeki7CHG, 0, YaneHeki7CHG.Length)
        Array.Clear(YaneHeki8CHG, 0, YaneHeki8CHG.Length)
        Array.Clear(YaneHeki9CHG, 0, YaneHeki9CHG.Length)
        Array.Clear(YaneHeki10CHG, 0, YaneHeki10CHG.Length)
        Array.Clear(YaneHeki11CHG, 0, YaneHeki11CHG.Length)
        Array.Clear(YaneHeki12CHG, 0, YaneHeki12CHG.Length)
        Array.Clear(YaneKage1CHG, 0, YaneKage1CHG.Length)
        Array.Clear(YaneKage2CHG, 0, YaneKage2CHG.Length)
        Array.Clear(YaneKage3CHG, 0, YaneKage3CHG.Length)
        Array.Clear(YaneKage4CHG, 0, YaneKage4CHG.Length)
        Array.Clear(YaneKage5CHG, 0, YaneKage5CHG.Length)
        Array.Clear(YaneKage6CHG, 0, YaneKage6CHG.Length)
        Array.Clear(YaneKage7CHG, 0, YaneKage7CHG.Length)
        Array.Clear(YaneKage8CHG, 0, YaneKage8CHG.Length)
        Array.Clear(YaneKage9CHG, 0, YaneKage9CHG.Length)
        Array.Clear(YaneKage10CHG, 0, YaneKage10CHG.Length)
        Array.Clear(YaneKage11CHG, 0, YaneKage11CHG.Length)
        Array.Clear(YaneKage12CHG, 0, YaneKage12CHG.Length)
        '外壁構造
        Array.Clear(GHeki1CHG, 0, GHeki1CHG.Length)
        Array.Clear(GHeki2CHG, 0, GHeki2CHG.Length)
        Array.Clear(GHeki3CHG, 0, GHeki3CHG.Length)
        Array.Clear(GHeki4CHG, 0, GHeki4CHG.Length)
        Array.Clear(GHeki5CHG, 0, GHeki5CHG.Length)
        Array.Clear(GHeki6CHG, 0, GHeki6CHG.Length)
        Array.Clear(GHeki7CHG, 0, GHeki7CHG.Length)
        Array.Clear(GHeki8CHG, 0, GHeki8CHG.Length)
        Array.Clear(GHeki9CHG, 0, GHeki9CHG.Length)
        Array.Clear(GHeki10CHG, 0, GHeki10CHG.Length)
        Array.Clear(GHeki11CHG, 0, GHeki11CHG.Length)
        Array.Clear(GHeki12CHG, 0, GHeki12CHG.Length)
        Array.Clear(Gkage1CHG, 0, Gkage1CHG.Length)
        Array.Clear(Gkage2CHG, 0, Gkage2CHG.Length)
        Array.Clear(Gkage3CHG, 0, Gkage3CHG.Length)
        Array.Clear(Gkage4CHG, 0, Gkage4CHG.Length)
        Array.Clear(Gkage5CHG, 0, Gkage5CHG.Length)
        Array.Clear(Gkage6CHG, 0, Gkage6CHG.Length)
        Array.Clear(Gkage7CHG, 0, Gkage7CHG.Length)
        Array.Clear(Gkage8CHG, 0, Gkage8CHG.Length)
        Array.Clear(Gkage9CHG, 0, Gkage9CHG.Length)
        Array.Clear(Gkage10CHG, 0, Gkage10CHG.Length)
        Array.Clear(Gkage11CHG, 0, Gkage11CHG.Length)
        Array.Clear(Gkage12CHG, 0, Gkage12CHG.Length)
        '内壁構造
        Array.Clear(UHeki1CHG, 0, UHeki1CHG.Length)
        Array.Clear(UHeki2CHG, 0, UHeki2CHG.Length)
        Array.Clear(UHeki3CHG, 0, UHeki3CHG.Length)
        Array.Clear(UHeki4CHG, 0, UHeki4CHG.Length)
        Array.Clear(UHeki5CHG, 0, UHeki5CHG.Length)
        Array.Clear(UHeki6CHG, 0, UHeki6CHG.Length)
        Array.Clear(UHeki7CHG, 0, UHeki7CHG.Length)
        Array.Clear(UHeki8CHG, 0, UHeki8CHG.Length)
        Array.Clear(UHeki9CHG, 0, UHeki9CHG.Length)
        Array.Clear(UHeki10CHG, 0, UHeki10CHG.Length)
        Array.Clear(UHeki11CHG, 0, UHeki11CHG.Length)
        Array.Clear(UHeki12CHG, 0, UHeki12CHG.Length)
        Array.Clear(Ukage1CHG, 0, Ukage1CHG.Length)
        Array.Clear(Ukage2CHG, 0, Ukage2CHG.Length)
        Array.Clear(Ukage3CHG, 0, Ukage3CHG.Length)
        Array.Clear(Ukage4CHG, 0, Ukage4CHG.Length)
        Array.Clear(Ukage5CHG, 0, Ukage5CHG.Length)
        Array.Clear(Ukage6CHG, 0, Ukage6CHG.Length)
        Array.Clear(Ukage7CHG, 0, Ukage7CHG.Length)
        Array.Clear(Ukage8CHG, 0, Ukage8CHG.Length)
        Array.Clear(Ukage9CHG, 0, Ukage9CHG.Length)
        Array.Clear(Ukage10CHG, 0, Ukage10CHG.Length)
        Array.Clear(Ukage11CHG, 0, Ukage11CHG.Length)
        Array.Clear(Ukage12CHG, 0, Ukage12CHG.Length)
        '窓ガラス
        Array.Clear(Glass1CHG, 0, Glass1CHG.Length)
        Array.Clear(Glass2CHG, 0, Glass2CHG.Length)
        Array.Clear(Glass3CHG, 0, Glass3CHG.Length)
        Array.Clear(Glass4CHG, 0, Glass4CHG.Length)
        Array.Clear(Glass5CHG, 0, Glass5CHG.Length)
        Array.Clear(Glass6CHG, 0, Glass6CHG.Length)
        Array.Clear(Glass7CHG, 0, Glass7CHG.Length)
        Array.Clear(Glass8CHG, 0, Glass8CHG.Length)
        Array.Clear(Glass9CHG, 0, Glass9CHG.Length)
        Array.Clear(Glass10CHG, 0, Glass10CHG.Length)
        Array.Clear(Glass11CHG, 0, Glass11CHG.Length)
        Array.Clear(Glass12CHG, 0, Glass12CHG.Length)
        Array.Clear(Glasskage1CHG, 0, Glasskage1CHG.Length)
        Array.Clear(Glasskage2CHG, 0, Glasskage2CHG.Length)
        Array.Clear(Glasskage3CHG, 0, Glasskage3CHG.Length)
        Array.Clear(Glasskage4CHG, 0, Glasskage4CHG.Length)
        Array.Clear(Glasskage5CHG, 0, Glasskage5CHG.Length)
        Array.Clear(Glasskage6CHG, 0, Glasskage6CHG.Length)
        Array.Clear(Glasskage7CHG, 0, Glasskage7CHG.Length)
        Array.Clear(Glasskage8CHG, 0, Glasskage8CHG.Length)
        Array.Clear(Glasskage9CHG, 0, Glasskage9CHG.Length)
        Array.Clear(Glasskage10CHG, 0, Glasskage10CHG.Length)
        Array.Clear(Glasskage11CHG, 0, Glasskage11CHG.Length)
        Array.Clear(Glasskage12CHG, 0, Glasskage12CHG.Length)

        '一辺露出床
        '一辺露出床のデータベースの解除
        Array.Clear(Ten1Heki1CHG, 0, Ten1Heki1CHG.Length)
        Array.Clear(Ten1Heki2CHG, 0, Ten1Heki2CHG.Length)
        Array.Clear(Ten1Heki3CHG, 0, Ten1Heki3CHG.Length)
        Array.Clear(Ten1Heki4CHG, 0, Ten1Heki4CHG.Length)
        Array.Clear(Ten1Heki5CHG, 0, Ten1Heki5CHG.Length)
        Array.Clear(Ten1Heki6CHG, 0, Ten1Heki6CHG.Length)
        Array.Clear(Ten1Heki7CHG, 0, Ten1Heki7CHG.Length)
        Array.Clear(Ten1Heki8CHG, 0, Ten1Heki8CHG.Length)

        '二辺露出床一辺側のデータベースの解除
        Array.Clear(Ten2Heki1CHG, 0, Ten2Heki1CHG.Length)
        Array.Clear(Ten2Heki2CHG, 0, Ten2Heki2CHG.Length)
        Array.Clear(Ten2Heki3CHG, 0, Ten2Heki3CHG.Length)
        Array.Clear(Ten2Heki4CHG, 0, Ten2Heki4CHG.Length)
        Array.Clear(Ten2Heki5CHG, 0, Ten2Heki5CHG.Length)
        Array.Clear(Ten2Heki6CHG, 0, Ten2Heki6CHG.Length)
        Array.Clear(Ten2Heki7CHG, 0, Ten2Heki7CHG.Length)
        Array.Clear(Ten2Heki8CHG, 0, Ten2Heki8CHG.Length)
        Array.Clear(Ten2Heki9CHG, 0, Ten2Heki9CHG.Length)
        Array.Clear(Ten2Heki10CHG, 0, Ten2Heki10CHG.Length)
        Array.Clear(Ten2Heki11CHG, 0, Ten2Heki11CHG.Length)
        Array.Clear(Ten2Heki12CHG, 0, Ten2Heki12CHG.Length)

        '二辺露出床逆側のデータベースの解除
        Array.Clear(Yuka1Heki1CHG, 0, Yuka1Heki1CHG.Length)
        Array.Clear(Yuka1Heki2CHG, 0, Yuka1Heki2CHG.Length)
        Array.Clear(Yuka1Heki3CHG, 0, Yuka1Heki3CHG.Length)
        Array.Clear(Yuka1Heki4CHG, 0, Yuka1Heki4CHG.Length)
        Array.Clear(Yuka1Heki5CHG, 0, Yuka1Heki5CHG.Length)
        Array.Clear(Yuka1Heki6CHG, 0, Yuka1Heki6CHG.Length)
        Array.Clear(Yuka1Heki7CHG, 0, Yuka1Heki7CHG.Length)
        Array.Clear(Yuka1Heki8CHG, 0, Yuka1Heki8CHG.Length)

        '二辺露出床基本のデータベースの解除
        Array.Clear(Yuka2Heki1CHG, 0, Yuka2Heki1CHG.Length)
        Array.Clear(Yuka2Heki2CHG, 0, Yuka2Heki2CHG.Length)
        Array.Clear(Yuka2Heki3CHG, 0, Yuka2Heki3CHG.Length)
        Array.Clear(Yuka2Heki4CHG, 0, Yuka2Heki4CHG.Length)
        Array.Clear(Yuka2Heki5CHG, 0, Yuka2Heki5CHG.Length)
        Array.Clear(Yuka2Heki6CHG, 0, Yuka2Heki6CHG.Length)
        Array.Clear(Yuka2Heki7CHG, 0, Yuka2Heki7CHG.Length)
        Array.Clear(Yuka2Heki8CHG, 0, Yuka2Heki8CHG.Length)
        Array.Clear(Yuka2Heki9CHG, 0, Yuka2Heki9CHG.Length)
        Array.Clear(Yuka2Heki10CHG, 0, Yuka2Heki10CHG.Length)
        Array.Clear(Yuka2Heki11CHG, 0, Yuka2Heki11CHG.Length)
        Array.Clear(Yuka2Heki12CHG, 0, Yuka2Heki12CHG.Length)

        '土間床のデータベースの解除
        Array.Clear(DomaHeki1CHG, 0, DomaHeki1CHG.Length) '土間床の計算用データベースの解除
        Array.Clear(DomaHeki2CHG, 0, DomaHeki2CHG.Length) '土間床の計算用データベースの解除
        Array.Clear(DomaHeki3CHG, 0, DomaHeki3CHG.Length) '土間床の計算用データベースの解除
        Array.Clear(DomaHeki4CHG, 0, DomaHeki4CHG.Length) '土間床の計算用データベースの解除
        '二辺露出床間仕切インデックス
        Array.Clear(Maji2Heki1CHG, 0, Maji2Heki1CHG.Length)
        Array.Clear(Maji2Heki2CHG, 0, Maji2Heki2CHG.Length)
        Array.Clear(Maji2Heki3CHG, 0, Maji2Heki3CHG.Length)
        Array.Clear(Maji2Heki4CHG, 0, Maji2Heki4CHG.Length)
        Array.Clear(Maji2Heki5CHG, 0, Maji2Heki5CHG.Length)
        Array.Clear(Maji2Heki6CHG, 0, Maji2Heki6CHG.Length)
        Array.Clear(Maji2Heki7CHG, 0, Maji2Heki7CHG.Length)
        Array.Clear(Maji2Heki8CHG, 0, Maji2Heki8CHG.Length)
        Array.Clear(Maji2Heki9CHG, 0, Maji2Heki9CHG.Length)
        Array.Clear(Maji2Heki10CHG, 0, Maji2Heki10CHG.Length)
        Array.Clear(Maji2Heki11CHG, 0, Maji2Heki11CHG.Length)
        Array.Clear(Maji2Heki12CHG, 0, Maji2Heki12CHG.Length)
        '照明条件データベースの解除
        Array.Clear(Shomei1CHG, 0, Shomei1CHG.Length) '照明条件データベースの解除
        Array.Clear(Shomei2CHG, 0, Shomei2CHG.Length) '照明条件データベースの解除
        Array.Clear(Shomei3CHG, 0, Shomei3CHG.Length) '照明条件データベースの解除
        Array.Clear(Shomei4CHG, 0, Shomei4CHG.Length) '照明条件データベースの解除
        Array.Clear(Shomei5CHG, 0, Shomei5CHG.Length) '照明条件データベースの解除
        Array.Clear(Shomei6CHG, 0, Shomei6CHG.Length)
        Array.Clear(Shomei7CHG, 0, Shomei7CHG.Length)
        Array.Clear(Shomei8CHG, 0, Shomei8CHG.Length)

        '一連ONの配列
        Array.Clear(ON1CHG, 0, ON1CHG.Length)   '一連ON1の配列
        Array.Clear(ON2CHG, 0, ON2CHG.Length)   '一連ON2の配列
        Array.Clear(ON3CHG, 0, ON3CHG.Length)   '一連ON3の配列
        Array.Clear(ON4CHG, 0, ON4CHG.Length)   '一連ON4の配列
        Array.Clear(ON5CHG, 0, ON5CHG.Length)   '一連ON5の配列
        Array.Clear(ON6CHG, 0, ON6CHG.Length)   '一連ON6の配列
        Array.Clear(ON7CHG, 0, ON7CHG.Length)   '一連ON7の配列
        Array.Clear(ON8CHG, 0, ON8CHG.Length)   '一連ON8の配列
        Array.Clear(ON9CHG, 0, ON9CHG.Length)   '一連ON9の配列
        Array.Clear(ON10CHG, 0, ON10CHG.Length) '一連ON10 の配列
        Array.Clear(ON11CHG, 0, ON11CHG.Length) '一連ON11の配列
        Array.Clear(ON12CHG, 0, ON12CHG.Length) '一連ON12の配列
        '一連OFFの配列
        Array.Clear(OFF1CHG, 0, OFF1CHG.Length) '一連OFF1 の配列
        Array.Clear(OFF2CHG, 0, OFF2CHG.Length) '一連OFF2 の配列
        Array.Clear(OFF3CHG, 0, OFF3CHG.Length) '一連OFF3 の配列
        Array.Clear(OFF4CHG, 0, OFF4CHG.Length) '一連OFF4 の配列
        Array.Clear(OFF5CHG, 0, OFF5CHG.Length) '一連OFF5 の配列
        Array.Clear(OFF6CHG, 0, OFF6CHG.Length) '一連OFF6の配列
        Array.Clear(OFF7CHG, 0, OFF7CHG.Length) '一連OFF7の配列
        Array.Clear(OFF8CHG, 0, OFF8CHG.Length) '一連OFF8の配列
        Array.Clear(OFF9CHG, 0, OFF9CHG.Length) '一連OFF9の配列
        Array.Clear(OFF10CHG, 0, OFF10CHG.Length) '一連OFF10の配列
        Array.Clear(OFF11CHG, 0, OFF11CHG.Length) '一連OFF11の配列
        Array.Clear(OFF12CHG, 0, OFF12CHG.Length) '一連OFF12の配列

        ' BCHG is a counter zeroed with the literal 0. Kage, Target and Max then reset a shade
        ' table with its pointer and count, the same trio pattern as PSD, TargetRec and maxrec.
        BCHG = 0      'レコードNo.の解除
        Array.Clear(Kage, 0, Kage.Length) 'データベースの解除
        Target = 0 'テーブルのポインター
        Max = Nothing ' レコード数
        Array.Clear(K, 0, K.Length) '計算用窓压の日陰の用データーベース（各室）
        Array.Clear(HG, 0, HG.Length) '熱の移動の計算用データーベース（各室）
        R = 0

        '計算用日陰順
        Array.Clear(KageCHG, 0, KageCHG.Length) 'データベースの解除
        '計算用熱の移動順
        Array.Clear(HGCHG, 0, HGCHG.Length) '熱の移動計算データベース

        ' WeatherData is cleared here, so no weather value from an earlier load remains after the
        ' reset.
        Array.Clear(WeatherData, 0, WeatherData.Length) '気象データの配列解除
        ' SummerDate1B and WinterDate1B are the two design-day dates. If they are Date variables,
        ' Nothing sets them to that type's default, midnight on 1 January of year 1.
        SummerDate1B = Nothing '夏期設計用日付の初期化
        WinterDate1B = Nothing '冬期設計用日付の初期化
        ElseSyuruiA = Nothing
        '東面二重サッシ方位別算定用インデックス
        Array.Clear(WDOTIndex1, 0, WDOTIndex1.Length)
        Array.Clear(WDOTIndex2, 0, WDOTIndex2.Length)
        Array.Clear(WDOTIndex3, 0, WDOTIndex3.Length)
        Array.Clear(WDOTIndex4, 0, WDOTIndex4.Length)
        Array.Clear(WDOTIndex5, 0, WDOTIndex5.Length)
        Array.Clear(WDOTIndex6, 0, WDOTIndex6.Length)
        Array.Clear(WDOTIndex7, 0, WDOTIndex7.Length)
        Array.Clear(WDOTIndex8, 0, WDOTIndex8.Length)
        Array.Clear(WDOTIndex9, 0, WDOTIndex9.Length)
        Array.Clear(WDOTIndex10, 0, WDOTIndex10.Length)
        Array.Clear(WDOTIndex11, 0, WDOTIndex11.Length)
        Array.Clear(WDOTIndex12, 0, WDOTIndex12.Length)
        ' WDCTIndex is reset right after WDOTIndex, the same order used in every quartet.
        Array.Clear(WDCTIndex1, 0, WDCTIndex1.Length)
        Array.Clear(WDCTIndex2, 0, WDCTIndex2.Length)
        Array.Clear(WDCTIndex3, 0, WDCTIndex3.Length)
        Array.Clear(WDCTIndex4, 0, WDCTIndex4.Length)
        Array.Clear(WDCTIndex5, 0, WDCTIndex5.Length)
        Array.Clear(WDCTIndex6, 0, WDCTIndex6.Length)
        Array.Clear(WDCTIndex7, 0, WDCTIndex7.Length)
        Array.Clear(WDCTIndex8, 0, WDCTIndex8.Length)
        Array.Clear(WDCTIndex9, 0, WDCTIndex9.Length)
        Array.Clear(WDCTIndex10, 0, WDCTIndex10.Length)
        Array.Clear(WDCTIndex11, 0, WDCTIndex11.Length)
        Array.Clear(WDCTIndex12, 0, WDCTIndex12.Length)
        '東面二重サッシ方位別算定用インデックス
        Array.Clear(WEOTIndex1, 0, WEOTIndex1.Length)
        Array.Clear(WEOTIndex2, 0, WEOTIndex2.Length)
        Array.Clear(WEOTIndex3, 0, WEOTIndex3.Length)
        Array.Clear(WEOTIndex4, 0, WEOTIndex4.Length)
        Array.Clear(WEOTIndex5, 0, WEOTIndex5.Length)
        Array.Clear(WEOTIndex6, 0, WEOTIndex6.Length)
        Array.Clear(WEOTIndex7, 0, WEOTIndex7.Length)
        Array.Clear(WEOTIndex8, 0, WEOTIndex8.Length)
        Array.Clear(WEOTIndex9, 0, WEOTIndex9.Length)
        Array.Clear(WEOTIndex10, 0, WEOTIndex10.Length)
        Array.Clear(WEOTIndex11, 0, WEOTIndex11.Length)
        Array.Clear(WEOTIndex12, 0, WEOTIndex12.Length)
        '東面二重サッシ方位別算定用インデックス
        Array.Clear(WECTIndex1, 0, WECTIndex1.Length)
        Array.Clear(WECTIndex2, 0, WECTIndex2.Length)
        Array.Clear(WECTIndex3, 0, WECTIndex3.Length)
        Array.Clear(WECTIndex4, 0, WECTIndex4.Length)
        Array.Clear(WECTIndex5, 0, WECTIndex5.Length)
        Array.Clear(WECTIndex6, 0, WECTIndex6.Length)
        Array.Clear(WECTIndex7, 0, WECTIndex7.Length)
        Array.Clear(WECTIndex8, 0, WECTIndex8.Length)
        Array.Clear(WECTIndex9, 0, WECTIndex9.Length)
        Array.Clear(WECTIndex10, 0, WECTIndex10.Length)
        Array.Clear(WECTIndex11, 0, WECTIndex11.Length)
        Array.Clear(WECTIndex12, 0, WECTIndex12.Length)

        '単一サッシの次数選択


        Array.Clear(SWDOTIndex1, 0, SWDOTIndex1.Length)
        Array.Clear(SWDOTIndex2, 0, SWDOTIndex2.Length)
        Array.Clear(SWDOTIndex3, 0, SWDOTIndex3.Length)
        Array.Clear(SWDOTIndex4, 0, SWDOTIndex4.Length)
        Array.Clear(SWDOTIndex5, 0, SWDOTIndex5.Length)
        Array.Clear(SWDOTIndex6, 0, SWDOTIndex6.Length)
        Array.Clear(SWDOTIndex7, 0, SWDOTIndex7.Length)
        Array.Clear(SWDOTIndex8, 0, SWDOTIndex8.Length)
        Array.Clear(SWDOTIndex9, 0, SWDOTIndex9.Length)
        Array.Clear(SWDOTIndex10, 0, SWDOTIndex10.Length)
        Array.Clear(SWDOTIndex11, 0, SWDOTIndex11.Length)
        Array.Clear(SWDOTIndex12, 0, SWDOTIndex12.Length)
        Array.Clear(SWDCTIndex1, 0, SWDCTIndex1.Length)
        Array.Clear(SWDCTIndex2, 0, SWDCTIndex2.Length)
        Array.Clear(SWDCTIndex3, 0, SWDCTIndex3.Length)
        Array.Clear(SWDCTIndex4, 0, SWDCTIndex4.Length)
        Array.Clear(SWDCTIndex5, 0, SWDCTIndex5.Length)
        Array.Clear(SWDCTIndex6, 0, SWDCTIndex6.Length)
        Array.Clear(SWDCTIndex7, 0, SWDCTIndex7.Length)
        Array.Clear(SWDCTIndex8, 0, SWDCTIndex8.Length)
        Array.Clear(SWDCTIndex9, 0, SWDCTIndex9.Length)
        Array.Clear(SWDCTIndex10, 0, SWDCTIndex10.Length)
        Array.Clear(SWDCTIndex11, 0, SWDCTIndex11.Length)
        Array.Clear(SWDCTIndex12, 0, SWDCTIndex12.Length)
        '東面二単一サッシ
        Array.Clear(SWEOTIndex1, 0, SWEOTIndex1.Length)
        Array.Clear(SWEOTIndex2, 0, SWEOTIndex2.Length)
        Array.Clear(SWEOTIndex3, 0, SWEOTIndex3.Length)
        Array.Clear(SWEOTIndex4, 0, SWEOTIndex4.Length)
        Array.Clear(SWEOTIndex5, 0, SWEOTIndex5.Length)
        Array.Clear(SWEOTIndex6, 0, SWEOTIndex6.Length)
        Array.Clear(SWEOTIndex7, 0, SWEOTIndex7.Length)
        Array.Clear(SWEOTIndex8, 0, SWEOTIndex8.Length)
        Array.Clear(SWEOTIndex9, 0, SWEOTIndex9.Length)
        Array.Clear(SWEOTIndex10, 0, SWEOTIndex10.Length)
        Array.Clear(SWEOTIndex11, 0, SWEOTIndex11.Length)
        Array.Clear(SWEOTIndex12, 0, SWEOTIndex12.Length)
        '東面二単一サッシ温度
        Array.Clear(SWECTIndex1, 0, SWECTIndex1.Length)
        Array.Clear(SWECTIndex2, 0, SWECTIndex2.Length)
        Array.Clear(SWECTIndex3, 0, SWECTIndex3.Length)
        Array.Clear(SWECTIndex4, 0, SWECTIndex4.Length)
        Array.Clear(SWECTIndex5, 0, SWECTIndex5.Length)
        Array.Clear(SWECTIndex6, 0, SWECTIndex6.Length)
        Array.Clear(SWECTIndex7, 0, SWECTIndex7.Length)
        Array.Clear(SWECTIndex8, 0, SWECTIndex8.Length)
        Array.Clear(SWECTIndex9, 0, SWECTIndex9.Length)
        Array.Clear(SWECTIndex10, 0, SWECTIndex10.Length)
        Array.Clear(SWECTIndex11, 0, SWECTIndex11.Length)
        Array.Clear(SWECTIndex12, 0, SWECTIndex12.Length)

        ' 手前単一サッシ次数選択
        Array.Clear(TSWDOTIndex1, 0, TSWDOTIndex1.Length)
        Array.Clear(TSWDOTIndex2, 0, TSWDOTIndex2.Length)
        Array.Clear(TSWDOTIndex3, 0, TSWDOTIndex3.Length)
        Array.Clear(TSWDOTIndex4, 0, TSWDOTIndex4.Length)
        Array.Clear(TSWDOTIndex5, 0, TSWDOTIndex5.Length)
        Array.Clear(TSWDOTIndex6, 0, TSWDOTIndex6.Length)
        Array.Clear(TSWDOTIndex7, 0, TSWDOTIndex7.Length)
        Array.Clear(TSWDOTIndex8, 0, TSWDOTIndex8.Length)
        Array.Clear(TSWDOTIndex9, 0, TSWDOTIndex9.Length)
        Array.Clear(TSWDOTIndex10, 0, TSWDOTIndex10.Length)
        Array.Clear(TSWDOTIndex11, 0, TSWDOTIndex11.Length)
        Array.Clear(TSWDOTIndex12, 0, TSWDOTIndex12.Length)
        Array.Clear(TSWDCTIndex1, 0, TSWDCTIndex1.Length)
        Array.Clear(TSWDCTIndex2, 0, TSWDCTIndex2.Length)
        Array.Clear(TSWDCTIndex3, 0, TSWDCTIndex3.Length)
        Array.Clear(TSWDCTIndex4, 0, TSWDCTIndex4.Length)
        Array.Clear(TSWDCTIndex5, 0, TSWDCTIndex5.Length)
        Array.Clear(TSWDCTIndex6, 0, TSWDCTIndex6.Length)
        Array.Clear(TSWDCTIndex7, 0, TSWDCTIndex7.Length)
        Array.Clear(TSWDCTIndex8, 0, TSWDCTIndex8.Length)
        Array.Clear(TSWDCTIndex9, 0, TSWDCTIndex9.Length)
        Array.Clear(TSWDCTIndex10, 0, TSWDCTIndex10.Length)
        Array.Clear(TSWDCTIndex11, 0, TSWDCTIndex11.Length)
        Array.Clear(TSWDCTIndex12, 0, TSWDCTIndex12.Length)
        '東面二 手前単一サッシ
        Array.Clear(TSWEOTIndex1, 0, TSWEOTIndex1.Length)
        Array.Clear(TSWEOTIndex2, 0, TSWEOTIndex2.Length)
        Array.Clear(TSWEOTIndex3, 0, TSWEOTIndex3.Length)
        Array.Clear(TSWEOTIndex4, 0, TSWEOTIndex4.Length)
        Array.Clear(TSWEOTIndex5, 0, TSWEOTIndex5.Length)
        Array.Clear(TSWEOTIndex6, 0, TSWEOTIndex6.Length)
        Array.Clear(TSWEOTIndex7, 0, TSWEOTIndex7.Length)
        Array.Clear(TSWEOTIndex8, 0, TSWEOTIndex8.Length)
        Array.Clear(TSWEOTIndex9, 0, TSWEOTIndex9.Length)
        Array.Clear(TSWEOTIndex10, 0, TSWEOTIndex10.Length)
        Array.Clear(TSWEOTIndex11, 0, TSWEOTIndex11.Length)
        Array.Clear(TSWEOTIndex12, 0, TSWEOTIndex12.Length)
        ' 手前単一サッシ
        Array.Clear(TSWECTIndex1, 0, TSWECTIndex1.Length)
        Array.Clear(TSWECTIndex2, 0, TSWECTIndex2.Length)
        Array.Clear(TSWECTIndex3, 0, TSWECTIndex3.Length)
        Array.Clear(TSWECTIndex4, 0, TSWECTIndex4.Length)
        Array.Clear(TSWECTIndex5, 0, TSWECTIndex5.Length)
        Array.Clear(TSWECTIndex6, 0, TSWECTIndex6.Length)
        Array.Clear(TSWECTIndex7, 0, TSWECTIndex7.Length)
        Array.Clear(TSWECTIndex8, 0, TSWECTIndex8.Length)
        Array.Clear(TSWECTIndex9, 0, TSWECTIndex9.Length)
        Array.Clear(TSWECTIndex10, 0, TSWECTIndex10.Length)
        Array.Clear(TSWECTIndex11, 0, TSWECTIndex11.Length)
        Array.Clear(TSWECTIndex12, 0, TSWECTIndex12.Length)
        '雨戸単一サッシの次数選択

        ' 雨戸単一サッシ方位別算定用インデックス

        Array.Clear(YSWDOTIndex1, 0, YSWDOTIndex1.Length)
        Array.Clear(YSWDOTIndex2, 0, YSWDOTIndex2.Length)
        Array.Clear(YSWDOTIndex3, 0, YSWDOTIndex3.Length)
        Array.Clear(YSWDOTIndex4, 0, YSWDOTIndex4.Length)
        Array.Clear(YSWDOTIndex5, 0, YSWDOTIndex5.Length)
        Array.Clear(YSWDOTIndex6, 0, YSWDOTIndex6.Length)
        Array.Clear(YSWDOTIndex7, 0, YSWDOTIndex7.Length)
        Array.Clear(YSWDOTIndex8, 0, YSWDOTIndex8.Length)
        Array.Clear(YSWDOTIndex9, 0, YSWDOTIndex9.Length)
        Array.Clear(YSWDOTIndex10, 0, YSWDOTIndex10.Length)
        Array.Clear(YSWDOTIndex11, 0, YSWDOTIndex11.Length)
        Array.Clear(YSWDOTIndex12, 0, YSWDOTIndex12.Length)
        Array.Clear(YSWDCTIndex1, 0, YSWDCTIndex1.Length)
        Array.Clear(YSWDCTIndex2, 0, YSWDCTIndex2.Length)
        Array.Clear(YSWDCTIndex3, 0, YSWDCTIndex3.Length)
        Array.Clear(YSWDCTIndex4, 0, YSWDCTIndex4.Length)
        Array.Clear(YSWDCTIndex5, 0, YSWDCTIndex5.Length)
        Array.Clear(YSWDCTIndex6, 0, YSWDCTIndex6.Length)
        Array.Clear(YSWDCTIndex7, 0, YSWDCTIndex7.Length)
        Array.Clear(YSWDCTIndex8, 0, YSWDCTIndex8.Length)
        Array.Clear(YSWDCTIndex9, 0, YSWDCTIndex9.Length)
        Array.Clear(YSWDCTIndex10, 0, YSWDCTIndex10.Length)
        Array.Clear(YSWDCTIndex11, 0, YSWDCTIndex11.Length)
        Array.Clear(YSWDCTIndex12, 0, YSWDCTIndex12.Length)
        '雨単一サッシ
        Array.Clear(YSWEOTIndex1, 0, YSWEOTIndex1.Length)
        Array.Clear(YSWEOTIndex2, 0, YSWEOTIndex2.Length)
        Array.Clear(YSWEOTIndex3, 0, YSWEOTIndex3.Length)
        Array.Clear(YSWEOTIndex4, 0, YSWEOTIndex4.Length)
        Array.Clear(YSWEOTIndex5, 0, YSWEOTIndex5.Length)
        Array.Clear(YSWEOTIndex6, 0, YSWEOTIndex6.Length)
        Array.Clear(YSWEOTIndex7, 0, YSWEOTIndex7.Length)
        Array.Clear(YSWEOTIndex8, 0, YSWEOTIndex8.Length)
        Array.Clear(YSWEOTIndex9, 0, YSWEOTIndex9.Length)
        Array.Clear(YSWEOTIndex10, 0, YSWEOTIndex10.Length)
        Array.Clear(YSWEOTIndex11, 0, YSWEOTIndex11.Length)
        Array.Clear(YSWEOTIndex12, 0, YSWEOTIndex12.Length)
        ' 雨戸単一サッシ温度

        Array.Clear(YSWECTIndex1, 0, YSWECTIndex1.Length)
        Array.Clear(YSWECTIndex2, 0, YSWECTIndex2.Length)
        Array.Clear(YSWECTIndex3, 0, YSWECTIndex3.Length)
        Array.Clear(YSWECTIndex4, 0, YSWECTIndex4.Length)
        Array.Clear(YSWECTIndex5, 0, YSWECTIndex5.Length)
        Array.Clear(YSWECTIndex6, 0, YSWECTIndex6.Length)
        Array.Clear(YSWECTIndex7, 0, YSWECTIndex7.Length)
        Array.Clear(YSWECTIndex8, 0, YSWECTIndex8.Length)
        Array.Clear(YSWECTIndex9, 0, YSWECTIndex9.Length)
        Array.Clear(YSWECTIndex10, 0, YSWECTIndex10.Length)
        Array.Clear(YSWECTIndex11, 0, YSWECTIndex11.Length)
        Array.Clear(YSWECTIndex12, 0, YSWECTIndex12.Length)
        '雨戸格子単一サッシの次数選択

        ' 雨戸格子単一サッシ方位別算定用インデックス
        Array.Clear(GSWDOTIndex1, 0, GSWDOTIndex1.Length)
        Array.Clear(GSWDOTIndex2, 0, GSWDOTIndex2.Length)
        Array.Clear(GSWDOTIndex3, 0, GSWDOTIndex3.Length)
        Array.Clear(GSWDOTIndex4, 0, GSWDOTIndex4.Length)
        Array.Clear(GSWDOTIndex5, 0, GSWDOTIndex5.Length)
        Array.Clear(GSWDOTIndex6, 0, GSWDOTIndex6.Length)
        Array.Clear(GSWDOTIndex7, 0, GSWDOTIndex7.Length)
        Array.Clear(GSWDOTIndex8, 0, GSWDOTIndex8.Length)
        Array.Clear(GSWDOTIndex9, 0, GSWDOTIndex9.Length)
        Array.Clear(GSWDOTIndex10, 0, GSWDOTIndex10.Length)
        Array.Clear(GSWDOTIndex11, 0, GSWDOTIndex11.Length)
        Array.Clear(GSWDOTIndex12, 0, GSWDOTIndex12.Length)
        Array.Clear(GSWDCTIndex1, 0, GSWDCTIndex1.Length)
        Array.Clear(GSWDCTIndex2, 0, GSWDCTIndex2.Length)
        Array.Clear(GSWDCTIndex3, 0, GSWDCTIndex3.Length)
        Array.Clear(GSWDCTIndex4, 0, GSWDCTIndex4.Length)
        Array.Clear(GSWDCTIndex5, 0, GSWDCTIndex5.Length)
        Array.Clear(GSWDCTIndex6, 0, GSWDCTIndex6.Length)
        Array.Clear(GSWDCTIndex7, 0, GSWDCTIndex7.Length)
        Array.Clear(GSWDCTIndex8, 0, GSWDCTIndex8.Length)
        Array.Clear(GSWDCTIndex9, 0, GSWDCTIndex9.Length)
        Array.Clear(GSWDCTIndex10, 0, GSWDCTIndex10.Length)
        Array.Clear(GSWDCTIndex11, 0, GSWDCTIndex11.Length)
        Array.Clear(GSWDCTIndex12, 0, GSWDCTIndex12.Length)
        '雨戸格子単一サッシ
        Array.Clear(GSWEOTIndex1, 0, GSWEOTIndex1.Length)
        Array.Clear(GSWEOTIndex2, 0, GSWEOTIndex2.Length)
        Array.Clear(GSWEOTIndex3, 0, GSWEOTIndex3.Length)
        Array.Clear(GSWEOTIndex4, 0, GSWEOTIndex4.Length)
        Array.Clear(GSWEOTIndex5, 0, GSWEOTIndex5.Length)
        Array.Clear(GSWEOTIndex6, 0, GSWEOTIndex6.Length)
        Array.Clear(GSWEOTIndex7, 0, GSWEOTIndex7.Length)
        Array.Clear(GSWEOTIndex8, 0, GSWEOTIndex8.Length)
        Array.Clear(GSWEOTIndex9, 0, GSWEOTIndex9.Length)
        Array.Clear(GSWEOTIndex10, 0, GSWEOTIndex10.Length)
        Array.Clear(GSWEOTIndex11, 0, GSWEOTIndex11.Length)
        Array.Clear(GSWEOTIndex12, 0, GSWEOTIndex12.Length)
        ' 雨戸格子単一サッシ温度
        Array.Clear(GSWECTIndex1, 0, GSWECTIndex1.Length)
        Array.Clear(GSWECTIndex2, 0, GSWECTIndex2.Length)
        Array.Clear(GSWECTIndex3, 0, GSWECTIndex3.Length)
        Array.Clear(GSWECTIndex4, 0, GSWECTIndex4.Length)
        Array.Clear(GSWECTIndex5, 0, GSWECTIndex5.Length)
        Array.Clear(GSWECTIndex6, 0, GSWECTIndex6.Length)
        Array.Clear(GSWECTIndex7, 0, GSWECTIndex7.Length)
        Array.Clear(GSWECTIndex8, 0, GSWECTIndex8.Length)
        Array.Clear(GSWECTIndex9, 0, GSWECTIndex9.Length)
        Array.Clear(GSWECTIndex10, 0, GSWECTIndex10.Length)
        Array.Clear(GSWECTIndex11, 0, GSWECTIndex11.Length)
        Array.Clear(GSWECTIndex12, 0, GSWECTIndex12.Length)

        ' UGSW has no label. It is cleared in the same DOT, DCT, EOT, ECT order as the labelled
        ' quartets.
        Array.Clear(UGSWDOTIndex1, 0, UGSWDOTIndex1.Length)
        Array.Clear(UGSWDOTIndex2, 0, UGSWDOTIndex2.Length)
        Array.Clear(UGSWDOTIndex3, 0, UGSWDOTIndex3.Length)
        Array.Clear(UGSWDOTIndex4, 0, UGSWDOTIndex4.Length)
        Array.Clear(UGSWDOTIndex5, 0, UGSWDOTIndex5.Length)
        Array.Clear(UGSWDOTIndex6, 0, UGSWDOTIndex6.Length)
        Array.Clear(UGSWDOTIndex7, 0, UGSWDOTIndex7.Length)
        Array.Clear(UGSWDOTIndex8, 0, UGSWDOTIndex8.Length)
        Array.Clear(UGSWDOTIndex9, 0, UGSWDOTIndex9.Length)
        Array.Clear(UGSWDOTIndex10, 0, UGSWDOTIndex10.Length)
        Array.Clear(UGSWDOTIndex11, 0, UGSWDOTIndex11.Length)
        Array.Clear(UGSWDOTIndex12, 0, UGSWDOTIndex12.Length)
        Array.Clear(UGSWDCTIndex1, 0, UGSWDCTIndex1.Length)
        Array.Clear(UGSWDCTIndex2, 0, UGSWDCTIndex2.Length)
        Array.Clear(UGSWDCTIndex3, 0, UGSWDCTIndex3.Length)
        Array.Clear(UGSWDCTIndex4, 0, UGSWDCTIndex4.Length)
        Array.Clear(UGSWDCTIndex5, 0, UGSWDCTIndex5.Length)
        Array.Clear(UGSWDCTIndex6, 0, UGSWDCTIndex6.Length)
        Array.Clear(UGSWDCTIndex7, 0, UGSWDCTIndex7.Length)
        Array.Clear(UGSWDCTIndex8, 0, UGSWDCTIndex8.Length)
        Array.Clear(UGSWDCTIndex9, 0, UGSWDCTIndex9.Length)
        Array.Clear(UGSWDCTIndex10, 0, UGSWDCTIndex10.Length)
        Array.Clear(UGSWDCTIndex11, 0, UGSWDCTIndex11.Length)
        Array.Clear(UGSWDCTIndex12, 0, UGSWDCTIndex12.Length)

        ' UGSWEOTIndex and UGSWECTIndex follow as the UGSW east-face pair.
        Array.Clear(UGSWEOTIndex1, 0, UGSWEOTIndex1.Length)
        Array.Clear(UGSWEOTIndex2, 0, UGSWEOTIndex2.Length)
        Array.Clear(UGSWEOTIndex3, 0, UGSWEOTIndex3.Length)
        Array.Clear(UGSWEOTIndex4, 0, UGSWEOTIndex4.Length)
        Array.Clear(UGSWEOTIndex5, 0, UGSWEOTIndex5.Length)
        Array.Clear(UGSWEOTIndex6, 0, UGSWEOTIndex6.Length)
        Array.Clear(UGSWEOTIndex7, 0, UGSWEOTIndex7.Length)
        Array.Clear(UGSWEOTIndex8, 0, UGSWEOTIndex8.Length)
        Array.Clear(UGSWEOTIndex9, 0, UGSWEOTIndex9.Length)
        Array.Clear(UGSWEOTIndex10, 0, UGSWEOTIndex10.Length)
        Array.Clear(UGSWEOTIndex11, 0, UGSWEOTIndex11.Length)
        Array.Clear(UGSWEOTIndex12, 0, UGSWEOTIndex12.Length)

        ' UGSWECTIndex closes the UGSW quartet.
        Array.Clear(UGSWECTIndex1, 0, UGSWECTIndex1.Length)
        Array.Clear(UGSWECTIndex2, 0, UGSWECTIndex2.Length)
        Array.Clear(UGSWECTIndex3, 0, UGSWECTIndex3.Length)
        Array.Clear(UGSWECTIndex4, 0, UGSWECTIndex4.Length)
        Array.Clear(UGSWECTIndex5, 0, UGSWECTIndex5.Length)
        Array.Clear(UGSWECTIndex6, 0, UGSWECTIndex6.Length)
        Array.Clear(UGSWECTIndex7, 0, UGSWECTIndex7.Length)
        Array.Clear(UGSWECTIndex8, 0, UGSWECTIndex8.Length)
        Array.Clear(UGSWECTIndex9, 0, UGSWECTIndex9.Length)
        Array.Clear(UGSWECTIndex10, 0, UGSWECTIndex10.Length)
        Array.Clear(UGSWECTIndex11, 0, UGSWECTIndex11.Length)
        Array.Clear(UGSWECTIndex12, 0, UGSWECTIndex12.Length)

        ' The M-prefixed quartets MGSW, MUGSW, MW and MSW repeat the names GSW, UGSW, W and SW
        ' with an M in front, each with four twelve-member families.
        Array.Clear(MGSWDOTIndex1, 0, MGSWDOTIndex1.Length)
        Array.Clear(MGSWDOTIndex2, 0, MGSWDOTIndex2.Length)
        Array.Clear(MGSWDOTIndex3, 0, MGSWDOTIndex3.Length)
        Array.Clear(MGSWDOTIndex4, 0, MGSWDOTIndex4.Length)
        Array.Clear(MGSWDOTIndex5, 0, MGSWDOTIndex5.Length)
        Array.Clear(MGSWDOTIndex6, 0, MGSWDOTIndex6.Length)
        Array.Clear(MGSWDOTIndex7, 0, MGSWDOTIndex7.Length)
        Array.Clear(MGSWDOTIndex8, 0, MGSWDOTIndex8.Length)
        Array.Clear(MGSWDOTIndex9, 0, MGSWDOTIndex9.Length)
        Array.Clear(MGSWDOTIndex10, 0, MGSWDOTIndex10.Length)
        Array.Clear(MGSWDOTIndex11, 0, MGSWDOTIndex11.Length)
        Array.Clear(MGSWDOTIndex12, 0, MGSWDOTIndex12.Length)
        Array.Clear(MGSWDCTIndex1, 0, MGSWDCTIndex1.Length)
        Array.Clear(MGSWDCTIndex2, 0, MGSWDCTIndex2.Length)
        Array.Clear(MGSWDCTIndex3, 0, MGSWDCTIndex3.Length)
        Array.Clear(MGSWDCTIndex4, 0, MGSWDCTIndex4.Length)
        Array.Clear(MGSWDCTIndex5, 0, MGSWDCTIndex5.Length)
        Array.Clear(MGSWDCTIndex6, 0, MGSWDCTIndex6.Length)
        Array.Clear(MGSWDCTIndex7, 0, MGSWDCTIndex7.Length)
        Array.Clear(MGSWDCTIndex8, 0, MGSWDCTIndex8.Length)
        Array.Clear(MGSWDCTIndex9, 0, MGSWDCTIndex9.Length)
        Array.Clear(MGSWDCTIndex10, 0, MGSWDCTIndex10.Length)
        Array.Clear(MGSWDCTIndex11, 0, MGSWDCTIndex11.Length)
        Array.Clear(MGSWDCTIndex12, 0, MGSWDCTIndex12.Length)

        Array.Clear(MGSWEOTIndex1, 0, MGSWEOTIndex1.Length)
        Array.Clear(MGSWEOTIndex2, 0, MGSWEOTIndex2.Length)
        Array.Clear(MGSWEOTIndex3, 0, MGSWEOTIndex3.Length)
        Array.Clear(MGSWEOTIndex4, 0, MGSWEOTIndex4.Length)
        Array.Clear(MGSWEOTIndex5, 0, MGSWEOTIndex5.Length)
        Array.Clear(MGSWEOTIndex6, 0, MGSWEOTIndex6.Length)
        Array.Clear(MGSWEOTIndex7, 0, MGSWEOTIndex7.Length)
        Array.Clear(MGSWEOTIndex8, 0, MGSWEOTIndex8.Length)
        Array.Clear(MGSWEOTIndex9, 0, MGSWEOTIndex9.Length)
        Array.Clear(MGSWEOTIndex10, 0, MGSWEOTIndex10.Length)
        Array.Clear(MGSWEOTIndex11, 0, MGSWEOTIndex11.Length)
        Array.Clear(MGSWEOTIndex12, 0, MGSWEOTIndex12.Length)

        Array.Clear(MGSWECTIndex1, 0, MGSWECTIndex1.Length)
        Array.Clear(MGSWECTIndex2, 0, MGSWECTIndex2.Length)
        Array.Clear(MGSWECTIndex3, 0, MGSWECTIndex3.Length)
        Array.Clear(MGSWECTIndex4, 0, MGSWECTIndex4.Length)
        Array.Clear(MGSWECTIndex5, 0, MGSWECTIndex5.Length)
        Array.Clear(MGSWECTIndex6, 0, MGSWECTIndex6.Length)
        Array.Clear(MGSWECTIndex7, 0, MGSWECTIndex7.Length)
        Array.Clear(MGSWECTIndex8, 0, MGSWECTIndex8.Length)
        Array.Clear(MGSWECTIndex9, 0, MGSWECTIndex9.Length)
        Array.Clear(MGSWECTIndex10, 0, MGSWECTIndex10.Length)
        Array.Clear(MGSWECTIndex11, 0, MGSWECTIndex11.Length)
        Array.Clear(MGSWECTIndex12, 0, MGSWECTIndex12.Length)

        ' MUGSW follows the same quartet order as MGSW.
        Array.Clear(MUGSWDOTIndex1, 0, MUGSWDOTIndex1.Length)
        Array.Clear(MUGSWDOTIndex2, 0, MUGSWDOTIndex2.Length)
        Array.Clear(MUGSWDOTIndex3, 0, MUGSWDOTIndex3.Length)
        Array.Clear(MUGSWDOTIndex4, 0, MUGSWDOTIndex4.Length)
        Array.Clear(MUGSWDOTIndex5, 0, MUGSWDOTIndex5.Length)
        Array.Clear(MUGSWDOTIndex6, 0, MUGSWDOTIndex6.Length)
        Array.Clear(MUGSWDOTIndex7, 0, MUGSWDOTIndex7.Length)
        Array.Clear(MUGSWDOTIndex8, 0, MUGSWDOTIndex8.Length)
        Array.Clear(MUGSWDOTIndex9, 0, MUGSWDOTIndex9.Length)
        Array.Clear(MUGSWDOTIndex10, 0, MUGSWDOTIndex10.Length)
        Array.Clear(MUGSWDOTIndex11, 0, MUGSWDOTIndex11.Length)
        Array.Clear(MUGSWDOTIndex12, 0, MUGSWDOTIndex12.Length)
        Array.Clear(MUGSWDCTIndex1, 0, MUGSWDCTIndex1.Length)
        Array.Clear(MUGSWDCTIndex2, 0, MUGSWDCTIndex2.Length)
        Array.Clear(MUGSWDCTIndex3, 0, MUGSWDCTIndex3.Length)
        Array.Clear(MUGSWDCTIndex4, 0, MUGSWDCTIndex4.Length)
        Array.Clear(MUGSWDCTIndex5, 0, MUGSWDCTIndex5.Length)
        Array.Clear(MUGSWDCTIndex6, 0, MUGSWDCTIndex6.Length)
        Array.Clear(MUGSWDCTIndex7, 0, MUGSWDCTIndex7.Length)
        Array.Clear(MUGSWDCTIndex8, 0, MUGSWDCTIndex8.Length)
        Array.Clear(MUGSWDCTIndex9, 0, MUGSWDCTIndex9.Length)
        Array.Clear(MUGSWDCTIndex10, 0, MUGSWDCTIndex10.Length)
        Array.Clear(MUGSWDCTIndex11, 0, MUGSWDCTIndex11.Length)
        Array.Clear(MUGSWDCTIndex12, 0, MUGSWDCTIndex12.Length)

        Array.Clear(MUGSWEOTIndex1, 0, MUGSWEOTIndex1.Length)
        Array.Clear(MUGSWEOTIndex2, 0, MUGSWEOTIndex2.Length)
        Array.Clear(MUGSWEOTIndex3, 0, MUGSWEOTIndex3.Length)
        Array.Clear(MUGSWEOTIndex4, 0, MUGSWEOTIndex4.Length)
        Array.Clear(MUGSWEOTIndex5, 0, MUGSWEOTIndex5.Length)
        Array.Clear(MUGSWEOTIndex6, 0, MUGSWEOTIndex6.Length)
        Array.Clear(MUGSWEOTIndex7, 0, MUGSWEOTIndex7.Length)
        Array.Clear(MUGSWEOTIndex8, 0, MUGSWEOTIndex8.Length)
        Array.Clear(MUGSWEOTIndex9, 0, MUGSWEOTIndex9.Length)
        Array.Clear(MUGSWEOTIndex10, 0, MUGSWEOTIndex10.Length)
        Array.Clear(MUGSWEOTIndex11, 0, MUGSWEOTIndex11.Length)
        Array.Clear(MUGSWEOTIndex12, 0, MUGSWEOTIndex12.Length)

        Array.Clear(MUGSWECTIndex1, 0, MUGSWECTIndex1.Length)
        Array.Clear(MUGSWECTIndex2, 0, MUGSWECTIndex2.Length)
        Array.Clear(MUGSWECTIndex3, 0, MUGSWECTIndex3.Length)
        Array.Clear(MUGSWECTIndex4, 0, MUGSWECTIndex4.Length)
        Array.Clear(MUGSWECTIndex5, 0, MUGSWECTIndex5.Length)
        Array.Clear(MUGSWECTIndex6, 0, MUGSWECTIndex6.Length)
        Array.Clear(MUGSWECTIndex7, 0, MUGSWECTIndex7.Length)
        Array.Clear(MUGSWECTIndex8, 0, MUGSWECTIndex8.Length)
        Array.Clear(MUGSWECTIndex9, 0, MUGSWECTIndex9.Length)
        Array.Clear(MUGSWECTIndex10, 0, MUGSWECTIndex10.Length)
        Array.Clear(MUGSWECTIndex11, 0, MUGSWECTIndex11.Length)
        Array.Clear(MUGSWECTIndex12, 0, MUGSWECTIndex12.Length)

        ' MW is the M-prefixed form of the W quartet.
        Array.Clear(MWDOTIndex1, 0, MWDOTIndex1.Length)
        Array.Clear(MWDOTIndex2, 0, MWDOTIndex2.Length)
        Array.Clear(MWDOTIndex3, 0, MWDOTIndex3.Length)
        Array.Clear(MWDOTIndex4, 0, MWDOTIndex4.Length)
        Array.Clear(MWDOTIndex5, 0, MWDOTIndex5.Length)
        Array.Clear(MWDOTIndex6, 0, MWDOTIndex6.Length)
        Array.Clear(MWDOTIndex7, 0, MWDOTIndex7.Length)
        Array.Clear(MWDOTIndex8, 0, MWDOTIndex8.Length)
        Array.Clear(MWDOTIndex9, 0, MWDOTIndex9.Length)
        Array.Clear(MWDOTIndex10, 0, MWDOTIndex10.Length)
        Array.Clear(MWDOTIndex11, 0, MWDOTIndex11.Length)
        Array.Clear(MWDOTIndex12, 0, MWDOTIndex12.Length)
        Array.Clear(MWDCTIndex1, 0, MWDCTIndex1.Length)
        Array.Clear(MWDCTIndex2, 0, MWDCTIndex2.Length)
        Array.Clear(MWDCTIndex3, 0, MWDCTIndex3.Length)
        Array.Clear(MWDCTIndex4, 0, MWDCTIndex4.Length)
        Array.Clear(MWDCTIndex5, 0, MWDCTIndex5.Length)
        Array.Clear(MWDCTIndex6, 0, MWDCTIndex6.Length)
        Array.Clear(MWDCTIndex7, 0, MWDCTIndex7.Length)
        Array.Clear(MWDCTIndex8, 0, MWDCTIndex8.Length)
        Array.Clear(MWDCTIndex9, 0, MWDCTIndex9.Length)
        Array.Clear(MWDCTIndex10, 0, MWDCTIndex10.Length)
        Array.Clear(MWDCTIndex11, 0, MWDCTIndex11.Length)
        Array.Clear(MWDCTIndex12, 0, MWDCTIndex12.Length)

        Array.Clear(MWEOTIndex1, 0, MWEOTIndex1.Length)
        Array.Clear(MWEOTIndex2, 0, MWEOTIndex2.Length)
        Array.Clear(MWEOTIndex3, 0, MWEOTIndex3.Length)
        Array.Clear(MWEOTIndex4, 0, MWEOTIndex4.Length)
        Array.Clear(MWEOTIndex5, 0, MWEOTIndex5.Length)
        Array.Clear(MWEOTIndex6, 0, MWEOTIndex6.Length)
        Array.Clear(MWEOTIndex7, 0, MWEOTIndex7.Length)
        Array.Clear(MWEOTIndex8, 0, MWEOTIndex8.Length)
        Array.Clear(MWEOTIndex9, 0, MWEOTIndex9.Length)
        Array.Clear(MWEOTIndex10, 0, MWEOTIndex10.Length)
        Array.Clear(MWEOTIndex11, 0, MWEOTIndex11.Length)
        Array.Clear(MWEOTIndex12, 0, MWEOTIndex12.Length)

        Array.Clear(MWECTIndex1, 0, MWECTIndex1.Length)
        Array.Clear(MWECTIndex2, 0, MWECTIndex2.Length)
        Array.Clear(MWECTIndex3, 0, MWECTIndex3.Length)
        Array.Clear(MWECTIndex4, 0, MWECTIndex4.Length)
        Array.Clear(MWECTIndex5, 0, MWECTIndex5.Length)
        Array.Clear(MWECTIndex6, 0, MWECTIndex6.Length)
        Array.Clear(MWECTIndex7, 0, MWECTIndex7.Length)
        Array.Clear(MWECTIndex8, 0, MWECTIndex8.Length)
        Array.Clear(MWECTIndex9, 0, MWECTIndex9.Length)
        Array.Clear(MWECTIndex10, 0, MWECTIndex10.Length)
        Array.Clear(MWECTIndex11, 0, MWECTIndex11.Length)
        Array.Clear(MWECTIndex12, 0, MWECTIndex12.Length)

        ' MSW is the M-prefixed form of the SW quartet, the last of the four M quartets.
        Array.Clear(MSWDOTIndex1, 0, MSWDOTIndex1.Length)
        Array.Clear(MSWDOTIndex2, 0, MSWDOTIndex2.Length)
        Array.Clear(MSWDOTIndex3, 0, MSWDOTIndex3.Length)
        Array.Clear(MSWDOTIndex4, 0, MSWDOTIndex4.Length)
        Array.Clear(MSWDOTIndex5, 0, MSWDOTIndex5.Length)
        Array.Clear(MSWDOTIndex6, 0, MSWDOTIndex6.Length)
        Array.Clear(MSWDOTIndex7, 0, MSWDOTIndex7.Length)
        Array.Clear(MSWDOTIndex8, 0, MSWDOTIndex8.Length)
        Array.Clear(MSWDOTIndex9, 0, MSWDOTIndex9.Length)
        Array.Clear(MSWDOTIndex10, 0, MSWDOTIndex10.Length)
        Array.Clear(MSWDOTIndex11, 0, MSWDOTIndex11.Length)
        Array.Clear(MSWDOTIndex12, 0, MSWDOTIndex12.Length)

        Array.Clear(MSWDCTIndex1, 0, MSWDCTIndex1.Length)
        Array.Clear(MSWDCTIndex2, 0, MSWDCTIndex2.Length)
        Array.Clear(MSWDCTIndex3, 0, MSWDCTIndex3.Length)
        Array.Clear(MSWDCTIndex4, 0, MSWDCTIndex4.Length)
        Array.Clear(MSWDCTIndex5, 0, MSWDCTIndex5.Length)
        Array.Clear(MSWDCTIndex6, 0, MSWDCTIndex6.Length)
        Array.Clear(MSWDCTIndex7, 0, MSWDCTIndex7.Length)
        Array.Clear(MSWDCTIndex8, 0, MSWDCTIndex8.Length)
        Array.Clear(MSWDCTIndex9, 0, MSWDCTIndex9.Length)
        Array.Clear(MSWDCTIndex10, 0, MSWDCTIndex10.Length)
        Array.Clear(MSWDCTIndex11, 0, MSWDCTIndex11.Length)
        Array.Clear(MSWDCTIndex12, 0, MSWDCTIndex12.Length)

        Array.Clear(MSWEOTIndex1, 0, MSWEOTIndex1.Length)
        Array.Clear(MSWEOTIndex2, 0, MSWEOTIndex2.Length)
        Array.Clear(MSWEOTIndex3, 0, MSWEOTIndex3.Length)
        Array.Clear(MSWEOTIndex4, 0, MSWEOTIndex4.Length)
        Array.Clear(MSWEOTIndex5, 0, MSWEOTIndex5.Length)
        Array.Clear(MSWEOTIndex6, 0, MSWEOTIndex6.Length)
        Array.Clear(MSWEOTIndex7, 0, MSWEOTIndex7.Length)
        Array.Clear(MSWEOTIndex8, 0, MSWEOTIndex8.Length)
        Array.Clear(MSWEOTIndex9, 0, MSWEOTIndex9.Length)
        Array.Clear(MSWEOTIndex10, 0, MSWEOTIndex10.Length)
        Array.Clear(MSWEOTIndex11, 0, MSWEOTIndex11.Length)
        Array.Clear(MSWEOTIndex12, 0, MSWEOTIndex12.Length)

        Array.Clear(MSWECTIndex1, 0, MSWECTIndex1.Length)
        Array.Clear(MSWECTIndex2, 0, MSWECTIndex2.Length)
        Array.Clear(MSWECTIndex3, 0, MSWECTIndex3.Length)
        Array.Clear(MSWECTIndex4, 0, MSWECTIndex4.Length)
        Array.Clear(MSWECTIndex5, 0, MSWECTIndex5.Length)
        Array.Clear(MSWECTIndex6, 0, MSWECTIndex6.Length)
        Array.Clear(MSWECTIndex7, 0, MSWECTIndex7.Length)
        Array.Clear(MSWECTIndex8, 0, MSWECTIndex8.Length)
        Array.Clear(MSWECTIndex9, 0, MSWECTIndex9.Length)
        Array.Clear(MSWECTIndex10, 0, MSWECTIndex10.Length)
        Array.Clear(MSWECTIndex11, 0, MSWECTIndex11.Length)
        Array.Clear(MSWECTIndex12, 0, MSWECTIndex12.Length)

        ' KW is a twelve-member quartet. Despite also starting with K, it is separate from the
        ' six-member KDOTIndex and KDCTIndex families.
        Array.Clear(KWDOTIndex1, 0, KWDOTIndex1.Length)
        Array.Clear(KWDOTIndex2, 0, KWDOTIndex2.Length)
        Array.Clear(KWDOTIndex3, 0, KWDOTIndex3.Length)
        Array.Clear(KWDOTIndex4, 0, KWDOTIndex4.Length)
        Array.Clear(KWDOTIndex5, 0, KWDOTIndex5.Length)
        Array.Clear(KWDOTIndex6, 0, KWDOTIndex6.Length)
        Array.Clear(KWDOTIndex7, 0, KWDOTIndex7.Length)
        Array.Clear(KWDOTIndex8, 0, KWDOTIndex8.Length)
        Array.Clear(KWDOTIndex9, 0, KWDOTIndex9.Length)
        Array.Clear(KWDOTIndex10, 0, KWDOTIndex10.Length)
        Array.Clear(KWDOTIndex11, 0, KWDOTIndex11.Length)
        Array.Clear(KWDOTIndex12, 0, KWDOTIndex12.Length)

        Array.Clear(KWDCTIndex1, 0, KWDCTIndex1.Length)
        Array.Clear(KWDCTIndex2, 0, KWDCTIndex2.Length)
        Array.Clear(KWDCTIndex3, 0, KWDCTIndex3.Length)
        Array.Clear(KWDCTIndex4, 0, KWDCTIndex4.Length)
        Array.Clear(KWDCTIndex5, 0, KWDCTIndex5.Length)
        Array.Clear(KWDCTIndex6, 0, KWDCTIndex6.Length)
        Array.Clear(KWDCTIndex7, 0, KWDCTIndex7.Length)
        Array.Clear(KWDCTIndex8, 0, KWDCTIndex8.Length)
        Array.Clear(KWDCTIndex9, 0, KWDCTIndex9.Length)
        Array.Clear(KWDCTIndex10, 0, KWDCTIndex10.Length)
        Array.Clear(KWDCTIndex11, 0, KWDCTIndex11.Length)
        Array.Clear(KWDCTIndex12, 0, KWDCTIndex12.Length)

        Array.Clear(KWEOTIndex1, 0, KWEOTIndex1.Length)
        Array.Clear(KWEOTIndex2, 0, KWEOTIndex2.Length)
        Array.Clear(KWEOTIndex3, 0, KWEOTIndex3.Length)
        Array.Clear(KWEOTIndex4, 0, KWEOTIndex4.Length)
        Array.Clear(KWEOTIndex5, 0, KWEOTIndex5.Length)
        Array.Clear(KWEOTIndex6, 0, KWEOTIndex6.Length)
        Array.Clear(KWEOTIndex7, 0, KWEOTIndex7.Length)
        Array.Clear(KWEOTIndex8, 0, KWEOTIndex8.Length)
        Array.Clear(KWEOTIndex9, 0, KWEOTIndex9.Length)
        Array.Clear(KWEOTIndex10, 0, KWEOTIndex10.Length)
        Array.Clear(KWEOTIndex11, 0, KWEOTIndex11.Length)
        Array.Clear(KWEOTIndex12, 0, KWEOTIndex12.Length)

        Array.Clear(KWECTIndex1, 0, KWECTIndex1.Length)
        Array.Clear(KWECTIndex2, 0, KWECTIndex2.Length)
        Array.Clear(KWECTIndex3, 0, KWECTIndex3.Length)
        Array.Clear(KWECTIndex4, 0, KWECTIndex4.Length)
        Array.Clear(KWECTIndex5, 0, KWECTIndex5.Length)
        Array.Clear(KWECTIndex6, 0, KWECTIndex6.Length)
        Array.Clear(KWECTIndex7, 0, KWECTIndex7.Length)
        Array.Clear(KWECTIndex8, 0, KWECTIndex8.Length)
        Array.Clear(KWECTIndex9, 0, KWECTIndex9.Length)
        Array.Clear(KWECTIndex10, 0, KWECTIndex10.Length)
        Array.Clear(KWECTIndex11, 0, KWECTIndex11.Length)
        Array.Clear(KWECTIndex12, 0, KWECTIndex12.Length)

        ' SGSW, SUGSW, SGW and SSW are S-prefixed names built from GSW, UGSW, GW and SW. Each is a
        ' full twelve-member quartet.
        Array.Clear(SGSWDOTIndex1, 0, SGSWDOTIndex1.Length)
        Array.Clear(SGSWDOTIndex2, 0, SGSWDOTIndex2.Length)
        Array.Clear(SGSWDOTIndex3, 0, SGSWDOTIndex3.Length)
        Array.Clear(SGSWDOTIndex4, 0, SGSWDOTIndex4.Length)
        Array.Clear(SGSWDOTIndex5, 0, SGSWDOTIndex5.Length)
        Array.Clear(SGSWDOTIndex6, 0, SGSWDOTIndex6.Length)
        Array.Clear(SGSWDOTIndex7, 0, SGSWDOTIndex7.Length)
        Array.Clear(SGSWDOTIndex8, 0, SGSWDOTIndex8.Length)
        Array.Clear(SGSWDOTIndex9, 0, SGSWDOTIndex9.Length)
        Array.Clear(SGSWDOTIndex10, 0, SGSWDOTIndex10.Length)
        Array.Clear(SGSWDOTIndex11, 0, SGSWDOTIndex11.Length)
        Array.Clear(SGSWDOTIndex12, 0, SGSWDOTIndex12.Length)

        Array.Clear(SGSWDCTIndex1, 0, SGSWDCTIndex1.Length)
        Array.Clear(SGSWDCTIndex2, 0, SGSWDCTIndex2.Length)
        Array.Clear(SGSWDCTIndex3, 0, SGSWDCTIndex3.Length)
        Array.Clear(SGSWDCTIndex4, 0, SGSWDCTIndex4.Length)
        Array.Clear(SGSWDCTIndex5, 0, SGSWDCTIndex5.Length)
        Array.Clear(SGSWDCTIndex6, 0, SGSWDCTIndex6.Length)
        Array.Clear(SGSWDCTIndex7, 0, SGSWDCTIndex7.Length)
        Array.Clear(SGSWDCTIndex8, 0, SGSWDCTIndex8.Length)
        Array.Clear(SGSWDCTIndex9, 0, SGSWDCTIndex9.Length)
        Array.Clear(SGSWDCTIndex10, 0, SGSWDCTIndex10.Length)
        Array.Clear(SGSWDCTIndex11, 0, SGSWDCTIndex11.Length)
        Array.Clear(SGSWDCTIndex12, 0, SGSWDCTIndex12.Length)

        Array.Clear(SGSWEOTIndex1, 0, SGSWEOTIndex1.Length)
        Array.Clear(SGSWEOTIndex2, 0, SGSWEOTIndex2.Length)
        Array.Clear(SGSWEOTIndex3, 0, SGSWEOTIndex3.Length)
        Array.Clear(SGSWEOTIndex4, 0, SGSWEOTIndex4.Length)
        Array.Clear(SGSWEOTIndex5, 0, SGSWEOTIndex5.Length)
        Array.Clear(SGSWEOTIndex6, 0, SGSWEOTIndex6.Length)
        Array.Clear(SGSWEOTIndex7, 0, SGSWEOTIndex7.Length)
        Array.Clear(SGSWEOTIndex8, 0, SGSWEOTIndex8.Length)
        Array.Clear(SGSWEOTIndex9, 0, SGSWEOTIndex9.Length)
        Array.Clear(SGSWEOTIndex10, 0, SGSWEOTIndex10.Length)
        Array.Clear(SGSWEOTIndex11, 0, SGSWEOTIndex11.Length)
        Array.Clear(SGSWEOTIndex12, 0, SGSWEOTIndex12.Length)

        Array.Clear(SGSWECTIndex1, 0, SGSWECTIndex1.Length)
        Array.Clear(SGSWECTIndex2, 0, SGSWECTIndex2.Length)
        Array.Clear(SGSWECTIndex3, 0, SGSWECTIndex3.Length)
        Array.Clear(SGSWECTIndex4, 0, SGSWECTIndex4.Length)
        Array.Clear(SGSWECTIndex5, 0, SGSWECTIndex5.Length)
        Array.Clear(SGSWECTIndex6, 0, SGSWECTIndex6.Length)
        Array.Clear(SGSWECTIndex7, 0, SGSWECTIndex7.Length)
        Array.Clear(SGSWECTIndex8, 0, SGSWECTIndex8.Length)
        Array.Clear(SGSWECTIndex9, 0, SGSWECTIndex9.Length)
        Array.Clear(SGSWECTIndex10, 0, SGSWECTIndex10.Length)
        Array.Clear(SGSWECTIndex11, 0, SGSWECTIndex11.Length)
        Array.Clear(SGSWECTIndex12, 0, SGSWECTIndex12.Length)

        ' SUGSW follows the same quartet order as SGSW.
        Array.Clear(SUGSWDOTIndex1, 0, SUGSWDOTIndex1.Length)
        Array.Clear(SUGSWDOTIndex2, 0, SUGSWDOTIndex2.Length)
        Array.Clear(SUGSWDOTIndex3, 0, SUGSWDOTIndex3.Length)
        Array.Clear(SUGSWDOTIndex4, 0, SUGSWDOTIndex4.Length)
        Array.Clear(SUGSWDOTIndex5, 0, SUGSWDOTIndex5.Length)
        Array.Clear(SUGSWDOTIndex6, 0, SUGSWDOTIndex6.Length)
        Array.Clear(SUGSWDOTIndex7, 0, SUGSWDOTIndex7.Length)
        Array.Clear(SUGSWDOTIndex8, 0, SUGSWDOTIndex8.Length)
        Array.Clear(SUGSWDOTIndex9, 0, SUGSWDOTIndex9.Length)
        Array.Clear(SUGSWDOTIndex10, 0, SUGSWDOTIndex10.Length)
        Array.Clear(SUGSWDOTIndex11, 0, SUGSWDOTIndex11.Length)
        Array.Clear(SUGSWDOTIndex12, 0, SUGSWDOTIndex12.Length)

        Array.Clear(SUGSWDCTIndex1, 0, SUGSWDCTIndex1.Length)
        Array.Clear(SUGSWDCTIndex2, 0, SUGSWDCTIndex2.Length)
        Array.Clear(SUGSWDCTIndex3, 0, SUGSWDCTIndex3.Length)
        Array.Clear(SUGSWDCTIndex4, 0, SUGSWDCTIndex4.Length)
        Array.Clear(SUGSWDCTIndex5, 0, SUGSWDCTIndex5.Length)
        Array.Clear(SUGSWDCTIndex6, 0, SUGSWDCTIndex6.Length)
        Array.Clear(SUGSWDCTIndex7, 0, SUGSWDCTIndex7.Length)
        Array.Clear(SUGSWDCTIndex8, 0, SUGSWDCTIndex8.Length)
        Array.Clear(SUGSWDCTIndex9, 0, SUGSWDCTIndex9.Length)
        Array.Clear(SUGSWDCTIndex10, 0, SUGSWDCTIndex10.Length)
        Array.Clear(SUGSWDCTIndex11, 0, SUGSWDCTIndex11.Length)
        Array.Clear(SUGSWDCTIndex12, 0, SUGSWDCTIndex12.Length)

        Array.Clear(SUGSWEOTIndex1, 0, SUGSWEOTIndex1.Length)
        Array.Clear(SUGSWEOTIndex2, 0, SUGSWEOTIndex2.Length)
        Array.Clear(SUGSWEOTIndex3, 0, SUGSWEOTIndex3.Length)
        Array.Clear(SUGSWEOTIndex4, 0, SUGSWEOTIndex4.Length)
        Array.Clear(SUGSWEOTIndex5, 0, SUGSWEOTIndex5.Length)
        Array.Clear(SUGSWEOTIndex6, 0, SUGSWEOTIndex6.Length)
        Array.Clear(SUGSWEOTIndex7, 0, SUGSWEOTIndex7.Length)
        Array.Clear(SUGSWEOTIndex8, 0, SUGSWEOTIndex8.Length)
        Array.Clear(SUGSWEOTIndex9, 0, SUGSWEOTIndex9.Length)
        Array.Clear(SUGSWEOTIndex10, 0, SUGSWEOTIndex10.Length)
        Array.Clear(SUGSWEOTIndex11, 0, SUGSWEOTIndex11.Length)
        Array.Clear(SUGSWEOTIndex12, 0, SUGSWEOTIndex12.Length)

        Array.Clear(SUGSWECTIndex1, 0, SUGSWECTIndex1.Length)
        Array.Clear(SUGSWECTIndex2, 0, SUGSWECTIndex2.Length)
        Array.Clear(SUGSWECTIndex3, 0, SUGSWECTIndex3.Length)
        Array.Clear(SUGSWECTIndex4, 0, SUGSWECTIndex4.Length)
        Array.Clear(SUGSWECTIndex5, 0, SUGSWECTIndex5.Length)
        Array.Clear(SUGSWECTIndex6, 0, SUGSWECTIndex6.Length)
        Array.Clear(SUGSWECTIndex7, 0, SUGSWECTIndex7.Length)
        Array.Clear(SUGSWECTIndex8, 0, SUGSWECTIndex8.Length)
        Array.Clear(SUGSWECTIndex9, 0, SUGSWECTIndex9.Length)
        Array.Clear(SUGSWECTIndex10, 0, SUGSWECTIndex10.Length)
        Array.Clear(SUGSWECTIndex11, 0, SUGSWECTIndex11.Length)
        Array.Clear(SUGSWECTIndex12, 0, SUGSWECTIndex12.Length)

        ' SGW gives the quartet pattern to the GW name with an S in front.
        Array.Clear(SGWDOTIndex1, 0, SGWDOTIndex1.Length)
        Array.Clear(SGWDOTIndex2, 0, SGWDOTIndex2.Length)
        Array.Clear(SGWDOTIndex3, 0, SGWDOTIndex3.Length)
        Array.Clear(SGWDOTIndex4, 0, SGWDOTIndex4.Length)
        Array.Clear(SGWDOTIndex5, 0, SGWDOTIndex5.Length)
        Array.Clear(SGWDOTIndex6, 0, SGWDOTIndex6.Length)
        Array.Clear(SGWDOTIndex7, 0, SGWDOTIndex7.Length)
        Array.Clear(SGWDOTIndex8, 0, SGWDOTIndex8.Length)
        Array.Clear(SGWDOTIndex9, 0, SGWDOTIndex9.Length)
        Array.Clear(SGWDOTIndex10, 0, SGWDOTIndex10.Length)
        Array.Clear(SGWDOTIndex11, 0, SGWDOTIndex11.Length)
        Array.Clear(SGWDOTIndex12, 0, SGWDOTIndex12.Length)

        Array.Clear(SGWDCTIndex1, 0, SGWDCTIndex1.Length)
        Array.Clear(SGWDCTIndex2, 0, SGWDCTIndex2.Length)
        Array.Clear(SGWDCTIndex3, 0, SGWDCTIndex3.Length)
        Array.Clear(SGWDCTIndex4, 0, SGWDCTIndex4.Length)
        Array.Clear(SGWDCTIndex5, 0, SGWDCTIndex5.Length)
        Array.Clear(SGWDCTIndex6, 0, SGWDCTIndex6.Length)
        Array.Clear(SGWDCTIndex7, 0, SGWDCTIndex7.Length)
        Array.Clear(SGWDCTIndex8, 0, SGWDCTIndex8.Length)
        Array.Clear(SGWDCTIndex9, 0, SGWDCTIndex9.Length)
        Array.Clear(SGWDCTIndex10, 0, SGWDCTIndex10.Length)
        Array.Clear(SGWDCTIndex11, 0, SGWDCTIndex11.Length)
        Array.Clear(SGWDCTIndex12, 0, SGWDCTIndex12.Length)

        Array.Clear(SGWEOTIndex1, 0, SGWEOTIndex1.Length)
        Array.Clear(SGWEOTIndex2, 0, SGWEOTIndex2.Length)
        Array.Clear(SGWEOTIndex3, 0, SGWEOTIndex3.Length)
        Array.Clear(SGWEOTIndex4, 0, SGWEOTIndex4.Length)
        Array.Clear(SGWEOTIndex5, 0, SGWEOTIndex5.Length)
        Array.Clear(SGWEOTIndex6, 0, SGWEOTIndex6.Length)
        Array.Clear(SGWEOTIndex7, 0, SGWEOTIndex7.Length)
        Array.Clear(SGWEOTIndex8, 0, SGWEOTIndex8.Length)
        Array.Clear(SGWEOTIndex9, 0, SGWEOTIndex9.Length)
        Array.Clear(SGWEOTIndex10, 0, SGWEOTIndex10.Length)
        Array.Clear(SGWEOTIndex11, 0, SGWEOTIndex11.Length)
        Array.Clear(SGWEOTIndex12, 0, SGWEOTIndex12.Length)

        Array.Clear(SGWECTIndex1, 0, SGWECTIndex1.Length)
        Array.Clear(SGWECTIndex2, 0, SGWECTIndex2.Length)
        Array.Clear(SGWECTIndex3, 0, SGWECTIndex3.Length)
        Array.Clear(SGWECTIndex4, 0, SGWECTIndex4.Length)
        Array.Clear(SGWECTIndex5, 0, SGWECTIndex5.Length)
        Array.Clear(SGWECTIndex6, 0, SGWECTIndex6.Length)
        Array.Clear(SGWECTIndex7, 0, SGWECTIndex7.Length)
        Array.Clear(SGWECTIndex8, 0, SGWECTIndex8.Length)
        Array.Clear(SGWECTIndex9, 0, SGWECTIndex9.Length)
        Array.Clear(SGWECTIndex10, 0, SGWECTIndex10.Length)
        Array.Clear(SGWECTIndex11, 0, SGWECTIndex11.Length)
        Array.Clear(SGWECTIndex12, 0, SGWECTIndex12.Length)

        ' SSW is the S-prefixed form of the SW quartet.
        Array.Clear(SSWDOTIndex1, 0, SSWDOTIndex1.Length)
        Array.Clear(SSWDOTIndex2, 0, SSWDOTIndex2.Length)
        Array.Clear(SSWDOTIndex3, 0, SSWDOTIndex3.Length)
        Array.Clear(SSWDOTIndex4, 0, SSWDOTIndex4.Length)
        Array.Clear(SSWDOTIndex5, 0, SSWDOTIndex5.Length)
        Array.Clear(SSWDOTIndex6, 0, SSWDOTIndex6.Length)
        Array.Clear(SSWDOTIndex7, 0, SSWDOTIndex7.Length)
        Array.Clear(SSWDOTIndex8, 0, SSWDOTIndex8.Length)
        Array.Clear(SSWDOTIndex9, 0, SSWDOTIndex9.Length)
        Array.Clear(SSWDOTIndex10, 0, SSWDOTIndex10.Length)
        Array.Clear(SSWDOTIndex11, 0, SSWDOTIndex11.Length)
        Array.Clear(SSWDOTIndex12, 0, SSWDOTIndex12.Length)

        Array.Clear(SSWDCTIndex1, 0, SSWDCTIndex1.Length)
        Array.Clear(SSWDCTIndex2, 0, SSWDCTIndex2.Length)
        Array.Clear(SSWDCTIndex3, 0, SSWDCTIndex3.Length)
        Array.Clear(SSWDCTIndex4, 0, SSWDCTIndex4.Length)
        Array.Clear(SSWDCTIndex5, 0, SSWDCTIndex5.Length)
        Array.Clear(SSWDCTIndex6, 0, SSWDCTIndex6.Length)
        Array.Clear(SSWDCTIndex7, 0, SSWDCTIndex7.Length)
        Array.Clear(SSWDCTIndex8, 0, SSWDCTIndex8.Length)
        Array.Clear(SSWDCTIndex9, 0, SSWDCTIndex9.Length)
        Array.Clear(SSWDCTIndex10, 0, SSWDCTIndex10.Length)
        Array.Clear(SSWDCTIndex11, 0, SSWDCTIndex11.Length)
        Array.Clear(SSWDCTIndex12, 0, SSWDCTIndex12.Length)

        Array.Clear(SSWEOTIndex1, 0, SSWEOTIndex1.Length)
        Array.Clear(SSWEOTIndex2, 0, SSWEOTIndex2.Length)
        Array.Clear(SSWEOTIndex3, 0, SSWEOTIndex3.Length)
        Array.Clear(SSWEOTIndex4, 0, SSWEOTIndex4.Length)
        Array.Clear(SSWEOTIndex5, 0, SSWEOTIndex5.Length)
        Array.Clear(SSWEOTIndex6, 0, SSWEOTIndex6.Length)
        Array.Clear(SSWEOTIndex7, 0, SSWEOTIndex7.Length)
        Array.Clear(SSWEOTIndex8, 0, SSWEOTIndex8.Length)
        Array.Clear(SSWEOTIndex9, 0, SSWEOTIndex9.Length)
        Array.Clear(SSWEOTIndex10, 0, SSWEOTIndex10.Length)
        Array.Clear(SSWEOTIndex11, 0, SSWEOTIndex11.Length)
        Array.Clear(SSWEOTIndex12, 0, SSWEOTIndex12.Length)

        Array.Clear(SSWECTIndex1, 0, SSWECTIndex1.Length)
        Array.Clear(SSWECTIndex2, 0, SSWECTIndex2.Length)
        Array.Clear(SSWECTIndex3, 0, SSWECTIndex3.Length)
        Array.Clear(SSWECTIndex4, 0, SSWECTIndex4.Length)
        Array.Clear(SSWECTIndex5, 0, SSWECTIndex5.Length)
        Array.Clear(SSWECTIndex6, 0, SSWECTIndex6.Length)
        Array.Clear(SSWECTIndex7, 0, SSWECTIndex7.Length)
        Array.Clear(SSWECTIndex8, 0, SSWECTIndex8.Length)
        Array.Clear(SSWECTIndex9, 0, SSWECTIndex9.Length)
        Array.Clear(SSWECTIndex10, 0, SSWECTIndex10.Length)
        Array.Clear(SSWECTIndex11, 0, SSWECTIndex11.Length)
        Array.Clear(SSWECTIndex12, 0, SSWECTIndex12.Length)

        ' The F quartet, FDOTIndex through FECTIndex, is the last of the twelve-member index
        ' families cleared here.
        Array.Clear(FDOTIndex1, 0, FDOTIndex1.Length)
        Array.Clear(FDOTIndex2, 0, FDOTIndex2.Length)
        Array.Clear(FDOTIndex3, 0, FDOTIndex3.Length)
        Array.Clear(FDOTIndex4, 0, FDOTIndex4.Length)
        Array.Clear(FDOTIndex5, 0, FDOTIndex5.Length)
        Array.Clear(FDOTIndex6, 0, FDOTIndex6.Length)
        Array.Clear(FDOTIndex7, 0, FDOTIndex7.Length)
        Array.Clear(FDOTIndex8, 0, FDOTIndex8.Length)
        Array.Clear(FDOTIndex9, 0, FDOTIndex9.Length)
        Array.Clear(FDOTIndex10, 0, FDOTIndex10.Length)
        Array.Clear(FDOTIndex11, 0, FDOTIndex11.Length)
        Array.Clear(FDOTIndex12, 0, FDOTIndex12.Length)

        Array.Clear(FDCTIndex1, 0, FDCTIndex1.Length)
        Array.Clear(FDCTIndex2, 0, FDCTIndex2.Length)
        Array.Clear(FDCTIndex3, 0, FDCTIndex3.Length)
        Array.Clear(FDCTIndex4, 0, FDCTIndex4.Length)
        Array.Clear(FDCTIndex5, 0, FDCTIndex5.Length)
        Array.Clear(FDCTIndex6, 0, FDCTIndex6.Length)
        Array.Clear(FDCTIndex7, 0, FDCTIndex7.Length)
        Array.Clear(FDCTIndex8, 0, FDCTIndex8.Length)
        Array.Clear(FDCTIndex9, 0, FDCTIndex9.Length)
        Array.Clear(FDCTIndex10, 0, FDCTIndex10.Length)
        Array.Clear(FDCTIndex11, 0, FDCTIndex11.Length)
        Array.Clear(FDCTIndex12, 0, FDCTIndex12.Length)

        ' FEOTIndex and FECTIndex close the F quartet and the whole run of index families.
        Array.Clear(FEOTIndex1, 0, FEOTIndex1.Length)
        Array.Clear(FEOTIndex2, 0, FEOTIndex2.Length)
        Array.Clear(FEOTIndex3, 0, FEOTIndex3.Length)
        Array.Clear(FEOTIndex4, 0, FEOTIndex4.Length)
        Array.Clear(FEOTIndex5, 0, FEOTIndex5.Length)
        Array.Clear(FEOTIndex6, 0, FEOTIndex6.Length)
        Array.Clear(FEOTIndex7, 0, FEOTIndex7.Length)
        Array.Clear(FEOTIndex8, 0, FEOTIndex8.Length)
        Array.Clear(FEOTIndex9, 0, FEOTIndex9.Length)
        Array.Clear(FEOTIndex10, 0, FEOTIndex10.Length)
        Array.Clear(FEOTIndex11, 0, FEOTIndex11.Length)
        Array.Clear(FEOTIndex12, 0, FEOTIndex12.Length)

        Array.Clear(FECTIndex1, 0, FECTIndex1.Length)
        Array.Clear(FECTIndex2, 0, FECTIndex2.Length)
        Array.Clear(FECTIndex3, 0, FECTIndex3.Length)
        Array.Clear(FECTIndex4, 0, FECTIndex4.Length)
        Array.Clear(FECTIndex5, 0, FECTIndex5.Length)
        Array.Clear(FECTIndex6, 0, FECTIndex6.Length)
        Array.Clear(FECTIndex7, 0, FECTIndex7.Length)
        Array.Clear(FECTIndex8, 0, FECTIndex8.Length)
        Array.Clear(FECTIndex9, 0, FECTIndex9.Length)
        Array.Clear(FECTIndex10, 0, FECTIndex10.Length)
        Array.Clear(FECTIndex11, 0, FECTIndex11.Length)
        Array.Clear(FECTIndex12, 0, FECTIndex12.Length)


        ' This closing group resets the K-prefixed table along with its CHG copy KPSDCHG and the
        ' KaikoIndex counter, and then the six-member Kaiko families in both base and CHG forms.
        Array.Clear(KPSD, 0, KPSD.Length) 'データベースの解除
        KTargetRec = 0      'テーブルのポインター
        Kmaxrec = Nothing       'レコード数
        KRecord = 0
        'データーベースの解除
        Array.Clear(KPSDCHG, 0, KPSDCHG.Length)
        '介護室
        KaikoIndex = 0
        '介護壁方位別算定用インデックス
        Array.Clear(KDOTIndex1, 0, KDOTIndex1.Length)
        ' The six KDOTIndex and KDCTIndex slots are reset in this group, next to the Kaiko tables
        ' their label names.
        Array.Clear(KDOTIndex2, 0, KDOTIndex2.Length)
        Array.Clear(KDOTIndex3, 0, KDOTIndex3.Length)
        Array.Clear(KDOTIndex4, 0, KDOTIndex4.Length)
        Array.Clear(KDOTIndex5, 0, KDOTIndex5.Length)
        Array.Clear(KDOTIndex6, 0, KDOTIndex6.Length)
        Array.Clear(KDCTIndex1, 0, KDCTIndex1.Length)
        Array.Clear(KDCTIndex2, 0, KDCTIndex2.Length)
        Array.Clear(KDCTIndex3, 0, KDCTIndex3.Length)
        Array.Clear(KDCTIndex4, 0, KDCTIndex4.Length)
        Array.Clear(KDCTIndex5, 0, KDCTIndex5.Length)
        Array.Clear(KDCTIndex6, 0, KDCTIndex6.Length)
        '介護東面外壁方位別算定用インデックス
        Array.Clear(KEOTIndex1, 0, KEOTIndex1.Length)
        ' KEOTIndex and KECTIndex are reset here, six members each.
        Array.Clear(KEOTIndex2, 0, KEOTIndex2.Length)
        Array.Clear(KEOTIndex3, 0, KEOTIndex3.Length)
        Array.Clear(KEOTIndex4, 0, KEOTIndex4.Length)
        Array.Clear(KEOTIndex5, 0, KEOTIndex5.Length)
        Array.Clear(KEOTIndex6, 0, KEOTIndex6.Length)
        '介護東面外壁温度方位別算定用インデックス
        Array.Clear(KECTIndex1, 0, KECTIndex1.Length)
        Array.Clear(KECTIndex2, 0, KECTIndex2.Length)
        Array.Clear(KECTIndex3, 0, KECTIndex3.Length)
        Array.Clear(KECTIndex4, 0, KECTIndex4.Length)
        Array.Clear(KECTIndex5, 0, KECTIndex5.Length)
        Array.Clear(KECTIndex6, 0, KECTIndex6.Length)
        '介護壁データベースの解除
        Array.Clear(Kaiko1, 0, Kaiko1.Length)
        ' Kaiko1 to Kaiko6 are cleared next to their CHG copies, so the base and CHG sets are both
        ' empty.
        Array.Clear(Kaiko2, 0, Kaiko2.Length)
        Array.Clear(Kaiko3, 0, Kaiko3.Length)
        Array.Clear(Kaiko4, 0, Kaiko4.Length)
        Array.Clear(Kaiko5, 0, Kaiko5.Length)
        Array.Clear(Kaiko6, 0, Kaiko6.Length)

        ' Kaiko1CHG to Kaiko6CHG are the CHG copies of the six Kaiko walls, and this is the only
        ' place in the handler that clears them.
        Array.Clear(Kaiko1CHG, 0, Kaiko1CHG.Length)
        Array.Clear(Kaiko2CHG, 0, Kaiko2CHG.Length)
        Array.Clear(Kaiko3CHG, 0, Kaiko3CHG.Length)
        Array.Clear(Kaiko4CHG, 0, Kaiko4CHG.Length)
        Array.Clear(Kaiko5CHG, 0, Kaiko5CHG.Length)
        Array.Clear(Kaiko6CHG, 0, Kaiko6CHG.Length)
        '介護壁データベースの解除
        Array.Clear(Kaikokage1, 0, Kaikokage1.Length)
        ' Kaikokage1 to Kaikokage6 are cleared next to their CHG copies in the same way as the
        ' walls.
        Array.Clear(Kaikokage2, 0, Kaikokage2.Length)
        Array.Clear(Kaikokage3, 0, Kaikokage3.Length)
        Array.Clear(Kaikokage4, 0, Kaikokage4.Length)
        Array.Clear(Kaikokage5, 0, Kaikokage5.Length)
        Array.Clear(Kaikokage6, 0, Kaikokage6.Length)

        ' Kaikokage1CHG to Kaikokage6CHG complete the six shade pairs in CHG form, and this ends
        ' the reset.
        Array.Clear(Kaikokage1CHG, 0, Kaikokage1CHG.Length)
        Array.Clear(Kaikokage2CHG, 0, Kaikokage2CHG.Length)
        Array.Clear(Kaikokage3CHG, 0, Kaikokage3CHG.Length)
        Array.Clear(Kaikokage4CHG, 0, Kaikokage4CHG.Length)
        Array.Clear(Kaikokage5CHG, 0, Kaikokage5CHG.Length)
        Array.Clear(Kaikokage6CHG, 0, Kaikokage6CHG.Length)

        ' Filename_Renamed holds the chosen path before it is copied into the shared Filename and
        ' SSFilename, and i receives the ListBox1 selection index.
        Dim Filename_Renamed As String
        Dim i As Integer
        ' The message variables are declared as Object, so under Option Strict Off the MsgBox call
        ' and the comparison with MsgBoxResult.Yes are resolved at run time. In "Msgtitle,
        ' Msgstyle As Object", the type applies to both names.
        Dim Msgresult As Object
        Dim Msgtitle, Msgstyle As Object
        Dim Msgt As Object
        ' The radio buttons are tested in the order 4, 1, 2, 3, 5, 6, 8, 7, and only the first
        ' checked one acts. If more than one were checked, the earlier test in this chain would
        ' win.
        If RadioButton4.Checked = True Then
            Msgt = "新規建物データを作成しますか？"
            ' MsgBoxStyle values add into one bit set: DefaultButton2 (256) + Critical (16) +
            ' YesNo (4) = 276. The result is a Yes/No box with the error icon and No as the
            ' default button, so pressing Enter declines.
            Msgstyle = MsgBoxStyle.DefaultButton2 + MsgBoxStyle.Critical + MsgBoxStyle.YesNo
            Msgtitle = "LESCOM"
            ' MsgBox blocks until the user answers and returns MsgBoxResult.Yes (6) or
            ' MsgBoxResult.No (7) for a Yes/No box.
            Msgresult = MsgBox(Msgt, Msgstyle, Msgtitle)
            ' Msgresult holds the returned MsgBoxResult as an Object, and the = comparison is
            ' late-bound. Any answer other than Yes falls through to the Else branch.
            If Msgresult = MsgBoxResult.Yes Then
                ' The template path is built from the application's own folder, so it depends on
                ' where the executable is, not on the current directory. The subfolder and file
                ' name are fixed strings.
                Filename_Renamed = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\Sampletype.Les"
                Filename = Filename_Renamed
                ' Filename and SSFilename get the same path, so code reading either one afterwards
                ' sees the chosen file.
                SSFilename = Filename_Renamed
                ' OpenFile receives the shared Filename, not the local copy; both hold the same
                ' string at this point.
                OpenFile(Filename)
            Else
                ' This Exit Sub returns after the reset has already run. Declining therefore
                ' leaves every shared array empty and Filename blank, instead of keeping the
                ' building that was loaded before the click.
                Exit Sub
            End If
        ElseIf RadioButton1.Checked = True Then
            ' RadioButton1 follows the same prompt, path and OpenFile steps as RadioButton4. In
            ' every branch of this chain, only the message text and the file name differ.
            Msgt = "オフィス（建築学会標準）を修正しますか？"
            Msgstyle = MsgBoxStyle.DefaultButton2 + MsgBoxStyle.Critical + MsgBoxStyle.YesNo
            Msgtitle = "LESCOM"
            Msgresult = MsgBox(Msgt, Msgstyle, Msgtitle)
            If Msgresult = MsgBoxResult.Yes Then
                Filename_Renamed = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\オフィス（建築学会標準）type.les"
                Filename = Filename_Renamed
                SSFilename = Filename_Renamed
                OpenFile(Filename)
            Else
                Exit Sub
            End If
        ElseIf RadioButton2.Checked = True Then
            Msgt = "戸建木造（建築学会標準）を修正しますか？"
            Msgstyle = MsgBoxStyle.DefaultButton2 + MsgBoxStyle.Critical + MsgBoxStyle.YesNo
            Msgtitle = "LESCOM"
            Msgresult = MsgBox(Msgt, Msgstyle, Msgtitle)
            If Msgresult = MsgBoxResult.Yes Then
                Filename_Renamed = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\戸建木造（建築学会標準）type.les"
                Filename = Filename_Renamed
                SSFilename = Filename_Renamed
                OpenFile(Filename)
            Else
                Exit Sub
            End If
        ElseIf RadioButton3.Checked = True Then
            Msgt = "工場を修正しますか？"
            Msgstyle = MsgBoxStyle.DefaultButton2 + MsgBoxStyle.Critical + MsgBoxStyle.YesNo
            Msgtitle = "LESCOM"
            Msgresult = MsgBox(Msgt, Msgstyle, Msgtitle)
            If Msgresult = MsgBoxResult.Yes Then
                ' The extensions differ in case, .les here and .Les in some other branches.
                ' Windows file lookup ignores case, so both forms open the same way.
                Filename_Renamed = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\工場type.les"
                Filename = Filename_Renamed
                SSFilename = Filename_Renamed
                OpenFile(Filename)
            Else
                Exit Sub
            End If
        ElseIf RadioButton5.Checked = True Then
            Msgt = "集合住宅を修正しますか？"
            Msgstyle = MsgBoxStyle.DefaultButton2 + MsgBoxStyle.Critical + MsgBoxStyle.YesNo
            Msgtitle = "LESCOM"
            Msgresult = MsgBox(Msgt, Msgstyle, Msgtitle)
            If Msgresult = MsgBoxResult.Yes Then
                ' The RadioButton5 path uses the same subfolder as every other template, so all
                ' template files must sit together under the application folder.
                Filename_Renamed = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\集合住宅type.Les"
                Filename = Filename_Renamed
                SSFilename = Filename_Renamed
                OpenFile(Filename)
            Else
                Exit Sub
            End If
        ElseIf RadioButton6.Checked = True Then
            Msgt = "戸建RC造を修正しますか？"
            Msgstyle = MsgBoxStyle.DefaultButton2 + MsgBoxStyle.Critical + MsgBoxStyle.YesNo
            Msgtitle = "LESCOM"
            Msgresult = MsgBox(Msgt, Msgstyle, Msgtitle)
            If Msgresult = MsgBoxResult.Yes Then
                Filename_Renamed = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\戸建RC造type.Les"
                Filename = Filename_Renamed
                SSFilename = Filename_Renamed
                OpenFile(Filename)
            Else
                Exit Sub
            End If
        ElseIf RadioButton8.Checked = True Then
            Msgt = "戸建木造（立川モデル）を修正しますか？"
            Msgstyle = MsgBoxStyle.DefaultButton2 + MsgBoxStyle.Critical + MsgBoxStyle.YesNo
            Msgtitle = "LESCOM"
            Msgresult = MsgBox(Msgt, Msgstyle, Msgtitle)
            If Msgresult = MsgBoxResult.Yes Then
                Filename_Renamed = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\戸建木造モデル2type.Les"
                Filename = Filename_Renamed
                SSFilename = Filename_Renamed
                OpenFile(Filename)
            Else
                Exit Sub
            End If
        ElseIf RadioButton7.Checked = True Then
            Msgt = "オフィス（空調・衛生工学会モデル）を修正しますか？"
            Msgstyle = MsgBoxStyle.DefaultButton2 + MsgBoxStyle.Critical + MsgBoxStyle.YesNo
            Msgtitle = "LESCOM"
            Msgresult = MsgBox(Msgt, Msgstyle, Msgtitle)
            If Msgresult = MsgBoxResult.Yes Then
                ' The RadioButton7 branch is the last test in the chain. When no button is
                ' checked, none of the branches run and control reaches the list-selection code
                ' below.
                Filename_Renamed = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\renmetor0710-8type.Les"
                Filename = Filename_Renamed
                SSFilename = Filename_Renamed
                OpenFile(Filename)
            Else
                Exit Sub
            End If
        End If


        '中間ファイルの選択
        If Not RadioButton4.Checked And Not RadioButton1.Checked And Not RadioButton2.Checked And Not RadioButton3.Checked = True And Not RadioButton5.Checked And Not RadioButton6.Checked = True And Not RadioButton7.Checked And Not RadioButton8.Checked Then
            ' SelectedIndex is -1 when ListBox1 has no selection. That case exits without a
            ' prompt, again after the reset has cleared everything.
            i = ListBox1.SelectedIndex
            If i = -1 Then
                Exit Sub
            End If
            ' Filename_Renamed is blanked before the prompt, so after a No answer it stays empty;
            ' it is only used inside the Yes branch.
            Filename_Renamed = ""
            Dim MyPath As String
            ' This prompt uses the same style value, 276, as the template branches, so No is again
            ' the default button.
            Msgt = "選択した建物データをワードパッドで確認し修正しますか？"
            Msgstyle = MsgBoxStyle.DefaultButton2 + MsgBoxStyle.Critical + MsgBoxStyle.YesNo
            Msgtitle = "LESCOM"
            Msgresult = MsgBox(Msgt, Msgstyle, Msgtitle)
            If Msgresult = MsgBoxResult.Yes Then
                ' The item's text, from SelectedItem.ToString, is used directly as the path of the
                ' file to open.
                Filename_Renamed = ListBox1.SelectedItem.ToString
                Filename = Filename_Renamed
                ' SSFilename is set to the list path as well, matching the template branches.
                SSFilename = Filename_Renamed

                '2004/10/13 中間ファイル（LESassistファイル）から建物データ（type)の読み込み
                MyPath = Microsoft.VisualBasic.Left(Filename_Renamed, Len(Filename_Renamed) - 4)
                ' MyPath, assigned just above, is the selected path minus its last four
                ' characters, which drops an extension such as .les; a selection ending in
                ' plan.les gives a MyPath ending in plan. A path shorter than four characters
                ' would make the length negative, and Left raises ArgumentException in that case.
                Dim MyPath2 As String
                ' Replace swaps the intermediate-file folder text for the type-data folder text,
                ' so the companion file is looked for in the parallel folder. The match is exact,
                ' including the mix of half-width and full-width brackets. A path without that
                ' exact text is left unchanged, and the .txt is then looked for next to the
                ' selected file.
                MyPath2 = MyPath.Replace("中間ファイル(LESassistファイル）", "type(建物データ）")
                ' OpenFile runs with the selected path before WordPad is launched, so the building
                ' data has already been handed on even if the launch later fails.
                OpenFile(Filename)

                ' ChDrive and ChDir set the process's current drive and directory to the
                ' application folder. The change lasts for the rest of the process, not just this
                ' handler.
                ChDrive(My.Application.Info.DirectoryPath)
                ChDir(My.Application.Info.DirectoryPath)
                ' Pass1, Pass2 and Pass3 are all String, because As String in a Dim list applies
                ' to every name before it.
                Dim Pass1, Pass2, Pass3 As String
                ' Environ reads the ProgramFiles environment variable, which gives the folder that
                ' the WordPad path is built under.
                Pass1 = Environ("ProgramFiles")
                ' Pass2 adds .txt to MyPath2, so a selection ending in plan.les leads to a file
                ' ending in plan.txt in the renamed folder.
                Pass2 = MyPath2 & ".txt"
                ' Both the executable and the document path are wrapped in double quotes, each
                ' """" in the source producing one quote character. This keeps paths with spaces,
                ' such as the Program Files folder, intact as single arguments. The result has the
                ' form "<ProgramFiles>\Windows NT\Accessories\wordpad.exe" "<MyPath2>.txt".
                Pass3 = """" & Pass1 & "\Windows NT\Accessories\wordpad.exe" & """" & " """ & Pass2 & """"

                ' Shell starts WordPad in a normal, focused window and returns without waiting, so
                ' the handler ends while WordPad stays open. If the executable is not found, Shell
                ' raises an exception after OpenFile has already run.
                Shell(Pass3, AppWinStyle.NormalFocus)
            Else
                ' As in the template branches, declining here returns after the reset, leaving all
                ' shared data cleared and Filename empty.
                Exit Sub
            End If
        End If
    End Sub
End Class
