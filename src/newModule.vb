''' <summary>
''' Shared reset routines. Syokika starts a new case, while Syokika2 prepares for saving over an
''' existing setup. Both reach the same module-level data, so any new shared array or value that
''' belongs to a case needs a reset line in both routines.
''' </summary>
Module newModule
    ''' <summary>
    ''' Resets every shared input, result and CHG copy to its default, empties the file name fields,
    ''' then closes the active case window, shows the menu and restores the main title. It takes no
    ''' arguments and returns nothing; all effects go through shared state and open forms.
    ''' </summary>
    Public Sub Syokika()
        ' Only Syokika resets oldfilechange.Filename2; Syokika2 leaves it alone. A fresh case
        ' therefore drops the earlier file name, while an overwrite keeps it.
        Project1.oldfilechange.Filename2 = ""
        ' Each array must already be allocated. DataTable.Length is read before Array.Clear runs,
        ' so an array that is still Nothing stops the routine at that line, and every later reset
        ' and the window change are skipped.
        Array.Clear(DataTable, 0, DataTable.Length)
        ' Assigning Nothing gives each variable the default of its declared type: 0 for numbers,
        ' False for Booleans, and a null reference for strings, dates held as objects and other
        ' reference types.
        TargetRec1 = Nothing
        ' After this line MaxRec1 holds its type default. If it is a numeric count, a loop written
        ' as For n = 1 To MaxRec1 makes no passes once the reset is done, because the start value
        ' 1 is already past the end value 0. Code that runs between the reset and new input
        ' therefore sees an empty range, not an error.
        MaxRec1 = Nothing
        ' MaxRec1CHG is reset next to MaxRec1, not with the other CHG values near the end of the
        ' routine. Syokika2 uses the same position, so in both reset paths the pair is emptied
        ' together before any array is touched.
        MaxRec1CHG = Nothing
        ' The YaneHeki family runs from 1 to 12. Each name listed here must exist as a declared
        ' array, or the module does not build. A new member of the family needs a line here and in
        ' Syokika2.
        Array.Clear(YaneHeki1, 0, YaneHeki1.Length)
        ' Array.Clear keeps each array allocated at its current size. For an array declared with
        ' upper bound 30, Length reads 31 and the call writes defaults to indices 0 through 30.
        ' UBound still returns 30 afterwards, so a loop sized from UBound covers the same range as
        ' before the reset.
        Array.Clear(YaneHeki2, 0, YaneHeki2.Length)
        Array.Clear(YaneHeki3, 0, YaneHeki3.Length)
        Array.Clear(YaneHeki4, 0, YaneHeki4.Length)
        Array.Clear(YaneHeki5, 0, YaneHeki5.Length)
        Array.Clear(YaneHeki6, 0, YaneHeki6.Length)
        Array.Clear(YaneHeki7, 0, YaneHeki7.Length)
        Array.Clear(YaneHeki8, 0, YaneHeki8.Length)
        Array.Clear(YaneHeki9, 0, YaneHeki9.Length)
        Array.Clear(YaneHeki10, 0, YaneHeki10.Length)
        Array.Clear(YaneHeki11, 0, YaneHeki11.Length)
        Array.Clear(YaneHeki12, 0, YaneHeki12.Length)
        ' YaneKage runs from 1 to 12 to match YaneHeki above. Clearing both families together
        ' leaves no pair where one side still holds data from the previous case.
        Array.Clear(YaneKage1, 0, YaneKage1.Length)
        ' Because Array.Clear leaves the array object in place, the same arrays are still
        ' allocated on the next call. Running Syokika or Syokika2 twice in a row therefore passes
        ' every Length read the second time as well, provided the arrays were allocated before the
        ' first call.
        Array.Clear(YaneKage2, 0, YaneKage2.Length)
        Array.Clear(YaneKage3, 0, YaneKage3.Length)
        Array.Clear(YaneKage4, 0, YaneKage4.Length)
        Array.Clear(YaneKage5, 0, YaneKage5.Length)
        Array.Clear(YaneKage6, 0, YaneKage6.Length)
        Array.Clear(YaneKage7, 0, YaneKage7.Length)
        Array.Clear(YaneKage8, 0, YaneKage8.Length)
        Array.Clear(YaneKage9, 0, YaneKage9.Length)
        Array.Clear(YaneKage10, 0, YaneKage10.Length)
        Array.Clear(YaneKage11, 0, YaneKage11.Length)
        Array.Clear(YaneKage12, 0, YaneKage12.Length)
        ' GHeki and Gkage below are cleared as a matched pair of twelve, the same way as the Yane
        ' families.
        Array.Clear(GHeki1, 0, GHeki1.Length)
        ' The value written depends on the element type: 0 for numeric elements, False for Boolean
        ' elements, and Nothing for String or other reference elements. For a Structure element,
        ' every field of each entry is set to that field's own default.
        Array.Clear(GHeki2, 0, GHeki2.Length)
        Array.Clear(GHeki3, 0, GHeki3.Length)
        Array.Clear(GHeki4, 0, GHeki4.Length)
        Array.Clear(GHeki5, 0, GHeki5.Length)
        Array.Clear(GHeki6, 0, GHeki6.Length)
        Array.Clear(GHeki7, 0, GHeki7.Length)
        Array.Clear(GHeki8, 0, GHeki8.Length)
        Array.Clear(GHeki9, 0, GHeki9.Length)
        Array.Clear(GHeki10, 0, GHeki10.Length)
        Array.Clear(GHeki11, 0, GHeki11.Length)
        Array.Clear(GHeki12, 0, GHeki12.Length)
        ' Visual Basic names are not case-sensitive, so Gkage1 here and a declaration spelled
        ' GKage1 are the same variable. A new member may use either spelling, but two declarations
        ' whose names differ only in case are duplicates and do not build.
        Array.Clear(Gkage1, 0, Gkage1.Length)
        Array.Clear(Gkage2, 0, Gkage2.Length)
        Array.Clear(Gkage3, 0, Gkage3.Length)
        Array.Clear(Gkage4, 0, Gkage4.Length)
        Array.Clear(Gkage5, 0, Gkage5.Length)
        Array.Clear(Gkage6, 0, Gkage6.Length)
        Array.Clear(Gkage7, 0, Gkage7.Length)
        Array.Clear(Gkage8, 0, Gkage8.Length)
        Array.Clear(Gkage9, 0, Gkage9.Length)
        Array.Clear(Gkage10, 0, Gkage10.Length)
        Array.Clear(Gkage11, 0, Gkage11.Length)
        Array.Clear(Gkage12, 0, Gkage12.Length)
        ' UHeki and Ukage follow the same twelve-member pattern; both halves of the pair are reset
        ' in one pass.
        Array.Clear(UHeki1, 0, UHeki1.Length)
        ' Each call clears one whole array from index 0 up to its own Length. A family member
        ' sized differently from its siblings is still cleared in full, because none of these
        ' calls assumes that the twelve UHeki arrays share a size.
        Array.Clear(UHeki2, 0, UHeki2.Length)
        Array.Clear(UHeki3, 0, UHeki3.Length)
        Array.Clear(UHeki4, 0, UHeki4.Length)
        Array.Clear(UHeki5, 0, UHeki5.Length)
        Array.Clear(UHeki6, 0, UHeki6.Length)
        Array.Clear(UHeki7, 0, UHeki7.Length)
        Array.Clear(UHeki8, 0, UHeki8.Length)
        Array.Clear(UHeki9, 0, UHeki9.Length)
        Array.Clear(UHeki10, 0, UHeki10.Length)
        Array.Clear(UHeki11, 0, UHeki11.Length)
        Array.Clear(UHeki12, 0, UHeki12.Length)
        ' If an Ukage array was ever given the same array object as another variable, rather than
        ' a copy of it, this call also empties that other variable. Array.Clear works on the
        ' object the name points to, not on the name itself.
        Array.Clear(Ukage1, 0, Ukage1.Length)
        Array.Clear(Ukage2, 0, Ukage2.Length)
        Array.Clear(Ukage3, 0, Ukage3.Length)
        Array.Clear(Ukage4, 0, Ukage4.Length)
        Array.Clear(Ukage5, 0, Ukage5.Length)
        Array.Clear(Ukage6, 0, Ukage6.Length)
        Array.Clear(Ukage7, 0, Ukage7.Length)
        Array.Clear(Ukage8, 0, Ukage8.Length)
        Array.Clear(Ukage9, 0, Ukage9.Length)
        Array.Clear(Ukage10, 0, Ukage10.Length)
        Array.Clear(Ukage11, 0, Ukage11.Length)
        Array.Clear(Ukage12, 0, Ukage12.Length)
        ' Glass and Glasskage form another pair of twelve-member families and are cleared
        ' together.
        Array.Clear(Glass1, 0, Glass1.Length)
        ' Index 0 with the full Length is the widest range Array.Clear accepts for a
        ' one-dimensional array. A negative count, or a start plus count that runs past Length,
        ' raises IndexOutOfRangeException instead of clearing anything.
        Array.Clear(Glass2, 0, Glass2.Length)
        Array.Clear(Glass3, 0, Glass3.Length)
        Array.Clear(Glass4, 0, Glass4.Length)
        Array.Clear(Glass5, 0, Glass5.Length)
        Array.Clear(Glass6, 0, Glass6.Length)
        Array.Clear(Glass7, 0, Glass7.Length)
        Array.Clear(Glass8, 0, Glass8.Length)
        Array.Clear(Glass9, 0, Glass9.Length)
        Array.Clear(Glass10, 0, Glass10.Length)
        Array.Clear(Glass11, 0, Glass11.Length)
        Array.Clear(Glass12, 0, Glass12.Length)
        ' Glasskage1 to Glasskage12 are cleared right after Glass1 to Glass12. If the routine
        ' stops partway through this block, the Glass arrays can already be empty while some
        ' Glasskage arrays still hold the earlier case's data.
        Array.Clear(Glasskage1, 0, Glasskage1.Length)
        Array.Clear(Glasskage2, 0, Glasskage2.Length)
        Array.Clear(Glasskage3, 0, Glasskage3.Length)
        Array.Clear(Glasskage4, 0, Glasskage4.Length)
        Array.Clear(Glasskage5, 0, Glasskage5.Length)
        Array.Clear(Glasskage6, 0, Glasskage6.Length)
        Array.Clear(Glasskage7, 0, Glasskage7.Length)
        Array.Clear(Glasskage8, 0, Glasskage8.Length)
        Array.Clear(Glasskage9, 0, Glasskage9.Length)
        Array.Clear(Glasskage10, 0, Glasskage10.Length)
        Array.Clear(Glasskage11, 0, Glasskage11.Length)
        Array.Clear(Glasskage12, 0, Glasskage12.Length)
        ' DOTIndex, DCTIndex, EOTIndex and ECTIndex each run from 1 to 12. As with every array
        ' here, a string-typed index array holds Nothing afterwards, not an empty string.
        Array.Clear(DOTIndex1, 0, DOTIndex1.Length)
        ' For String elements, a later test such as DOTIndex2(n) = "" is True after the reset,
        ' because the Visual Basic = operator treats Nothing as an empty string. Calling
        ' DOTIndex2(n).Length on the same entry, however, raises NullReferenceException.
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
        ' For a numeric index array, every entry becomes 0. If 0 is also a valid stored choice
        ' elsewhere, a cleared entry cannot be told apart from one that really selected position
        ' 0.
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
        ' EOTIndex sits between DCTIndex and ECTIndex in this list. Syokika2 clears the four
        ' families in the same order, with twelve members each, so the two routines can be
        ' compared block by block.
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
        ' KPSD and the three values after it are reset together, so none of them keeps a value
        ' from the earlier case while the others are empty.
        Array.Clear(KPSD, 0, KPSD.Length)
        ' KTargetRec is reset by assignment rather than Array.Clear. If its type is a Structure,
        ' assigning Nothing sets every field of it to that field's default in one step.
        KTargetRec = Nothing
        Kmaxrec = Nothing
        ' KRecord is a separate name from Record, which is reset much later, after the C arrays.
        ' Both are cleared before the routine reaches the window change at its end.
        KRecord = Nothing
        ' The Kaiko and Kaikokage families have six members each, unlike the twelve of most
        ' families above. The names cleared must match the declared count.
        Array.Clear(Kaiko1, 0, Kaiko1.Length)
        ' The Kaiko arrays are cleared one name at a time, with no loop, because each member is a
        ' separate variable. A seventh member would need its own declaration plus an Array.Clear
        ' line here and another in Syokika2.
        Array.Clear(Kaiko2, 0, Kaiko2.Length)
        Array.Clear(Kaiko3, 0, Kaiko3.Length)
        Array.Clear(Kaiko4, 0, Kaiko4.Length)
        Array.Clear(Kaiko5, 0, Kaiko5.Length)
        Array.Clear(Kaiko6, 0, Kaiko6.Length)
        ' Each numbered Kaiko array has a Kaikokage array with the same number cleared in this
        ' block. Neither family has a CHG copy in either routine.
        Array.Clear(Kaikokage1, 0, Kaikokage1.Length)
        Array.Clear(Kaikokage2, 0, Kaikokage2.Length)
        Array.Clear(Kaikokage3, 0, Kaikokage3.Length)
        Array.Clear(Kaikokage4, 0, Kaikokage4.Length)
        Array.Clear(Kaikokage5, 0, Kaikokage5.Length)
        Array.Clear(Kaikokage6, 0, Kaikokage6.Length)
        ' KDOTIndex, KDCTIndex, KEOTIndex and KECTIndex have six members each, in step with the
        ' Kaiko families.
        Array.Clear(KDOTIndex1, 0, KDOTIndex1.Length)
        Array.Clear(KDOTIndex2, 0, KDOTIndex2.Length)
        Array.Clear(KDOTIndex3, 0, KDOTIndex3.Length)
        Array.Clear(KDOTIndex4, 0, KDOTIndex4.Length)
        Array.Clear(KDOTIndex5, 0, KDOTIndex5.Length)
        Array.Clear(KDOTIndex6, 0, KDOTIndex6.Length)
        ' KDCTIndex pairs with KDOTIndex the same way DCTIndex pairs with DOTIndex in the
        ' twelve-member block above. Each family is cleared in full before the next one starts.
        Array.Clear(KDCTIndex1, 0, KDCTIndex1.Length)
        Array.Clear(KDCTIndex2, 0, KDCTIndex2.Length)
        Array.Clear(KDCTIndex3, 0, KDCTIndex3.Length)
        Array.Clear(KDCTIndex4, 0, KDCTIndex4.Length)
        Array.Clear(KDCTIndex5, 0, KDCTIndex5.Length)
        Array.Clear(KDCTIndex6, 0, KDCTIndex6.Length)
        Array.Clear(KEOTIndex1, 0, KEOTIndex1.Length)
        Array.Clear(KEOTIndex2, 0, KEOTIndex2.Length)
        Array.Clear(KEOTIndex3, 0, KEOTIndex3.Length)
        Array.Clear(KEOTIndex4, 0, KEOTIndex4.Length)
        Array.Clear(KEOTIndex5, 0, KEOTIndex5.Length)
        Array.Clear(KEOTIndex6, 0, KEOTIndex6.Length)
        Array.Clear(KECTIndex1, 0, KECTIndex1.Length)
        Array.Clear(KECTIndex2, 0, KECTIndex2.Length)
        Array.Clear(KECTIndex3, 0, KECTIndex3.Length)
        Array.Clear(KECTIndex4, 0, KECTIndex4.Length)
        Array.Clear(KECTIndex5, 0, KECTIndex5.Length)
        Array.Clear(KECTIndex6, 0, KECTIndex6.Length)
        ' Ten2Heki runs from 1 to 12. The non-CHG Ten1Heki arrays are not reset in this routine;
        ' only their CHG copies further down are.
        Array.Clear(Ten2Heki1, 0, Ten2Heki1.Length)
        ' Ten2Heki has twelve members in both its working and CHG forms, while the Ten1Heki CHG
        ' family has eight. The two numbered Ten families therefore do not share a size.
        Array.Clear(Ten2Heki2, 0, Ten2Heki2.Length)
        Array.Clear(Ten2Heki3, 0, Ten2Heki3.Length)
        Array.Clear(Ten2Heki4, 0, Ten2Heki4.Length)
        Array.Clear(Ten2Heki5, 0, Ten2Heki5.Length)
        Array.Clear(Ten2Heki6, 0, Ten2Heki6.Length)
        Array.Clear(Ten2Heki7, 0, Ten2Heki7.Length)
        Array.Clear(Ten2Heki8, 0, Ten2Heki8.Length)
        Array.Clear(Ten2Heki9, 0, Ten2Heki9.Length)
        Array.Clear(Ten2Heki10, 0, Ten2Heki10.Length)
        Array.Clear(Ten2Heki11, 0, Ten2Heki11.Length)
        Array.Clear(Ten2Heki12, 0, Ten2Heki12.Length)
        ' Yuka2Heki runs from 1 to 12. As with Ten1Heki, only the CHG copies of Yuka1Heki are
        ' cleared further down.
        Array.Clear(Yuka2Heki1, 0, Yuka2Heki1.Length)
        ' The Yuka families follow the same split as Ten. Yuka2Heki has twelve working members and
        ' twelve CHG members, while Yuka1Heki appears only as eight CHG members.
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
        ' DomaHeki has four members, the smallest numbered family reset here.
        Array.Clear(DomaHeki1, 0, DomaHeki1.Length)
        Array.Clear(DomaHeki2, 0, DomaHeki2.Length)
        Array.Clear(DomaHeki3, 0, DomaHeki3.Length)
        Array.Clear(DomaHeki4, 0, DomaHeki4.Length)
        ' Maji2Heki runs from 1 to 12 and is cleared in full.
        Array.Clear(Maji2Heki1, 0, Maji2Heki1.Length)
        ' Neither routine clears a Maji1Heki family, either as working arrays or as CHG copies.
        ' Maji2Heki is the only Maji family in these lists.
        Array.Clear(Maji2Heki2, 0, Maji2Heki2.Length)
        Array.Clear(Maji2Heki3, 0, Maji2Heki3.Length)
        Array.Clear(Maji2Heki4, 0, Maji2Heki4.Length)
        Array.Clear(Maji2Heki5, 0, Maji2Heki5.Length)
        Array.Clear(Maji2Heki6, 0, Maji2Heki6.Length)
        Array.Clear(Maji2Heki7, 0, Maji2Heki7.Length)
        Array.Clear(Maji2Heki8, 0, Maji2Heki8.Length)
        Array.Clear(Maji2Heki9, 0, Maji2Heki9.Length)
        Array.Clear(Maji2Heki10, 0, Maji2Heki10.Length)
        Array.Clear(Maji2Heki11, 0, Maji2Heki11.Length)
        Array.Clear(Maji2Heki12, 0, Maji2Heki12.Length)
        ' SKDSTIndex, SKDETIndex, SKESTIndex and SKEETIndex have ten members each in this routine.
        Array.Clear(SKDSTIndex1, 0, SKDSTIndex1.Length)
        ' The SK index families stop at 10, two short of the twelve-member J and KDST index
        ' families below. A loop that walks them together would need separate upper limits.
        Array.Clear(SKDSTIndex2, 0, SKDSTIndex2.Length)
        Array.Clear(SKDSTIndex3, 0, SKDSTIndex3.Length)
        Array.Clear(SKDSTIndex4, 0, SKDSTIndex4.Length)
        Array.Clear(SKDSTIndex5, 0, SKDSTIndex5.Length)
        Array.Clear(SKDSTIndex6, 0, SKDSTIndex6.Length)
        Array.Clear(SKDSTIndex7, 0, SKDSTIndex7.Length)
        Array.Clear(SKDSTIndex8, 0, SKDSTIndex8.Length)
        Array.Clear(SKDSTIndex9, 0, SKDSTIndex9.Length)
        Array.Clear(SKDSTIndex10, 0, SKDSTIndex10.Length)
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
        ' Shomei and the four SH index families that follow have eight members each.
        Array.Clear(Shomei1, 0, Shomei1.Length)
        Array.Clear(Shomei2, 0, Shomei2.Length)
        Array.Clear(Shomei3, 0, Shomei3.Length)
        Array.Clear(Shomei4, 0, Shomei4.Length)
        Array.Clear(Shomei5, 0, Shomei5.Length)
        Array.Clear(Shomei6, 0, Shomei6.Length)
        Array.Clear(Shomei7, 0, Shomei7.Length)
        Array.Clear(Shomei8, 0, Shomei8.Length)
        ' The SH index families come in on and off halves for both the D and E letters. That gives
        ' four families of eight, 32 arrays in all, cleared in one run.
        Array.Clear(SHDOnTIndex1, 0, SHDOnTIndex1.Length)
        Array.Clear(SHDOnTIndex2, 0, SHDOnTIndex2.Length)
        Array.Clear(SHDOnTIndex3, 0, SHDOnTIndex3.Length)
        Array.Clear(SHDOnTIndex4, 0, SHDOnTIndex4.Length)
        Array.Clear(SHDOnTIndex5, 0, SHDOnTIndex5.Length)
        Array.Clear(SHDOnTIndex6, 0, SHDOnTIndex6.Length)
        Array.Clear(SHDOnTIndex7, 0, SHDOnTIndex7.Length)
        Array.Clear(SHDOnTIndex8, 0, SHDOnTIndex8.Length)
        Array.Clear(SHDOffTIndex1, 0, SHDOffTIndex1.Length)
        Array.Clear(SHDOffTIndex2, 0, SHDOffTIndex2.Length)
        Array.Clear(SHDOffTIndex3, 0, SHDOffTIndex3.Length)
        Array.Clear(SHDOffTIndex4, 0, SHDOffTIndex4.Length)
        Array.Clear(SHDOffTIndex5, 0, SHDOffTIndex5.Length)
        Array.Clear(SHDOffTIndex6, 0, SHDOffTIndex6.Length)
        Array.Clear(SHDOffTIndex7, 0, SHDOffTIndex7.Length)
        Array.Clear(SHDOffTIndex8, 0, SHDOffTIndex8.Length)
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
        ' JDITIndex, JDOTIndex, JEITIndex and JEOTIndex run from 1 to 12.
        Array.Clear(JDITIndex1, 0, JDITIndex1.Length)
        ' The J index block holds four families of twelve, 48 arrays. That is the same count as
        ' the DOTIndex block near the top and the KDSTIndex block that follows.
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
        ' KDSTIndex, KDETIndex, KESTIndex and KEETIndex run from 1 to 12. Their names differ from
        ' the six-member KDOTIndex group above only in the middle letters, so take care when
        ' adding a member to either group.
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
        ' GDSTIndex, GDETIndex, GESTIndex and GEETIndex are single arrays without a numbered
        ' family.
        Array.Clear(GDSTIndex, 0, GDSTIndex.Length)
        Array.Clear(GDETIndex, 0, GDETIndex.Length)
        Array.Clear(GESTIndex, 0, GESTIndex.Length)
        Array.Clear(GEETIndex, 0, GEETIndex.Length)
        ' ON and OFF have twelve members each and are cleared together, so no ON entry is left
        ' without its OFF partner.
        Array.Clear(ON1, 0, ON1.Length)
        ' ON1 to ON12 and OFF1 to OFF12 make 24 arrays in this block. The CHG block near the end
        ' clears another 24.
        Array.Clear(ON2, 0, ON2.Length)
        Array.Clear(ON3, 0, ON3.Length)
        Array.Clear(ON4, 0, ON4.Length)
        Array.Clear(ON5, 0, ON5.Length)
        Array.Clear(ON6, 0, ON6.Length)
        Array.Clear(ON7, 0, ON7.Length)
        Array.Clear(ON8, 0, ON8.Length)
        Array.Clear(ON9, 0, ON9.Length)
        Array.Clear(ON10, 0, ON10.Length)
        Array.Clear(ON11, 0, ON11.Length)
        Array.Clear(ON12, 0, ON12.Length)
        Array.Clear(OFF1, 0, OFF1.Length)
        Array.Clear(OFF2, 0, OFF2.Length)
        Array.Clear(OFF3, 0, OFF3.Length)
        Array.Clear(OFF4, 0, OFF4.Length)
        Array.Clear(OFF5, 0, OFF5.Length)
        Array.Clear(OFF6, 0, OFF6.Length)
        Array.Clear(OFF7, 0, OFF7.Length)
        Array.Clear(OFF8, 0, OFF8.Length)
        Array.Clear(OFF9, 0, OFF9.Length)
        Array.Clear(OFF10, 0, OFF10.Length)
        Array.Clear(OFF11, 0, OFF11.Length)
        Array.Clear(OFF12, 0, OFF12.Length)
        ' SpaceCHK1 and SpaceCHK2 are the only two members of their family.
        Array.Clear(SpaceCHK1, 0, SpaceCHK1.Length)
        ' SpaceCHK2 is the last array cleared before the single values. Neither routine clears a
        ' SpaceCHK3, so a third member would need a line in both.
        Array.Clear(SpaceCHK2, 0, SpaceCHK2.Length)
        ' From here on, single values are reset and not arrays. Nothing leaves each one at its
        ' type default, so a Boolean reads False and a number reads 0.
        Rec = Nothing
        ' Summer, SummerA, Winter, WinterA, All, AllSummer and AllWinter are reset in one run, so
        ' none of them keeps a setting from the previous case while the others have gone back to
        ' their defaults.
        Summer = Nothing
        SummerA = Nothing
        Winter = Nothing
        WinterA = Nothing
        All = Nothing
        AllSummer = Nothing
        AllWinter = Nothing
        ' Chk1B to Chk14B run to fourteen, matching Chk1A to Chk14A further down. A Boolean flag
        ' becomes False after this line.
        Chk1B = Nothing
        ' Assigning Nothing gives False to a Boolean and 0 to an Integer. If a Chk value is
        ' declared As Object, it becomes Nothing instead, and under Option Strict Off a test such
        ' as If Chk2B Then converts that Nothing to False.
        Chk2B = Nothing
        Chk3B = Nothing
        Chk4B = Nothing
        Chk5B = Nothing
        Chk6B = Nothing
        Chk7B = Nothing
        Chk8B = Nothing
        Chk9B = Nothing
        Chk10B = Nothing
        Chk11B = Nothing
        Chk12B = Nothing
        Chk13B = Nothing
        Chk14B = Nothing

        ' The Situdo values for summer, winter and the middle season are reset as a full set of
        ' nine: base, maximum and minimum for each.
        SummerSitudo = Nothing
        ' The nine Situdo values are reset in the order base, maximum, minimum, first for summer,
        ' then winter, then middle. Syokika2 uses the same order, so the two lists can be compared
        ' line by line.
        SummerMaxSitudo = Nothing
        SummerMinSitudo = Nothing
        WinterSitudo = Nothing
        WinterMaxSitudo = Nothing
        WinterMinSitudo = Nothing
        MiddleSitudo = Nothing
        MiddleMaxSitudo = Nothing
        MiddleMinSitudo = Nothing
        ' Atusa1 to Atusa8 have eight members, in step with the eight Names arrays and Shomei
        ' arrays elsewhere in this routine.
        Atusa1 = Nothing
        Atusa2 = Nothing
        Atusa3 = Nothing
        Atusa4 = Nothing
        Atusa5 = Nothing
        Atusa6 = Nothing
        Atusa7 = Nothing
        Atusa8 = Nothing
        ' CTypeAtusa is a variable name, not a use of the CType conversion operator. CType takes
        ' two arguments in parentheses, so this line can only be an assignment.
        CTypeAtusa = Nothing

        ' Timei, Tatemono and Namae get an empty string rather than Nothing. Afterwards they hold
        ' a real String, so a string member such as Length can be called on them right away.
        Timei = ""
        ' Because the Visual Basic = operator treats Nothing and "" as equal, a test like Tatemono
        ' = "" is True either way. The choice of "" over Nothing matters only for members such as
        ' Trim or Length, which throw on Nothing.
        Tatemono = ""
        ' The Nen, Tuki and Niti groups are reset for every suffix in use: none, 2 to 5, the A
        ' forms and the B forms 2 and 4. A new suffix needs its own lines here and in Syokika2.
        Nen = Nothing
        ' Tuki and Niti are reset right after Nen, and each numbered form below keeps the same
        ' Nen, Tuki, Niti order. That order makes a missing member in a group of three easy to
        ' spot.
        Tuki = Nothing
        Niti = Nothing
        Namae = ""
        ' SpaceKazu gets Nothing here, and SpaceKazuA further down does too. This sets them apart
        ' from NenA, TukiA, NitiA and SyuruiA, which get 0.
        SpaceKazu = Nothing
        ' Ido and Keido are reset as a pair. Their CHG copies, IdoCHG and KeidoCHG, are reset
        ' together near the end of the routine.
        Ido = Nothing
        Keido = Nothing
        ' Nen2 to Niti5 cover the suffixes 2 to 5 with three values each, twelve assignments in
        ' all. A missing suffix would leave one group of three holding its old values.
        Nen2 = Nothing
        Tuki2 = Nothing
        Niti2 = Nothing
        Nen3 = Nothing
        Tuki3 = Nothing
        Niti3 = Nothing
        Nen4 = Nothing
        Tuki4 = Nothing
        Niti4 = Nothing
        Nen5 = Nothing
        Tuki5 = Nothing
        Niti5 = Nothing
        Nisu = Nothing
        YobiNisu = Nothing
        Syurui = Nothing
        Hyoji = Nothing
        ' The A forms cover suffixes 2 to 5, twelve values. The B forms below exist only for
        ' suffixes 2 and 4, six values.
        Nen2A = Nothing
        Tuki2A = Nothing
        Niti2A = Nothing
        Nen3A = Nothing
        Tuki3A = Nothing
        Niti3A = Nothing
        Nen4A = Nothing
        Tuki4A = Nothing
        Niti4A = Nothing
        Nen5A = Nothing
        Tuki5A = Nothing
        Niti5A = Nothing
        Nen2B = Nothing
        Tuki2B = Nothing
        Niti2B = Nothing
        Nen4B = Nothing
        Tuki4B = Nothing
        Niti4B = Nothing
        ' NenA, TukiA, NitiA and SyuruiA get 0 directly. If any of them is declared As Object, it
        ' therefore holds the number 0, whereas Nothing would leave it with no value.
        NenA = 0
        ' This module has Dim lines without an As clause, which build only with Option Strict Off.
        ' Under that setting, if TukiA is declared As String, assigning 0 stores the text "0", so
        ' a test TukiA = "" is then False after the reset.
        TukiA = 0
        NitiA = 0
        ' SpaceKazuA and HyojiA sit among the A values but get Nothing, not 0. For a numeric type
        ' the two give the same 0; the difference shows only if they are declared as Object or
        ' String.
        SpaceKazuA = Nothing
        SyuruiA = 0
        HyojiA = Nothing
        ' NenC is the only date part with a C suffix reset in either routine. No TukiC or NitiC
        ' line appears next to it.
        NenC = Nothing

        ' Chk1A to Chk14A pair with Chk1B to Chk14B above, and both sets are cleared by this
        ' routine.
        Chk1A = Nothing
        Chk2A = Nothing
        Chk3A = Nothing
        Chk4A = Nothing
        Chk5A = Nothing
        Chk6A = Nothing
        Chk7A = Nothing
        Chk8A = Nothing
        Chk9A = Nothing
        Chk10A = Nothing
        Chk11A = Nothing
        Chk12A = Nothing
        Chk13A = Nothing
        Chk14A = Nothing

        Dim j = 0, X, Y, Z, i, mypath, LocalFileName, pathname

        ' Filename and Lescom get an empty string, so code that builds a path or label from them
        ' after the reset works on a real string.
        Filename = ""
        Lescom = ""

        ' PSD and the two values after it are reset together, so none of them keeps data from the
        ' old case while the others are empty.
        Array.Clear(PSD, 0, PSD.Length)
        ' TargetRec and maxrec are grouped with PSD the same way KTargetRec and Kmaxrec are
        ' grouped with KPSD, and TargetRec1 and MaxRec1 with DataTable at the top. Each array is
        ' cleared with its two single values in one place.
        TargetRec = Nothing
        ' maxrec is written in lower case. Since names are not case-sensitive, it is the same
        ' variable as a declaration spelled MaxRec, but it is distinct from MaxRec1 and Kmaxrec.
        maxrec = Nothing

        ' Names1 to Names8 have eight members. HType, HTypeIndex, Netudentatu and ZenSosu are
        ' single arrays reset in the same block.
        Array.Clear(Names1, 0, Names1.Length)
        Array.Clear(Names2, 0, Names2.Length)
        Array.Clear(Names3, 0, Names3.Length)
        Array.Clear(Names4, 0, Names4.Length)
        Array.Clear(Names5, 0, Names5.Length)
        Array.Clear(Names6, 0, Names6.Length)
        Array.Clear(Names7, 0, Names7.Length)
        Array.Clear(Names8, 0, Names8.Length)
        Array.Clear(HType, 0, HType.Length)
        Array.Clear(HTypeIndex, 0, HTypeIndex.Length)
        Array.Clear(Netudentatu, 0, Netudentatu.Length)
        ' Among HType, HTypeIndex, Netudentatu and ZenSosu, only Netudentatu has a CHG copy in
        ' either routine. The CHG block below clears NetudentatuCHG and nothing for the other
        ' three.
        Array.Clear(ZenSosu, 0, ZenSosu.Length)

        ' The C arrays are cleared as one block: Cname, Cnameindex, CAtusa, CNetuyoryo and
        ' CNetuden.
        Array.Clear(Cname, 0, Cname.Length)
        Array.Clear(Cnameindex, 0, Cnameindex.Length)
        Array.Clear(CAtusa, 0, CAtusa.Length)
        Array.Clear(CNetuyoryo, 0, CNetuyoryo.Length)
        Array.Clear(CNetuden, 0, CNetuden.Length)

        ' Record is reset here, after its related arrays, by plain assignment.
        Record = Nothing

        ' From here the CHG copies are cleared. Both the working data and its CHG copy are
        ' emptied, so neither side can bring values from the previous case into the next one.
        Array.Clear(PSDCHG, 0, PSDCHG.Length)

        ' Names1CHG to Names8CHG match the eight Names arrays cleared above.
        Array.Clear(Names1CHG, 0, Names1CHG.Length)
        ' Names2CHG to Names8CHG follow Names1CHG. Because each call clears by its own Length,
        ' each CHG array is emptied at its own size, even if it was sized differently from its
        ' working Names array.
        Array.Clear(Names2CHG, 0, Names2CHG.Length)
        Array.Clear(Names3CHG, 0, Names3CHG.Length)
        Array.Clear(Names4CHG, 0, Names4CHG.Length)
        Array.Clear(Names5CHG, 0, Names5CHG.Length)
        Array.Clear(Names6CHG, 0, Names6CHG.Length)
        Array.Clear(Names7CHG, 0, Names7CHG.Length)
        Array.Clear(Names8CHG, 0, Names8CHG.Length)
        Array.Clear(NetudentatuCHG, 0, NetudentatuCHG.Length)

        ' The C CHG arrays are cleared here. The list has no CHG copy of Cnameindex.
        Array.Clear(CnameCHG, 0, CnameCHG.Length)
        Array.Clear(CAtusaCHG, 0, CAtusaCHG.Length)
        Array.Clear(CNetuyoryoCHG, 0, CNetuyoryoCHG.Length)
        Array.Clear(CNetudenCHG, 0, CNetudenCHG.Length)

        ' TimeiCHG and TatemonoCHG get an empty string, like Timei and Tatemono.
        TimeiCHG = ""
        ' TimeiCHG and TatemonoCHG get "", while TukiCHG and NitiCHG below get Nothing. This
        ' matches how Timei, Tatemono, Tuki and Niti are reset above.
        TatemonoCHG = ""
        ' No NenCHG value is reset in either routine. The CHG date parts start at TukiCHG and
        ' NitiCHG.
        TukiCHG = Nothing
        NitiCHG = Nothing
        ' NamaeCHG gets Nothing, while Namae above gets an empty string. Code that reads both
        ' after a reset sees a String in one and a null reference in the other.
        NamaeCHG = Nothing
        SpaceKazuCHG = Nothing
        IdoCHG = Nothing
        KeidoCHG = Nothing
        ' Only the CHG forms shown here are reset for the date parts. Tuki2B and Niti2B, Tuki3 and
        ' Niti3, Tuki4B and Niti4B, and Tuki5 and Niti5 each have a CHG copy in this list.
        Tuki2BCHG = Nothing
        ' The CHG date parts use the B form for suffixes 2 and 4 and the plain form for suffixes 3
        ' and 5. A new CHG date part has to match whichever form its working value uses, or the
        ' name cleared here is not the one being read.
        Niti2BCHG = Nothing
        Tuki3CHG = Nothing
        Niti3CHG = Nothing
        Tuki4BCHG = Nothing
        Niti4BCHG = Nothing
        Tuki5CHG = Nothing
        Niti5CHG = Nothing
        ' NisuCHG, YobiNisuCHG, SyuruiCHG and HyojiCHG mirror Nisu, YobiNisu, Syurui and Hyoji.
        ' The A forms SyuruiA and HyojiA have no CHG copy in this list.
        NisuCHG = Nothing
        YobiNisuCHG = Nothing
        SyuruiCHG = Nothing
        HyojiCHG = Nothing
        ' DataTableCHG and the numbered CHG families mirror the working arrays cleared at the top
        ' of this routine, with the same member counts.
        Array.Clear(DataTableCHG, 0, DataTableCHG.Length)
        ' If a CHG array was made by assigning the working array to it, both names point to one
        ' object, and this Array.Clear empties the working array as well. If it was filled by
        ' copying, for example with Array.Copy or Clone, the two are cleared separately.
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
        ' YaneKage1CHG to YaneKage12CHG follow the YaneHeki CHG block, just as YaneKage follows
        ' YaneHeki in the working block. For the Yane, G, U and Glass pairs, both halves have a
        ' CHG reset; the Kaiko pair has none in this list.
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
        ' A CHG name is the working name with CHG added at the end, so UHeki3 maps to UHeki3CHG. A
        ' new member needs both spellings in each routine, four lines in all.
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

        ' Glass1CHG to Glasskage12CHG make 24 arrays, the same count as the working Glass and
        ' Glasskage arrays cleared near the top.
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
        ' Ten1Heki1CHG to Ten1Heki8CHG have eight members. This is the only place the Ten1Heki
        ' data is cleared here, because no non-CHG Ten1Heki array appears in the list.
        Array.Clear(Ten1Heki1CHG, 0, Ten1Heki1CHG.Length)
        ' Ten1Heki2CHG to Ten1Heki8CHG complete the eight-member set. That is four fewer members
        ' than the Ten2Heki CHG family that follows.
        Array.Clear(Ten1Heki2CHG, 0, Ten1Heki2CHG.Length)
        Array.Clear(Ten1Heki3CHG, 0, Ten1Heki3CHG.Length)
        Array.Clear(Ten1Heki4CHG, 0, Ten1Heki4CHG.Length)
        Array.Clear(Ten1Heki5CHG, 0, Ten1Heki5CHG.Length)
        Array.Clear(Ten1Heki6CHG, 0, Ten1Heki6CHG.Length)
        Array.Clear(Ten1Heki7CHG, 0, Ten1Heki7CHG.Length)
        Array.Clear(Ten1Heki8CHG, 0, Ten1Heki8CHG.Length)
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
        ' Yuka1Heki1CHG to Yuka1Heki8CHG have eight members. Like Ten1Heki, only the CHG form is
        ' reset here.
        Array.Clear(Yuka1Heki1CHG, 0, Yuka1Heki1CHG.Length)
        Array.Clear(Yuka1Heki2CHG, 0, Yuka1Heki2CHG.Length)
        Array.Clear(Yuka1Heki3CHG, 0, Yuka1Heki3CHG.Length)
        Array.Clear(Yuka1Heki4CHG, 0, Yuka1Heki4CHG.Length)
        Array.Clear(Yuka1Heki5CHG, 0, Yuka1Heki5CHG.Length)
        Array.Clear(Yuka1Heki6CHG, 0, Yuka1Heki6CHG.Length)
        Array.Clear(Yuka1Heki7CHG, 0, Yuka1Heki7CHG.Length)
        Array.Clear(Yuka1Heki8CHG, 0, Yuka1Heki8CHG.Length)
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
        ' DomaHeki1CHG to DomaHeki4CHG match the four-member DomaHeki family above.
        Array.Clear(DomaHeki1CHG, 0, DomaHeki1CHG.Length)
        ' DomaHeki has no second numbered family of the kind Ten and Yuka have, so only this one
        ' four-member CHG set appears.
        Array.Clear(DomaHeki2CHG, 0, DomaHeki2CHG.Length)
        Array.Clear(DomaHeki3CHG, 0, DomaHeki3CHG.Length)
        Array.Clear(DomaHeki4CHG, 0, DomaHeki4CHG.Length)
        ' Maji2Heki1CHG to Maji2Heki12CHG mirror the twelve working Maji2Heki arrays. As on the
        ' working side, no Maji1Heki CHG family is cleared.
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
        ' Shomei1CHG to Shomei8CHG match the eight Shomei arrays. The SH index families above have
        ' no CHG copies in this list.
        Array.Clear(Shomei1CHG, 0, Shomei1CHG.Length)
        Array.Clear(Shomei2CHG, 0, Shomei2CHG.Length)
        Array.Clear(Shomei3CHG, 0, Shomei3CHG.Length)
        Array.Clear(Shomei4CHG, 0, Shomei4CHG.Length)
        Array.Clear(Shomei5CHG, 0, Shomei5CHG.Length)
        Array.Clear(Shomei6CHG, 0, Shomei6CHG.Length)
        Array.Clear(Shomei7CHG, 0, Shomei7CHG.Length)
        Array.Clear(Shomei8CHG, 0, Shomei8CHG.Length)
        ' ON1CHG to ON12CHG and OFF1CHG to OFF12CHG mirror the twelve ON and OFF arrays.
        Array.Clear(ON1CHG, 0, ON1CHG.Length)
        ' ON1CHG to OFF12CHG are 24 arrays. Together with the 24 working ON and OFF arrays, each
        ' call clears 48 arrays for this data.
        Array.Clear(ON2CHG, 0, ON2CHG.Length)
        Array.Clear(ON3CHG, 0, ON3CHG.Length)
        Array.Clear(ON4CHG, 0, ON4CHG.Length)
        Array.Clear(ON5CHG, 0, ON5CHG.Length)
        Array.Clear(ON6CHG, 0, ON6CHG.Length)
        Array.Clear(ON7CHG, 0, ON7CHG.Length)
        Array.Clear(ON8CHG, 0, ON8CHG.Length)
        Array.Clear(ON9CHG, 0, ON9CHG.Length)
        Array.Clear(ON10CHG, 0, ON10CHG.Length)
        Array.Clear(ON11CHG, 0, ON11CHG.Length)
        Array.Clear(ON12CHG, 0, ON12CHG.Length)
        Array.Clear(OFF1CHG, 0, OFF1CHG.Length)
        Array.Clear(OFF2CHG, 0, OFF2CHG.Length)
        Array.Clear(OFF3CHG, 0, OFF3CHG.Length)
        Array.Clear(OFF4CHG, 0, OFF4CHG.Length)
        Array.Clear(OFF5CHG, 0, OFF5CHG.Length)
        Array.Clear(OFF6CHG, 0, OFF6CHG.Length)
        Array.Clear(OFF7CHG, 0, OFF7CHG.Length)
        Array.Clear(OFF8CHG, 0, OFF8CHG.Length)
        Array.Clear(OFF9CHG, 0, OFF9CHG.Length)
        Array.Clear(OFF10CHG, 0, OFF10CHG.Length)
        Array.Clear(OFF11CHG, 0, OFF11CHG.Length)
        Array.Clear(OFF12CHG, 0, OFF12CHG.Length)
        ' BCHG is a single CHG value reset by assignment. No working value named B is reset in
        ' either routine, so BCHG has no partner in these lists.
        BCHG = Nothing
        ' Kage and HG are cleared here, and their CHG copies a few lines down, so both sides start
        ' empty.
        Array.Clear(Kage, 0, Kage.Length)
        ' Target and Max are reset by assignment between the Kage and K clears. Target is a
        ' separate name from TargetRec, TargetRec1 and KTargetRec, which are all reset earlier.
        Target = Nothing
        Max = Nothing
        Array.Clear(K, 0, K.Length)
        Array.Clear(HG, 0, HG.Length)
        R = Nothing
        Array.Clear(KageCHG, 0, KageCHG.Length)
        Array.Clear(HGCHG, 0, HGCHG.Length)
        ' WeatherData is cleared in place, so its size stays the same for the next case.
        Array.Clear(WeatherData, 0, WeatherData.Length)
        ' SummerDate1B and WinterDate1B return to their type default. A Date variable becomes the
        ' earliest Date value, not an empty value.
        SummerDate1B = Nothing
        ' WinterDate1B gets the same default as SummerDate1B. Afterwards a test such as
        ' WinterDate1B = Nothing is True, and WinterDate1B.Year reads 1.
        WinterDate1B = Nothing

        pathname = Nothing
        LocalFileName = Nothing
        mypath = Nothing
        i = Nothing
        Z = Nothing
        Y = Nothing
        X = Nothing

        ' This routine must run while an MDI child window is active. ActiveMdiChild returns
        ' Nothing when no child is open or focused, and then the Close call fails before the menu
        ' is shown or the title is restored.
        MDIForm1.ActiveMdiChild.Close()
        ' The menu is shown after the case window has closed, so the menu appears over a closed
        ' workspace and not beside the old case.
        frmMenu.Show()
        ' The title is restored last, after the window change, so the main frame shows the plain
        ' title again once no case is loaded.
        MDIForm1.Text = "LESCOM SIMULATER"

    End Sub
    ''' <summary>
    ''' Clears the same shared data as Syokika, with four exceptions. It leaves
    ''' oldfilechange.Filename2 unchanged, closes no window, does not show the menu and keeps the
    ''' main title. The caller keeps control of the screen and goes on with its own save steps once
    ''' this returns.
    ''' </summary>
    Public Sub Syokika2() '　元設定名で上書き保存する場合の初期化（FileName経由)

        ' Every input array and value is emptied before the save that follows. Anything the caller
        ' needs for writing must be taken before Syokika2 is called.
        Array.Clear(DataTable, 0, DataTable.Length)
        ' Syokika2 touches no form, so the screen stays as it was while the shared data behind it
        ' is emptied. TargetRec1 and the values after it still get the same defaults they get in
        ' Syokika.
        TargetRec1 = Nothing
        ' MaxRec1 and MaxRec1CHG are reset at the same early point as in Syokika. Both routines
        ' therefore leave the pair at its type default before any array is cleared.
        MaxRec1 = Nothing
        MaxRec1CHG = Nothing
        ' The arrays must be allocated before this call. A Nothing array stops the routine at its
        ' Length read, and every reset after that line is skipped.
        Array.Clear(YaneHeki1, 0, YaneHeki1.Length)
        ' If one of these Length reads throws, the exception leaves Syokika2 and reaches the
        ' caller. The caller's own save steps after the call do not run unless it catches the
        ' exception, and the arrays cleared before the failing line stay cleared.
        Array.Clear(YaneHeki2, 0, YaneHeki2.Length)
        Array.Clear(YaneHeki3, 0, YaneHeki3.Length)
        Array.Clear(YaneHeki4, 0, YaneHeki4.Length)
        Array.Clear(YaneHeki5, 0, YaneHeki5.Length)
        Array.Clear(YaneHeki6, 0, YaneHeki6.Length)
        Array.Clear(YaneHeki7, 0, YaneHeki7.Length)
        Array.Clear(YaneHeki8, 0, YaneHeki8.Length)
        Array.Clear(YaneHeki9, 0, YaneHeki9.Length)
        Array.Clear(YaneHeki10, 0, YaneHeki10.Length)
        Array.Clear(YaneHeki11, 0, YaneHeki11.Length)
        Array.Clear(YaneHeki12, 0, YaneHeki12.Length)
        ' The YaneKage block repeats the twelve members used in Syokika. The two routines have to
        ' list the same members, or one reset path would leave data that the other clears.
        Array.Clear(YaneKage1, 0, YaneKage1.Length)
        Array.Clear(YaneKage2, 0, YaneKage2.Length)
        Array.Clear(YaneKage3, 0, YaneKage3.Length)
        Array.Clear(YaneKage4, 0, YaneKage4.Length)
        Array.Clear(YaneKage5, 0, YaneKage5.Length)
        Array.Clear(YaneKage6, 0, YaneKage6.Length)
        Array.Clear(YaneKage7, 0, YaneKage7.Length)
        Array.Clear(YaneKage8, 0, YaneKage8.Length)
        Array.Clear(YaneKage9, 0, YaneKage9.Length)
        Array.Clear(YaneKage10, 0, YaneKage10.Length)
        Array.Clear(YaneKage11, 0, YaneKage11.Length)
        Array.Clear(YaneKage12, 0, YaneKage12.Length)
        ' Each family here is cleared over index 0 to Length minus 1. For a twelve-element array
        ' that covers indices 0 to 11, while an array declared with upper bound 12 has thirteen
        ' elements and is cleared through index 12.
        Array.Clear(GHeki1, 0, GHeki1.Length)
        Array.Clear(GHeki2, 0, GHeki2.Length)
        Array.Clear(GHeki3, 0, GHeki3.Length)
        Array.Clear(GHeki4, 0, GHeki4.Length)
        Array.Clear(GHeki5, 0, GHeki5.Length)
        Array.Clear(GHeki6, 0, GHeki6.Length)
        Array.Clear(GHeki7, 0, GHeki7.Length)
        Array.Clear(GHeki8, 0, GHeki8.Length)
        Array.Clear(GHeki9, 0, GHeki9.Length)
        Array.Clear(GHeki10, 0, GHeki10.Length)
        Array.Clear(GHeki11, 0, GHeki11.Length)
        Array.Clear(GHeki12, 0, GHeki12.Length)
        Array.Clear(Gkage1, 0, Gkage1.Length)
        Array.Clear(Gkage2, 0, Gkage2.Length)
        Array.Clear(Gkage3, 0, Gkage3.Length)
        Array.Clear(Gkage4, 0, Gkage4.Length)
        Array.Clear(Gkage5, 0, Gkage5.Length)
        Array.Clear(Gkage6, 0, Gkage6.Length)
        Array.Clear(Gkage7, 0, Gkage7.Length)
        Array.Clear(Gkage8, 0, Gkage8.Length)
        Array.Clear(Gkage9, 0, Gkage9.Length)
        Array.Clear(Gkage10, 0, Gkage10.Length)
        Array.Clear(Gkage11, 0, Gkage11.Length)
        Array.Clear(Gkage12, 0, Gkage12.Length)
        ' UHeki and Ukage are cleared in the same order as in Syokika: working arrays first, and
        ' CHG copies much later, after the single values.
        Array.Clear(UHeki1, 0, UHeki1.Length)
        Array.Clear(UHeki2, 0, UHeki2.Length)
        Array.Clear(UHeki3, 0, UHeki3.Length)
        Array.Clear(UHeki4, 0, UHeki4.Length)
        Array.Clear(UHeki5, 0, UHeki5.Length)
        Array.Clear(UHeki6, 0, UHeki6.Length)
        Array.Clear(UHeki7, 0, UHeki7.Length)
        Array.Clear(UHeki8, 0, UHeki8.Length)
        Array.Clear(UHeki9, 0, UHeki9.Length)
        Array.Clear(UHeki10, 0, UHeki10.Length)
        Array.Clear(UHeki11, 0, UHeki11.Length)
        Array.Clear(UHeki12, 0, UHeki12.Length)
        Array.Clear(Ukage1, 0, Ukage1.Length)
        Array.Clear(Ukage2, 0, Ukage2.Length)
        Array.Clear(Ukage3, 0, Ukage3.Length)
        Array.Clear(Ukage4, 0, Ukage4.Length)
        Array.Clear(Ukage5, 0, Ukage5.Length)
        Array.Clear(Ukage6, 0, Ukage6.Length)
        Array.Clear(Ukage7, 0, Ukage7.Length)
        Array.Clear(Ukage8, 0, Ukage8.Length)
        Array.Clear(Ukage9, 0, Ukage9.Length)
        Array.Clear(Ukage10, 0, Ukage10.Length)
        Array.Clear(Ukage11, 0, Ukage11.Length)
        Array.Clear(Ukage12, 0, Ukage12.Length)
        Array.Clear(Glass1, 0, Glass1.Length)
        Array.Clear(Glass2, 0, Glass2.Length)
        Array.Clear(Glass3, 0, Glass3.Length)
        Array.Clear(Glass4, 0, Glass4.Length)
        Array.Clear(Glass5, 0, Glass5.Length)
        Array.Clear(Glass6, 0, Glass6.Length)
        Array.Clear(Glass7, 0, Glass7.Length)
        Array.Clear(Glass8, 0, Glass8.Length)
        Array.Clear(Glass9, 0, Glass9.Length)
        Array.Clear(Glass10, 0, Glass10.Length)
        Array.Clear(Glass11, 0, Glass11.Length)
        Array.Clear(Glass12, 0, Glass12.Length)
        Array.Clear(Glasskage1, 0, Glasskage1.Length)
        Array.Clear(Glasskage2, 0, Glasskage2.Length)
        Array.Clear(Glasskage3, 0, Glasskage3.Length)
        Array.Clear(Glasskage4, 0, Glasskage4.Length)
        Array.Clear(Glasskage5, 0, Glasskage5.Length)
        Array.Clear(Glasskage6, 0, Glasskage6.Length)
        Array.Clear(Glasskage7, 0, Glasskage7.Length)
        Array.Clear(Glasskage8, 0, Glasskage8.Length)
        Array.Clear(Glasskage9, 0, Glasskage9.Length)
        Array.Clear(Glasskage10, 0, Glasskage10.Length)
        Array.Clear(Glasskage11, 0, Glasskage11.Length)
        Array.Clear(Glasskage12, 0, Glasskage12.Length)
        ' For String elements, each entry reads Nothing afterwards. String.IsNullOrEmpty returns
        ' True for such an entry, but calling a member on the entry directly raises
        ' NullReferenceException.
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
        ' KPSD and the three values after it are reset together here as well.
        Array.Clear(KPSD, 0, KPSD.Length)
        KTargetRec = Nothing
        Kmaxrec = Nothing
        KRecord = Nothing
        ' Kaiko1 to Kaiko6 and Kaikokage1 to Kaikokage6 make twelve arrays. The four K index
        ' families after them add 24 more, six each.
        Array.Clear(Kaiko1, 0, Kaiko1.Length)
        Array.Clear(Kaiko2, 0, Kaiko2.Length)
        Array.Clear(Kaiko3, 0, Kaiko3.Length)
        Array.Clear(Kaiko4, 0, Kaiko4.Length)
        Array.Clear(Kaiko5, 0, Kaiko5.Length)
        Array.Clear(Kaiko6, 0, Kaiko6.Length)
        Array.Clear(Kaikokage1, 0, Kaikokage1.Length)
        Array.Clear(Kaikokage2, 0, Kaikokage2.Length)
        Array.Clear(Kaikokage3, 0, Kaikokage3.Length)
        Array.Clear(Kaikokage4, 0, Kaikokage4.Length)
        Array.Clear(Kaikokage5, 0, Kaikokage5.Length)
        Array.Clear(Kaikokage6, 0, Kaikokage6.Length)
        Array.Clear(KDOTIndex1, 0, KDOTIndex1.Length)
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
        Array.Clear(KEOTIndex1, 0, KEOTIndex1.Length)
        Array.Clear(KEOTIndex2, 0, KEOTIndex2.Length)
        Array.Clear(KEOTIndex3, 0, KEOTIndex3.Length)
        Array.Clear(KEOTIndex4, 0, KEOTIndex4.Length)
        Array.Clear(KEOTIndex5, 0, KEOTIndex5.Length)
        Array.Clear(KEOTIndex6, 0, KEOTIndex6.Length)
        Array.Clear(KECTIndex1, 0, KECTIndex1.Length)
        Array.Clear(KECTIndex2, 0, KECTIndex2.Length)
        Array.Clear(KECTIndex3, 0, KECTIndex3.Length)
        Array.Clear(KECTIndex4, 0, KECTIndex4.Length)
        Array.Clear(KECTIndex5, 0, KECTIndex5.Length)
        Array.Clear(KECTIndex6, 0, KECTIndex6.Length)
        ' Ten2Heki, Yuka2Heki, DomaHeki and Maji2Heki follow in the same order as in Syokika.
        ' Their sizes are 12, 12, 4 and 12 members, 40 arrays in all.
        Array.Clear(Ten2Heki1, 0, Ten2Heki1.Length)
        Array.Clear(Ten2Heki2, 0, Ten2Heki2.Length)
        Array.Clear(Ten2Heki3, 0, Ten2Heki3.Length)
        Array.Clear(Ten2Heki4, 0, Ten2Heki4.Length)
        Array.Clear(Ten2Heki5, 0, Ten2Heki5.Length)
        Array.Clear(Ten2Heki6, 0, Ten2Heki6.Length)
        Array.Clear(Ten2Heki7, 0, Ten2Heki7.Length)
        Array.Clear(Ten2Heki8, 0, Ten2Heki8.Length)
        Array.Clear(Ten2Heki9, 0, Ten2Heki9.Length)
        Array.Clear(Ten2Heki10, 0, Ten2Heki10.Length)
        Array.Clear(Ten2Heki11, 0, Ten2Heki11.Length)
        Array.Clear(Ten2Heki12, 0, Ten2Heki12.Length)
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
        Array.Clear(DomaHeki1, 0, DomaHeki1.Length)
        Array.Clear(DomaHeki2, 0, DomaHeki2.Length)
        Array.Clear(DomaHeki3, 0, DomaHeki3.Length)
        Array.Clear(DomaHeki4, 0, DomaHeki4.Length)
        Array.Clear(Maji2Heki1, 0, Maji2Heki1.Length)
        Array.Clear(Maji2Heki2, 0, Maji2Heki2.Length)
        Array.Clear(Maji2Heki3, 0, Maji2Heki3.Length)
        Array.Clear(Maji2Heki4, 0, Maji2Heki4.Length)
        Array.Clear(Maji2Heki5, 0, Maji2Heki5.Length)
        Array.Clear(Maji2Heki6, 0, Maji2Heki6.Length)
        Array.Clear(Maji2Heki7, 0, Maji2Heki7.Length)
        Array.Clear(Maji2Heki8, 0, Maji2Heki8.Length)
        Array.Clear(Maji2Heki9, 0, Maji2Heki9.Length)
        Array.Clear(Maji2Heki10, 0, Maji2Heki10.Length)
        Array.Clear(Maji2Heki11, 0, Maji2Heki11.Length)
        Array.Clear(Maji2Heki12, 0, Maji2Heki12.Length)
        ' In this routine SKDSTIndex and the next three SK families run from 1 to 10, as in
        ' Syokika.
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
        ' Shomei1 to Shomei8 and the four SH index families add 40 arrays: eight Shomei arrays
        ' plus 32 index arrays.
        Array.Clear(Shomei1, 0, Shomei1.Length)
        Array.Clear(Shomei2, 0, Shomei2.Length)
        Array.Clear(Shomei3, 0, Shomei3.Length)
        Array.Clear(Shomei4, 0, Shomei4.Length)
        Array.Clear(Shomei5, 0, Shomei5.Length)
        Array.Clear(Shomei6, 0, Shomei6.Length)
        Array.Clear(Shomei7, 0, Shomei7.Length)
        Array.Clear(Shomei8, 0, Shomei8.Length)
        Array.Clear(SHDOnTIndex1, 0, SHDOnTIndex1.Length)
        Array.Clear(SHDOnTIndex2, 0, SHDOnTIndex2.Length)
        Array.Clear(SHDOnTIndex3, 0, SHDOnTIndex3.Length)
        Array.Clear(SHDOnTIndex4, 0, SHDOnTIndex4.Length)
        Array.Clear(SHDOnTIndex5, 0, SHDOnTIndex5.Length)
        Array.Clear(SHDOnTIndex6, 0, SHDOnTIndex6.Length)
        Array.Clear(SHDOnTIndex7, 0, SHDOnTIndex7.Length)
        Array.Clear(SHDOnTIndex8, 0, SHDOnTIndex8.Length)
        Array.Clear(SHDOffTIndex1, 0, SHDOffTIndex1.Length)
        Array.Clear(SHDOffTIndex2, 0, SHDOffTIndex2.Length)
        Array.Clear(SHDOffTIndex3, 0, SHDOffTIndex3.Length)
        Array.Clear(SHDOffTIndex4, 0, SHDOffTIndex4.Length)
        Array.Clear(SHDOffTIndex5, 0, SHDOffTIndex5.Length)
        Array.Clear(SHDOffTIndex6, 0, SHDOffTIndex6.Length)
        Array.Clear(SHDOffTIndex7, 0, SHDOffTIndex7.Length)
        Array.Clear(SHDOffTIndex8, 0, SHDOffTIndex8.Length)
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
        ' After this block, each of the 48 J index arrays holds only default values. The arrays
        ' keep their sizes, so indices that were valid before the call remain valid after it.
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
        ' KDSTIndex and the three families after it repeat the twelve-member count from Syokika.
        ' The similarly named KDOTIndex group earlier in this routine still stops at six.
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
        ' GDSTIndex and the three arrays after it are cleared one line each. If any of them is an
        ' array of arrays, Array.Clear sets each inner reference to Nothing rather than zeroing
        ' the inner arrays, so indexing into an inner array afterwards raises
        ' NullReferenceException.
        Array.Clear(GDSTIndex, 0, GDSTIndex.Length)
        Array.Clear(GDETIndex, 0, GDETIndex.Length)
        Array.Clear(GESTIndex, 0, GESTIndex.Length)
        Array.Clear(GEETIndex, 0, GEETIndex.Length)
        ' ON and OFF are cleared but stay allocated. Code that writes ON1(n) after the reset
        ' writes into the existing array, with no ReDim needed, as long as n is within the old
        ' bounds.
        Array.Clear(ON1, 0, ON1.Length)
        Array.Clear(ON2, 0, ON2.Length)
        Array.Clear(ON3, 0, ON3.Length)
        Array.Clear(ON4, 0, ON4.Length)
        Array.Clear(ON5, 0, ON5.Length)
        Array.Clear(ON6, 0, ON6.Length)
        Array.Clear(ON7, 0, ON7.Length)
        Array.Clear(ON8, 0, ON8.Length)
        Array.Clear(ON9, 0, ON9.Length)
        Array.Clear(ON10, 0, ON10.Length)
        Array.Clear(ON11, 0, ON11.Length)
        Array.Clear(ON12, 0, ON12.Length)
        Array.Clear(OFF1, 0, OFF1.Length)
        Array.Clear(OFF2, 0, OFF2.Length)
        Array.Clear(OFF3, 0, OFF3.Length)
        Array.Clear(OFF4, 0, OFF4.Length)
        Array.Clear(OFF5, 0, OFF5.Length)
        Array.Clear(OFF6, 0, OFF6.Length)
        Array.Clear(OFF7, 0, OFF7.Length)
        Array.Clear(OFF8, 0, OFF8.Length)
        Array.Clear(OFF9, 0, OFF9.Length)
        Array.Clear(OFF10, 0, OFF10.Length)
        Array.Clear(OFF11, 0, OFF11.Length)
        Array.Clear(OFF12, 0, OFF12.Length)
        ' SpaceCHK1 and SpaceCHK2 are the last arrays before the single values, the same place
        ' they hold in Syokika.
        Array.Clear(SpaceCHK1, 0, SpaceCHK1.Length)
        Array.Clear(SpaceCHK2, 0, SpaceCHK2.Length)
        ' Assigning Nothing again leaves each value at its type default. Booleans read False and
        ' numbers read 0.
        Rec = Nothing
        Summer = Nothing
        SummerA = Nothing
        Winter = Nothing
        WinterA = Nothing
        All = Nothing
        AllSummer = Nothing
        AllWinter = Nothing
        Chk1B = Nothing
        Chk2B = Nothing
        Chk3B = Nothing
        Chk4B = Nothing
        Chk5B = Nothing
        Chk6B = Nothing
        Chk7B = Nothing
        Chk8B = Nothing
        Chk9B = Nothing
        Chk10B = Nothing
        Chk11B = Nothing
        Chk12B = Nothing
        Chk13B = Nothing
        Chk14B = Nothing

        ' If the Situdo values are numeric, all nine read 0 after this block. A comparison such as
        ' SummerMinSitudo <= SummerMaxSitudo is then True, because 0 <= 0.
        SummerSitudo = Nothing
        SummerMaxSitudo = Nothing
        SummerMinSitudo = Nothing
        WinterSitudo = Nothing
        WinterMaxSitudo = Nothing
        WinterMinSitudo = Nothing
        MiddleSitudo = Nothing
        MiddleMaxSitudo = Nothing
        MiddleMinSitudo = Nothing
        ' Atusa1 to Atusa8 are single values reset by assignment, while CAtusa below is an array
        ' cleared with Array.Clear. Each name gets the reset that fits its declaration.
        Atusa1 = Nothing
        Atusa2 = Nothing
        Atusa3 = Nothing
        Atusa4 = Nothing
        Atusa5 = Nothing
        Atusa6 = Nothing
        Atusa7 = Nothing
        Atusa8 = Nothing
        CTypeAtusa = Nothing

        ' Timei, Tatemono and Namae get an empty string here too, so they hold a String after the
        ' reset.
        Timei = ""
        Tatemono = ""
        ' Nen, Tuki and Niti take Nothing, even though Namae in the same run takes "". If any of
        ' them is a String, it holds Nothing after the reset, not an empty string.
        Nen = Nothing
        Tuki = Nothing
        Niti = Nothing
        Namae = ""
        SpaceKazu = Nothing
        Ido = Nothing
        Keido = Nothing
        Nen2 = Nothing
        Tuki2 = Nothing
        Niti2 = Nothing
        Nen3 = Nothing
        Tuki3 = Nothing
        Niti3 = Nothing
        Nen4 = Nothing
        Tuki4 = Nothing
        Niti4 = Nothing
        Nen5 = Nothing
        Tuki5 = Nothing
        Niti5 = Nothing
        Nisu = Nothing
        YobiNisu = Nothing
        Syurui = Nothing
        Hyoji = Nothing
        ' The A and B date parts here repeat the list from Syokika: four A groups of three and two
        ' B groups of three, eighteen assignments.
        Nen2A = Nothing
        Tuki2A = Nothing
        Niti2A = Nothing
        Nen3A = Nothing
        Tuki3A = Nothing
        Niti3A = Nothing
        Nen4A = Nothing
        Tuki4A = Nothing
        Niti4A = Nothing
        Nen5A = Nothing
        Tuki5A = Nothing
        Niti5A = Nothing
        Nen2B = Nothing
        Tuki2B = Nothing
        Niti2B = Nothing
        Nen4B = Nothing
        Tuki4B = Nothing
        Niti4B = Nothing
        ' As in Syokika, these four get 0 directly, so an Object-typed one holds a number and not
        ' Nothing.
        NenA = 0
        TukiA = 0
        NitiA = 0
        SpaceKazuA = Nothing
        SyuruiA = 0
        HyojiA = Nothing
        NenC = Nothing

        ' Chk1A to Chk14A are the last flags reset. With Chk1B to Chk14B above, 28 flags are
        ' cleared each time Syokika2 runs.
        Chk1A = Nothing
        Chk2A = Nothing
        Chk3A = Nothing
        Chk4A = Nothing
        Chk5A = Nothing
        Chk6A = Nothing
        Chk7A = Nothing
        Chk8A = Nothing
        Chk9A = Nothing
        Chk10A = Nothing
        Chk11A = Nothing
        Chk12A = Nothing
        Chk13A = Nothing
        Chk14A = Nothing

        Dim j = 0, X, Y, Z, i, mypath, LocalFileName, pathname


        ' Filename is emptied here too. A caller that saves over the old setting name must read
        ' that name before calling Syokika2, because afterwards only the cleared value remains.
        Filename = ""
        ' Lescom is emptied along with Filename. As with Filename, any Lescom value the caller
        ' needs for the save has to be read before the call.
        Lescom = ""

        ' PSD and the two values after it are cleared together, as in Syokika.
        Array.Clear(PSD, 0, PSD.Length)
        TargetRec = Nothing
        maxrec = Nothing

        ' Names1 to Names8 are cleared here and Names1CHG to Names8CHG below, sixteen arrays for
        ' the names across both sides.
        Array.Clear(Names1, 0, Names1.Length)
        Array.Clear(Names2, 0, Names2.Length)
        Array.Clear(Names3, 0, Names3.Length)
        Array.Clear(Names4, 0, Names4.Length)
        Array.Clear(Names5, 0, Names5.Length)
        Array.Clear(Names6, 0, Names6.Length)
        Array.Clear(Names7, 0, Names7.Length)
        Array.Clear(Names8, 0, Names8.Length)
        Array.Clear(HType, 0, HType.Length)
        Array.Clear(HTypeIndex, 0, HTypeIndex.Length)
        Array.Clear(Netudentatu, 0, Netudentatu.Length)
        Array.Clear(ZenSosu, 0, ZenSosu.Length)

        ' The C block clears five working arrays here. Only four of them, all but Cnameindex, get
        ' a CHG clear below.
        Array.Clear(Cname, 0, Cname.Length)
        Array.Clear(Cnameindex, 0, Cnameindex.Length)
        Array.Clear(CAtusa, 0, CAtusa.Length)
        Array.Clear(CNetuyoryo, 0, CNetuyoryo.Length)
        Array.Clear(CNetuden, 0, CNetuden.Length)

        ' Record is reset after the C arrays. KRecord was reset separately, with KPSD near the
        ' top.
        Record = Nothing

        ' The CHG copies are emptied as well, so the save does not mix the old case's CHG data
        ' with new input.
        Array.Clear(PSDCHG, 0, PSDCHG.Length)

        Array.Clear(Names1CHG, 0, Names1CHG.Length)
        Array.Clear(Names2CHG, 0, Names2CHG.Length)
        Array.Clear(Names3CHG, 0, Names3CHG.Length)
        Array.Clear(Names4CHG, 0, Names4CHG.Length)
        Array.Clear(Names5CHG, 0, Names5CHG.Length)
        Array.Clear(Names6CHG, 0, Names6CHG.Length)
        Array.Clear(Names7CHG, 0, Names7CHG.Length)
        Array.Clear(Names8CHG, 0, Names8CHG.Length)
        Array.Clear(NetudentatuCHG, 0, NetudentatuCHG.Length)

        Array.Clear(CnameCHG, 0, CnameCHG.Length)
        Array.Clear(CAtusaCHG, 0, CAtusaCHG.Length)
        Array.Clear(CNetuyoryoCHG, 0, CNetuyoryoCHG.Length)
        Array.Clear(CNetudenCHG, 0, CNetudenCHG.Length)

        TimeiCHG = ""
        TatemonoCHG = ""
        TukiCHG = Nothing
        NitiCHG = Nothing
        ' NamaeCHG gets Nothing here, as in Syokika, while Namae gets an empty string.
        NamaeCHG = Nothing
        SpaceKazuCHG = Nothing
        IdoCHG = Nothing
        KeidoCHG = Nothing
        ' The CHG date parts form four pairs, eight values in all, the same set as in Syokika.
        Tuki2BCHG = Nothing
        Niti2BCHG = Nothing
        Tuki3CHG = Nothing
        Niti3CHG = Nothing
        Tuki4BCHG = Nothing
        Niti4BCHG = Nothing
        Tuki5CHG = Nothing
        Niti5CHG = Nothing
        NisuCHG = Nothing
        YobiNisuCHG = Nothing
        SyuruiCHG = Nothing
        HyojiCHG = Nothing
        ' For a multidimensional array, Length counts every element across all dimensions. An
        ' array with bounds (10, 5) has 11 × 6 = 66 elements, and this call clears all 66.
        Array.Clear(DataTableCHG, 0, DataTableCHG.Length)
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

        ' The Glass CHG arrays are reset after the U CHG block, in the same order the working
        ' arrays are cleared at the top of the routine.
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
        ' Ten1Heki and Yuka1Heki are reset only in their CHG form, as in Syokika.
        Array.Clear(Ten1Heki1CHG, 0, Ten1Heki1CHG.Length)
        Array.Clear(Ten1Heki2CHG, 0, Ten1Heki2CHG.Length)
        Array.Clear(Ten1Heki3CHG, 0, Ten1Heki3CHG.Length)
        Array.Clear(Ten1Heki4CHG, 0, Ten1Heki4CHG.Length)
        Array.Clear(Ten1Heki5CHG, 0, Ten1Heki5CHG.Length)
        Array.Clear(Ten1Heki6CHG, 0, Ten1Heki6CHG.Length)
        Array.Clear(Ten1Heki7CHG, 0, Ten1Heki7CHG.Length)
        Array.Clear(Ten1Heki8CHG, 0, Ten1Heki8CHG.Length)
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
        Array.Clear(Yuka1Heki1CHG, 0, Yuka1Heki1CHG.Length)
        Array.Clear(Yuka1Heki2CHG, 0, Yuka1Heki2CHG.Length)
        Array.Clear(Yuka1Heki3CHG, 0, Yuka1Heki3CHG.Length)
        Array.Clear(Yuka1Heki4CHG, 0, Yuka1Heki4CHG.Length)
        Array.Clear(Yuka1Heki5CHG, 0, Yuka1Heki5CHG.Length)
        Array.Clear(Yuka1Heki6CHG, 0, Yuka1Heki6CHG.Length)
        Array.Clear(Yuka1Heki7CHG, 0, Yuka1Heki7CHG.Length)
        Array.Clear(Yuka1Heki8CHG, 0, Yuka1Heki8CHG.Length)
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
        Array.Clear(DomaHeki1CHG, 0, DomaHeki1CHG.Length)
        Array.Clear(DomaHeki2CHG, 0, DomaHeki2CHG.Length)
        Array.Clear(DomaHeki3CHG, 0, DomaHeki3CHG.Length)
        Array.Clear(DomaHeki4CHG, 0, DomaHeki4CHG.Length)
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
        Array.Clear(Shomei1CHG, 0, Shomei1CHG.Length)
        Array.Clear(Shomei2CHG, 0, Shomei2CHG.Length)
        Array.Clear(Shomei3CHG, 0, Shomei3CHG.Length)
        Array.Clear(Shomei4CHG, 0, Shomei4CHG.Length)
        Array.Clear(Shomei5CHG, 0, Shomei5CHG.Length)
        Array.Clear(Shomei6CHG, 0, Shomei6CHG.Length)
        Array.Clear(Shomei7CHG, 0, Shomei7CHG.Length)
        Array.Clear(Shomei8CHG, 0, Shomei8CHG.Length)
        Array.Clear(ON1CHG, 0, ON1CHG.Length)
        Array.Clear(ON2CHG, 0, ON2CHG.Length)
        Array.Clear(ON3CHG, 0, ON3CHG.Length)
        Array.Clear(ON4CHG, 0, ON4CHG.Length)
        Array.Clear(ON5CHG, 0, ON5CHG.Length)
        Array.Clear(ON6CHG, 0, ON6CHG.Length)
        Array.Clear(ON7CHG, 0, ON7CHG.Length)
        Array.Clear(ON8CHG, 0, ON8CHG.Length)
        Array.Clear(ON9CHG, 0, ON9CHG.Length)
        Array.Clear(ON10CHG, 0, ON10CHG.Length)
        Array.Clear(ON11CHG, 0, ON11CHG.Length)
        Array.Clear(ON12CHG, 0, ON12CHG.Length)
        Array.Clear(OFF1CHG, 0, OFF1CHG.Length)
        Array.Clear(OFF2CHG, 0, OFF2CHG.Length)
        Array.Clear(OFF3CHG, 0, OFF3CHG.Length)
        Array.Clear(OFF4CHG, 0, OFF4CHG.Length)
        Array.Clear(OFF5CHG, 0, OFF5CHG.Length)
        Array.Clear(OFF6CHG, 0, OFF6CHG.Length)
        Array.Clear(OFF7CHG, 0, OFF7CHG.Length)
        Array.Clear(OFF8CHG, 0, OFF8CHG.Length)
        Array.Clear(OFF9CHG, 0, OFF9CHG.Length)
        Array.Clear(OFF10CHG, 0, OFF10CHG.Length)
        Array.Clear(OFF11CHG, 0, OFF11CHG.Length)
        Array.Clear(OFF12CHG, 0, OFF12CHG.Length)
        ' BCHG is reset among the CHG arrays here, as in Syokika, between the OFF CHG block and
        ' the Kage clear.
        BCHG = Nothing
        ' Kage is cleared here and KageCHG a few lines down. HG and HGCHG follow the same split,
        ' so each working array and its CHG copy are both empty by the time WeatherData is
        ' reached.
        Array.Clear(Kage, 0, Kage.Length)
        ' Target and Max are reset between the Kage and HG clears, the same position they hold in
        ' Syokika.
        Target = Nothing
        Max = Nothing
        Array.Clear(K, 0, K.Length)
        Array.Clear(HG, 0, HG.Length)
        R = Nothing
        Array.Clear(KageCHG, 0, KageCHG.Length)

        ' HGCHG is the last CHG array reset before WeatherData. Once it is cleared, none of the
        ' CHG arrays this routine names still holds data from before the call.
        Array.Clear(HGCHG, 0, HGCHG.Length)
        ' WeatherData is cleared in place; its length does not change.
        Array.Clear(WeatherData, 0, WeatherData.Length)
        ' The two Date values return to their type default, as in Syokika.
        SummerDate1B = Nothing
        ' Both Date values now hold the same default. A comparison such as SummerDate1B <
        ' WinterDate1B is therefore False until new dates are stored.
        WinterDate1B = Nothing

        pathname = Nothing
        LocalFileName = Nothing
        mypath = Nothing
        i = Nothing
        Z = Nothing
        Y = Nothing
        X = Nothing

    End Sub


End Module
