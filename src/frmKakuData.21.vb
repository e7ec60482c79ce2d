Imports VB = Microsoft.VisualBasic


Partial Friend Class frmKakuData
    Inherits System.Windows.Forms.Form

#Region "フォーム関数"
    ''' <summary>
    ''' Copies column TargetRec1 of DataTable and the sixteen KW*Index arrays into frmWetMeshKanki,
    ''' one block per unit. Block n (0 to 11) fills control index n from the arrays whose names end
    ''' in n + 1, so KWDOTIndex1 feeds cboHeijituStart(0). Every block has the same shape, so a
    ''' change to one block normally has to be made in all twelve.
    ''' </summary>
    Public Sub GetWetMeshKanki()
        ' Unit n reads its five text values from DataTable rows 2777 + 9 * n through 2781 + 9 * n.
        ' The other four rows of each nine-row group are not read here. For example, unit 0 uses
        ' 2777 to 2781 and skips 2782 to 2785.
        frmWetMeshKanki.txt1(0).Text = DataTable(2777, TargetRec1)
        ' txt2, txt3, txt4 and txt9 read the rows directly after txt1, at offsets 1 to 4 within
        ' the group. txt9 therefore takes the fifth row, 2777 + 4 = 2781, and not an offset of 8.
        frmWetMeshKanki.txt2(0).Text = DataTable(2778, TargetRec1)
        ' Setting Text raises the text box's TextChanged event only when the value differs from
        ' what it already shows. Any handler on frmWetMeshKanki can therefore run partway through
        ' this method, before later units are filled.
        frmWetMeshKanki.txt3(0).Text = DataTable(2779, TargetRec1)
        ' TargetRec1 is the only index here that varies, so every control on frmWetMeshKanki is
        ' filled from the same record.
        frmWetMeshKanki.txt4(0).Text = DataTable(2780, TargetRec1)
        ' The offsets 0 to 4 repeat in every block. For example, unit 5's txt9 reads its start row
        ' 2822 plus 4, which is 2826.
        frmWetMeshKanki.txt9(0).Text = DataTable(2781, TargetRec1)
        ' This test has to come before the SelectedIndex assignment. Converting "" to Integer
        ' throws InvalidCastException, and -1 converts cleanly. The -1 is written back into the
        ' array entry itself, so after this method a blank entry for TargetRec1 reads as -1 to any
        ' other code.
        If KWDOTIndex1(TargetRec1) = "" Then KWDOTIndex1(TargetRec1) = -1
        ' SelectedIndex accepts -1, which clears the selection, or 0 through Items.Count - 1. Any
        ' other stored value throws ArgumentOutOfRangeException, and the remaining controls are
        ' left unfilled.
        frmWetMeshKanki.cboHeijituStart(0).SelectedIndex = KWDOTIndex1(TargetRec1)
        ' The end index gets the same blank-to-minus-one step as the start index. Suppose
        ' KWDCTIndex1 holds 5 while cboHeijituEnd(0) has five items, 0 to 4. The assignment below
        ' then throws, and units 1 to 11 and txtKazu keep their previous contents.
        If KWDCTIndex1(TargetRec1) = "" Then KWDCTIndex1(TargetRec1) = -1
        ' When the value differs, the ComboBox raises SelectedIndexChanged. Any handler runs
        ' synchronously during this load and sees only the controls filled so far.
        frmWetMeshKanki.cboHeijituEnd(0).SelectedIndex = KWDCTIndex1(TargetRec1)
        ' The cboSyumatu pair follows the same pattern as the cboHeijitu pair. KWEOT arrays feed
        ' the start box and KWECT arrays feed the end box.
        If KWEOTIndex1(TargetRec1) = "" Then KWEOTIndex1(TargetRec1) = -1
        ' Setting -1 clears any selection left from a previously loaded record, so a blank entry
        ' does not leave an old choice on screen.
        frmWetMeshKanki.cboSyumatuStart(0).SelectedIndex = KWEOTIndex1(TargetRec1)
        ' Each entry is converted just before its own control is set. If an earlier assignment
        ' throws, later entries for this record are still "" and not -1.
        If KWECTIndex1(TargetRec1) = "" Then KWECTIndex1(TargetRec1) = -1
        ' Once this line completes, none of the four KW*Index1 entries for TargetRec1 is left as
        ' "".
        frmWetMeshKanki.cboSyumatuEnd(0).SelectedIndex = KWECTIndex1(TargetRec1)

        ' Unit 1 starts 9 rows after unit 0, at 2786. Each later block adds another 9.
        frmWetMeshKanki.txt1(1).Text = DataTable(2786, TargetRec1)
        ' Unit 1's txt2 reads 2786 + 1 = 2787, the same offset that unit 0 uses at 2778.
        frmWetMeshKanki.txt2(1).Text = DataTable(2787, TargetRec1)
        frmWetMeshKanki.txt3(1).Text = DataTable(2788, TargetRec1)
        frmWetMeshKanki.txt4(1).Text = DataTable(2789, TargetRec1)
        frmWetMeshKanki.txt9(1).Text = DataTable(2790, TargetRec1)
        ' Every suffix 2 array feeds control index 1, and this shift must stay consistent. Using
        ' KWDOTIndex1 here would show unit 0's selection in the second unit's box.
        If KWDOTIndex2(TargetRec1) = "" Then KWDOTIndex2(TargetRec1) = -1
        frmWetMeshKanki.cboHeijituStart(1).SelectedIndex = KWDOTIndex2(TargetRec1)
        ' The combos for unit 1 use the same -1 rule, so a blank end index clears
        ' cboHeijituEnd(1).
        If KWDCTIndex2(TargetRec1) = "" Then KWDCTIndex2(TargetRec1) = -1
        frmWetMeshKanki.cboHeijituEnd(1).SelectedIndex = KWDCTIndex2(TargetRec1)
        ' The weekend-start entry is converted only here, when unit 1 is reached. A throw in any
        ' earlier block leaves it untouched.
        If KWEOTIndex2(TargetRec1) = "" Then KWEOTIndex2(TargetRec1) = -1
        frmWetMeshKanki.cboSyumatuStart(1).SelectedIndex = KWEOTIndex2(TargetRec1)
        If KWECTIndex2(TargetRec1) = "" Then KWECTIndex2(TargetRec1) = -1
        frmWetMeshKanki.cboSyumatuEnd(1).SelectedIndex = KWECTIndex2(TargetRec1)

        ' Unit 2 starts at 2777 + 18 = 2795.
        frmWetMeshKanki.txt1(2).Text = DataTable(2795, TargetRec1)
        ' Unit 2's txt2 reads 2795 + 1 = 2796.
        frmWetMeshKanki.txt2(2).Text = DataTable(2796, TargetRec1)
        frmWetMeshKanki.txt3(2).Text = DataTable(2797, TargetRec1)
        frmWetMeshKanki.txt4(2).Text = DataTable(2798, TargetRec1)
        frmWetMeshKanki.txt9(2).Text = DataTable(2799, TargetRec1)
        ' The suffix 3 arrays fill control index 2.
        If KWDOTIndex3(TargetRec1) = "" Then KWDOTIndex3(TargetRec1) = -1
        frmWetMeshKanki.cboHeijituStart(2).SelectedIndex = KWDOTIndex3(TargetRec1)
        If KWDCTIndex3(TargetRec1) = "" Then KWDCTIndex3(TargetRec1) = -1
        frmWetMeshKanki.cboHeijituEnd(2).SelectedIndex = KWDCTIndex3(TargetRec1)
        ' As in every block, the test and the assignment sit on adjacent lines for each of the
        ' four combos, so each array is handled independently.
        If KWEOTIndex3(TargetRec1) = "" Then KWEOTIndex3(TargetRec1) = -1
        frmWetMeshKanki.cboSyumatuStart(2).SelectedIndex = KWEOTIndex3(TargetRec1)
        If KWECTIndex3(TargetRec1) = "" Then KWECTIndex3(TargetRec1) = -1
        frmWetMeshKanki.cboSyumatuEnd(2).SelectedIndex = KWECTIndex3(TargetRec1)

        ' Unit 3 starts at 2777 + 27 = 2804.
        frmWetMeshKanki.txt1(3).Text = DataTable(2804, TargetRec1)
        ' Unit 3 reads rows 2804 to 2808, and rows 2809 to 2812 are not read.
        frmWetMeshKanki.txt2(3).Text = DataTable(2805, TargetRec1)
        frmWetMeshKanki.txt3(3).Text = DataTable(2806, TargetRec1)
        frmWetMeshKanki.txt4(3).Text = DataTable(2807, TargetRec1)
        frmWetMeshKanki.txt9(3).Text = DataTable(2808, TargetRec1)
        ' The suffix 4 arrays fill control index 3.
        If KWDOTIndex4(TargetRec1) = "" Then KWDOTIndex4(TargetRec1) = -1
        frmWetMeshKanki.cboHeijituStart(3).SelectedIndex = KWDOTIndex4(TargetRec1)
        If KWDCTIndex4(TargetRec1) = "" Then KWDCTIndex4(TargetRec1) = -1
        frmWetMeshKanki.cboHeijituEnd(3).SelectedIndex = KWDCTIndex4(TargetRec1)
        If KWEOTIndex4(TargetRec1) = "" Then KWEOTIndex4(TargetRec1) = -1
        frmWetMeshKanki.cboSyumatuStart(3).SelectedIndex = KWEOTIndex4(TargetRec1)
        If KWECTIndex4(TargetRec1) = "" Then KWECTIndex4(TargetRec1) = -1
        frmWetMeshKanki.cboSyumatuEnd(3).SelectedIndex = KWECTIndex4(TargetRec1)

        ' Unit 4 starts at 2777 + 36 = 2813.
        frmWetMeshKanki.txt1(4).Text = DataTable(2813, TargetRec1)
        ' Unit 4's txt2 reads 2813 + 1 = 2814.
        frmWetMeshKanki.txt2(4).Text = DataTable(2814, TargetRec1)
        frmWetMeshKanki.txt3(4).Text = DataTable(2815, TargetRec1)
        frmWetMeshKanki.txt4(4).Text = DataTable(2816, TargetRec1)
        frmWetMeshKanki.txt9(4).Text = DataTable(2817, TargetRec1)
        ' The suffix 5 arrays fill control index 4.
        If KWDOTIndex5(TargetRec1) = "" Then KWDOTIndex5(TargetRec1) = -1
        frmWetMeshKanki.cboHeijituStart(4).SelectedIndex = KWDOTIndex5(TargetRec1)
        If KWDCTIndex5(TargetRec1) = "" Then KWDCTIndex5(TargetRec1) = -1
        frmWetMeshKanki.cboHeijituEnd(4).SelectedIndex = KWDCTIndex5(TargetRec1)
        If KWEOTIndex5(TargetRec1) = "" Then KWEOTIndex5(TargetRec1) = -1
        frmWetMeshKanki.cboSyumatuStart(4).SelectedIndex = KWEOTIndex5(TargetRec1)
        If KWECTIndex5(TargetRec1) = "" Then KWECTIndex5(TargetRec1) = -1
        frmWetMeshKanki.cboSyumatuEnd(4).SelectedIndex = KWECTIndex5(TargetRec1)

        ' Unit 5 starts at 2777 + 45 = 2822.
        frmWetMeshKanki.txt1(5).Text = DataTable(2822, TargetRec1)
        ' Unit 5 reads rows 2822 to 2826, and the next block starts 9 rows later at 2831.
        frmWetMeshKanki.txt2(5).Text = DataTable(2823, TargetRec1)
        frmWetMeshKanki.txt3(5).Text = DataTable(2824, TargetRec1)
        frmWetMeshKanki.txt4(5).Text = DataTable(2825, TargetRec1)
        frmWetMeshKanki.txt9(5).Text = DataTable(2826, TargetRec1)
        ' The suffix 6 arrays fill control index 5.
        If KWDOTIndex6(TargetRec1) = "" Then KWDOTIndex6(TargetRec1) = -1
        frmWetMeshKanki.cboHeijituStart(5).SelectedIndex = KWDOTIndex6(TargetRec1)
        If KWDCTIndex6(TargetRec1) = "" Then KWDCTIndex6(TargetRec1) = -1
        frmWetMeshKanki.cboHeijituEnd(5).SelectedIndex = KWDCTIndex6(TargetRec1)
        If KWEOTIndex6(TargetRec1) = "" Then KWEOTIndex6(TargetRec1) = -1
        frmWetMeshKanki.cboSyumatuStart(5).SelectedIndex = KWEOTIndex6(TargetRec1)
        If KWECTIndex6(TargetRec1) = "" Then KWECTIndex6(TargetRec1) = -1
        frmWetMeshKanki.cboSyumatuEnd(5).SelectedIndex = KWECTIndex6(TargetRec1)

        ' Unit 6 starts at 2777 + 54 = 2831.
        frmWetMeshKanki.txt1(6).Text = DataTable(2831, TargetRec1)
        ' Unit 6's txt2 reads 2831 + 1 = 2832.
        frmWetMeshKanki.txt2(6).Text = DataTable(2832, TargetRec1)
        frmWetMeshKanki.txt3(6).Text = DataTable(2833, TargetRec1)
        frmWetMeshKanki.txt4(6).Text = DataTable(2834, TargetRec1)
        frmWetMeshKanki.txt9(6).Text = DataTable(2835, TargetRec1)
        ' The suffix 7 arrays fill control index 6.
        If KWDOTIndex7(TargetRec1) = "" Then KWDOTIndex7(TargetRec1) = -1
        frmWetMeshKanki.cboHeijituStart(6).SelectedIndex = KWDOTIndex7(TargetRec1)
        If KWDCTIndex7(TargetRec1) = "" Then KWDCTIndex7(TargetRec1) = -1
        frmWetMeshKanki.cboHeijituEnd(6).SelectedIndex = KWDCTIndex7(TargetRec1)
        If KWEOTIndex7(TargetRec1) = "" Then KWEOTIndex7(TargetRec1) = -1
        frmWetMeshKanki.cboSyumatuStart(6).SelectedIndex = KWEOTIndex7(TargetRec1)
        If KWECTIndex7(TargetRec1) = "" Then KWECTIndex7(TargetRec1) = -1
        frmWetMeshKanki.cboSyumatuEnd(6).SelectedIndex = KWECTIndex7(TargetRec1)

        ' Unit 7 starts at 2777 + 63 = 2840.
        frmWetMeshKanki.txt1(7).Text = DataTable(2840, TargetRec1)
        ' Unit 7 reads rows 2840 to 2844, and rows 2845 to 2848 are not read.
        frmWetMeshKanki.txt2(7).Text = DataTable(2841, TargetRec1)
        frmWetMeshKanki.txt3(7).Text = DataTable(2842, TargetRec1)
        frmWetMeshKanki.txt4(7).Text = DataTable(2843, TargetRec1)
        frmWetMeshKanki.txt9(7).Text = DataTable(2844, TargetRec1)
        ' The suffix 8 arrays fill control index 7.
        If KWDOTIndex8(TargetRec1) = "" Then KWDOTIndex8(TargetRec1) = -1
        frmWetMeshKanki.cboHeijituStart(7).SelectedIndex = KWDOTIndex8(TargetRec1)
        If KWDCTIndex8(TargetRec1) = "" Then KWDCTIndex8(TargetRec1) = -1
        frmWetMeshKanki.cboHeijituEnd(7).SelectedIndex = KWDCTIndex8(TargetRec1)
        If KWEOTIndex8(TargetRec1) = "" Then KWEOTIndex8(TargetRec1) = -1
        frmWetMeshKanki.cboSyumatuStart(7).SelectedIndex = KWEOTIndex8(TargetRec1)
        If KWECTIndex8(TargetRec1) = "" Then KWECTIndex8(TargetRec1) = -1
        frmWetMeshKanki.cboSyumatuEnd(7).SelectedIndex = KWECTIndex8(TargetRec1)

        ' Unit 8 starts at 2777 + 72 = 2849.
        frmWetMeshKanki.txt1(8).Text = DataTable(2849, TargetRec1)
        ' Unit 8's txt2 reads 2849 + 1 = 2850.
        frmWetMeshKanki.txt2(8).Text = DataTable(2850, TargetRec1)
        frmWetMeshKanki.txt3(8).Text = DataTable(2851, TargetRec1)
        frmWetMeshKanki.txt4(8).Text = DataTable(2852, TargetRec1)
        frmWetMeshKanki.txt9(8).Text = DataTable(2853, TargetRec1)
        ' The suffix 9 arrays fill control index 8.
        If KWDOTIndex9(TargetRec1) = "" Then KWDOTIndex9(TargetRec1) = -1
        frmWetMeshKanki.cboHeijituStart(8).SelectedIndex = KWDOTIndex9(TargetRec1)
        If KWDCTIndex9(TargetRec1) = "" Then KWDCTIndex9(TargetRec1) = -1
        frmWetMeshKanki.cboHeijituEnd(8).SelectedIndex = KWDCTIndex9(TargetRec1)
        If KWEOTIndex9(TargetRec1) = "" Then KWEOTIndex9(TargetRec1) = -1
        frmWetMeshKanki.cboSyumatuStart(8).SelectedIndex = KWEOTIndex9(TargetRec1)
        If KWECTIndex9(TargetRec1) = "" Then KWECTIndex9(TargetRec1) = -1
        frmWetMeshKanki.cboSyumatuEnd(8).SelectedIndex = KWECTIndex9(TargetRec1)

        ' Unit 9 starts at 2777 + 81 = 2858.
        frmWetMeshKanki.txt1(9).Text = DataTable(2858, TargetRec1)
        ' Unit 9 reads rows 2858 to 2862.
        frmWetMeshKanki.txt2(9).Text = DataTable(2859, TargetRec1)
        frmWetMeshKanki.txt3(9).Text = DataTable(2860, TargetRec1)
        frmWetMeshKanki.txt4(9).Text = DataTable(2861, TargetRec1)
        frmWetMeshKanki.txt9(9).Text = DataTable(2862, TargetRec1)
        ' The suffix 10 arrays fill control index 9, the first block where the suffix has two
        ' digits.
        If KWDOTIndex10(TargetRec1) = "" Then KWDOTIndex10(TargetRec1) = -1
        frmWetMeshKanki.cboHeijituStart(9).SelectedIndex = KWDOTIndex10(TargetRec1)
        If KWDCTIndex10(TargetRec1) = "" Then KWDCTIndex10(TargetRec1) = -1
        frmWetMeshKanki.cboHeijituEnd(9).SelectedIndex = KWDCTIndex10(TargetRec1)
        If KWEOTIndex10(TargetRec1) = "" Then KWEOTIndex10(TargetRec1) = -1
        frmWetMeshKanki.cboSyumatuStart(9).SelectedIndex = KWEOTIndex10(TargetRec1)
        If KWECTIndex10(TargetRec1) = "" Then KWECTIndex10(TargetRec1) = -1
        frmWetMeshKanki.cboSyumatuEnd(9).SelectedIndex = KWECTIndex10(TargetRec1)

        ' Unit 10 starts at 2777 + 90 = 2867.
        frmWetMeshKanki.txt1(10).Text = DataTable(2867, TargetRec1)
        ' Unit 10's txt2 reads 2867 + 1 = 2868.
        frmWetMeshKanki.txt2(10).Text = DataTable(2868, TargetRec1)
        frmWetMeshKanki.txt3(10).Text = DataTable(2869, TargetRec1)
        frmWetMeshKanki.txt4(10).Text = DataTable(2870, TargetRec1)
        frmWetMeshKanki.txt9(10).Text = DataTable(2871, TargetRec1)
        ' The suffix 11 arrays fill control index 10.
        If KWDOTIndex11(TargetRec1) = "" Then KWDOTIndex11(TargetRec1) = -1
        frmWetMeshKanki.cboHeijituStart(10).SelectedIndex = KWDOTIndex11(TargetRec1)
        If KWDCTIndex11(TargetRec1) = "" Then KWDCTIndex11(TargetRec1) = -1
        frmWetMeshKanki.cboHeijituEnd(10).SelectedIndex = KWDCTIndex11(TargetRec1)
        If KWEOTIndex11(TargetRec1) = "" Then KWEOTIndex11(TargetRec1) = -1
        frmWetMeshKanki.cboSyumatuStart(10).SelectedIndex = KWEOTIndex11(TargetRec1)
        If KWECTIndex11(TargetRec1) = "" Then KWECTIndex11(TargetRec1) = -1
        frmWetMeshKanki.cboSyumatuEnd(10).SelectedIndex = KWECTIndex11(TargetRec1)

        ' Unit 11 is the last block, starting at 2777 + 99 = 2876. Its nine-row group ends at
        ' 2884.
        frmWetMeshKanki.txt1(11).Text = DataTable(2876, TargetRec1)
        ' Unit 11's txt2 reads 2876 + 1 = 2877, and its txt9 at 2880 is the last text row read
        ' before txtKazu.
        frmWetMeshKanki.txt2(11).Text = DataTable(2877, TargetRec1)
        frmWetMeshKanki.txt3(11).Text = DataTable(2878, TargetRec1)
        frmWetMeshKanki.txt4(11).Text = DataTable(2879, TargetRec1)
        frmWetMeshKanki.txt9(11).Text = DataTable(2880, TargetRec1)
        ' The suffix 12 arrays fill control index 11, the highest control index this method sets.
        ' frmWetMeshKanki therefore needs at least twelve elements in each control array.
        If KWDOTIndex12(TargetRec1) = "" Then KWDOTIndex12(TargetRec1) = -1
        frmWetMeshKanki.cboHeijituStart(11).SelectedIndex = KWDOTIndex12(TargetRec1)
        ' A throw at this point or below leaves only txtKazu unfilled, because every earlier unit
        ' has already been written.
        If KWDCTIndex12(TargetRec1) = "" Then KWDCTIndex12(TargetRec1) = -1
        frmWetMeshKanki.cboHeijituEnd(11).SelectedIndex = KWDCTIndex12(TargetRec1)
        If KWEOTIndex12(TargetRec1) = "" Then KWEOTIndex12(TargetRec1) = -1
        frmWetMeshKanki.cboSyumatuStart(11).SelectedIndex = KWEOTIndex12(TargetRec1)
        If KWECTIndex12(TargetRec1) = "" Then KWECTIndex12(TargetRec1) = -1
        ' This is the last combo assignment. Once it succeeds, all forty-eight KW*Index entries
        ' read for TargetRec1 hold a value other than "".
        frmWetMeshKanki.cboSyumatuEnd(11).SelectedIndex = KWECTIndex12(TargetRec1)

        ' The unit count comes from row 2885, the first row after the twelfth nine-row group (2777
        ' + 9 * 12). It is loaded even when some unit blocks hold blank values.
        frmWetMeshKanki.txtKazu.Text = DataTable(2885, TargetRec1)
    End Sub

#End Region

End Class
