Option Strict Off
Option Explicit On
Partial Friend Class frmKakuData
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Copies the record selected by TargetRec1 into the controls of frmWetSyaheiGaiheki, row by
	''' row. For each row the text fields and the wall-type and shade selections are set before that
	''' row's four time selections. TargetRec1 must be a valid second index of DataTable and of
	''' every SGSW time array, and nothing here checks it. Text values pass through CStr, while
	''' selection values are assigned to SelectedIndex as stored.
	''' </summary>
	Public Sub GetWetSyaheiGaihekiData()
		' Each row reads a block of 15 DataTable columns starting at 2886 + 15 * row. Offsets 0 to
		' 10 go to the controls and offsets 11 to 14 are not read here. For row 0 that is columns
		' 2886 to 2896, with 2897 to 2900 skipped.
		frmWetSyaheiGaiheki.txt1(0).Text = CStr(DataTable(2886, TargetRec1))
		' Offset 1 goes through CStr like offset 0, so a stored number is shown as its string
		' form. A value CStr cannot convert stops the method here, and every control after this
		' point keeps its earlier contents.
		frmWetSyaheiGaiheki.txt2(0).Text = CStr(DataTable(2887, TargetRec1))
		' The wall-type and shade values get no blank check, unlike the time selections. With
		' Option Strict Off they are converted to Integer implicitly. A blank or non-numeric value
		' throws on conversion, and a number outside -1 to item count minus one throws in the
		' SelectedIndex setter.
		frmWetSyaheiGaiheki.cboHekitai(0).SelectedIndex = DataTable(2888, TargetRec1)
		' Offset 3 is set before txt3 to txtTokaritu. Any SelectedIndexChanged handler on
		' cboHekitai or cboKage therefore runs while the rest of this row still shows the previous
		' record.
		frmWetSyaheiGaiheki.cboKage(0).SelectedIndex = DataTable(2889, TargetRec1)
		' Offsets 4 through 9 map in order to txt3 through txt8, so txt3 gets 2890 and txt8 gets
		' 2895. Any change to this mapping must be repeated in all twelve blocks, because each
		' block is written out separately.
		frmWetSyaheiGaiheki.txt3(0).Text = CStr(DataTable(2890, TargetRec1))
		frmWetSyaheiGaiheki.txt4(0).Text = CStr(DataTable(2891, TargetRec1))
		frmWetSyaheiGaiheki.txt5(0).Text = CStr(DataTable(2892, TargetRec1))
		frmWetSyaheiGaiheki.txt6(0).Text = CStr(DataTable(2893, TargetRec1))
		frmWetSyaheiGaiheki.txt7(0).Text = CStr(DataTable(2894, TargetRec1))
		frmWetSyaheiGaiheki.txt8(0).Text = CStr(DataTable(2895, TargetRec1))
		' Offset 10 is the last offset read in the block. Columns 2897 to 2900 belong to this
		' block but are not shown here, so the next block starts at 2901, not 2897.
		frmWetSyaheiGaiheki.txtTokaritu(0).Text = CStr(DataTable(2896, TargetRec1))
		
		' A blank stored index is overwritten with -1 in the array itself, not only on screen.
		' Code that reads SGSWDOTIndex1 after this screen is filled sees -1, not a blank. The same
		' write-back happens for all four time arrays of every row.
		If SGSWDOTIndex1(TargetRec1) = "" Then SGSWDOTIndex1(TargetRec1) = -1
		' SelectedIndex = -1 leaves the combo box with no item selected. Any value below -1, or
		' not less than the item count, raises ArgumentOutOfRangeException, so the time lists must
		' be filled before this method runs. Changing SelectedIndex also raises
		' SelectedIndexChanged, so handlers on these combo boxes run while later rows still show
		' their previous contents.
		frmWetSyaheiGaiheki.cboHeijituStart(0).SelectedIndex = SGSWDOTIndex1(TargetRec1)
		' Each time array is tested and then read at once, so a -1 is written back just before its
		' own assignment. If this assignment throws, the DOT write-back above has already been
		' stored.
		If SGSWDCTIndex1(TargetRec1) = "" Then SGSWDCTIndex1(TargetRec1) = -1
		frmWetSyaheiGaiheki.cboHeijituEnd(0).SelectedIndex = SGSWDCTIndex1(TargetRec1)
		' The pairing within a row is fixed: DOT feeds cboHeijituStart, DCT feeds cboHeijituEnd,
		' EOT feeds cboSyumatuStart and ECT feeds cboSyumatuEnd. Swapping two of these lines
		' raises no error when both indexes are in range, but the values land in the wrong boxes.
		If SGSWEOTIndex1(TargetRec1) = "" Then SGSWEOTIndex1(TargetRec1) = -1
		frmWetSyaheiGaiheki.cboSyumatuStart(0).SelectedIndex = SGSWEOTIndex1(TargetRec1)
		' Only a blank value is replaced. Anything else is passed on as stored, so "3" selects
		' item 3, and text that is not a number fails when it is converted for SelectedIndex.
		If SGSWECTIndex1(TargetRec1) = "" Then SGSWECTIndex1(TargetRec1) = -1
		' The first row is complete at this point. At most four SGSW values at TargetRec1 have
		' changed for it, one for each time field that was blank.
		frmWetSyaheiGaiheki.cboSyumatuEnd(0).SelectedIndex = SGSWECTIndex1(TargetRec1)
		' Second block: 2886 + 15 = 2901 through 2911, with the same eleven offsets as row 0.
		frmWetSyaheiGaiheki.txt1(1).Text = CStr(DataTable(2901, TargetRec1))
		' Row 1 offset 1 is 2886 + 15 + 1 = 2902.
		frmWetSyaheiGaiheki.txt2(1).Text = CStr(DataTable(2902, TargetRec1))
		' Column 2903 is offset 2 of the second block and gets the same unchecked conversion as
		' row 0. A blank here throws before row 1's time selections are touched, while row 0 stays
		' filled.
		frmWetSyaheiGaiheki.cboHekitai(1).SelectedIndex = DataTable(2903, TargetRec1)
		frmWetSyaheiGaiheki.cboKage(1).SelectedIndex = DataTable(2904, TargetRec1)
		frmWetSyaheiGaiheki.txt3(1).Text = CStr(DataTable(2905, TargetRec1))
		frmWetSyaheiGaiheki.txt4(1).Text = CStr(DataTable(2906, TargetRec1))
		frmWetSyaheiGaiheki.txt5(1).Text = CStr(DataTable(2907, TargetRec1))
		frmWetSyaheiGaiheki.txt6(1).Text = CStr(DataTable(2908, TargetRec1))
		frmWetSyaheiGaiheki.txt7(1).Text = CStr(DataTable(2909, TargetRec1))
		frmWetSyaheiGaiheki.txt8(1).Text = CStr(DataTable(2910, TargetRec1))
		frmWetSyaheiGaiheki.txtTokaritu(1).Text = CStr(DataTable(2911, TargetRec1))
		
		' The time arrays are numbered from 1 while the control arrays start at 0, so control row
		' k pairs with array suffix k + 1. Here control row 1 uses SGSWDOTIndex2.
		If SGSWDOTIndex2(TargetRec1) = "" Then SGSWDOTIndex2(TargetRec1) = -1
		' Worked case: if SGSWDOTIndex2(TargetRec1) was blank, the line above stores -1 and this
		' line leaves cboHeijituStart(1) with no selection. If it held 0, the first item is
		' selected.
		frmWetSyaheiGaiheki.cboHeijituStart(1).SelectedIndex = SGSWDOTIndex2(TargetRec1)
		If SGSWDCTIndex2(TargetRec1) = "" Then SGSWDCTIndex2(TargetRec1) = -1
		frmWetSyaheiGaiheki.cboHeijituEnd(1).SelectedIndex = SGSWDCTIndex2(TargetRec1)
		If SGSWEOTIndex2(TargetRec1) = "" Then SGSWEOTIndex2(TargetRec1) = -1
		frmWetSyaheiGaiheki.cboSyumatuStart(1).SelectedIndex = SGSWEOTIndex2(TargetRec1)
		If SGSWECTIndex2(TargetRec1) = "" Then SGSWECTIndex2(TargetRec1) = -1
		frmWetSyaheiGaiheki.cboSyumatuEnd(1).SelectedIndex = SGSWECTIndex2(TargetRec1)
		' Row 2 starts at 2886 + 15 * 2 = 2916. The gap from 2912 to 2915 after 2911 is row 1's
		' unread offsets 11 to 14.
		frmWetSyaheiGaiheki.txt1(2).Text = CStr(DataTable(2916, TargetRec1))
		frmWetSyaheiGaiheki.txt2(2).Text = CStr(DataTable(2917, TargetRec1))
		' Columns 2918 and 2919 are 2916 + 2 and 2916 + 3, the same offsets that feed cboHekitai
		' and cboKage in every block.
		frmWetSyaheiGaiheki.cboHekitai(2).SelectedIndex = DataTable(2918, TargetRec1)
		frmWetSyaheiGaiheki.cboKage(2).SelectedIndex = DataTable(2919, TargetRec1)
		frmWetSyaheiGaiheki.txt3(2).Text = CStr(DataTable(2920, TargetRec1))
		frmWetSyaheiGaiheki.txt4(2).Text = CStr(DataTable(2921, TargetRec1))
		frmWetSyaheiGaiheki.txt5(2).Text = CStr(DataTable(2922, TargetRec1))
		frmWetSyaheiGaiheki.txt6(2).Text = CStr(DataTable(2923, TargetRec1))
		frmWetSyaheiGaiheki.txt7(2).Text = CStr(DataTable(2924, TargetRec1))
		frmWetSyaheiGaiheki.txt8(2).Text = CStr(DataTable(2925, TargetRec1))
		frmWetSyaheiGaiheki.txtTokaritu(2).Text = CStr(DataTable(2926, TargetRec1))
		
		' Control row 2 uses the arrays with suffix 3, following the k + 1 rule. Changing a
		' control index here without changing the suffix would load another row's times into this
		' row.
		If SGSWDOTIndex3(TargetRec1) = "" Then SGSWDOTIndex3(TargetRec1) = -1
		frmWetSyaheiGaiheki.cboHeijituStart(2).SelectedIndex = SGSWDOTIndex3(TargetRec1)
		If SGSWDCTIndex3(TargetRec1) = "" Then SGSWDCTIndex3(TargetRec1) = -1
		frmWetSyaheiGaiheki.cboHeijituEnd(2).SelectedIndex = SGSWDCTIndex3(TargetRec1)
		If SGSWEOTIndex3(TargetRec1) = "" Then SGSWEOTIndex3(TargetRec1) = -1
		frmWetSyaheiGaiheki.cboSyumatuStart(2).SelectedIndex = SGSWEOTIndex3(TargetRec1)
		If SGSWECTIndex3(TargetRec1) = "" Then SGSWECTIndex3(TargetRec1) = -1
		frmWetSyaheiGaiheki.cboSyumatuEnd(2).SelectedIndex = SGSWECTIndex3(TargetRec1)
		' Row 3 reads 2886 + 45 = 2931 through 2941, skipping 2927 to 2930 from row 2.
		frmWetSyaheiGaiheki.txt1(3).Text = CStr(DataTable(2931, TargetRec1))
		frmWetSyaheiGaiheki.txt2(3).Text = CStr(DataTable(2932, TargetRec1))
		frmWetSyaheiGaiheki.cboHekitai(3).SelectedIndex = DataTable(2933, TargetRec1)
		frmWetSyaheiGaiheki.cboKage(3).SelectedIndex = DataTable(2934, TargetRec1)
		frmWetSyaheiGaiheki.txt3(3).Text = CStr(DataTable(2935, TargetRec1))
		frmWetSyaheiGaiheki.txt4(3).Text = CStr(DataTable(2936, TargetRec1))
		frmWetSyaheiGaiheki.txt5(3).Text = CStr(DataTable(2937, TargetRec1))
		frmWetSyaheiGaiheki.txt6(3).Text = CStr(DataTable(2938, TargetRec1))
		frmWetSyaheiGaiheki.txt7(3).Text = CStr(DataTable(2939, TargetRec1))
		frmWetSyaheiGaiheki.txt8(3).Text = CStr(DataTable(2940, TargetRec1))
		' txtTokaritu(3) takes offset 10, which is 2931 + 10 = 2941.
		frmWetSyaheiGaiheki.txtTokaritu(3).Text = CStr(DataTable(2941, TargetRec1))
		
		' Suffix 4 arrays fill control row 3, and blanks are written back as in earlier rows.
		If SGSWDOTIndex4(TargetRec1) = "" Then SGSWDOTIndex4(TargetRec1) = -1
		frmWetSyaheiGaiheki.cboHeijituStart(3).SelectedIndex = SGSWDOTIndex4(TargetRec1)
		If SGSWDCTIndex4(TargetRec1) = "" Then SGSWDCTIndex4(TargetRec1) = -1
		frmWetSyaheiGaiheki.cboHeijituEnd(3).SelectedIndex = SGSWDCTIndex4(TargetRec1)
		If SGSWEOTIndex4(TargetRec1) = "" Then SGSWEOTIndex4(TargetRec1) = -1
		frmWetSyaheiGaiheki.cboSyumatuStart(3).SelectedIndex = SGSWEOTIndex4(TargetRec1)
		If SGSWECTIndex4(TargetRec1) = "" Then SGSWECTIndex4(TargetRec1) = -1
		frmWetSyaheiGaiheki.cboSyumatuEnd(3).SelectedIndex = SGSWECTIndex4(TargetRec1)
		' Row 4 reads 2886 + 60 = 2946 through 2956, skipping 2942 to 2945.
		frmWetSyaheiGaiheki.txt1(4).Text = CStr(DataTable(2946, TargetRec1))
		frmWetSyaheiGaiheki.txt2(4).Text = CStr(DataTable(2947, TargetRec1))
		frmWetSyaheiGaiheki.cboHekitai(4).SelectedIndex = DataTable(2948, TargetRec1)
		frmWetSyaheiGaiheki.cboKage(4).SelectedIndex = DataTable(2949, TargetRec1)
		frmWetSyaheiGaiheki.txt3(4).Text = CStr(DataTable(2950, TargetRec1))
		frmWetSyaheiGaiheki.txt4(4).Text = CStr(DataTable(2951, TargetRec1))
		frmWetSyaheiGaiheki.txt5(4).Text = CStr(DataTable(2952, TargetRec1))
		frmWetSyaheiGaiheki.txt6(4).Text = CStr(DataTable(2953, TargetRec1))
		frmWetSyaheiGaiheki.txt7(4).Text = CStr(DataTable(2954, TargetRec1))
		frmWetSyaheiGaiheki.txt8(4).Text = CStr(DataTable(2955, TargetRec1))
		' Offset 10 of row 4 is 2946 + 10 = 2956. The next block begins four columns later, at
		' 2961.
		frmWetSyaheiGaiheki.txtTokaritu(4).Text = CStr(DataTable(2956, TargetRec1))
		
		If SGSWDOTIndex5(TargetRec1) = "" Then SGSWDOTIndex5(TargetRec1) = -1
		frmWetSyaheiGaiheki.cboHeijituStart(4).SelectedIndex = SGSWDOTIndex5(TargetRec1)
		If SGSWDCTIndex5(TargetRec1) = "" Then SGSWDCTIndex5(TargetRec1) = -1
		frmWetSyaheiGaiheki.cboHeijituEnd(4).SelectedIndex = SGSWDCTIndex5(TargetRec1)
		If SGSWEOTIndex5(TargetRec1) = "" Then SGSWEOTIndex5(TargetRec1) = -1
		frmWetSyaheiGaiheki.cboSyumatuStart(4).SelectedIndex = SGSWEOTIndex5(TargetRec1)
		If SGSWECTIndex5(TargetRec1) = "" Then SGSWECTIndex5(TargetRec1) = -1
		frmWetSyaheiGaiheki.cboSyumatuEnd(4).SelectedIndex = SGSWECTIndex5(TargetRec1)
		' Row 5 reads 2886 + 75 = 2961 through 2971.
		frmWetSyaheiGaiheki.txt1(5).Text = CStr(DataTable(2961, TargetRec1))
		frmWetSyaheiGaiheki.txt2(5).Text = CStr(DataTable(2962, TargetRec1))
		frmWetSyaheiGaiheki.cboHekitai(5).SelectedIndex = DataTable(2963, TargetRec1)
		frmWetSyaheiGaiheki.cboKage(5).SelectedIndex = DataTable(2964, TargetRec1)
		frmWetSyaheiGaiheki.txt3(5).Text = CStr(DataTable(2965, TargetRec1))
		frmWetSyaheiGaiheki.txt4(5).Text = CStr(DataTable(2966, TargetRec1))
		frmWetSyaheiGaiheki.txt5(5).Text = CStr(DataTable(2967, TargetRec1))
		frmWetSyaheiGaiheki.txt6(5).Text = CStr(DataTable(2968, TargetRec1))
		frmWetSyaheiGaiheki.txt7(5).Text = CStr(DataTable(2969, TargetRec1))
		frmWetSyaheiGaiheki.txt8(5).Text = CStr(DataTable(2970, TargetRec1))
		frmWetSyaheiGaiheki.txtTokaritu(5).Text = CStr(DataTable(2971, TargetRec1))
		
		' Suffix 6 arrays fill control row 5. The -1 write-back happens while the screen is being
		' filled, before any user input, so the stored arrays change just by showing this record.
		If SGSWDOTIndex6(TargetRec1) = "" Then SGSWDOTIndex6(TargetRec1) = -1
		frmWetSyaheiGaiheki.cboHeijituStart(5).SelectedIndex = SGSWDOTIndex6(TargetRec1)
		If SGSWDCTIndex6(TargetRec1) = "" Then SGSWDCTIndex6(TargetRec1) = -1
		frmWetSyaheiGaiheki.cboHeijituEnd(5).SelectedIndex = SGSWDCTIndex6(TargetRec1)
		If SGSWEOTIndex6(TargetRec1) = "" Then SGSWEOTIndex6(TargetRec1) = -1
		frmWetSyaheiGaiheki.cboSyumatuStart(5).SelectedIndex = SGSWEOTIndex6(TargetRec1)
		If SGSWECTIndex6(TargetRec1) = "" Then SGSWECTIndex6(TargetRec1) = -1
		frmWetSyaheiGaiheki.cboSyumatuEnd(5).SelectedIndex = SGSWECTIndex6(TargetRec1)
		' Row 6 reads 2886 + 90 = 2976 through 2986.
		frmWetSyaheiGaiheki.txt1(6).Text = CStr(DataTable(2976, TargetRec1))
		frmWetSyaheiGaiheki.txt2(6).Text = CStr(DataTable(2977, TargetRec1))
		frmWetSyaheiGaiheki.cboHekitai(6).SelectedIndex = DataTable(2978, TargetRec1)
		frmWetSyaheiGaiheki.cboKage(6).SelectedIndex = DataTable(2979, TargetRec1)
		frmWetSyaheiGaiheki.txt3(6).Text = CStr(DataTable(2980, TargetRec1))
		frmWetSyaheiGaiheki.txt4(6).Text = CStr(DataTable(2981, TargetRec1))
		frmWetSyaheiGaiheki.txt5(6).Text = CStr(DataTable(2982, TargetRec1))
		frmWetSyaheiGaiheki.txt6(6).Text = CStr(DataTable(2983, TargetRec1))
		frmWetSyaheiGaiheki.txt7(6).Text = CStr(DataTable(2984, TargetRec1))
		frmWetSyaheiGaiheki.txt8(6).Text = CStr(DataTable(2985, TargetRec1))
		frmWetSyaheiGaiheki.txtTokaritu(6).Text = CStr(DataTable(2986, TargetRec1))
		
		' Suffix 7 arrays fill control row 6.
		If SGSWDOTIndex7(TargetRec1) = "" Then SGSWDOTIndex7(TargetRec1) = -1
		frmWetSyaheiGaiheki.cboHeijituStart(6).SelectedIndex = SGSWDOTIndex7(TargetRec1)
		If SGSWDCTIndex7(TargetRec1) = "" Then SGSWDCTIndex7(TargetRec1) = -1
		frmWetSyaheiGaiheki.cboHeijituEnd(6).SelectedIndex = SGSWDCTIndex7(TargetRec1)
		If SGSWEOTIndex7(TargetRec1) = "" Then SGSWEOTIndex7(TargetRec1) = -1
		frmWetSyaheiGaiheki.cboSyumatuStart(6).SelectedIndex = SGSWEOTIndex7(TargetRec1)
		If SGSWECTIndex7(TargetRec1) = "" Then SGSWECTIndex7(TargetRec1) = -1
		frmWetSyaheiGaiheki.cboSyumatuEnd(6).SelectedIndex = SGSWECTIndex7(TargetRec1)
		' Row 7 reads 2886 + 105 = 2991 through 3001.
		frmWetSyaheiGaiheki.txt1(7).Text = CStr(DataTable(2991, TargetRec1))
		frmWetSyaheiGaiheki.txt2(7).Text = CStr(DataTable(2992, TargetRec1))
		frmWetSyaheiGaiheki.cboHekitai(7).SelectedIndex = DataTable(2993, TargetRec1)
		frmWetSyaheiGaiheki.cboKage(7).SelectedIndex = DataTable(2994, TargetRec1)
		frmWetSyaheiGaiheki.txt3(7).Text = CStr(DataTable(2995, TargetRec1))
		frmWetSyaheiGaiheki.txt4(7).Text = CStr(DataTable(2996, TargetRec1))
		frmWetSyaheiGaiheki.txt5(7).Text = CStr(DataTable(2997, TargetRec1))
		frmWetSyaheiGaiheki.txt6(7).Text = CStr(DataTable(2998, TargetRec1))
		frmWetSyaheiGaiheki.txt7(7).Text = CStr(DataTable(2999, TargetRec1))
		frmWetSyaheiGaiheki.txt8(7).Text = CStr(DataTable(3000, TargetRec1))
		frmWetSyaheiGaiheki.txtTokaritu(7).Text = CStr(DataTable(3001, TargetRec1))
		
		' Suffix 8 arrays fill control row 7.
		If SGSWDOTIndex8(TargetRec1) = "" Then SGSWDOTIndex8(TargetRec1) = -1
		frmWetSyaheiGaiheki.cboHeijituStart(7).SelectedIndex = SGSWDOTIndex8(TargetRec1)
		If SGSWDCTIndex8(TargetRec1) = "" Then SGSWDCTIndex8(TargetRec1) = -1
		frmWetSyaheiGaiheki.cboHeijituEnd(7).SelectedIndex = SGSWDCTIndex8(TargetRec1)
		If SGSWEOTIndex8(TargetRec1) = "" Then SGSWEOTIndex8(TargetRec1) = -1
		frmWetSyaheiGaiheki.cboSyumatuStart(7).SelectedIndex = SGSWEOTIndex8(TargetRec1)
		If SGSWECTIndex8(TargetRec1) = "" Then SGSWECTIndex8(TargetRec1) = -1
		frmWetSyaheiGaiheki.cboSyumatuEnd(7).SelectedIndex = SGSWECTIndex8(TargetRec1)
		' Row 8 reads 2886 + 120 = 3006 through 3016.
		frmWetSyaheiGaiheki.txt1(8).Text = CStr(DataTable(3006, TargetRec1))
		frmWetSyaheiGaiheki.txt2(8).Text = CStr(DataTable(3007, TargetRec1))
		frmWetSyaheiGaiheki.cboHekitai(8).SelectedIndex = DataTable(3008, TargetRec1)
		frmWetSyaheiGaiheki.cboKage(8).SelectedIndex = DataTable(3009, TargetRec1)
		frmWetSyaheiGaiheki.txt3(8).Text = CStr(DataTable(3010, TargetRec1))
		frmWetSyaheiGaiheki.txt4(8).Text = CStr(DataTable(3011, TargetRec1))
		frmWetSyaheiGaiheki.txt5(8).Text = CStr(DataTable(3012, TargetRec1))
		frmWetSyaheiGaiheki.txt6(8).Text = CStr(DataTable(3013, TargetRec1))
		frmWetSyaheiGaiheki.txt7(8).Text = CStr(DataTable(3014, TargetRec1))
		frmWetSyaheiGaiheki.txt8(8).Text = CStr(DataTable(3015, TargetRec1))
		frmWetSyaheiGaiheki.txtTokaritu(8).Text = CStr(DataTable(3016, TargetRec1))
		
		' Suffix 9 arrays fill control row 8.
		If SGSWDOTIndex9(TargetRec1) = "" Then SGSWDOTIndex9(TargetRec1) = -1
		frmWetSyaheiGaiheki.cboHeijituStart(8).SelectedIndex = SGSWDOTIndex9(TargetRec1)
		If SGSWDCTIndex9(TargetRec1) = "" Then SGSWDCTIndex9(TargetRec1) = -1
		frmWetSyaheiGaiheki.cboHeijituEnd(8).SelectedIndex = SGSWDCTIndex9(TargetRec1)
		If SGSWEOTIndex9(TargetRec1) = "" Then SGSWEOTIndex9(TargetRec1) = -1
		frmWetSyaheiGaiheki.cboSyumatuStart(8).SelectedIndex = SGSWEOTIndex9(TargetRec1)
		If SGSWECTIndex9(TargetRec1) = "" Then SGSWECTIndex9(TargetRec1) = -1
		frmWetSyaheiGaiheki.cboSyumatuEnd(8).SelectedIndex = SGSWECTIndex9(TargetRec1)
		' Row 9 reads 2886 + 135 = 3021 through 3031.
		frmWetSyaheiGaiheki.txt1(9).Text = CStr(DataTable(3021, TargetRec1))
		frmWetSyaheiGaiheki.txt2(9).Text = CStr(DataTable(3022, TargetRec1))
		frmWetSyaheiGaiheki.cboHekitai(9).SelectedIndex = DataTable(3023, TargetRec1)
		frmWetSyaheiGaiheki.cboKage(9).SelectedIndex = DataTable(3024, TargetRec1)
		frmWetSyaheiGaiheki.txt3(9).Text = CStr(DataTable(3025, TargetRec1))
		frmWetSyaheiGaiheki.txt4(9).Text = CStr(DataTable(3026, TargetRec1))
		frmWetSyaheiGaiheki.txt5(9).Text = CStr(DataTable(3027, TargetRec1))
		frmWetSyaheiGaiheki.txt6(9).Text = CStr(DataTable(3028, TargetRec1))
		frmWetSyaheiGaiheki.txt7(9).Text = CStr(DataTable(3029, TargetRec1))
		frmWetSyaheiGaiheki.txt8(9).Text = CStr(DataTable(3030, TargetRec1))
		frmWetSyaheiGaiheki.txtTokaritu(9).Text = CStr(DataTable(3031, TargetRec1))
		
		' Suffix 10 arrays fill control row 9. The suffix is part of each array's name rather than
		' an index, so each row's four arrays are named separately instead of being reached
		' through one row variable.
		If SGSWDOTIndex10(TargetRec1) = "" Then SGSWDOTIndex10(TargetRec1) = -1
		frmWetSyaheiGaiheki.cboHeijituStart(9).SelectedIndex = SGSWDOTIndex10(TargetRec1)
		If SGSWDCTIndex10(TargetRec1) = "" Then SGSWDCTIndex10(TargetRec1) = -1
		frmWetSyaheiGaiheki.cboHeijituEnd(9).SelectedIndex = SGSWDCTIndex10(TargetRec1)
		If SGSWEOTIndex10(TargetRec1) = "" Then SGSWEOTIndex10(TargetRec1) = -1
		frmWetSyaheiGaiheki.cboSyumatuStart(9).SelectedIndex = SGSWEOTIndex10(TargetRec1)
		If SGSWECTIndex10(TargetRec1) = "" Then SGSWECTIndex10(TargetRec1) = -1
		frmWetSyaheiGaiheki.cboSyumatuEnd(9).SelectedIndex = SGSWECTIndex10(TargetRec1)
		' Row 10 reads 2886 + 150 = 3036 through 3046.
		frmWetSyaheiGaiheki.txt1(10).Text = CStr(DataTable(3036, TargetRec1))
		frmWetSyaheiGaiheki.txt2(10).Text = CStr(DataTable(3037, TargetRec1))
		frmWetSyaheiGaiheki.cboHekitai(10).SelectedIndex = DataTable(3038, TargetRec1)
		frmWetSyaheiGaiheki.cboKage(10).SelectedIndex = DataTable(3039, TargetRec1)
		frmWetSyaheiGaiheki.txt3(10).Text = CStr(DataTable(3040, TargetRec1))
		frmWetSyaheiGaiheki.txt4(10).Text = CStr(DataTable(3041, TargetRec1))
		frmWetSyaheiGaiheki.txt5(10).Text = CStr(DataTable(3042, TargetRec1))
		frmWetSyaheiGaiheki.txt6(10).Text = CStr(DataTable(3043, TargetRec1))
		frmWetSyaheiGaiheki.txt7(10).Text = CStr(DataTable(3044, TargetRec1))
		frmWetSyaheiGaiheki.txt8(10).Text = CStr(DataTable(3045, TargetRec1))
		frmWetSyaheiGaiheki.txtTokaritu(10).Text = CStr(DataTable(3046, TargetRec1))
		
		' Suffix 11 arrays fill control row 10.
		If SGSWDOTIndex11(TargetRec1) = "" Then SGSWDOTIndex11(TargetRec1) = -1
		frmWetSyaheiGaiheki.cboHeijituStart(10).SelectedIndex = SGSWDOTIndex11(TargetRec1)
		If SGSWDCTIndex11(TargetRec1) = "" Then SGSWDCTIndex11(TargetRec1) = -1
		frmWetSyaheiGaiheki.cboHeijituEnd(10).SelectedIndex = SGSWDCTIndex11(TargetRec1)
		If SGSWEOTIndex11(TargetRec1) = "" Then SGSWEOTIndex11(TargetRec1) = -1
		frmWetSyaheiGaiheki.cboSyumatuStart(10).SelectedIndex = SGSWEOTIndex11(TargetRec1)
		If SGSWECTIndex11(TargetRec1) = "" Then SGSWECTIndex11(TargetRec1) = -1
		frmWetSyaheiGaiheki.cboSyumatuEnd(10).SelectedIndex = SGSWECTIndex11(TargetRec1)
		' Last row, index 11, reads 2886 + 15 * 11 = 3051 through 3061. Every control array used
		' here must therefore have at least 12 elements.
		frmWetSyaheiGaiheki.txt1(11).Text = CStr(DataTable(3051, TargetRec1))
		' Offset 1 of the last block is 3051 + 1 = 3052.
		frmWetSyaheiGaiheki.txt2(11).Text = CStr(DataTable(3052, TargetRec1))
		' Columns 3053 and 3054 are the last wall-type and shade values read. Row 11's combo boxes
		' must hold enough items for these stored indexes, just as the earlier rows must.
		frmWetSyaheiGaiheki.cboHekitai(11).SelectedIndex = DataTable(3053, TargetRec1)
		frmWetSyaheiGaiheki.cboKage(11).SelectedIndex = DataTable(3054, TargetRec1)
		frmWetSyaheiGaiheki.txt3(11).Text = CStr(DataTable(3055, TargetRec1))
		frmWetSyaheiGaiheki.txt4(11).Text = CStr(DataTable(3056, TargetRec1))
		frmWetSyaheiGaiheki.txt5(11).Text = CStr(DataTable(3057, TargetRec1))
		frmWetSyaheiGaiheki.txt6(11).Text = CStr(DataTable(3058, TargetRec1))
		frmWetSyaheiGaiheki.txt7(11).Text = CStr(DataTable(3059, TargetRec1))
		frmWetSyaheiGaiheki.txt8(11).Text = CStr(DataTable(3060, TargetRec1))
		' Column 3061 is offset 10 of the last block. That block's unread offsets 11 to 14,
		' columns 3062 to 3065, lie between this line and the count column 3066.
		frmWetSyaheiGaiheki.txtTokaritu(11).Text = CStr(DataTable(3061, TargetRec1))
		
		' Suffix 12 is the highest time-array suffix used, so each of the four time-array names
		' runs from 1 to 12 across this method.
		If SGSWDOTIndex12(TargetRec1) = "" Then SGSWDOTIndex12(TargetRec1) = -1
		frmWetSyaheiGaiheki.cboHeijituStart(11).SelectedIndex = SGSWDOTIndex12(TargetRec1)
		If SGSWDCTIndex12(TargetRec1) = "" Then SGSWDCTIndex12(TargetRec1) = -1
		frmWetSyaheiGaiheki.cboHeijituEnd(11).SelectedIndex = SGSWDCTIndex12(TargetRec1)
		If SGSWEOTIndex12(TargetRec1) = "" Then SGSWEOTIndex12(TargetRec1) = -1
		frmWetSyaheiGaiheki.cboSyumatuStart(11).SelectedIndex = SGSWEOTIndex12(TargetRec1)
		If SGSWECTIndex12(TargetRec1) = "" Then SGSWECTIndex12(TargetRec1) = -1
		' Once this line completes, all 48 time selections (12 rows of 4) have been set, and every
		' blank among them has been written back as -1.
		frmWetSyaheiGaiheki.cboSyumatuEnd(11).SelectedIndex = SGSWECTIndex12(TargetRec1)
		' The count field is column 3066 = 2886 + 15 * 12, the first column after the twelfth
		' block. It is a single value with no row index and is filled last.
		frmWetSyaheiGaiheki.txtKazu.Text = CStr(DataTable(3066, TargetRec1))
		
	End Sub
End Class
