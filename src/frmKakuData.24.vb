' Copies one stored record into the twelve rows of controls on frmWetSyaheiGlass so it can be
' shown and edited there. GetWetSyaheiGlassData reads the shared DataTable at record TargetRec1,
' plus a set of per-row index arrays, and writes text boxes and combo selections on that other
' form through a With block. Each row takes its text and two combo values from a 17-field block of
' DataTable, while its eight time combos come from the index arrays, which are first changed in
' place from empty to -1. TargetRec1, DataTable and the arrays must be filled before the call.
' Option Strict Off is what lets the arrays be compared with an empty string and then assigned
' straight to SelectedIndex.
Option Strict Off
Option Explicit On
Partial Friend Class frmKakuData
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Fills row k (control index 0 to 11) from DataTable fields starting at 3236 + 17 * k. Within
	''' a block, offsets +0 and +1 go to txt1 and txt2, +2 and +3 to cboGlass and cboKage, +4 to +7
	''' to txt3, txt4, txt5 and txtToka, and +12 to txt6. Offsets +8 to +11 are not read here; the
	''' row's eight time combos take their values from the arrays suffixed with the row number
	''' instead. After the last row, field 3440 fills txtKazu. The method reads only record
	''' TargetRec1, so that must be a valid record index for DataTable and for every index array.
	''' </summary>
	Public Sub GetWetSyaheiGlassData()
		' Every dotted control below belongs to frmWetSyaheiGlass, not to frmKakuData. Its control
		' arrays are indexed 0 to 11 and match the comment labels 1 to 12, so label n always uses
		' control index n - 1 and arrays suffixed n.
		With frmWetSyaheiGlass
			'1
			.txt1(0).Text = CStr(DataTable(3236, TargetRec1))
			.txt2(0).Text = CStr(DataTable(3237, TargetRec1))
			' Combo values use CInt with no empty check, unlike the time arrays below. The stored
			' value must therefore convert to an integer between -1 and the combo's item count
			' minus one. Otherwise CInt or the SelectedIndex setter raises an exception and the
			' remaining rows stay unfilled.
			.cboGlass(0).SelectedIndex = CInt(DataTable(3238, TargetRec1))
			.cboKage(0).SelectedIndex = CInt(DataTable(3239, TargetRec1))
			.txt3(0).Text = CStr(DataTable(3240, TargetRec1))
			.txt4(0).Text = CStr(DataTable(3241, TargetRec1))
			.txt5(0).Text = CStr(DataTable(3242, TargetRec1))
			' txtToka takes offset +7 (3243). Fields 3244 to 3247 are skipped, and the next values
			' come from the SGW and SSW arrays.
			.txtToka(0).Text = CStr(DataTable(3243, TargetRec1))
			' An empty entry becomes -1, which leaves the combo with nothing selected. The -1 is
			' written back into the shared array, so later readers of SGWDOTIndex1 see -1 rather
			' than an empty value, and a second call skips this branch.
			If SGWDOTIndex1(TargetRec1) = "" Then SGWDOTIndex1(TargetRec1) = -1
			' Setting SelectedIndex can raise the combo's SelectedIndexChanged event. Any handler
			' on the target form therefore runs in the middle of this load, before later rows are
			' filled. A non-empty entry that does not convert to an in-range integer raises an
			' exception here.
			.cboHeijituOpen(0).SelectedIndex = SGWDOTIndex1(TargetRec1)
			If SGWDCTIndex1(TargetRec1) = "" Then SGWDCTIndex1(TargetRec1) = -1
			' The same empty-to-minus-one step repeats for each of the four SGW arrays of this
			' row, in the order open then close.
			.cboHeijituClose(0).SelectedIndex = SGWDCTIndex1(TargetRec1)
			If SGWEOTIndex1(TargetRec1) = "" Then SGWEOTIndex1(TargetRec1) = -1
			.cboSyumatuOpen(0).SelectedIndex = SGWEOTIndex1(TargetRec1)
			If SGWECTIndex1(TargetRec1) = "" Then SGWECTIndex1(TargetRec1) = -1
			.cboSyumatuClose(0).SelectedIndex = SGWECTIndex1(TargetRec1)
			' txt6 uses offset +12: 3236 + 12 = 3248. In this row it is set between the two groups
			' of time combos, while later rows set it first. The controls are independent, so the
			' order does not change the values shown, only the point at which combo events fire.
			.txt6(0).Text = CStr(DataTable(3248, TargetRec1))
			' The second set of four arrays, SSW, feeds the Sansui start and end combos with the
			' same empty-to-minus-one rule as the SGW arrays.
			If SSWDOTIndex1(TargetRec1) = "" Then SSWDOTIndex1(TargetRec1) = -1
			.cboHeijituSansuiStart(0).SelectedIndex = SSWDOTIndex1(TargetRec1)
			If SSWDCTIndex1(TargetRec1) = "" Then SSWDCTIndex1(TargetRec1) = -1
			.cboHeijituSansuiEnd(0).SelectedIndex = SSWDCTIndex1(TargetRec1)
			If SSWEOTIndex1(TargetRec1) = "" Then SSWEOTIndex1(TargetRec1) = -1
			.cboSyumatuSansuiStart(0).SelectedIndex = SSWEOTIndex1(TargetRec1)
			If SSWECTIndex1(TargetRec1) = "" Then SSWECTIndex1(TargetRec1) = -1
			' After this line all eight index arrays for row 1 hold a value other than empty at
			' TargetRec1.
			.cboSyumatuSansuiEnd(0).SelectedIndex = SSWECTIndex1(TargetRec1)
			
			'2
			.txt1(1).Text = CStr(DataTable(3253, TargetRec1))
			' Row 2 block starts at 3236 + 17 = 3253, so txt2 reads 3254 and cboGlass reads 3255.
			.txt2(1).Text = CStr(DataTable(3254, TargetRec1))
			.cboGlass(1).SelectedIndex = CInt(DataTable(3255, TargetRec1))
			.cboKage(1).SelectedIndex = CInt(DataTable(3256, TargetRec1))
			.txt3(1).Text = CStr(DataTable(3257, TargetRec1))
			.txt4(1).Text = CStr(DataTable(3258, TargetRec1))
			.txt5(1).Text = CStr(DataTable(3259, TargetRec1))
			.txtToka(1).Text = CStr(DataTable(3260, TargetRec1))
			' txt6 for row 2 is 3253 + 12 = 3265. Fields 3261 to 3264 are not read.
			.txt6(1).Text = CStr(DataTable(3265, TargetRec1))
			' Arrays suffixed 2 belong to row 2 and control index 1. Mixing up a suffix and a
			' control index would show another row's times.
			If SGWDOTIndex2(TargetRec1) = "" Then SGWDOTIndex2(TargetRec1) = -1
			.cboHeijituOpen(1).SelectedIndex = SGWDOTIndex2(TargetRec1)
			If SGWDCTIndex2(TargetRec1) = "" Then SGWDCTIndex2(TargetRec1) = -1
			.cboHeijituClose(1).SelectedIndex = SGWDCTIndex2(TargetRec1)
			If SGWEOTIndex2(TargetRec1) = "" Then SGWEOTIndex2(TargetRec1) = -1
			.cboSyumatuOpen(1).SelectedIndex = SGWEOTIndex2(TargetRec1)
			If SGWECTIndex2(TargetRec1) = "" Then SGWECTIndex2(TargetRec1) = -1
			.cboSyumatuClose(1).SelectedIndex = SGWECTIndex2(TargetRec1)
			If SSWDOTIndex2(TargetRec1) = "" Then SSWDOTIndex2(TargetRec1) = -1
			.cboHeijituSansuiStart(1).SelectedIndex = SSWDOTIndex2(TargetRec1)
			If SSWDCTIndex2(TargetRec1) = "" Then SSWDCTIndex2(TargetRec1) = -1
			.cboHeijituSansuiEnd(1).SelectedIndex = SSWDCTIndex2(TargetRec1)
			If SSWEOTIndex2(TargetRec1) = "" Then SSWEOTIndex2(TargetRec1) = -1
			.cboSyumatuSansuiStart(1).SelectedIndex = SSWEOTIndex2(TargetRec1)
			If SSWECTIndex2(TargetRec1) = "" Then SSWECTIndex2(TargetRec1) = -1
			' Row 2 ends here; the next block begins 17 fields after 3253.
			.cboSyumatuSansuiEnd(1).SelectedIndex = SSWECTIndex2(TargetRec1)
			
			'3
			.txt1(2).Text = CStr(DataTable(3270, TargetRec1))
			.txt2(2).Text = CStr(DataTable(3271, TargetRec1))
			.cboGlass(2).SelectedIndex = CInt(DataTable(3272, TargetRec1))
			.cboKage(2).SelectedIndex = CInt(DataTable(3273, TargetRec1))
			.txt3(2).Text = CStr(DataTable(3274, TargetRec1))
			.txt4(2).Text = CStr(DataTable(3275, TargetRec1))
			.txt5(2).Text = CStr(DataTable(3276, TargetRec1))
			.txtToka(2).Text = CStr(DataTable(3277, TargetRec1))
			.txt6(2).Text = CStr(DataTable(3282, TargetRec1))
			' Same normalising step on arrays suffixed 3; they write back -1 for an empty slot
			' just as rows 1 and 2 do.
			If SGWDOTIndex3(TargetRec1) = "" Then SGWDOTIndex3(TargetRec1) = -1
			.cboHeijituOpen(2).SelectedIndex = SGWDOTIndex3(TargetRec1)
			If SGWDCTIndex3(TargetRec1) = "" Then SGWDCTIndex3(TargetRec1) = -1
			.cboHeijituClose(2).SelectedIndex = SGWDCTIndex3(TargetRec1)
			If SGWEOTIndex3(TargetRec1) = "" Then SGWEOTIndex3(TargetRec1) = -1
			.cboSyumatuOpen(2).SelectedIndex = SGWEOTIndex3(TargetRec1)
			If SGWECTIndex3(TargetRec1) = "" Then SGWECTIndex3(TargetRec1) = -1
			.cboSyumatuClose(2).SelectedIndex = SGWECTIndex3(TargetRec1)
			If SSWDOTIndex3(TargetRec1) = "" Then SSWDOTIndex3(TargetRec1) = -1
			.cboHeijituSansuiStart(2).SelectedIndex = SSWDOTIndex3(TargetRec1)
			If SSWDCTIndex3(TargetRec1) = "" Then SSWDCTIndex3(TargetRec1) = -1
			.cboHeijituSansuiEnd(2).SelectedIndex = SSWDCTIndex3(TargetRec1)
			If SSWEOTIndex3(TargetRec1) = "" Then SSWEOTIndex3(TargetRec1) = -1
			.cboSyumatuSansuiStart(2).SelectedIndex = SSWEOTIndex3(TargetRec1)
			If SSWECTIndex3(TargetRec1) = "" Then SSWECTIndex3(TargetRec1) = -1
			.cboSyumatuSansuiEnd(2).SelectedIndex = SSWECTIndex3(TargetRec1)
			
			'4
			.txt1(3).Text = CStr(DataTable(3287, TargetRec1))
			.txt2(3).Text = CStr(DataTable(3288, TargetRec1))
			.cboGlass(3).SelectedIndex = CInt(DataTable(3289, TargetRec1))
			.cboKage(3).SelectedIndex = CInt(DataTable(3290, TargetRec1))
			.txt3(3).Text = CStr(DataTable(3291, TargetRec1))
			.txt4(3).Text = CStr(DataTable(3292, TargetRec1))
			.txt5(3).Text = CStr(DataTable(3293, TargetRec1))
			.txtToka(3).Text = CStr(DataTable(3294, TargetRec1))
			.txt6(3).Text = CStr(DataTable(3299, TargetRec1))
			' Arrays suffixed 4 drive control index 3.
			If SGWDOTIndex4(TargetRec1) = "" Then SGWDOTIndex4(TargetRec1) = -1
			.cboHeijituOpen(3).SelectedIndex = SGWDOTIndex4(TargetRec1)
			If SGWDCTIndex4(TargetRec1) = "" Then SGWDCTIndex4(TargetRec1) = -1
			.cboHeijituClose(3).SelectedIndex = SGWDCTIndex4(TargetRec1)
			If SGWEOTIndex4(TargetRec1) = "" Then SGWEOTIndex4(TargetRec1) = -1
			.cboSyumatuOpen(3).SelectedIndex = SGWEOTIndex4(TargetRec1)
			If SGWECTIndex4(TargetRec1) = "" Then SGWECTIndex4(TargetRec1) = -1
			.cboSyumatuClose(3).SelectedIndex = SGWECTIndex4(TargetRec1)
			If SSWDOTIndex4(TargetRec1) = "" Then SSWDOTIndex4(TargetRec1) = -1
			.cboHeijituSansuiStart(3).SelectedIndex = SSWDOTIndex4(TargetRec1)
			If SSWDCTIndex4(TargetRec1) = "" Then SSWDCTIndex4(TargetRec1) = -1
			.cboHeijituSansuiEnd(3).SelectedIndex = SSWDCTIndex4(TargetRec1)
			If SSWEOTIndex4(TargetRec1) = "" Then SSWEOTIndex4(TargetRec1) = -1
			.cboSyumatuSansuiStart(3).SelectedIndex = SSWEOTIndex4(TargetRec1)
			If SSWECTIndex4(TargetRec1) = "" Then SSWECTIndex4(TargetRec1) = -1
			.cboSyumatuSansuiEnd(3).SelectedIndex = SSWECTIndex4(TargetRec1)
			
			'5
			.txt1(4).Text = CStr(DataTable(3304, TargetRec1))
			.txt2(4).Text = CStr(DataTable(3305, TargetRec1))
			.cboGlass(4).SelectedIndex = CInt(DataTable(3306, TargetRec1))
			.cboKage(4).SelectedIndex = CInt(DataTable(3307, TargetRec1))
			.txt3(4).Text = CStr(DataTable(3308, TargetRec1))
			.txt4(4).Text = CStr(DataTable(3309, TargetRec1))
			.txt5(4).Text = CStr(DataTable(3310, TargetRec1))
			.txtToka(4).Text = CStr(DataTable(3311, TargetRec1))
			.txt6(4).Text = CStr(DataTable(3316, TargetRec1))
			' Each SelectedIndex below again accepts only -1 or a valid item position of that
			' combo.
			If SGWDOTIndex5(TargetRec1) = "" Then SGWDOTIndex5(TargetRec1) = -1
			.cboHeijituOpen(4).SelectedIndex = SGWDOTIndex5(TargetRec1)
			If SGWDCTIndex5(TargetRec1) = "" Then SGWDCTIndex5(TargetRec1) = -1
			.cboHeijituClose(4).SelectedIndex = SGWDCTIndex5(TargetRec1)
			If SGWEOTIndex5(TargetRec1) = "" Then SGWEOTIndex5(TargetRec1) = -1
			.cboSyumatuOpen(4).SelectedIndex = SGWEOTIndex5(TargetRec1)
			If SGWECTIndex5(TargetRec1) = "" Then SGWECTIndex5(TargetRec1) = -1
			.cboSyumatuClose(4).SelectedIndex = SGWECTIndex5(TargetRec1)
			If SSWDOTIndex5(TargetRec1) = "" Then SSWDOTIndex5(TargetRec1) = -1
			.cboHeijituSansuiStart(4).SelectedIndex = SSWDOTIndex5(TargetRec1)
			If SSWDCTIndex5(TargetRec1) = "" Then SSWDCTIndex5(TargetRec1) = -1
			.cboHeijituSansuiEnd(4).SelectedIndex = SSWDCTIndex5(TargetRec1)
			If SSWEOTIndex5(TargetRec1) = "" Then SSWEOTIndex5(TargetRec1) = -1
			.cboSyumatuSansuiStart(4).SelectedIndex = SSWEOTIndex5(TargetRec1)
			If SSWECTIndex5(TargetRec1) = "" Then SSWECTIndex5(TargetRec1) = -1
			.cboSyumatuSansuiEnd(4).SelectedIndex = SSWECTIndex5(TargetRec1)
			
			'6
			.txt1(5).Text = CStr(DataTable(3321, TargetRec1))
			.txt2(5).Text = CStr(DataTable(3322, TargetRec1))
			.cboGlass(5).SelectedIndex = CInt(DataTable(3323, TargetRec1))
			.cboKage(5).SelectedIndex = CInt(DataTable(3324, TargetRec1))
			.txt3(5).Text = CStr(DataTable(3325, TargetRec1))
			.txt4(5).Text = CStr(DataTable(3326, TargetRec1))
			.txt5(5).Text = CStr(DataTable(3327, TargetRec1))
			.txtToka(5).Text = CStr(DataTable(3328, TargetRec1))
			.txt6(5).Text = CStr(DataTable(3333, TargetRec1))
			If SGWDOTIndex6(TargetRec1) = "" Then SGWDOTIndex6(TargetRec1) = -1
			.cboHeijituOpen(5).SelectedIndex = SGWDOTIndex6(TargetRec1)
			If SGWDCTIndex6(TargetRec1) = "" Then SGWDCTIndex6(TargetRec1) = -1
			.cboHeijituClose(5).SelectedIndex = SGWDCTIndex6(TargetRec1)
			If SGWEOTIndex6(TargetRec1) = "" Then SGWEOTIndex6(TargetRec1) = -1
			.cboSyumatuOpen(5).SelectedIndex = SGWEOTIndex6(TargetRec1)
			If SGWECTIndex6(TargetRec1) = "" Then SGWECTIndex6(TargetRec1) = -1
			.cboSyumatuClose(5).SelectedIndex = SGWECTIndex6(TargetRec1)
			If SSWDOTIndex6(TargetRec1) = "" Then SSWDOTIndex6(TargetRec1) = -1
			.cboHeijituSansuiStart(5).SelectedIndex = SSWDOTIndex6(TargetRec1)
			If SSWDCTIndex6(TargetRec1) = "" Then SSWDCTIndex6(TargetRec1) = -1
			.cboHeijituSansuiEnd(5).SelectedIndex = SSWDCTIndex6(TargetRec1)
			If SSWEOTIndex6(TargetRec1) = "" Then SSWEOTIndex6(TargetRec1) = -1
			.cboSyumatuSansuiStart(5).SelectedIndex = SSWEOTIndex6(TargetRec1)
			If SSWECTIndex6(TargetRec1) = "" Then SSWECTIndex6(TargetRec1) = -1
			.cboSyumatuSansuiEnd(5).SelectedIndex = SSWECTIndex6(TargetRec1)
			
			'7
			.txt1(6).Text = CStr(DataTable(3338, TargetRec1))
			.txt2(6).Text = CStr(DataTable(3339, TargetRec1))
			.cboGlass(6).SelectedIndex = CInt(DataTable(3340, TargetRec1))
			.cboKage(6).SelectedIndex = CInt(DataTable(3341, TargetRec1))
			.txt3(6).Text = CStr(DataTable(3342, TargetRec1))
			.txt4(6).Text = CStr(DataTable(3343, TargetRec1))
			.txt5(6).Text = CStr(DataTable(3344, TargetRec1))
			.txtToka(6).Text = CStr(DataTable(3345, TargetRec1))
			.txt6(6).Text = CStr(DataTable(3350, TargetRec1))
			If SGWDOTIndex7(TargetRec1) = "" Then SGWDOTIndex7(TargetRec1) = -1
			.cboHeijituOpen(6).SelectedIndex = SGWDOTIndex7(TargetRec1)
			If SGWDCTIndex7(TargetRec1) = "" Then SGWDCTIndex7(TargetRec1) = -1
			.cboHeijituClose(6).SelectedIndex = SGWDCTIndex7(TargetRec1)
			If SGWEOTIndex7(TargetRec1) = "" Then SGWEOTIndex7(TargetRec1) = -1
			.cboSyumatuOpen(6).SelectedIndex = SGWEOTIndex7(TargetRec1)
			If SGWECTIndex7(TargetRec1) = "" Then SGWECTIndex7(TargetRec1) = -1
			.cboSyumatuClose(6).SelectedIndex = SGWECTIndex7(TargetRec1)
			If SSWDOTIndex7(TargetRec1) = "" Then SSWDOTIndex7(TargetRec1) = -1
			.cboHeijituSansuiStart(6).SelectedIndex = SSWDOTIndex7(TargetRec1)
			If SSWDCTIndex7(TargetRec1) = "" Then SSWDCTIndex7(TargetRec1) = -1
			.cboHeijituSansuiEnd(6).SelectedIndex = SSWDCTIndex7(TargetRec1)
			If SSWEOTIndex7(TargetRec1) = "" Then SSWEOTIndex7(TargetRec1) = -1
			.cboSyumatuSansuiStart(6).SelectedIndex = SSWEOTIndex7(TargetRec1)
			If SSWECTIndex7(TargetRec1) = "" Then SSWECTIndex7(TargetRec1) = -1
			.cboSyumatuSansuiEnd(6).SelectedIndex = SSWECTIndex7(TargetRec1)
			
			'8
			.txt1(7).Text = CStr(DataTable(3355, TargetRec1))
			.txt2(7).Text = CStr(DataTable(3356, TargetRec1))
			.cboGlass(7).SelectedIndex = CInt(DataTable(3357, TargetRec1))
			.cboKage(7).SelectedIndex = CInt(DataTable(3358, TargetRec1))
			.txt3(7).Text = CStr(DataTable(3359, TargetRec1))
			.txt4(7).Text = CStr(DataTable(3360, TargetRec1))
			.txt5(7).Text = CStr(DataTable(3361, TargetRec1))
			.txtToka(7).Text = CStr(DataTable(3362, TargetRec1))
			.txt6(7).Text = CStr(DataTable(3367, TargetRec1))
			If SGWDOTIndex8(TargetRec1) = "" Then SGWDOTIndex8(TargetRec1) = -1
			.cboHeijituOpen(7).SelectedIndex = SGWDOTIndex8(TargetRec1)
			If SGWDCTIndex8(TargetRec1) = "" Then SGWDCTIndex8(TargetRec1) = -1
			.cboHeijituClose(7).SelectedIndex = SGWDCTIndex8(TargetRec1)
			If SGWEOTIndex8(TargetRec1) = "" Then SGWEOTIndex8(TargetRec1) = -1
			.cboSyumatuOpen(7).SelectedIndex = SGWEOTIndex8(TargetRec1)
			If SGWECTIndex8(TargetRec1) = "" Then SGWECTIndex8(TargetRec1) = -1
			.cboSyumatuClose(7).SelectedIndex = SGWECTIndex8(TargetRec1)
			If SSWDOTIndex8(TargetRec1) = "" Then SSWDOTIndex8(TargetRec1) = -1
			.cboHeijituSansuiStart(7).SelectedIndex = SSWDOTIndex8(TargetRec1)
			If SSWDCTIndex8(TargetRec1) = "" Then SSWDCTIndex8(TargetRec1) = -1
			.cboHeijituSansuiEnd(7).SelectedIndex = SSWDCTIndex8(TargetRec1)
			If SSWEOTIndex8(TargetRec1) = "" Then SSWEOTIndex8(TargetRec1) = -1
			.cboSyumatuSansuiStart(7).SelectedIndex = SSWEOTIndex8(TargetRec1)
			If SSWECTIndex8(TargetRec1) = "" Then SSWECTIndex8(TargetRec1) = -1
			.cboSyumatuSansuiEnd(7).SelectedIndex = SSWECTIndex8(TargetRec1)
			
			'9
			.txt1(8).Text = CStr(DataTable(3372, TargetRec1))
			.txt2(8).Text = CStr(DataTable(3373, TargetRec1))
			.cboGlass(8).SelectedIndex = CInt(DataTable(3374, TargetRec1))
			.cboKage(8).SelectedIndex = CInt(DataTable(3375, TargetRec1))
			.txt3(8).Text = CStr(DataTable(3376, TargetRec1))
			.txt4(8).Text = CStr(DataTable(3377, TargetRec1))
			.txt5(8).Text = CStr(DataTable(3378, TargetRec1))
			.txtToka(8).Text = CStr(DataTable(3379, TargetRec1))
			.txt6(8).Text = CStr(DataTable(3384, TargetRec1))
			If SGWDOTIndex9(TargetRec1) = "" Then SGWDOTIndex9(TargetRec1) = -1
			.cboHeijituOpen(8).SelectedIndex = SGWDOTIndex9(TargetRec1)
			If SGWDCTIndex9(TargetRec1) = "" Then SGWDCTIndex9(TargetRec1) = -1
			.cboHeijituClose(8).SelectedIndex = SGWDCTIndex9(TargetRec1)
			If SGWEOTIndex9(TargetRec1) = "" Then SGWEOTIndex9(TargetRec1) = -1
			.cboSyumatuOpen(8).SelectedIndex = SGWEOTIndex9(TargetRec1)
			If SGWECTIndex9(TargetRec1) = "" Then SGWECTIndex9(TargetRec1) = -1
			.cboSyumatuClose(8).SelectedIndex = SGWECTIndex9(TargetRec1)
			If SSWDOTIndex9(TargetRec1) = "" Then SSWDOTIndex9(TargetRec1) = -1
			.cboHeijituSansuiStart(8).SelectedIndex = SSWDOTIndex9(TargetRec1)
			If SSWDCTIndex9(TargetRec1) = "" Then SSWDCTIndex9(TargetRec1) = -1
			.cboHeijituSansuiEnd(8).SelectedIndex = SSWDCTIndex9(TargetRec1)
			If SSWEOTIndex9(TargetRec1) = "" Then SSWEOTIndex9(TargetRec1) = -1
			.cboSyumatuSansuiStart(8).SelectedIndex = SSWEOTIndex9(TargetRec1)
			If SSWECTIndex9(TargetRec1) = "" Then SSWECTIndex9(TargetRec1) = -1
			.cboSyumatuSansuiEnd(8).SelectedIndex = SSWECTIndex9(TargetRec1)
			
			'10
			.txt1(9).Text = CStr(DataTable(3389, TargetRec1))
			.txt2(9).Text = CStr(DataTable(3390, TargetRec1))
			.cboGlass(9).SelectedIndex = CInt(DataTable(3391, TargetRec1))
			.cboKage(9).SelectedIndex = CInt(DataTable(3392, TargetRec1))
			.txt3(9).Text = CStr(DataTable(3393, TargetRec1))
			.txt4(9).Text = CStr(DataTable(3394, TargetRec1))
			.txt5(9).Text = CStr(DataTable(3395, TargetRec1))
			.txtToka(9).Text = CStr(DataTable(3396, TargetRec1))
			.txt6(9).Text = CStr(DataTable(3401, TargetRec1))
			If SGWDOTIndex10(TargetRec1) = "" Then SGWDOTIndex10(TargetRec1) = -1
			.cboHeijituOpen(9).SelectedIndex = SGWDOTIndex10(TargetRec1)
			If SGWDCTIndex10(TargetRec1) = "" Then SGWDCTIndex10(TargetRec1) = -1
			.cboHeijituClose(9).SelectedIndex = SGWDCTIndex10(TargetRec1)
			If SGWEOTIndex10(TargetRec1) = "" Then SGWEOTIndex10(TargetRec1) = -1
			.cboSyumatuOpen(9).SelectedIndex = SGWEOTIndex10(TargetRec1)
			If SGWECTIndex10(TargetRec1) = "" Then SGWECTIndex10(TargetRec1) = -1
			.cboSyumatuClose(9).SelectedIndex = SGWECTIndex10(TargetRec1)
			If SSWDOTIndex10(TargetRec1) = "" Then SSWDOTIndex10(TargetRec1) = -1
			.cboHeijituSansuiStart(9).SelectedIndex = SSWDOTIndex10(TargetRec1)
			If SSWDCTIndex10(TargetRec1) = "" Then SSWDCTIndex10(TargetRec1) = -1
			.cboHeijituSansuiEnd(9).SelectedIndex = SSWDCTIndex10(TargetRec1)
			If SSWEOTIndex10(TargetRec1) = "" Then SSWEOTIndex10(TargetRec1) = -1
			.cboSyumatuSansuiStart(9).SelectedIndex = SSWEOTIndex10(TargetRec1)
			If SSWECTIndex10(TargetRec1) = "" Then SSWECTIndex10(TargetRec1) = -1
			.cboSyumatuSansuiEnd(9).SelectedIndex = SSWECTIndex10(TargetRec1)

			'11
			.txt1(10).Text = CStr(DataTable(3406, TargetRec1))
			.txt2(10).Text = CStr(DataTable(3407, TargetRec1))
			.cboGlass(10).SelectedIndex = CInt(DataTable(3408, TargetRec1))
			.cboKage(10).SelectedIndex = CInt(DataTable(3409, TargetRec1))
			.txt3(10).Text = CStr(DataTable(3410, TargetRec1))
			.txt4(10).Text = CStr(DataTable(3411, TargetRec1))
			.txt5(10).Text = CStr(DataTable(3412, TargetRec1))
			.txtToka(10).Text = CStr(DataTable(3413, TargetRec1))
			.txt6(10).Text = CStr(DataTable(3418, TargetRec1))
			If SGWDOTIndex11(TargetRec1) = "" Then SGWDOTIndex11(TargetRec1) = -1
			.cboHeijituOpen(10).SelectedIndex = SGWDOTIndex11(TargetRec1)
			If SGWDCTIndex11(TargetRec1) = "" Then SGWDCTIndex11(TargetRec1) = -1
			.cboHeijituClose(10).SelectedIndex = SGWDCTIndex11(TargetRec1)
			If SGWEOTIndex11(TargetRec1) = "" Then SGWEOTIndex11(TargetRec1) = -1
			.cboSyumatuOpen(10).SelectedIndex = SGWEOTIndex11(TargetRec1)
			If SGWECTIndex11(TargetRec1) = "" Then SGWECTIndex11(TargetRec1) = -1
			.cboSyumatuClose(10).SelectedIndex = SGWECTIndex11(TargetRec1)
			If SSWDOTIndex11(TargetRec1) = "" Then SSWDOTIndex11(TargetRec1) = -1
			.cboHeijituSansuiStart(10).SelectedIndex = SSWDOTIndex11(TargetRec1)
			If SSWDCTIndex11(TargetRec1) = "" Then SSWDCTIndex11(TargetRec1) = -1
			.cboHeijituSansuiEnd(10).SelectedIndex = SSWDCTIndex11(TargetRec1)
			If SSWEOTIndex11(TargetRec1) = "" Then SSWEOTIndex11(TargetRec1) = -1
			.cboSyumatuSansuiStart(10).SelectedIndex = SSWEOTIndex11(TargetRec1)
			If SSWECTIndex11(TargetRec1) = "" Then SSWECTIndex11(TargetRec1) = -1
			.cboSyumatuSansuiEnd(10).SelectedIndex = SSWECTIndex11(TargetRec1)
			
			'12
			.txt1(11).Text = CStr(DataTable(3423, TargetRec1))
			.txt2(11).Text = CStr(DataTable(3424, TargetRec1))
			.cboGlass(11).SelectedIndex = CInt(DataTable(3425, TargetRec1))
			.cboKage(11).SelectedIndex = CInt(DataTable(3426, TargetRec1))
			.txt3(11).Text = CStr(DataTable(3427, TargetRec1))
			.txt4(11).Text = CStr(DataTable(3428, TargetRec1))
			.txt5(11).Text = CStr(DataTable(3429, TargetRec1))
			.txtToka(11).Text = CStr(DataTable(3430, TargetRec1))
			.txt6(11).Text = CStr(DataTable(3435, TargetRec1))
			If SGWDOTIndex12(TargetRec1) = "" Then SGWDOTIndex12(TargetRec1) = -1
			.cboHeijituOpen(11).SelectedIndex = SGWDOTIndex12(TargetRec1)
			If SGWDCTIndex12(TargetRec1) = "" Then SGWDCTIndex12(TargetRec1) = -1
			.cboHeijituClose(11).SelectedIndex = SGWDCTIndex12(TargetRec1)
			If SGWEOTIndex12(TargetRec1) = "" Then SGWEOTIndex12(TargetRec1) = -1
			.cboSyumatuOpen(11).SelectedIndex = SGWEOTIndex12(TargetRec1)
			If SGWECTIndex12(TargetRec1) = "" Then SGWECTIndex12(TargetRec1) = -1
			.cboSyumatuClose(11).SelectedIndex = SGWECTIndex12(TargetRec1)
			If SSWDOTIndex12(TargetRec1) = "" Then SSWDOTIndex12(TargetRec1) = -1
			.cboHeijituSansuiStart(11).SelectedIndex = SSWDOTIndex12(TargetRec1)
			If SSWDCTIndex12(TargetRec1) = "" Then SSWDCTIndex12(TargetRec1) = -1
			.cboHeijituSansuiEnd(11).SelectedIndex = SSWDCTIndex12(TargetRec1)
			If SSWEOTIndex12(TargetRec1) = "" Then SSWEOTIndex12(TargetRec1) = -1
			.cboSyumatuSansuiStart(11).SelectedIndex = SSWEOTIndex12(TargetRec1)
			If SSWECTIndex12(TargetRec1) = "" Then SSWECTIndex12(TargetRec1) = -1
			' Row 12's block runs through field 3439 (3423 + 16).
			.cboSyumatuSansuiEnd(11).SelectedIndex = SSWECTIndex12(TargetRec1)

			' txtKazu reads the field right after the twelve row blocks: 3236 + 12 * 17 = 3440. It
			' is set last, after every combo event from the rows has already fired.
			.txtKazu.Text = CStr(DataTable(3440, TargetRec1))
		End With
	End Sub
End Class
