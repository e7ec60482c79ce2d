Option Strict Off
Option Explicit On
Partial Friend Class frmKakuData
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Copies one stored record, chosen by TargetRec1, into the twelve control rows of
	''' frmFilmGlass. Row k (0 to 11) reads DataTable columns starting at 3441 + 17 * k. For row 3
	''' that is 3441 + 51 = 3492, running to 3504. Each row uses thirteen consecutive columns and
	''' skips the next four. Its opening and closing times come instead from the FDOTIndex,
	''' FDCTIndex, FEOTIndex and FECTIndex arrays suffixed k + 1. No cell is checked before use, so
	''' a failing conversion leaves this method part way, with earlier rows filled and later rows
	''' untouched.
	''' </summary>
	Public Sub GetFilmGlassData()
		' CStr only turns the cell into text; the value is shown as stored, with no formatting or
		' trimming.
		frmFilmGlass.txt1(0).Text = CStr(DataTable(3441, TargetRec1))
		' txt1 and txt2 take offsets 0 and 1 of the row's start column, so row 0 reads 3441 and
		' 3442. The same two offsets recur in every block below. TargetRec1 must be a valid second
		' index of DataTable and of every time array. Otherwise the first read past the end raises
		' an exception before any later control is set.
		frmFilmGlass.txt2(0).Text = CStr(DataTable(3442, TargetRec1))
		' The glass and shade columns go straight into list positions. Unlike the four time
		' columns, a blank here is not replaced. Each must hold a number from -1 up to that
		' combo's last item index, or CInt or the SelectedIndex setter raises an exception.
		frmFilmGlass.cboGlass(0).SelectedIndex = CInt(DataTable(3443, TargetRec1))
		' The shade column sits at offset 3, right after glass at offset 2, and follows the same
		' range rule. CInt rounds a fractional value to the nearest integer, with halves going to
		' the even one, so a stored 2.5 selects index 2 and 3.5 selects index 4. A stored 0
		' selects the first list item, not the empty state.
		frmFilmGlass.cboKage(0).SelectedIndex = CInt(DataTable(3444, TargetRec1))
		' From offset 4 on, each text box number is the column offset plus one. For example, 3445
		' is offset 4 and fills txt5, and 3453 is offset 12 and fills txt13. Offsets 2 and 3 go to
		' the two combos instead, and no txt3 or txt4 is set anywhere in this method.
		frmFilmGlass.txt5(0).Text = CStr(DataTable(3445, TargetRec1))
		frmFilmGlass.txt6(0).Text = CStr(DataTable(3446, TargetRec1))
		frmFilmGlass.txt7(0).Text = CStr(DataTable(3447, TargetRec1))
		frmFilmGlass.txt8(0).Text = CStr(DataTable(3448, TargetRec1))
		frmFilmGlass.txt9(0).Text = CStr(DataTable(3449, TargetRec1))
		frmFilmGlass.txt10(0).Text = CStr(DataTable(3450, TargetRec1))
		frmFilmGlass.txt11(0).Text = CStr(DataTable(3451, TargetRec1))
		frmFilmGlass.txt12(0).Text = CStr(DataTable(3452, TargetRec1))
		' Offset 12 is the last column this row reads. 3454 to 3457 stay unread before row 1
		' starts at 3458.
		frmFilmGlass.txt13(0).Text = CStr(DataTable(3453, TargetRec1))
		' A blank time index is replaced with -1 before conversion, because CInt cannot convert an
		' empty string. The -1 is written back into the shared array, so after this call the entry
		' no longer reads as blank to any other code that tests it.
		If FDOTIndex1(TargetRec1) = "" Then
			' A SelectedIndex of -1 leaves the combo with nothing selected, which is how a missing
			' time is shown.
			FDOTIndex1(TargetRec1) = -1
		End If
		' Setting SelectedIndex raises SelectedIndexChanged whenever the value changes. Any
		' handler on frmFilmGlass therefore runs while later rows are still unfilled.
		frmFilmGlass.cboHeijituOpen(0).SelectedIndex = CInt(FDOTIndex1(TargetRec1))
		' The closing time is treated like the opening time. Only an exactly blank entry is
		' replaced. A non-blank entry that is not numeric, or is outside the combo's range,
		' reaches CInt or SelectedIndex unchanged and raises an exception there.
		If FDCTIndex1(TargetRec1) = "" Then
			FDCTIndex1(TargetRec1) = -1
		End If
		' Within each pair, the opening combo is set before its closing partner. A handler on the
		' closing combo therefore finds this row's opening time already in place, while the
		' weekend pair below is still unset.
		frmFilmGlass.cboHeijituClose(0).SelectedIndex = CInt(FDCTIndex1(TargetRec1))
		If FEOTIndex1(TargetRec1) = "" Then
			FEOTIndex1(TargetRec1) = -1
		End If
		' Weekend times come from the FEOTIndex and FECTIndex arrays. Nothing here links them to
		' the weekday pair, so a blank or a value in one pair has no effect on the other.
		frmFilmGlass.cboSyumatuOpen(0).SelectedIndex = CInt(FEOTIndex1(TargetRec1))
		If FECTIndex1(TargetRec1) = "" Then
			FECTIndex1(TargetRec1) = -1
		End If
		' This fourth time combo completes row 0. Each row sets two combos from DataTable and four
		' from the time arrays. That makes six SelectedIndex writes per row and 72 across the
		' twelve rows, and each write can raise SelectedIndexChanged.
		frmFilmGlass.cboSyumatuClose(0).SelectedIndex = CInt(FECTIndex1(TargetRec1))
		' Row 1 starts 17 columns after row 0 (3441 + 17 = 3458) and pairs with the arrays
		' suffixed 2. Every later row follows the same pattern, so adding or moving a column means
		' changing all twelve blocks the same way.
		frmFilmGlass.txt1(1).Text = CStr(DataTable(3458, TargetRec1))
		' 3459 is row 1's offset 1, matching 3442 in row 0.
		frmFilmGlass.txt2(1).Text = CStr(DataTable(3459, TargetRec1))
		' Row 1's glass column is 3458 + 2 = 3460. Across the rows the glass columns run 3443,
		' 3460, 3477 and so on, each 17 apart, and each shade column is the one right after.
		frmFilmGlass.cboGlass(1).SelectedIndex = CInt(DataTable(3460, TargetRec1))
		frmFilmGlass.cboKage(1).SelectedIndex = CInt(DataTable(3461, TargetRec1))
		frmFilmGlass.txt5(1).Text = CStr(DataTable(3462, TargetRec1))
		frmFilmGlass.txt6(1).Text = CStr(DataTable(3463, TargetRec1))
		frmFilmGlass.txt7(1).Text = CStr(DataTable(3464, TargetRec1))
		frmFilmGlass.txt8(1).Text = CStr(DataTable(3465, TargetRec1))
		frmFilmGlass.txt9(1).Text = CStr(DataTable(3466, TargetRec1))
		frmFilmGlass.txt10(1).Text = CStr(DataTable(3467, TargetRec1))
		frmFilmGlass.txt11(1).Text = CStr(DataTable(3468, TargetRec1))
		frmFilmGlass.txt12(1).Text = CStr(DataTable(3469, TargetRec1))
		' Row 1's last column is 3458 + 12 = 3470. 3471 to 3474 stay unread before row 2.
		frmFilmGlass.txt13(1).Text = CStr(DataTable(3470, TargetRec1))
		' Each row reads its times from its own four arrays, indexed by the same TargetRec1 that
		' selects the record in DataTable.
		If FDOTIndex2(TargetRec1) = "" Then
			' The -1 is stored before CInt and the combo run. If a later conversion fails, in this
			' row or a later one, the blanks already replaced in earlier arrays stay replaced.
			FDOTIndex2(TargetRec1) = -1
		End If
		frmFilmGlass.cboHeijituOpen(1).SelectedIndex = CInt(FDOTIndex2(TargetRec1))
		If FDCTIndex2(TargetRec1) = "" Then
			FDCTIndex2(TargetRec1) = -1
		End If
		frmFilmGlass.cboHeijituClose(1).SelectedIndex = CInt(FDCTIndex2(TargetRec1))
		If FEOTIndex2(TargetRec1) = "" Then
			FEOTIndex2(TargetRec1) = -1
		End If
		frmFilmGlass.cboSyumatuOpen(1).SelectedIndex = CInt(FEOTIndex2(TargetRec1))
		If FECTIndex2(TargetRec1) = "" Then
			FECTIndex2(TargetRec1) = -1
		End If
		' Rows 0 and 1 are complete after this line, so a failure from here on still leaves both
		' of them fully set.
		frmFilmGlass.cboSyumatuClose(1).SelectedIndex = CInt(FECTIndex2(TargetRec1))
		' Row 2 starts at 3441 + 34 = 3475 and reads through 3487, paired with the arrays suffixed
		' 3. In every block the array suffix is the control index plus one.
		frmFilmGlass.txt1(2).Text = CStr(DataTable(3475, TargetRec1))
		frmFilmGlass.txt2(2).Text = CStr(DataTable(3476, TargetRec1))
		frmFilmGlass.cboGlass(2).SelectedIndex = CInt(DataTable(3477, TargetRec1))
		frmFilmGlass.cboKage(2).SelectedIndex = CInt(DataTable(3478, TargetRec1))
		frmFilmGlass.txt5(2).Text = CStr(DataTable(3479, TargetRec1))
		frmFilmGlass.txt6(2).Text = CStr(DataTable(3480, TargetRec1))
		frmFilmGlass.txt7(2).Text = CStr(DataTable(3481, TargetRec1))
		frmFilmGlass.txt8(2).Text = CStr(DataTable(3482, TargetRec1))
		frmFilmGlass.txt9(2).Text = CStr(DataTable(3483, TargetRec1))
		frmFilmGlass.txt10(2).Text = CStr(DataTable(3484, TargetRec1))
		frmFilmGlass.txt11(2).Text = CStr(DataTable(3485, TargetRec1))
		frmFilmGlass.txt12(2).Text = CStr(DataTable(3486, TargetRec1))
		frmFilmGlass.txt13(2).Text = CStr(DataTable(3487, TargetRec1))
		' FDOTIndex3 belongs to control index 2. When editing a block, the suffix and the index
		' must stay one apart, or a row shows another row's times.
		If FDOTIndex3(TargetRec1) = "" Then
			FDOTIndex3(TargetRec1) = -1
		End If
		frmFilmGlass.cboHeijituOpen(2).SelectedIndex = CInt(FDOTIndex3(TargetRec1))
		If FDCTIndex3(TargetRec1) = "" Then
			FDCTIndex3(TargetRec1) = -1
		End If
		frmFilmGlass.cboHeijituClose(2).SelectedIndex = CInt(FDCTIndex3(TargetRec1))
		If FEOTIndex3(TargetRec1) = "" Then
			FEOTIndex3(TargetRec1) = -1
		End If
		' Row 2's weekend opening time comes from FEOTIndex3, the third of the twelve
		' weekend-opening arrays read here.
		frmFilmGlass.cboSyumatuOpen(2).SelectedIndex = CInt(FEOTIndex3(TargetRec1))
		If FECTIndex3(TargetRec1) = "" Then
			FECTIndex3(TargetRec1) = -1
		End If
		frmFilmGlass.cboSyumatuClose(2).SelectedIndex = CInt(FECTIndex3(TargetRec1))
		frmFilmGlass.txt1(3).Text = CStr(DataTable(3492, TargetRec1))
		frmFilmGlass.txt2(3).Text = CStr(DataTable(3493, TargetRec1))
		' 3494 is row 3's offset 2 (3492 + 2) and feeds the glass combo at index 3.
		frmFilmGlass.cboGlass(3).SelectedIndex = CInt(DataTable(3494, TargetRec1))
		frmFilmGlass.cboKage(3).SelectedIndex = CInt(DataTable(3495, TargetRec1))
		frmFilmGlass.txt5(3).Text = CStr(DataTable(3496, TargetRec1))
		frmFilmGlass.txt6(3).Text = CStr(DataTable(3497, TargetRec1))
		frmFilmGlass.txt7(3).Text = CStr(DataTable(3498, TargetRec1))
		frmFilmGlass.txt8(3).Text = CStr(DataTable(3499, TargetRec1))
		frmFilmGlass.txt9(3).Text = CStr(DataTable(3500, TargetRec1))
		frmFilmGlass.txt10(3).Text = CStr(DataTable(3501, TargetRec1))
		frmFilmGlass.txt11(3).Text = CStr(DataTable(3502, TargetRec1))
		frmFilmGlass.txt12(3).Text = CStr(DataTable(3503, TargetRec1))
		frmFilmGlass.txt13(3).Text = CStr(DataTable(3504, TargetRec1))
		' Row 3 takes its four times from the arrays suffixed 4.
		If FDOTIndex4(TargetRec1) = "" Then
			FDOTIndex4(TargetRec1) = -1
		End If
		frmFilmGlass.cboHeijituOpen(3).SelectedIndex = CInt(FDOTIndex4(TargetRec1))
		If FDCTIndex4(TargetRec1) = "" Then
			FDCTIndex4(TargetRec1) = -1
		End If
		frmFilmGlass.cboHeijituClose(3).SelectedIndex = CInt(FDCTIndex4(TargetRec1))
		If FEOTIndex4(TargetRec1) = "" Then
			FEOTIndex4(TargetRec1) = -1
		End If
		frmFilmGlass.cboSyumatuOpen(3).SelectedIndex = CInt(FEOTIndex4(TargetRec1))
		If FECTIndex4(TargetRec1) = "" Then
			FECTIndex4(TargetRec1) = -1
		End If
		frmFilmGlass.cboSyumatuClose(3).SelectedIndex = CInt(FECTIndex4(TargetRec1))
		' Row 4 starts at 3441 + 68 = 3509 and ends at 3521. The columns 3505 to 3508 before it
		' are row 3's unread ones.
		frmFilmGlass.txt1(4).Text = CStr(DataTable(3509, TargetRec1))
		frmFilmGlass.txt2(4).Text = CStr(DataTable(3510, TargetRec1))
		frmFilmGlass.cboGlass(4).SelectedIndex = CInt(DataTable(3511, TargetRec1))
		frmFilmGlass.cboKage(4).SelectedIndex = CInt(DataTable(3512, TargetRec1))
		frmFilmGlass.txt5(4).Text = CStr(DataTable(3513, TargetRec1))
		frmFilmGlass.txt6(4).Text = CStr(DataTable(3514, TargetRec1))
		frmFilmGlass.txt7(4).Text = CStr(DataTable(3515, TargetRec1))
		frmFilmGlass.txt8(4).Text = CStr(DataTable(3516, TargetRec1))
		frmFilmGlass.txt9(4).Text = CStr(DataTable(3517, TargetRec1))
		frmFilmGlass.txt10(4).Text = CStr(DataTable(3518, TargetRec1))
		frmFilmGlass.txt11(4).Text = CStr(DataTable(3519, TargetRec1))
		frmFilmGlass.txt12(4).Text = CStr(DataTable(3520, TargetRec1))
		frmFilmGlass.txt13(4).Text = CStr(DataTable(3521, TargetRec1))
		' Suffix 5 goes with control index 4.
		If FDOTIndex5(TargetRec1) = "" Then
			FDOTIndex5(TargetRec1) = -1
		End If
		frmFilmGlass.cboHeijituOpen(4).SelectedIndex = CInt(FDOTIndex5(TargetRec1))
		If FDCTIndex5(TargetRec1) = "" Then
			FDCTIndex5(TargetRec1) = -1
		End If
		frmFilmGlass.cboHeijituClose(4).SelectedIndex = CInt(FDCTIndex5(TargetRec1))
		If FEOTIndex5(TargetRec1) = "" Then
			FEOTIndex5(TargetRec1) = -1
		End If
		frmFilmGlass.cboSyumatuOpen(4).SelectedIndex = CInt(FEOTIndex5(TargetRec1))
		If FECTIndex5(TargetRec1) = "" Then
			FECTIndex5(TargetRec1) = -1
		End If
		frmFilmGlass.cboSyumatuClose(4).SelectedIndex = CInt(FECTIndex5(TargetRec1))
		' Row 5 starts at 3441 + 85 = 3526 and runs to 3538, with the arrays suffixed 6.
		frmFilmGlass.txt1(5).Text = CStr(DataTable(3526, TargetRec1))
		frmFilmGlass.txt2(5).Text = CStr(DataTable(3527, TargetRec1))
		frmFilmGlass.cboGlass(5).SelectedIndex = CInt(DataTable(3528, TargetRec1))
		frmFilmGlass.cboKage(5).SelectedIndex = CInt(DataTable(3529, TargetRec1))
		frmFilmGlass.txt5(5).Text = CStr(DataTable(3530, TargetRec1))
		frmFilmGlass.txt6(5).Text = CStr(DataTable(3531, TargetRec1))
		frmFilmGlass.txt7(5).Text = CStr(DataTable(3532, TargetRec1))
		frmFilmGlass.txt8(5).Text = CStr(DataTable(3533, TargetRec1))
		frmFilmGlass.txt9(5).Text = CStr(DataTable(3534, TargetRec1))
		frmFilmGlass.txt10(5).Text = CStr(DataTable(3535, TargetRec1))
		frmFilmGlass.txt11(5).Text = CStr(DataTable(3536, TargetRec1))
		frmFilmGlass.txt12(5).Text = CStr(DataTable(3537, TargetRec1))
		frmFilmGlass.txt13(5).Text = CStr(DataTable(3538, TargetRec1))
		If FDOTIndex6(TargetRec1) = "" Then
			FDOTIndex6(TargetRec1) = -1
		End If
		frmFilmGlass.cboHeijituOpen(5).SelectedIndex = CInt(FDOTIndex6(TargetRec1))
		If FDCTIndex6(TargetRec1) = "" Then
			FDCTIndex6(TargetRec1) = -1
		End If
		frmFilmGlass.cboHeijituClose(5).SelectedIndex = CInt(FDCTIndex6(TargetRec1))
		If FEOTIndex6(TargetRec1) = "" Then
			FEOTIndex6(TargetRec1) = -1
		End If
		frmFilmGlass.cboSyumatuOpen(5).SelectedIndex = CInt(FEOTIndex6(TargetRec1))
		If FECTIndex6(TargetRec1) = "" Then
			FECTIndex6(TargetRec1) = -1
		End If
		frmFilmGlass.cboSyumatuClose(5).SelectedIndex = CInt(FECTIndex6(TargetRec1))
		' Row 6 starts at 3441 + 102 = 3543 and runs to 3555, with the arrays suffixed 7.
		frmFilmGlass.txt1(6).Text = CStr(DataTable(3543, TargetRec1))
		frmFilmGlass.txt2(6).Text = CStr(DataTable(3544, TargetRec1))
		frmFilmGlass.cboGlass(6).SelectedIndex = CInt(DataTable(3545, TargetRec1))
		frmFilmGlass.cboKage(6).SelectedIndex = CInt(DataTable(3546, TargetRec1))
		frmFilmGlass.txt5(6).Text = CStr(DataTable(3547, TargetRec1))
		frmFilmGlass.txt6(6).Text = CStr(DataTable(3548, TargetRec1))
		frmFilmGlass.txt7(6).Text = CStr(DataTable(3549, TargetRec1))
		frmFilmGlass.txt8(6).Text = CStr(DataTable(3550, TargetRec1))
		frmFilmGlass.txt9(6).Text = CStr(DataTable(3551, TargetRec1))
		frmFilmGlass.txt10(6).Text = CStr(DataTable(3552, TargetRec1))
		frmFilmGlass.txt11(6).Text = CStr(DataTable(3553, TargetRec1))
		frmFilmGlass.txt12(6).Text = CStr(DataTable(3554, TargetRec1))
		frmFilmGlass.txt13(6).Text = CStr(DataTable(3555, TargetRec1))
		If FDOTIndex7(TargetRec1) = "" Then
			FDOTIndex7(TargetRec1) = -1
		End If
		frmFilmGlass.cboHeijituOpen(6).SelectedIndex = CInt(FDOTIndex7(TargetRec1))
		If FDCTIndex7(TargetRec1) = "" Then
			FDCTIndex7(TargetRec1) = -1
		End If
		frmFilmGlass.cboHeijituClose(6).SelectedIndex = CInt(FDCTIndex7(TargetRec1))
		If FEOTIndex7(TargetRec1) = "" Then
			FEOTIndex7(TargetRec1) = -1
		End If
		frmFilmGlass.cboSyumatuOpen(6).SelectedIndex = CInt(FEOTIndex7(TargetRec1))
		If FECTIndex7(TargetRec1) = "" Then
			FECTIndex7(TargetRec1) = -1
		End If
		frmFilmGlass.cboSyumatuClose(6).SelectedIndex = CInt(FECTIndex7(TargetRec1))
		' Row 7 starts at 3441 + 119 = 3560 and runs to 3572, with the arrays suffixed 8.
		frmFilmGlass.txt1(7).Text = CStr(DataTable(3560, TargetRec1))
		frmFilmGlass.txt2(7).Text = CStr(DataTable(3561, TargetRec1))
		frmFilmGlass.cboGlass(7).SelectedIndex = CInt(DataTable(3562, TargetRec1))
		frmFilmGlass.cboKage(7).SelectedIndex = CInt(DataTable(3563, TargetRec1))
		frmFilmGlass.txt5(7).Text = CStr(DataTable(3564, TargetRec1))
		frmFilmGlass.txt6(7).Text = CStr(DataTable(3565, TargetRec1))
		frmFilmGlass.txt7(7).Text = CStr(DataTable(3566, TargetRec1))
		frmFilmGlass.txt8(7).Text = CStr(DataTable(3567, TargetRec1))
		frmFilmGlass.txt9(7).Text = CStr(DataTable(3568, TargetRec1))
		frmFilmGlass.txt10(7).Text = CStr(DataTable(3569, TargetRec1))
		frmFilmGlass.txt11(7).Text = CStr(DataTable(3570, TargetRec1))
		frmFilmGlass.txt12(7).Text = CStr(DataTable(3571, TargetRec1))
		frmFilmGlass.txt13(7).Text = CStr(DataTable(3572, TargetRec1))
		If FDOTIndex8(TargetRec1) = "" Then
			FDOTIndex8(TargetRec1) = -1
		End If
		frmFilmGlass.cboHeijituOpen(7).SelectedIndex = CInt(FDOTIndex8(TargetRec1))
		If FDCTIndex8(TargetRec1) = "" Then
			FDCTIndex8(TargetRec1) = -1
		End If
		frmFilmGlass.cboHeijituClose(7).SelectedIndex = CInt(FDCTIndex8(TargetRec1))
		If FEOTIndex8(TargetRec1) = "" Then
			FEOTIndex8(TargetRec1) = -1
		End If
		frmFilmGlass.cboSyumatuOpen(7).SelectedIndex = CInt(FEOTIndex8(TargetRec1))
		If FECTIndex8(TargetRec1) = "" Then
			FECTIndex8(TargetRec1) = -1
		End If
		frmFilmGlass.cboSyumatuClose(7).SelectedIndex = CInt(FECTIndex8(TargetRec1))
		' Row 8 starts at 3441 + 136 = 3577 and runs to 3589, with the arrays suffixed 9.
		frmFilmGlass.txt1(8).Text = CStr(DataTable(3577, TargetRec1))
		frmFilmGlass.txt2(8).Text = CStr(DataTable(3578, TargetRec1))
		frmFilmGlass.cboGlass(8).SelectedIndex = CInt(DataTable(3579, TargetRec1))
		frmFilmGlass.cboKage(8).SelectedIndex = CInt(DataTable(3580, TargetRec1))
		frmFilmGlass.txt5(8).Text = CStr(DataTable(3581, TargetRec1))
		frmFilmGlass.txt6(8).Text = CStr(DataTable(3582, TargetRec1))
		frmFilmGlass.txt7(8).Text = CStr(DataTable(3583, TargetRec1))
		frmFilmGlass.txt8(8).Text = CStr(DataTable(3584, TargetRec1))
		frmFilmGlass.txt9(8).Text = CStr(DataTable(3585, TargetRec1))
		frmFilmGlass.txt10(8).Text = CStr(DataTable(3586, TargetRec1))
		frmFilmGlass.txt11(8).Text = CStr(DataTable(3587, TargetRec1))
		frmFilmGlass.txt12(8).Text = CStr(DataTable(3588, TargetRec1))
		frmFilmGlass.txt13(8).Text = CStr(DataTable(3589, TargetRec1))
		If FDOTIndex9(TargetRec1) = "" Then
			FDOTIndex9(TargetRec1) = -1
		End If
		frmFilmGlass.cboHeijituOpen(8).SelectedIndex = CInt(FDOTIndex9(TargetRec1))
		If FDCTIndex9(TargetRec1) = "" Then
			FDCTIndex9(TargetRec1) = -1
		End If
		frmFilmGlass.cboHeijituClose(8).SelectedIndex = CInt(FDCTIndex9(TargetRec1))
		If FEOTIndex9(TargetRec1) = "" Then
			FEOTIndex9(TargetRec1) = -1
		End If
		frmFilmGlass.cboSyumatuOpen(8).SelectedIndex = CInt(FEOTIndex9(TargetRec1))
		If FECTIndex9(TargetRec1) = "" Then
			FECTIndex9(TargetRec1) = -1
		End If
		frmFilmGlass.cboSyumatuClose(8).SelectedIndex = CInt(FECTIndex9(TargetRec1))
		' Row 9 starts at 3441 + 153 = 3594 and runs to 3606.
		frmFilmGlass.txt1(9).Text = CStr(DataTable(3594, TargetRec1))
		frmFilmGlass.txt2(9).Text = CStr(DataTable(3595, TargetRec1))
		frmFilmGlass.cboGlass(9).SelectedIndex = CInt(DataTable(3596, TargetRec1))
		frmFilmGlass.cboKage(9).SelectedIndex = CInt(DataTable(3597, TargetRec1))
		frmFilmGlass.txt5(9).Text = CStr(DataTable(3598, TargetRec1))
		frmFilmGlass.txt6(9).Text = CStr(DataTable(3599, TargetRec1))
		frmFilmGlass.txt7(9).Text = CStr(DataTable(3600, TargetRec1))
		frmFilmGlass.txt8(9).Text = CStr(DataTable(3601, TargetRec1))
		frmFilmGlass.txt9(9).Text = CStr(DataTable(3602, TargetRec1))
		frmFilmGlass.txt10(9).Text = CStr(DataTable(3603, TargetRec1))
		frmFilmGlass.txt11(9).Text = CStr(DataTable(3604, TargetRec1))
		frmFilmGlass.txt12(9).Text = CStr(DataTable(3605, TargetRec1))
		frmFilmGlass.txt13(9).Text = CStr(DataTable(3606, TargetRec1))
		' Row 9's times use suffix 10. The two-digit suffixes keep the same index-plus-one rule,
		' so index 9 pairs with 10 and index 10 with 11.
		If FDOTIndex10(TargetRec1) = "" Then
			FDOTIndex10(TargetRec1) = -1
		End If
		frmFilmGlass.cboHeijituOpen(9).SelectedIndex = CInt(FDOTIndex10(TargetRec1))
		If FDCTIndex10(TargetRec1) = "" Then
			FDCTIndex10(TargetRec1) = -1
		End If
		frmFilmGlass.cboHeijituClose(9).SelectedIndex = CInt(FDCTIndex10(TargetRec1))
		If FEOTIndex10(TargetRec1) = "" Then
			FEOTIndex10(TargetRec1) = -1
		End If
		frmFilmGlass.cboSyumatuOpen(9).SelectedIndex = CInt(FEOTIndex10(TargetRec1))
		If FECTIndex10(TargetRec1) = "" Then
			FECTIndex10(TargetRec1) = -1
		End If
		frmFilmGlass.cboSyumatuClose(9).SelectedIndex = CInt(FECTIndex10(TargetRec1))
		' Row 10 starts at 3441 + 170 = 3611 and runs to 3623, paired with the arrays suffixed 11.
		frmFilmGlass.txt1(10).Text = CStr(DataTable(3611, TargetRec1))
		frmFilmGlass.txt2(10).Text = CStr(DataTable(3612, TargetRec1))
		frmFilmGlass.cboGlass(10).SelectedIndex = CInt(DataTable(3613, TargetRec1))
		frmFilmGlass.cboKage(10).SelectedIndex = CInt(DataTable(3614, TargetRec1))
		frmFilmGlass.txt5(10).Text = CStr(DataTable(3615, TargetRec1))
		frmFilmGlass.txt6(10).Text = CStr(DataTable(3616, TargetRec1))
		frmFilmGlass.txt7(10).Text = CStr(DataTable(3617, TargetRec1))
		frmFilmGlass.txt8(10).Text = CStr(DataTable(3618, TargetRec1))
		frmFilmGlass.txt9(10).Text = CStr(DataTable(3619, TargetRec1))
		frmFilmGlass.txt10(10).Text = CStr(DataTable(3620, TargetRec1))
		frmFilmGlass.txt11(10).Text = CStr(DataTable(3621, TargetRec1))
		frmFilmGlass.txt12(10).Text = CStr(DataTable(3622, TargetRec1))
		frmFilmGlass.txt13(10).Text = CStr(DataTable(3623, TargetRec1))
		If FDOTIndex11(TargetRec1) = "" Then
			FDOTIndex11(TargetRec1) = -1
		End If
		frmFilmGlass.cboHeijituOpen(10).SelectedIndex = CInt(FDOTIndex11(TargetRec1))
		If FDCTIndex11(TargetRec1) = "" Then
			FDCTIndex11(TargetRec1) = -1
		End If
		frmFilmGlass.cboHeijituClose(10).SelectedIndex = CInt(FDCTIndex11(TargetRec1))
		If FEOTIndex11(TargetRec1) = "" Then
			FEOTIndex11(TargetRec1) = -1
		End If
		frmFilmGlass.cboSyumatuOpen(10).SelectedIndex = CInt(FEOTIndex11(TargetRec1))
		If FECTIndex11(TargetRec1) = "" Then
			FECTIndex11(TargetRec1) = -1
		End If
		frmFilmGlass.cboSyumatuClose(10).SelectedIndex = CInt(FECTIndex11(TargetRec1))
		' For the last row, 3441 + 17 * 11 = 3628, so it reads columns 3628 to 3640. Control index
		' 11 is used here, so each control array on frmFilmGlass needs at least twelve elements.
		frmFilmGlass.txt1(11).Text = CStr(DataTable(3628, TargetRec1))
		frmFilmGlass.txt2(11).Text = CStr(DataTable(3629, TargetRec1))
		' 3630 is 3628 + 2, the last glass column, and the last shade column follows at 3631.
		frmFilmGlass.cboGlass(11).SelectedIndex = CInt(DataTable(3630, TargetRec1))
		frmFilmGlass.cboKage(11).SelectedIndex = CInt(DataTable(3631, TargetRec1))
		frmFilmGlass.txt5(11).Text = CStr(DataTable(3632, TargetRec1))
		frmFilmGlass.txt6(11).Text = CStr(DataTable(3633, TargetRec1))
		frmFilmGlass.txt7(11).Text = CStr(DataTable(3634, TargetRec1))
		frmFilmGlass.txt8(11).Text = CStr(DataTable(3635, TargetRec1))
		frmFilmGlass.txt9(11).Text = CStr(DataTable(3636, TargetRec1))
		frmFilmGlass.txt10(11).Text = CStr(DataTable(3637, TargetRec1))
		frmFilmGlass.txt11(11).Text = CStr(DataTable(3638, TargetRec1))
		frmFilmGlass.txt12(11).Text = CStr(DataTable(3639, TargetRec1))
		' 3640 is offset 12 of the last row. 3641 to 3644 stay unread before the txtKazu column.
		frmFilmGlass.txt13(11).Text = CStr(DataTable(3640, TargetRec1))
		' Suffix 12 is the highest read, so twelve arrays are used from each of the four time
		' families, all indexed by TargetRec1.
		If FDOTIndex12(TargetRec1) = "" Then
			FDOTIndex12(TargetRec1) = -1
		End If
		' cboHeijituOpen(11) is the last weekday-opening combo set. Like every time combo, it is
		' set to -1 when its array entry was blank.
		frmFilmGlass.cboHeijituOpen(11).SelectedIndex = CInt(FDOTIndex12(TargetRec1))
		If FDCTIndex12(TargetRec1) = "" Then
			FDCTIndex12(TargetRec1) = -1
		End If
		frmFilmGlass.cboHeijituClose(11).SelectedIndex = CInt(FDCTIndex12(TargetRec1))
		If FEOTIndex12(TargetRec1) = "" Then
			FEOTIndex12(TargetRec1) = -1
		End If
		frmFilmGlass.cboSyumatuOpen(11).SelectedIndex = CInt(FEOTIndex12(TargetRec1))
		If FECTIndex12(TargetRec1) = "" Then
			FECTIndex12(TargetRec1) = -1
		End If
		' This is the last write to a row control. Only txtKazu is set after it, so a failure here
		' leaves txtKazu showing whatever it held before the call.
		frmFilmGlass.cboSyumatuClose(11).SelectedIndex = CInt(FECTIndex12(TargetRec1))
		' Column 3645 is read after all rows. It lies 17 past the last row's start, just beyond
		' that row's four skipped columns. It is shown as stored and is not checked against the
		' twelve rows just filled.
		frmFilmGlass.txtKazu.Text = CStr(DataTable(3645, TargetRec1))
	End Sub
End Class
