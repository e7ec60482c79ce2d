Partial Friend Class MDIForm1
    Inherits System.Windows.Forms.Form

#Region "メニュー項目　クリック時処理"

    ''' <summary>
    ''' Click handler for every item of the mnuFileItem menu array. The item's index chooses the
    ''' action: 0 New, 1 Open, 2 Save, 3 Save As, 4 Print, 5 Exit. The project data it resets or
    ''' writes is held in variables declared outside this method.
    ''' </summary>
    Public Sub mnuFileItem_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFileItem.Click
        ' GetIndex gives the position of the clicked item within mnuFileItem. That position drives
        ' the Select Case below, so reordering the menu items changes which action each item runs.
        Dim index As Short = mnuFileItem.GetIndex(eventSender)
        ' str is only assigned in Cases 1 and 3, where it takes a copy of Filename just before
        ' being handed to OpenFile or CloseFile. The other cases never assign or read it, so it
        ' stays Nothing there, as a local String declared without a value starts out.
        Dim str As String
        ' Every error after this point, in any case, jumps to hell, which shows an error message
        ' and leaves the sub. Steps that ran before the error stay done. GetIndex above runs before this
        ' handler is set, so an error there goes back to the caller instead.
        On Error GoTo hell
        ' Cases 0 to 3 each end in Exit Sub, Case 4 exits at once and Case 5 ends the program, so
        ' control reaches hell below only through an error or through an index that matches no
        ' case. For example, a seventh menu item would have index 6, match nothing and fall
        ' through to hell. On Error GoTo hell has just reset the Err object, so with no error
        ' raised Err.Number is 0 and nothing is shown.
        Select Case index
            ' New works in three stages. First it resets the project variables and arrays to their
            ' defaults. Then it closes the active child window. Last it shows frmTani and restores
            ' the title and HikakuNumber. The reset comes first, so a window opened afterwards
            ' starts from the emptied data. If any reset line raises an error, the two later
            ' stages never run and the window that was open stays open.
            Case 0 ''新規作成

                ' Filename is the path that Overwrite Save writes to. Changing it first means the
                ' old project's path stops being the save target as soon as New starts, even if a
                ' later reset fails.
                Filename = ""
                ' The arrays in this case are emptied with Array.Clear rather than set to Nothing.
                ' Each keeps its length, so later code can write into it by index without ReDim.
                ' Every element goes back to its type's default: 0 for numbers, False for Boolean,
                ' Nothing for strings and objects. A structure element has every field reset,
                ' including array fields, which become Nothing. Every array here must already be
                ' allocated. Reading Length on an array that is Nothing raises an error and On
                ' Error sends control to hell. Every reset after it in this case is then skipped,
                ' and so is closing the child window.
                Array.Clear(DataTable, 0, DataTable.Length)

                ' Assigning Nothing gives each variable its type's default value. If the variable
                ' is a structure, every field is reset at once. The same holds for every other
                ' Nothing assignment in this case.
                TargetRec1 = Nothing
                ' MaxRec1 and its CHG partner on the next line go back to their type's default in
                ' the same step as TargetRec1. If they are numeric, a count such as 7 becomes 0.
                MaxRec1 = Nothing
                MaxRec1CHG = Nothing

                ''表計算に使われていた配列も戻る
                Array.Clear(YaneHeki1, 0, YaneHeki1.Length)
                ' Each numbered array is a separate variable, so each one needs its own
                ' Array.Clear line. This group runs YaneHeki1 to YaneHeki12. A thirteenth array
                ' declared later would keep its old data through New unless a line for it were
                ' added here, and another for its CHG copy further down.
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

                ' YaneKage1 to YaneKage12 follow the same pattern as YaneHeki. Length counts every
                ' element over all dimensions, and Array.Clear treats a multi-dimensional array as
                ' one flat run. If one of these arrays is 3 by 4, for example, Length is 12 and
                ' this single call clears all 12 elements.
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

                ' An array that was allocated with no elements has Length 0. Array.Clear then
                ' clears nothing and raises no error. Only an array that was never allocated, not
                ' an empty one, stops the reset here.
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

                ' This group is spelled Gkage with a lowercase k, unlike YaneKage. Each name here
                ' must match its declaration exactly, or the code does not compile. The matching
                ' Gkage*CHG arrays further down use the same spelling.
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

                ' UHeki1 to UHeki12, and the Ukage group after them, each have a CHG copy that is
                ' cleared later in this case, in the same order and with the same count of twelve.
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

                ' Ukage has the same lowercase k spelling as Gkage. Its twelve CHG copies are
                ' cleared after the UHeki CHG group further down.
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

                ' Glass and Glasskage are cleared here, and their CHG copies are cleared later. If
                ' an element holds an object, Array.Clear only sets that slot to Nothing. The
                ' object itself is not disposed by this step.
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

                ' Glasskage1 to Glasskage12 finish the first run of paired plain and kage groups.
                ' The next four groups use a different naming pattern and have no CHG copies
                ' cleared in this case.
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

                ' The DOTIndex, DCTIndex, EOTIndex and ECTIndex groups hold twelve arrays each.
                ' Only these plain arrays are emptied in this case, since no CHG copy of them is
                ' cleared here.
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

                ' DCTIndex1 to DCTIndex12 are cleared in number order, the same order used by the
                ' other three groups in this set.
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

                ' EOTIndex1 to EOTIndex12 keep the same count of twelve as DOTIndex and DCTIndex,
                ' so all four groups in the set stay the same size after New.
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

                ' ECTIndex1 to ECTIndex12 close the twelve-array groups before the K-prefixed
                ' data. The Kaiko groups that follow have only six members each.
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

                ' These variables, and the Kaiko, Kaikokage and K*TIndex arrays after them, are
                ' cleared again near the end of this case. Any change to how one of them is reset
                ' has to be made in both places.
                Array.Clear(KPSD, 0, KPSD.Length)
                ' KTargetRec, Kmaxrec and KRecord are reset again in the second K block near the
                ' end of this case. No line between the two blocks assigns them, so the second
                ' reset finds them already at their defaults.
                KTargetRec = Nothing
                Kmaxrec = Nothing
                KRecord = Nothing

                ' Kaiko1 to Kaiko6 form groups of six, not twelve. The second K block near the end
                ' of the case clears these same six arrays again and also clears Kaiko1CHG to
                ' Kaiko6CHG, which are not touched here.
                Array.Clear(Kaiko1, 0, Kaiko1.Length)
                Array.Clear(Kaiko2, 0, Kaiko2.Length)
                Array.Clear(Kaiko3, 0, Kaiko3.Length)
                Array.Clear(Kaiko4, 0, Kaiko4.Length)
                Array.Clear(Kaiko5, 0, Kaiko5.Length)
                Array.Clear(Kaiko6, 0, Kaiko6.Length)

                ' Kaikokage1 to Kaikokage6 match the six Kaiko arrays one for one. Their CHG
                ' copies are cleared only in the second K block.
                Array.Clear(Kaikokage1, 0, Kaikokage1.Length)
                Array.Clear(Kaikokage2, 0, Kaikokage2.Length)
                Array.Clear(Kaikokage3, 0, Kaikokage3.Length)
                Array.Clear(Kaikokage4, 0, Kaikokage4.Length)
                Array.Clear(Kaikokage5, 0, Kaikokage5.Length)
                Array.Clear(Kaikokage6, 0, Kaikokage6.Length)

                ' KDOTIndex and the three K*TIndex groups after it follow the DOTIndex pattern,
                ' but with six arrays each instead of twelve. All four groups are cleared a second
                ' time in the later K block.
                Array.Clear(KDOTIndex1, 0, KDOTIndex1.Length)
                Array.Clear(KDOTIndex2, 0, KDOTIndex2.Length)
                Array.Clear(KDOTIndex3, 0, KDOTIndex3.Length)
                Array.Clear(KDOTIndex4, 0, KDOTIndex4.Length)
                Array.Clear(KDOTIndex5, 0, KDOTIndex5.Length)
                Array.Clear(KDOTIndex6, 0, KDOTIndex6.Length)

                ' KDCTIndex1 to KDCTIndex6 hold six arrays, matching KDOTIndex.
                Array.Clear(KDCTIndex1, 0, KDCTIndex1.Length)
                Array.Clear(KDCTIndex2, 0, KDCTIndex2.Length)
                Array.Clear(KDCTIndex3, 0, KDCTIndex3.Length)
                Array.Clear(KDCTIndex4, 0, KDCTIndex4.Length)
                Array.Clear(KDCTIndex5, 0, KDCTIndex5.Length)
                Array.Clear(KDCTIndex6, 0, KDCTIndex6.Length)

                ' KEOTIndex1 to KEOTIndex6 are cleared here and again, with the same six names, in
                ' the second K block.
                Array.Clear(KEOTIndex1, 0, KEOTIndex1.Length)
                Array.Clear(KEOTIndex2, 0, KEOTIndex2.Length)
                Array.Clear(KEOTIndex3, 0, KEOTIndex3.Length)
                Array.Clear(KEOTIndex4, 0, KEOTIndex4.Length)
                Array.Clear(KEOTIndex5, 0, KEOTIndex5.Length)
                Array.Clear(KEOTIndex6, 0, KEOTIndex6.Length)

                ' KECTIndex1 to KECTIndex6 finish the first K block. After it the case goes back
                ' to the twelve-array groups.
                Array.Clear(KECTIndex1, 0, KECTIndex1.Length)
                Array.Clear(KECTIndex2, 0, KECTIndex2.Length)
                Array.Clear(KECTIndex3, 0, KECTIndex3.Length)
                Array.Clear(KECTIndex4, 0, KECTIndex4.Length)
                Array.Clear(KECTIndex5, 0, KECTIndex5.Length)
                Array.Clear(KECTIndex6, 0, KECTIndex6.Length)

                ''表計算に使われていた配列も戻る

                Array.Clear(Ten2Heki1, 0, Ten2Heki1.Length)
                ' Ten2Heki has twelve members, and its twelve CHG copies are cleared further down.
                ' The Ten1Heki names appear in this case only with the CHG suffix, and only eight
                ' of them.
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

                ' Yuka2Heki also runs to twelve, with twelve CHG copies below. Yuka1Heki appears
                ' in this case only as eight CHG arrays, so the 1 and 2 groups differ in both
                ' count and coverage.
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

                ' DomaHeki has only four members, 1 to 4, and its CHG copy below has the same
                ' four. A fifth member would need a line both here and in the CHG group.
                Array.Clear(DomaHeki1, 0, DomaHeki1.Length)
                Array.Clear(DomaHeki2, 0, DomaHeki2.Length)
                Array.Clear(DomaHeki3, 0, DomaHeki3.Length)
                Array.Clear(DomaHeki4, 0, DomaHeki4.Length)

                ' Maji2Heki1 to Maji2Heki12 and their twelve CHG copies are cleared in the same
                ' number order.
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

                ' The four SK*TIndex groups stop at 10, not 12. Each count here must match the
                ' arrays that are declared, because a name past the last declared one does not
                ' compile.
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

                ' SKDETIndex1 to SKDETIndex10 match SKDSTIndex in count.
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

                ' SKESTIndex1 to SKESTIndex10 keep the same count of ten as the two SKD groups
                ' above.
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

                ' SKEETIndex1 to SKEETIndex10 finish the four SK groups. None of them has a CHG
                ' copy cleared in this case.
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

                ' Shomei runs to eight members. Its eight CHG copies are cleared further down.
                Array.Clear(Shomei1, 0, Shomei1.Length)
                Array.Clear(Shomei2, 0, Shomei2.Length)
                Array.Clear(Shomei3, 0, Shomei3.Length)
                Array.Clear(Shomei4, 0, Shomei4.Length)
                Array.Clear(Shomei5, 0, Shomei5.Length)
                Array.Clear(Shomei6, 0, Shomei6.Length)
                Array.Clear(Shomei7, 0, Shomei7.Length)
                Array.Clear(Shomei8, 0, Shomei8.Length)

                ' The four SH groups that follow run to 8, the same count as Shomei. They are
                ' paired as On and Off sets for each of two letters, D and E.
                Array.Clear(SHDOnTIndex1, 0, SHDOnTIndex1.Length)
                Array.Clear(SHDOnTIndex2, 0, SHDOnTIndex2.Length)
                Array.Clear(SHDOnTIndex3, 0, SHDOnTIndex3.Length)
                Array.Clear(SHDOnTIndex4, 0, SHDOnTIndex4.Length)
                Array.Clear(SHDOnTIndex5, 0, SHDOnTIndex5.Length)
                Array.Clear(SHDOnTIndex6, 0, SHDOnTIndex6.Length)
                Array.Clear(SHDOnTIndex7, 0, SHDOnTIndex7.Length)
                Array.Clear(SHDOnTIndex8, 0, SHDOnTIndex8.Length)

                ' SHDOffTIndex1 to SHDOffTIndex8 pair with SHDOnTIndex1 to SHDOnTIndex8 above.
                Array.Clear(SHDOffTIndex1, 0, SHDOffTIndex1.Length)
                Array.Clear(SHDOffTIndex2, 0, SHDOffTIndex2.Length)
                Array.Clear(SHDOffTIndex3, 0, SHDOffTIndex3.Length)
                Array.Clear(SHDOffTIndex4, 0, SHDOffTIndex4.Length)
                Array.Clear(SHDOffTIndex5, 0, SHDOffTIndex5.Length)
                Array.Clear(SHDOffTIndex6, 0, SHDOffTIndex6.Length)
                Array.Clear(SHDOffTIndex7, 0, SHDOffTIndex7.Length)
                Array.Clear(SHDOffTIndex8, 0, SHDOffTIndex8.Length)

                ' SHEOnTIndex1 to SHEOnTIndex8 start the E pair of the SH groups.
                Array.Clear(SHEOnTIndex1, 0, SHEOnTIndex1.Length)
                Array.Clear(SHEOnTIndex2, 0, SHEOnTIndex2.Length)
                Array.Clear(SHEOnTIndex3, 0, SHEOnTIndex3.Length)
                Array.Clear(SHEOnTIndex4, 0, SHEOnTIndex4.Length)
                Array.Clear(SHEOnTIndex5, 0, SHEOnTIndex5.Length)
                Array.Clear(SHEOnTIndex6, 0, SHEOnTIndex6.Length)
                Array.Clear(SHEOnTIndex7, 0, SHEOnTIndex7.Length)
                Array.Clear(SHEOnTIndex8, 0, SHEOnTIndex8.Length)

                ' SHEOffTIndex1 to SHEOffTIndex8 finish the SH groups. No CHG copy of them is
                ' cleared in this case.
                Array.Clear(SHEOffTIndex1, 0, SHEOffTIndex1.Length)
                Array.Clear(SHEOffTIndex2, 0, SHEOffTIndex2.Length)
                Array.Clear(SHEOffTIndex3, 0, SHEOffTIndex3.Length)
                Array.Clear(SHEOffTIndex4, 0, SHEOffTIndex4.Length)
                Array.Clear(SHEOffTIndex5, 0, SHEOffTIndex5.Length)
                Array.Clear(SHEOffTIndex6, 0, SHEOffTIndex6.Length)
                Array.Clear(SHEOffTIndex7, 0, SHEOffTIndex7.Length)
                Array.Clear(SHEOffTIndex8, 0, SHEOffTIndex8.Length)

                ' The four J groups run to twelve each. They use the letters DI, DO, EI and EO,
                ' and no CHG copy of them is cleared here.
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

                ' JDOTIndex1 to JDOTIndex12 follow the same pattern as JDITIndex.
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

                ' JEITIndex1 to JEITIndex12 are the first of the two JE groups.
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

                ' JEOTIndex1 to JEOTIndex12 finish the J groups.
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

                ' KDSTIndex, KDETIndex, KESTIndex and KEETIndex run to 12, unlike KDOTIndex and
                ' its siblings above, which run to 6. The similar names do not mean a shared size,
                ' so check each group's declaration before changing a count.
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

                ' KDETIndex1 to KDETIndex12 match KDSTIndex in count.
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

                ' KESTIndex1 to KESTIndex12 are the first of the two KE groups.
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

                ' KEETIndex1 to KEETIndex12 finish this set of twelve-array K groups.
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

                ' GDSTIndex, GDETIndex, GESTIndex and GEETIndex are single arrays with no number
                ' suffix, so each is cleared by one line instead of twelve.
                Array.Clear(GDSTIndex, 0, GDSTIndex.Length)
                Array.Clear(GDETIndex, 0, GDETIndex.Length)
                Array.Clear(GESTIndex, 0, GESTIndex.Length)
                Array.Clear(GEETIndex, 0, GEETIndex.Length)

                ' ON1 to ON12 and the OFF1 to OFF12 group after them each have twelve CHG copies
                ' that are cleared further down, in the same order.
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

                ' OFF1 to OFF12 mirror ON1 to ON12 one for one, so after New both sets hold only
                ' default values.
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

                ' Only two SpaceCHK arrays exist in this reset, SpaceCHK1 and SpaceCHK2.
                Array.Clear(SpaceCHK1, 0, SpaceCHK1.Length)
                Array.Clear(SpaceCHK2, 0, SpaceCHK2.Length)

                ' Rec is reset once, here. The similar names Record and KRecord are reset
                ' separately further down.
                Rec = Nothing

                ' If these values are numeric, each becomes 0. If any of them is Boolean, it
                ' becomes False.
                Summer = Nothing
                SummerA = Nothing
                Winter = Nothing
                WinterA = Nothing
                All = Nothing
                AllSummer = Nothing
                AllWinter = Nothing
                ' Chk1B to Chk15B are fifteen separate variables, while the Chk*A group further
                ' down runs to 20. The two groups are reset in separate blocks and do not share a
                ' count.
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
                Chk15B = Nothing

                ' The nine Situdo values cover three prefixes, Summer, Winter and Middle, each
                ' with a plain, a Max and a Min form. All nine go back to their default.
                SummerSitudo = Nothing
                SummerMaxSitudo = Nothing
                SummerMinSitudo = Nothing
                WinterSitudo = Nothing
                WinterMaxSitudo = Nothing
                WinterMinSitudo = Nothing
                MiddleSitudo = Nothing
                MiddleMaxSitudo = Nothing
                MiddleMinSitudo = Nothing

                ' Atusa1 to Atusa8 are eight separate variables, reset one by one, with CTypeAtusa
                ' at the end.
                Atusa1 = Nothing
                Atusa2 = Nothing
                Atusa3 = Nothing
                Atusa4 = Nothing
                Atusa5 = Nothing
                Atusa6 = Nothing
                Atusa7 = Nothing
                Atusa8 = Nothing
                CTypeAtusa = Nothing

                ' Timei and Tatemono are set to an empty string, not Nothing. A String set to
                ' Nothing holds no object, so calling a String method on it, such as Length, would
                ' raise an error, while an empty string gives Length 0.
                Timei = ""
                Tatemono = ""

                ' Nen, Tuki and Niti, and the numbered 2 to 5 sets after them, go back to their
                ' type's default. Namae in the middle of the list is the only one set to an empty
                ' string instead.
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
                ' Nisu, YobiNisu, Syurui and Hyoji finish the first block of plain settings. Their
                ' CHG partners are reset in the CHG block further down.
                Nisu = Nothing
                YobiNisu = Nothing
                Syurui = Nothing
                Hyoji = Nothing

                ' The A sets run 2 to 5, like the plain Nen sets above, each with Tuki and Niti
                ' forms.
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
                ' The B sets exist only for 2 and 4, so there are six B variables here: Nen, Tuki
                ' and Niti for each of the two numbers.
                Nen2B = Nothing
                Tuki2B = Nothing
                Niti2B = Nothing
                Nen4B = Nothing
                Tuki4B = Nothing
                Niti4B = Nothing
                ' NenA, TukiA and NitiA have no number. SpaceKazuA, SyuruiA and HyojiA follow
                ' them.
                NenA = Nothing
                TukiA = Nothing
                NitiA = Nothing
                SpaceKazuA = Nothing
                SyuruiA = Nothing
                HyojiA = Nothing
                ' NenC is the only C-suffixed variable reset in this case.
                NenC = Nothing

                ' Chk1A to Chk20A are twenty separate variables, five more than the Chk*B group
                ' above.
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
                Chk15A = Nothing
                Chk16A = Nothing
                Chk17A = Nothing
                Chk18A = Nothing
                Chk19A = Nothing
                Chk20A = Nothing

                ' Filename was already set to an empty string at the start of this case. Setting
                ' it again here has no further effect on a successful run. The earlier assignment
                ' is the one that counts when a reset line in between raises an error.
                Filename = ""
                ' Lescom is set to an empty string, so, like Timei, a String method can still be
                ' called on it.
                Lescom = ""
                ' PSD, TargetRec and maxrec are reset together here. Their K-prefixed forms, KPSD,
                ' KTargetRec and Kmaxrec, are handled in the two K blocks.
                Array.Clear(PSD, 0, PSD.Length)
                TargetRec = Nothing
                maxrec = Nothing
                ' Names1 to Names8 are eight arrays. Their eight CHG copies are cleared a few
                ' lines further down.
                Array.Clear(Names1, 0, Names1.Length)
                Array.Clear(Names2, 0, Names2.Length)
                Array.Clear(Names3, 0, Names3.Length)
                Array.Clear(Names4, 0, Names4.Length)
                Array.Clear(Names5, 0, Names5.Length)
                Array.Clear(Names6, 0, Names6.Length)
                Array.Clear(Names7, 0, Names7.Length)
                Array.Clear(Names8, 0, Names8.Length)
                ' HType and HTypeIndex are cleared together. Neither has a CHG copy cleared in
                ' this case.
                Array.Clear(HType, 0, HType.Length)
                Array.Clear(HTypeIndex, 0, HTypeIndex.Length)
                ' Netudentatu has a CHG copy cleared below. ZenSosu does not.
                Array.Clear(Netudentatu, 0, Netudentatu.Length)
                Array.Clear(ZenSosu, 0, ZenSosu.Length)
                ' Cname, Cnameindex, CAtusa, CNetuyoryo and CNetuden are cleared in this order.
                ' Cname, CAtusa, CNetuyoryo and CNetuden have CHG copies reset below, while
                ' Cnameindex does not.
                Array.Clear(Cname, 0, Cname.Length)
                Array.Clear(Cnameindex, 0, Cnameindex.Length)
                Array.Clear(CAtusa, 0, CAtusa.Length)
                Array.Clear(CNetuyoryo, 0, CNetuyoryo.Length)
                Array.Clear(CNetuden, 0, CNetuden.Length)
                ' Record goes back to its default. If Record is a structure, every field is reset,
                ' as described at TargetRec1.
                Record = Nothing
                ' The CHG block starts here with PSDCHG and continues through the CHG arrays and
                ' variables below.
                Array.Clear(PSDCHG, 0, PSDCHG.Length)
                ' Names1CHG to Names8CHG match Names1 to Names8 above in count.
                Array.Clear(Names1CHG, 0, Names1CHG.Length)
                Array.Clear(Names2CHG, 0, Names2CHG.Length)
                Array.Clear(Names3CHG, 0, Names3CHG.Length)
                Array.Clear(Names4CHG, 0, Names4CHG.Length)
                Array.Clear(Names5CHG, 0, Names5CHG.Length)
                Array.Clear(Names6CHG, 0, Names6CHG.Length)
                Array.Clear(Names7CHG, 0, Names7CHG.Length)
                Array.Clear(Names8CHG, 0, Names8CHG.Length)
                ' NetudentatuCHG and the four C*CHG arrays after it pair with the arrays of the
                ' same names without the suffix above.
                Array.Clear(NetudentatuCHG, 0, NetudentatuCHG.Length)
                Array.Clear(CnameCHG, 0, CnameCHG.Length)
                Array.Clear(CAtusaCHG, 0, CAtusaCHG.Length)
                Array.Clear(CNetuyoryoCHG, 0, CNetuyoryoCHG.Length)
                Array.Clear(CNetudenCHG, 0, CNetudenCHG.Length)

                ' TimeiCHG and TatemonoCHG get an empty string, matching how Timei and Tatemono
                ' were reset.
                TimeiCHG = ""
                TatemonoCHG = ""
                ' The CHG date-like variables include only Tuki and Niti forms, not Nen. NamaeCHG
                ' is set to Nothing, while Namae above got an empty string.
                TukiCHG = Nothing
                NitiCHG = Nothing
                NamaeCHG = Nothing
                SpaceKazuCHG = Nothing
                IdoCHG = Nothing
                KeidoCHG = Nothing
                ' The CHG set uses B-suffixed names for 2 and 4, Tuki2BCHG and Tuki4BCHG, but
                ' plain names for 3 and 5, Tuki3CHG and Tuki5CHG.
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

                ' The CHG arrays are cleared together with their plain counterparts. After New,
                ' neither copy of the arrays reset here holds a value from the previous project.
                Array.Clear(DataTableCHG, 0, DataTableCHG.Length)

                ''表計算に使われていた配列も戻る
                Array.Clear(YaneHeki1CHG, 0, YaneHeki1CHG.Length)
                ' YaneHeki1CHG to YaneHeki12CHG mirror the YaneHeki group cleared at the top of
                ' this case.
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

                ' YaneKage1CHG to YaneKage12CHG mirror YaneKage.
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

                ' GHeki1CHG to GHeki12CHG mirror GHeki.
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

                ' Gkage1CHG to Gkage12CHG keep the lowercase k spelling of Gkage.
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

                ' UHeki1CHG to UHeki12CHG mirror UHeki.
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

                ' Ukage1CHG to Ukage12CHG mirror Ukage.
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

                ' Glass1CHG to Glass12CHG mirror Glass.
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

                ' Glasskage1CHG to Glasskage12CHG mirror Glasskage and end the run of CHG groups
                ' that follow the order at the top of this case.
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

                ' Ten1Heki has eight CHG arrays here, while Ten2Heki just below has twelve.
                Array.Clear(Ten1Heki1CHG, 0, Ten1Heki1CHG.Length)
                Array.Clear(Ten1Heki2CHG, 0, Ten1Heki2CHG.Length)
                Array.Clear(Ten1Heki3CHG, 0, Ten1Heki3CHG.Length)
                Array.Clear(Ten1Heki4CHG, 0, Ten1Heki4CHG.Length)
                Array.Clear(Ten1Heki5CHG, 0, Ten1Heki5CHG.Length)
                Array.Clear(Ten1Heki6CHG, 0, Ten1Heki6CHG.Length)
                Array.Clear(Ten1Heki7CHG, 0, Ten1Heki7CHG.Length)
                Array.Clear(Ten1Heki8CHG, 0, Ten1Heki8CHG.Length)

                ' Ten2Heki1CHG to Ten2Heki12CHG match the twelve Ten2Heki arrays cleared earlier
                ' in this case.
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

                ' Yuka1Heki has eight CHG arrays, like Ten1Heki.
                Array.Clear(Yuka1Heki1CHG, 0, Yuka1Heki1CHG.Length)
                Array.Clear(Yuka1Heki2CHG, 0, Yuka1Heki2CHG.Length)
                Array.Clear(Yuka1Heki3CHG, 0, Yuka1Heki3CHG.Length)
                Array.Clear(Yuka1Heki4CHG, 0, Yuka1Heki4CHG.Length)
                Array.Clear(Yuka1Heki5CHG, 0, Yuka1Heki5CHG.Length)
                Array.Clear(Yuka1Heki6CHG, 0, Yuka1Heki6CHG.Length)
                Array.Clear(Yuka1Heki7CHG, 0, Yuka1Heki7CHG.Length)
                Array.Clear(Yuka1Heki8CHG, 0, Yuka1Heki8CHG.Length)

                ' Yuka2Heki1CHG to Yuka2Heki12CHG match the twelve Yuka2Heki arrays cleared
                ' earlier.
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

                ' DomaHeki1CHG to DomaHeki4CHG match the four DomaHeki arrays.
                Array.Clear(DomaHeki1CHG, 0, DomaHeki1CHG.Length)
                Array.Clear(DomaHeki2CHG, 0, DomaHeki2CHG.Length)
                Array.Clear(DomaHeki3CHG, 0, DomaHeki3CHG.Length)
                Array.Clear(DomaHeki4CHG, 0, DomaHeki4CHG.Length)

                ' Maji2Heki1CHG to Maji2Heki12CHG match the twelve Maji2Heki arrays.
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

                ' Shomei1CHG to Shomei8CHG match the eight Shomei arrays.
                Array.Clear(Shomei1CHG, 0, Shomei1CHG.Length)
                Array.Clear(Shomei2CHG, 0, Shomei2CHG.Length)
                Array.Clear(Shomei3CHG, 0, Shomei3CHG.Length)
                Array.Clear(Shomei4CHG, 0, Shomei4CHG.Length)
                Array.Clear(Shomei5CHG, 0, Shomei5CHG.Length)
                Array.Clear(Shomei6CHG, 0, Shomei6CHG.Length)
                Array.Clear(Shomei7CHG, 0, Shomei7CHG.Length)
                Array.Clear(Shomei8CHG, 0, Shomei8CHG.Length)

                ' ON1CHG to ON12CHG match ON1 to ON12.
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

                ' OFF1CHG to OFF12CHG match OFF1 to OFF12. With this group every ON and OFF array,
                ' plain and CHG, is back to its default.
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

                ' BCHG is a single variable reset on its own. No plain BCHG-style partner is reset
                ' next to it.
                BCHG = Nothing

                ' Kage and the variables after it are reset together. KageCHG and HGCHG two lines
                ' below are their CHG copies.
                Array.Clear(Kage, 0, Kage.Length)
                Target = Nothing
                Max = Nothing
                Array.Clear(K, 0, K.Length)
                Array.Clear(HG, 0, HG.Length)
                R = Nothing
                ' KageCHG and HGCHG are cleared after their plain forms, which keeps the pairing
                ' used throughout the CHG block.
                Array.Clear(KageCHG, 0, KageCHG.Length)
                Array.Clear(HGCHG, 0, HGCHG.Length)

                ' WeatherData is emptied as well, so no weather value from the previous project
                ' remains in it.
                Array.Clear(WeatherData, 0, WeatherData.Length)

                ' SummerDate1B and WinterDate1B go back to their type's default. For a Date that
                ' is midnight on 1 January of year 1, not an empty value.
                SummerDate1B = Nothing
                WinterDate1B = Nothing

                ' ElseSyuruiA is one of the values Overwrite Save writes after HozonIso6. A Save
                ' run right after New writes its default.
                ElseSyuruiA = Nothing

                ' The W family, and the SW, TSW, YSW, GSW, UGSW, MGSW, MUGSW, MW, MSW, KW, SGSW,
                ' SUGSW, SGW, SSW and F families after it, each have four groups of twelve, named
                ' DOT, DCT, EOT and ECT. None of them has a CHG copy cleared in this case.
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

                ' WDCTIndex1 to WDCTIndex12 follow WDOTIndex.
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

                ' WEOTIndex1 to WEOTIndex12 are the third W group.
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

                ' WECTIndex1 to WECTIndex12 finish the W family.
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

                ' The SW family has the same four-group, twelve-array layout as W.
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

                ' SWDCTIndex1 to SWDCTIndex12 follow SWDOTIndex.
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

                ' SWEOTIndex1 to SWEOTIndex12 are the third SW group.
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

                ' SWECTIndex1 to SWECTIndex12 finish the SW family.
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

                ' The TSW family repeats the same four groups.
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

                ' TSWDCTIndex1 to TSWDCTIndex12 follow TSWDOTIndex.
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

                ' TSWEOTIndex1 to TSWEOTIndex12 are the third TSW group.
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

                ' TSWECTIndex1 to TSWECTIndex12 finish the TSW family.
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

                ' The YSW family repeats the four-group layout.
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

                ' YSWDCTIndex1 to YSWDCTIndex12 follow YSWDOTIndex.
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

                ' YSWEOTIndex1 to YSWEOTIndex12 are the third YSW group.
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

                ' YSWECTIndex1 to YSWECTIndex12 finish the YSW family.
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

                ' The GSW family starts here. It is a different set of names from the GDSTIndex
                ' arrays cleared earlier.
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

                ' GSWDCTIndex1 to GSWDCTIndex12 follow GSWDOTIndex.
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

                ' GSWEOTIndex1 to GSWEOTIndex12 are the third GSW group.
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

                ' GSWECTIndex1 to GSWECTIndex12 finish the GSW family.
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

                ' The UGSW family adds a U prefix to GSW and keeps the same four groups of twelve.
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

                ' UGSWDCTIndex1 to UGSWDCTIndex12 follow UGSWDOTIndex.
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

                ' UGSWEOTIndex1 to UGSWEOTIndex12 are the third UGSW group.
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

                ' UGSWECTIndex1 to UGSWECTIndex12 finish the UGSW family.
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

                ' The MGSW family and the MUGSW family after it add an M prefix to GSW and UGSW.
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

                ' MGSWDCTIndex1 to MGSWDCTIndex12 follow MGSWDOTIndex.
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

                ' MGSWEOTIndex1 to MGSWEOTIndex12 are the third MGSW group.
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

                ' MGSWECTIndex1 to MGSWECTIndex12 finish the MGSW family.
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

                ' MUGSW groups follow the same order as MGSW.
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

                ' MUGSWDCTIndex1 to MUGSWDCTIndex12 follow MUGSWDOTIndex.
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

                ' MUGSWEOTIndex1 to MUGSWEOTIndex12 are the third MUGSW group.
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

                ' MUGSWECTIndex1 to MUGSWECTIndex12 finish the MUGSW family.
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

                ' The MW and MSW families add an M prefix to W and SW.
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

                ' MWDCTIndex1 to MWDCTIndex12 follow MWDOTIndex.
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

                ' MWEOTIndex1 to MWEOTIndex12 are the third MW group.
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

                ' MWECTIndex1 to MWECTIndex12 finish the MW family.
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

                ' MSW groups follow the same order as SW.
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

                ' MSWDCTIndex1 to MSWDCTIndex12 follow MSWDOTIndex.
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

                ' MSWEOTIndex1 to MSWEOTIndex12 are the third MSW group.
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

                ' MSWECTIndex1 to MSWECTIndex12 finish the MSW family.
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

                ' The KW family is a separate set from the six-member K*TIndex groups. It runs to
                ' twelve like the other W families.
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

                ' KWDCTIndex1 to KWDCTIndex12 follow KWDOTIndex.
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

                ' KWEOTIndex1 to KWEOTIndex12 are the third KW group.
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

                ' KWECTIndex1 to KWECTIndex12 finish the KW family.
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

                ' The SGSW and SUGSW families add an S prefix to GSW and UGSW.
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

                ' SGSWDCTIndex1 to SGSWDCTIndex12 follow SGSWDOTIndex.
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

                ' SGSWEOTIndex1 to SGSWEOTIndex12 are the third SGSW group.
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

                ' SGSWECTIndex1 to SGSWECTIndex12 finish the SGSW family.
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

                ' SUGSW groups follow the same order as SGSW.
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

                ' SUGSWDCTIndex1 to SUGSWDCTIndex12 follow SUGSWDOTIndex.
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

                ' SUGSWEOTIndex1 to SUGSWEOTIndex12 are the third SUGSW group.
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

                ' SUGSWECTIndex1 to SUGSWECTIndex12 finish the SUGSW family.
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

                ' SGW has no S between G and W, so it is a different set of names from SGSW above.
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

                ' SGWDCTIndex1 to SGWDCTIndex12 follow SGWDOTIndex.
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

                ' SGWEOTIndex1 to SGWEOTIndex12 are the third SGW group.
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

                ' SGWECTIndex1 to SGWECTIndex12 finish the SGW family.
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

                ' The SSW family repeats the four-group layout.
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

                ' SSWDCTIndex1 to SSWDCTIndex12 follow SSWDOTIndex.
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

                ' SSWEOTIndex1 to SSWEOTIndex12 are the third SSW group.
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

                ' SSWECTIndex1 to SSWECTIndex12 finish the SSW family.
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

                ' The F family is the last of the DOT, DCT, EOT and ECT sets cleared in this case.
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

                ' FDCTIndex1 to FDCTIndex12 follow FDOTIndex.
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

                ' FEOTIndex1 to FEOTIndex12 are the third F group.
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

                ' FECTIndex1 to FECTIndex12 finish the F family and the twelve-array index sets.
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

                ' KPSDCHG, KaikoIndex and the Kaiko*CHG and Kaikokage*CHG arrays are reset only in
                ' this block.
                Array.Clear(KPSD, 0, KPSD.Length)
                ' These three were already reset in the first K block and nothing in between
                ' assigns them, so they are still at their defaults when this runs.
                KTargetRec = Nothing
                Kmaxrec = Nothing
                KRecord = Nothing
                ' KPSDCHG is cleared here right after KPSD, which keeps the plain and CHG copies
                ' paired.
                Array.Clear(KPSDCHG, 0, KPSDCHG.Length)
                ' KaikoIndex is set to 0 directly rather than to Nothing. For a numeric variable
                ' both give the same value, 0.
                KaikoIndex = 0

                ' KDOTIndex, KDCTIndex, KEOTIndex and KECTIndex, six arrays each, are cleared here
                ' for the second time in this case, with the same names and counts as in the first
                ' K block.
                Array.Clear(KDOTIndex1, 0, KDOTIndex1.Length)
                Array.Clear(KDOTIndex2, 0, KDOTIndex2.Length)
                Array.Clear(KDOTIndex3, 0, KDOTIndex3.Length)
                Array.Clear(KDOTIndex4, 0, KDOTIndex4.Length)
                Array.Clear(KDOTIndex5, 0, KDOTIndex5.Length)
                Array.Clear(KDOTIndex6, 0, KDOTIndex6.Length)

                ' KDCTIndex1 to KDCTIndex6 are cleared again, as in the first K block.
                Array.Clear(KDCTIndex1, 0, KDCTIndex1.Length)
                Array.Clear(KDCTIndex2, 0, KDCTIndex2.Length)
                Array.Clear(KDCTIndex3, 0, KDCTIndex3.Length)
                Array.Clear(KDCTIndex4, 0, KDCTIndex4.Length)
                Array.Clear(KDCTIndex5, 0, KDCTIndex5.Length)
                Array.Clear(KDCTIndex6, 0, KDCTIndex6.Length)

                ' KEOTIndex1 to KEOTIndex6 are cleared again, as in the first K block.
                Array.Clear(KEOTIndex1, 0, KEOTIndex1.Length)
                Array.Clear(KEOTIndex2, 0, KEOTIndex2.Length)
                Array.Clear(KEOTIndex3, 0, KEOTIndex3.Length)
                Array.Clear(KEOTIndex4, 0, KEOTIndex4.Length)
                Array.Clear(KEOTIndex5, 0, KEOTIndex5.Length)
                Array.Clear(KEOTIndex6, 0, KEOTIndex6.Length)

                ' KECTIndex1 to KECTIndex6 are cleared again, as in the first K block.
                Array.Clear(KECTIndex1, 0, KECTIndex1.Length)
                Array.Clear(KECTIndex2, 0, KECTIndex2.Length)
                Array.Clear(KECTIndex3, 0, KECTIndex3.Length)
                Array.Clear(KECTIndex4, 0, KECTIndex4.Length)
                Array.Clear(KECTIndex5, 0, KECTIndex5.Length)
                Array.Clear(KECTIndex6, 0, KECTIndex6.Length)

                ' Kaiko1 to Kaiko6 are cleared again before their CHG copies, which appear in this
                ' case only in the next group.
                Array.Clear(Kaiko1, 0, Kaiko1.Length)
                Array.Clear(Kaiko2, 0, Kaiko2.Length)
                Array.Clear(Kaiko3, 0, Kaiko3.Length)
                Array.Clear(Kaiko4, 0, Kaiko4.Length)
                Array.Clear(Kaiko5, 0, Kaiko5.Length)
                Array.Clear(Kaiko6, 0, Kaiko6.Length)

                ' Kaiko1CHG to Kaiko6CHG match the six Kaiko arrays.
                Array.Clear(Kaiko1CHG, 0, Kaiko1CHG.Length)
                Array.Clear(Kaiko2CHG, 0, Kaiko2CHG.Length)
                Array.Clear(Kaiko3CHG, 0, Kaiko3CHG.Length)
                Array.Clear(Kaiko4CHG, 0, Kaiko4CHG.Length)
                Array.Clear(Kaiko5CHG, 0, Kaiko5CHG.Length)
                Array.Clear(Kaiko6CHG, 0, Kaiko6CHG.Length)

                ' Kaikokage1 to Kaikokage6 are cleared again before their CHG copies.
                Array.Clear(Kaikokage1, 0, Kaikokage1.Length)
                Array.Clear(Kaikokage2, 0, Kaikokage2.Length)
                Array.Clear(Kaikokage3, 0, Kaikokage3.Length)
                Array.Clear(Kaikokage4, 0, Kaikokage4.Length)
                Array.Clear(Kaikokage5, 0, Kaikokage5.Length)
                Array.Clear(Kaikokage6, 0, Kaikokage6.Length)

                ' Kaikokage1CHG to Kaikokage6CHG are the last arrays reset by New, just before the
                ' active child window is closed.
                Array.Clear(Kaikokage1CHG, 0, Kaikokage1CHG.Length)
                Array.Clear(Kaikokage2CHG, 0, Kaikokage2CHG.Length)
                Array.Clear(Kaikokage3CHG, 0, Kaikokage3CHG.Length)
                Array.Clear(Kaikokage4CHG, 0, Kaikokage4CHG.Length)
                Array.Clear(Kaikokage5CHG, 0, Kaikokage5CHG.Length)
                Array.Clear(Kaikokage6CHG, 0, Kaikokage6CHG.Length)

                ' ActiveMdiChild is Nothing when no child window is active; Close is then skipped.
                ' Only the active child is closed; any other child windows stay open.
                If ActiveMdiChild IsNot Nothing Then ActiveMdiChild.Close()

                ' Show is modeless. The title and HikakuNumber lines run right away, not after
                ' frmTani closes.
                frmTani.Show()

                ' Open and Save As in this sub do not change Me.Text; only New sets it back to
                ' this fixed title.
                Me.Text = "LESCOM SIMULATER"   'titlebar

                ' New and Open both set HikakuNumber back to 0; Save and Save As leave it
                ' unchanged.
                HikakuNumber = 0

                ' Leaving here keeps a successful New out of the hell block. Without it, control
                ' would fall through to hell, which reads index and Err, after every case
                ' statement had already run.
                Exit Sub

            ' Open shows a file dialog and, on OK, passes the chosen path to OpenFile. Unlike New,
            ' this case does not close the active child window and does not change the title.
            Case 1   ''開く

                ' Case 3 sets both Filter values again before it shows its own dialog, so the
                ' filters set here stay in effect only until the next Save As.
                CommonDialog1Open.Filter = "すべてのファイル(*.*)|*.*|LESCOM ファイル(*.les;*.les07)|*.les;*.Les;*.les07"
                ' Both dialogs get the same Filter. It is made of description|pattern pairs, and
                ' one pattern may list several extensions joined by ";". Here there are two pairs:
                ' all files first, then files ending in .les or .les07 (Open also names *.Les, as
                ' frmCheckYN spells it, since Mono's dialog matches the case).
                CommonDialog1Save.Filter = "すべてのファイル(*.*)|*.*|LESCOM ファイル(*.les;*.les07)|*.les;*.les07"
                ' FilterIndex counts from 1, so 2 makes the second pair, the .les and .les07
                ' files, the filter shown first.
                CommonDialog1Open.FilterIndex = 2
                ' Case 3 sets this FilterIndex to 2 again before showing the Save dialog, so the
                ' value here does not decide what Save As shows.
                CommonDialog1Save.FilterIndex = 2
                ' If the user cancels, the sub leaves before any file name is copied. Filename and
                ' both dialogs' FileName keep their old values, while the Filter and FilterIndex
                ' changes above stay.
                If CommonDialog1Open.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub

                ' The name is copied into the Save dialog before OpenFile runs. If OpenFile then
                ' fails, Filename and the Save dialog's FileName still hold the chosen path, and a
                ' later Overwrite Save writes whatever data is then in memory to that path.
                CommonDialog1Save.FileName = CommonDialog1Open.FileName

                Filename = CommonDialog1Open.FileName
                ' The name chosen above was also copied into the Save dialog, so a later Save As
                ' opens with it preselected. Filename is set before OpenFile runs. Overwrite Save
                ' writes to whatever Filename holds, so after Open it targets the file just
                ' chosen.
                str = Filename

                ' If OpenFile raises an error back to this sub, On Error sends control to hell and
                ' the HikakuNumber reset below is skipped.
                OpenFile(str)

                'Open File

                HikakuNumber = 0

                ' Leaving here keeps a successful Open out of hell, so no message box appears
                ' after a normal load.
                Exit Sub

            ' Overwrite Save shows no dialog. It writes to Filename as it stands, and nothing in
            ' this case checks it first. After New, Filename is an empty string, and that empty
            ' string is passed straight to FileOpen.
            Case 2   ''上書き保存

                ' OpenMode.Output creates the file, or empties an existing one, as soon as it
                ' opens. The previous contents of Filename are gone before the first line is
                ' written. If FileOpen itself fails, control goes to hell and nothing is written.
                ' If a later step fails, control also goes to hell, which closes file number 1;
                ' the file keeps only what was written up to that point.
                ' File number 1 must not already be open when this runs, or FileOpen raises an
                ' error.
                FileOpen(1, Filename, OpenMode.Output)
                ' WriteLine puts quote marks around string values and ends the line. The first
                ' line of every file saved here therefore reads "LESCOMDATA07", including the
                ' quotes.
                WriteLine(1, "LESCOMDATA07")
                ' The header, the Hozon calls and the three WriteLine values below run in a fixed
                ' order between FileOpen and FileClose. Whatever each puts into file 1 follows the
                ' output of the one before it, so reordering, dropping or inserting a call changes
                ' the file layout.
                Call HozonIso()   '断熱
                ' HozonIso2 to HozonIso6 run right after HozonIso. Their output sits between the
                ' header line and the three WriteLine values below.
                Call HozonIso2()  '訂正データ
                Call HozonIso3()
                Call HozonIso4()
                Call HozonIso5()
                Call HozonIso6()

                ' InputTani is written as a single value after HozonIso6, and OutputTani follows
                ' it. A reader of this file has to take the values in the same order to get each
                ' one back.
                WriteLine(1, InputTani)
                ' Together with the InputTani line above and the ElseSyuruiA line below, this
                ' writes one value per line, between the HozonIso6 output and the
                ' HozonZENVAVIOIso1 output. WriteLine formats each value by its type; a string,
                ' for example, appears inside quote marks.
                WriteLine(1, OutputTani)
                ' ElseSyuruiA is the last of the three single values before the HozonZENVAVIOIso
                ' calls. After New it holds its default, so a Save run right after New writes that
                ' default here.
                WriteLine(1, ElseSyuruiA)

                ' The three HozonZENVAVIOIso calls run in number order, 1 to 3, after the three
                ' single values and before HozonIso7.
                HozonZENVAVIOIso1()
                HozonZENVAVIOIso2()
                HozonZENVAVIOIso3()

                ' HozonIso7 to HozonIso17 run in number order after the HozonZENVAVIOIso calls and
                ' end the file. A new Hozon call placed among them shifts every later block in the
                ' file.
                HozonIso7()  '2009/10/20
                HozonIso8()
                HozonIso9()
                HozonIso10()
                HozonIso11()
                ' HozonIso12 runs between HozonIso11 and HozonIso13. Dropping this line would move
                ' the output of HozonIso13 and every later call up by whatever HozonIso12 writes.
                HozonIso12() ' 2013/3 空調付加 落とされていた
                HozonIso13()
                HozonIso14()
                HozonIso15()
                HozonIso16()
                ' HozonIso17 is the last writer before FileClose. Anything it writes ends the
                ' file.
                HozonIso17()
                ' Reached only when every step above has succeeded. FileClose releases file number
                ' 1 and completes the file.
                FileClose(1)

                ' Leaving here after FileClose keeps a successful save out of hell. Otherwise
                ' hell, seeing index 2, would call FileClose(1) again and show the error message.
                Exit Sub
            ' Save As shows only the Save dialog, records the chosen name in Filename and passes
            ' it to CloseFile. It does not close the active child window, change the title or
            ' reset HikakuNumber.
            Case 3      '名前を付けて保存
                ' Case 1 sets both Filter values again before its own ShowDialog, so this Open
                ' filter is replaced whenever Open runs. Its visible effect is only on the Save
                ' dialog shown next.
                CommonDialog1Open.Filter = "すべてのファイル(*.*)|*.*|LESCOM07 ファイル(*.les07)|*.les07"
                CommonDialog1Save.Filter = "すべてのファイル(*.*)|*.*|LESCOM07 ファイル(*.les07)|*.les07"
                ' Save As offers a single extension. FilterIndex 2 makes the second pair, the
                ' .les07 files, the filter shown first.
                CommonDialog1Open.FilterIndex = 2
                ' Both FilterIndex values are set to 2 here as in Case 1, but with only .les07
                ' listed, the second pair shows .les07 files alone.
                CommonDialog1Save.FilterIndex = 2
                ' Only the Save dialog is shown here. The chosen name is then copied into the Open
                ' dialog's FileName, so the next Open starts at the file just saved.
                If CommonDialog1Save.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
                ' On OK the Save dialog's name becomes the Open dialog's FileName. Cancel leaves
                ' the sub before this, so Filename keeps the file opened or saved before.
                CommonDialog1Open.FileName = CommonDialog1Save.FileName

                ' Filename now holds the Save As name, so later Overwrite Saves write to the new
                ' file, not to the one opened before. Filename changes before CloseFile runs.
                Filename = CommonDialog1Open.FileName

                ' str carries the same path as Filename into CloseFile. Filename is already
                ' updated at this point, so a later Overwrite Save targets this path even if
                ' CloseFile fails.
                str = Filename

                'Save File
                CloseFile(str)

                ' Leaving here keeps a successful Save As out of hell, so no message is shown.
                Exit Sub
            ' The Print item has no action. Clicking it leaves the sub at once and changes
            ' nothing.
            Case 4      '印刷

                ' This Exit Sub also keeps Print out of hell, so no message box appears.
                Exit Sub
            ' End stops the program at once. FormClosing and FormClosed handlers do not run, and
            ' no save step runs in this case, so unsaved project data is lost.
            Case 5      '終了
                End

        End Select

' Reached through On Error. It is also reached when the index matches no case, that is, any value
' outside 0 to 5.
hell:
        ' hell tells Overwrite Save apart only by index. Any error in Case 2, whether FileOpen
        ' itself failed or a Hozon call failed partway, leads to the same close-and-retry message.
        ' For example, if HozonIso9 fails, file 1 is closed here and holds the header through the
        ' HozonIso8 output.
        If index = 2 Then
            ' Closing file number 1 here frees that number, so the next Overwrite Save can open it
            ' again. Without this close, that FileOpen would fail because number 1 is still open.
            FileClose(1)
            ' The message is shown with only an OK button and the critical icon. It does not name
            ' the error, so Err.Description for this case is never shown to the user.
            MsgBox("ファイルを閉じるときにエラーが発生しました。もう一度実行してください。", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "LESCOM")
        ElseIf Err.Number <> 0 Then
            ' For New, Open and Save As, the error's own description is shown. For example, if an
            ' array in the New reset was never allocated, this shows the message of the error
            ' raised when its Length was read, and the rest of the reset is skipped.
            MsgBox(Err.Description)
        End If
        ' The sub ends here after any error, with no Resume. Whatever the failing case had done
        ' before the error stays done, and the caller sees no error.
        Exit Sub
    End Sub

#End Region

End Class
