' Loads one record, chosen by the row index TargetRec1, into the controls of the frmShomei form
' and then hides frmShomeiSyosai. The record is read from two places: the two-dimensional
' DataTable, addressed by column number, and twelve families of per-slot arrays that hold
' combo-box list positions for the time selections. Eight numbered control slots (0 to 7) are
' filled the same way, and one extra text field is filled after them. TargetRec1 must already
' point to a valid row before the call. Because Option Strict is Off, DataTable values are
' converted implicitly when assigned to the integer SelectedIndex property.
Option Strict Off
Option Explicit On
Partial Friend Class frmKakuData
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Slot n (0 to 7) reads its four DataTable columns from a block starting at 731 + 8*n, in the
	''' order txt1, txt2, cboShomei, txt5. Its twelve time selections come from the arrays whose
	''' names end in n+1. The method only writes to the form; nothing is read back or saved here.
	''' </summary>
	Public Sub GetShomeiData()
		'31-1.柱脚署名 GetShomeiData()
		With frmShomei
			' Slot 0 uses the block at column 731: txt1 gets 731, txt2 gets 732, cboShomei gets
			' 733 and txt5 gets 734.
			.txt1(0).Text = CStr(DataTable(731, TargetRec1))
			.txt2(0).Text = CStr(DataTable(732, TargetRec1))
			' The stored number is used directly as a list position. A value of -1 leaves the
			' combo box with no selection, and a value at or beyond the item count throws
			' ArgumentOutOfRangeException. Each assignment also raises SelectedIndexChanged on
			' frmShomei as it is made.
			.cboShomei(0).SelectedIndex = DataTable(733, TargetRec1)
			.txt5(0).Text = CStr(DataTable(734, TargetRec1))
			' Each slot's twelve time combo boxes form Day, End, SatDay, SatEnd, SunDay and SunEnd
			' pairs, each pair with an On and an Off box. Their positions come from separate
			' arrays with suffix 1 for this slot, indexed by the same TargetRec1 row, not from
			' DataTable.
			.cboSHDayOnTime(0).SelectedIndex = SHDOnTIndex1(TargetRec1)
			.cboSHDayOffTime(0).SelectedIndex = SHDOffTIndex1(TargetRec1)
			.cboSHEndOnTime(0).SelectedIndex = SHEOnTIndex1(TargetRec1)
			.cboSHEndOffTime(0).SelectedIndex = SHEOffTIndex1(TargetRec1)
			.cboSHSatDayOnTime(0).SelectedIndex = SHSatOnTIndex1(TargetRec1)
			.cboSHSatDayOffTime(0).SelectedIndex = SHSatOffTIndex1(TargetRec1)
			.cboSHSatEndOnTime(0).SelectedIndex = SHSatEOnTIndex1(TargetRec1)
			.cboSHSatEndOffTime(0).SelectedIndex = SHSatEOffTIndex1(TargetRec1)
			.cboSHSunDayOnTime(0).SelectedIndex = SHSunOnTIndex1(TargetRec1)
			.cboSHSunDayOffTime(0).SelectedIndex = SHSunOffTIndex1(TargetRec1)
			.cboSHSunEndOnTime(0).SelectedIndex = SHSunEOnTIndex1(TargetRec1)
			.cboSHSunEndOffTime(0).SelectedIndex = SHSunEOffTIndex1(TargetRec1)
			
			' Slot 1 moves eight columns on, to 739 through 742, and switches to the arrays ending
			' in 2; each later slot repeats this step.
			.txt1(1).Text = CStr(DataTable(739, TargetRec1))
			.txt2(1).Text = CStr(DataTable(740, TargetRec1))
			.cboShomei(1).SelectedIndex = DataTable(741, TargetRec1)
			.txt5(1).Text = CStr(DataTable(742, TargetRec1))
			.cboSHDayOnTime(1).SelectedIndex = SHDOnTIndex2(TargetRec1)
			.cboSHDayOffTime(1).SelectedIndex = SHDOffTIndex2(TargetRec1)
			.cboSHEndOnTime(1).SelectedIndex = SHEOnTIndex2(TargetRec1)
			.cboSHEndOffTime(1).SelectedIndex = SHEOffTIndex2(TargetRec1)
			.cboSHSatDayOnTime(1).SelectedIndex = SHSatOnTIndex2(TargetRec1)
			.cboSHSatDayOffTime(1).SelectedIndex = SHSatOffTIndex2(TargetRec1)
			.cboSHSatEndOnTime(1).SelectedIndex = SHSatEOnTIndex2(TargetRec1)
			.cboSHSatEndOffTime(1).SelectedIndex = SHSatEOffTIndex2(TargetRec1)
			.cboSHSunDayOnTime(1).SelectedIndex = SHSunOnTIndex2(TargetRec1)
			.cboSHSunDayOffTime(1).SelectedIndex = SHSunOffTIndex2(TargetRec1)
			.cboSHSunEndOnTime(1).SelectedIndex = SHSunEOnTIndex2(TargetRec1)
			.cboSHSunEndOffTime(1).SelectedIndex = SHSunEOffTIndex2(TargetRec1)
			
			.txt1(2).Text = CStr(DataTable(747, TargetRec1))
			.txt2(2).Text = CStr(DataTable(748, TargetRec1))
			.cboShomei(2).SelectedIndex = DataTable(749, TargetRec1)
			.txt5(2).Text = CStr(DataTable(750, TargetRec1))
			.cboSHDayOnTime(2).SelectedIndex = SHDOnTIndex3(TargetRec1)
			.cboSHDayOffTime(2).SelectedIndex = SHDOffTIndex3(TargetRec1)
			.cboSHEndOnTime(2).SelectedIndex = SHEOnTIndex3(TargetRec1)
			.cboSHEndOffTime(2).SelectedIndex = SHEOffTIndex3(TargetRec1)
			.cboSHSatDayOnTime(2).SelectedIndex = SHSatOnTIndex3(TargetRec1)
			.cboSHSatDayOffTime(2).SelectedIndex = SHSatOffTIndex3(TargetRec1)
			.cboSHSatEndOnTime(2).SelectedIndex = SHSatEOnTIndex3(TargetRec1)
			.cboSHSatEndOffTime(2).SelectedIndex = SHSatEOffTIndex3(TargetRec1)
			.cboSHSunDayOnTime(2).SelectedIndex = SHSunOnTIndex3(TargetRec1)
			.cboSHSunDayOffTime(2).SelectedIndex = SHSunOffTIndex3(TargetRec1)
			.cboSHSunEndOnTime(2).SelectedIndex = SHSunEOnTIndex3(TargetRec1)
			.cboSHSunEndOffTime(2).SelectedIndex = SHSunEOffTIndex3(TargetRec1)
			
			' For slot 3, 731 + 8*3 = 755, so txt1(3), txt2(3), cboShomei(3) and txt5(3) read
			' columns 755, 756, 757 and 758, and the time boxes read the arrays ending in 4.
			.txt1(3).Text = CStr(DataTable(755, TargetRec1))
			.txt2(3).Text = CStr(DataTable(756, TargetRec1))
			.cboShomei(3).SelectedIndex = DataTable(757, TargetRec1)
			.txt5(3).Text = CStr(DataTable(758, TargetRec1))
			.cboSHDayOnTime(3).SelectedIndex = SHDOnTIndex4(TargetRec1)
			.cboSHDayOffTime(3).SelectedIndex = SHDOffTIndex4(TargetRec1)
			.cboSHEndOnTime(3).SelectedIndex = SHEOnTIndex4(TargetRec1)
			.cboSHEndOffTime(3).SelectedIndex = SHEOffTIndex4(TargetRec1)
			.cboSHSatDayOnTime(3).SelectedIndex = SHSatOnTIndex4(TargetRec1)
			.cboSHSatDayOffTime(3).SelectedIndex = SHSatOffTIndex4(TargetRec1)
			.cboSHSatEndOnTime(3).SelectedIndex = SHSatEOnTIndex4(TargetRec1)
			.cboSHSatEndOffTime(3).SelectedIndex = SHSatEOffTIndex4(TargetRec1)
			.cboSHSunDayOnTime(3).SelectedIndex = SHSunOnTIndex4(TargetRec1)
			.cboSHSunDayOffTime(3).SelectedIndex = SHSunOffTIndex4(TargetRec1)
			.cboSHSunEndOnTime(3).SelectedIndex = SHSunEOnTIndex4(TargetRec1)
			.cboSHSunEndOffTime(3).SelectedIndex = SHSunEOffTIndex4(TargetRec1)
			
			.txt1(4).Text = CStr(DataTable(763, TargetRec1))
			.txt2(4).Text = CStr(DataTable(764, TargetRec1))
			.cboShomei(4).SelectedIndex = DataTable(765, TargetRec1)
			.txt5(4).Text = CStr(DataTable(766, TargetRec1))
			.cboSHDayOnTime(4).SelectedIndex = SHDOnTIndex5(TargetRec1)
			.cboSHDayOffTime(4).SelectedIndex = SHDOffTIndex5(TargetRec1)
			.cboSHEndOnTime(4).SelectedIndex = SHEOnTIndex5(TargetRec1)
			.cboSHEndOffTime(4).SelectedIndex = SHEOffTIndex5(TargetRec1)
			.cboSHSatDayOnTime(4).SelectedIndex = SHSatOnTIndex5(TargetRec1)
			.cboSHSatDayOffTime(4).SelectedIndex = SHSatOffTIndex5(TargetRec1)
			.cboSHSatEndOnTime(4).SelectedIndex = SHSatEOnTIndex5(TargetRec1)
			.cboSHSatEndOffTime(4).SelectedIndex = SHSatEOffTIndex5(TargetRec1)
			.cboSHSunDayOnTime(4).SelectedIndex = SHSunOnTIndex5(TargetRec1)
			.cboSHSunDayOffTime(4).SelectedIndex = SHSunOffTIndex5(TargetRec1)
			.cboSHSunEndOnTime(4).SelectedIndex = SHSunEOnTIndex5(TargetRec1)
			.cboSHSunEndOffTime(4).SelectedIndex = SHSunEOffTIndex5(TargetRec1)
			
			.txt1(5).Text = CStr(DataTable(771, TargetRec1))
			.txt2(5).Text = CStr(DataTable(772, TargetRec1))
			.cboShomei(5).SelectedIndex = DataTable(773, TargetRec1)
			.txt5(5).Text = CStr(DataTable(774, TargetRec1))
			.cboSHDayOnTime(5).SelectedIndex = SHDOnTIndex6(TargetRec1)
			.cboSHDayOffTime(5).SelectedIndex = SHDOffTIndex6(TargetRec1)
			.cboSHEndOnTime(5).SelectedIndex = SHEOnTIndex6(TargetRec1)
			.cboSHEndOffTime(5).SelectedIndex = SHEOffTIndex6(TargetRec1)
			.cboSHSatDayOnTime(5).SelectedIndex = SHSatOnTIndex6(TargetRec1)
			.cboSHSatDayOffTime(5).SelectedIndex = SHSatOffTIndex6(TargetRec1)
			.cboSHSatEndOnTime(5).SelectedIndex = SHSatEOnTIndex6(TargetRec1)
			.cboSHSatEndOffTime(5).SelectedIndex = SHSatEOffTIndex6(TargetRec1)
			.cboSHSunDayOnTime(5).SelectedIndex = SHSunOnTIndex6(TargetRec1)
			.cboSHSunDayOffTime(5).SelectedIndex = SHSunOffTIndex6(TargetRec1)
			.cboSHSunEndOnTime(5).SelectedIndex = SHSunEOnTIndex6(TargetRec1)
			.cboSHSunEndOffTime(5).SelectedIndex = SHSunEOffTIndex6(TargetRec1)
			
			.txt1(6).Text = CStr(DataTable(779, TargetRec1))
			.txt2(6).Text = CStr(DataTable(780, TargetRec1))
			.cboShomei(6).SelectedIndex = DataTable(781, TargetRec1)
			.txt5(6).Text = CStr(DataTable(782, TargetRec1))
			.cboSHDayOnTime(6).SelectedIndex = SHDOnTIndex7(TargetRec1)
			.cboSHDayOffTime(6).SelectedIndex = SHDOffTIndex7(TargetRec1)
			.cboSHEndOnTime(6).SelectedIndex = SHEOnTIndex7(TargetRec1)
			.cboSHEndOffTime(6).SelectedIndex = SHEOffTIndex7(TargetRec1)
			.cboSHSatDayOnTime(6).SelectedIndex = SHSatOnTIndex7(TargetRec1)
			.cboSHSatDayOffTime(6).SelectedIndex = SHSatOffTIndex7(TargetRec1)
			.cboSHSatEndOnTime(6).SelectedIndex = SHSatEOnTIndex7(TargetRec1)
			.cboSHSatEndOffTime(6).SelectedIndex = SHSatEOffTIndex7(TargetRec1)
			.cboSHSunDayOnTime(6).SelectedIndex = SHSunOnTIndex7(TargetRec1)
			.cboSHSunDayOffTime(6).SelectedIndex = SHSunOffTIndex7(TargetRec1)
			.cboSHSunEndOnTime(6).SelectedIndex = SHSunEOnTIndex7(TargetRec1)
			.cboSHSunEndOffTime(6).SelectedIndex = SHSunEOffTIndex7(TargetRec1)
			
			' The last slot, 7, ends its block at 731 + 8*7 + 3 = 790, the highest DataTable
			' column that the slot pattern reads.
			.txt1(7).Text = CStr(DataTable(787, TargetRec1))
			.txt2(7).Text = CStr(DataTable(788, TargetRec1))
			.cboShomei(7).SelectedIndex = DataTable(789, TargetRec1)
			.txt5(7).Text = CStr(DataTable(790, TargetRec1))
			.cboSHDayOnTime(7).SelectedIndex = SHDOnTIndex8(TargetRec1)
			.cboSHDayOffTime(7).SelectedIndex = SHDOffTIndex8(TargetRec1)
			.cboSHEndOnTime(7).SelectedIndex = SHEOnTIndex8(TargetRec1)
			.cboSHEndOffTime(7).SelectedIndex = SHEOffTIndex8(TargetRec1)
			.cboSHSatDayOnTime(7).SelectedIndex = SHSatOnTIndex8(TargetRec1)
			.cboSHSatDayOffTime(7).SelectedIndex = SHSatOffTIndex8(TargetRec1)
			.cboSHSatEndOnTime(7).SelectedIndex = SHSatEOnTIndex8(TargetRec1)
			.cboSHSatEndOffTime(7).SelectedIndex = SHSatEOffTIndex8(TargetRec1)
			.cboSHSunDayOnTime(7).SelectedIndex = SHSunOnTIndex8(TargetRec1)
			.cboSHSunDayOffTime(7).SelectedIndex = SHSunOffTIndex8(TargetRec1)
			.cboSHSunEndOnTime(7).SelectedIndex = SHSunEOnTIndex8(TargetRec1)
			.cboSHSunEndOffTime(7).SelectedIndex = SHSunEOffTIndex8(TargetRec1)
			
			' Text1 is a single control outside the slot pattern; its value comes from column 1100
			' of the same row, well past the slot block.
			.Text1.Text = CStr(DataTable(1100, TargetRec1))
			
		End With 
		' frmShomeiSyosai is hidden only after every control on frmShomei has been set, so an
		' exception from an out-of-range SelectedIndex earlier in the method leaves it visible.
		' Hide only clears visibility and does not dispose the form, so its controls keep their
		' values if it is shown again.
		frmShomeiSyosai.Hide()
	End Sub
End Class
