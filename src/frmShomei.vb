Option Strict Off
Option Explicit On
''' <summary>
''' 照明器具 editor of the space TargetRec1, opened from frmKakuData, which loads it with GetShomeiData.
''' </summary>
Partial Friend Class frmShomei

	''' <summary>
	''' SetShomeiData stores SelectedIndex values, which are positions in the lists filled here; a
	''' combo with nothing picked gives -1, and the index arrays keep that -1 as is.
	''' </summary>
	Private Sub frmShomei_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		TimeItems(Me.cboSHDayOnTime, Me.cboSHDayOffTime, Me.cboSHEndOnTime, Me.cboSHEndOffTime, Me.cboSHSatDayOnTime, Me.cboSHSatDayOffTime, Me.cboSHSatEndOnTime, Me.cboSHSatEndOffTime, Me.cboSHSunDayOnTime, Me.cboSHSunDayOffTime, Me.cboSHSunEndOnTime, Me.cboSHSunEndOffTime)
		' The same list positions are later saved as plain numbers in DataTable row 733 and the
		' matching rows of the other fixtures.
		NumberItems(Me.cboShomei)
	End Sub

	''' <summary>
	''' Writes every field back to the rows and index arrays GetShomeiData reads.
	''' </summary>
	Sub SetShomeiData()
		' Eight fixture rows, k from 0 to 7, each own a block of eight DataTable rows starting at
		' 731 + 8k: the first four take txt1, txt2, the cboShomei index and txt5, the last four
		' the HourOf results of the day on, day off, end on and end off times. For k = 3 the block
		' is 731 + 24 = 755 to 762.
		DataTable(731, TargetRec1) = txt1(0).Text
		DataTable(732, TargetRec1) = txt2(0).Text
		' The index, not the item text, is stored, so reordering the cboShomei list changes what
		' every saved record means; nothing picked stores -1.
		DataTable(733, TargetRec1) = cboShomei(0).SelectedIndex
		DataTable(734, TargetRec1) = txt5(0).Text
		' All twelve time picks of a fixture go to per-record index arrays, suffix 1 to 8 for rows
		' 0 to 7, which GetShomeiData reads back to restore the same picks.
		SHDOnTIndex1(TargetRec1) = cboSHDayOnTime(0).SelectedIndex
		SHDOffTIndex1(TargetRec1) = cboSHDayOffTime(0).SelectedIndex
		SHEOnTIndex1(TargetRec1) = cboSHEndOnTime(0).SelectedIndex
		SHEOffTIndex1(TargetRec1) = cboSHEndOffTime(0).SelectedIndex
		' The Saturday and Sunday picks exist only in these index arrays; no DataTable row
		' receives an hour for them.
		SHSatOnTIndex1(TargetRec1) = cboSHSatDayOnTime(0).SelectedIndex
		SHSatOffTIndex1(TargetRec1) = cboSHSatDayOffTime(0).SelectedIndex
		SHSatEOnTIndex1(TargetRec1) = cboSHSatEndOnTime(0).SelectedIndex
		SHSatEOffTIndex1(TargetRec1) = cboSHSatEndOffTime(0).SelectedIndex
		SHSunOnTIndex1(TargetRec1) = cboSHSunDayOnTime(0).SelectedIndex
		SHSunOffTIndex1(TargetRec1) = cboSHSunDayOffTime(0).SelectedIndex
		SHSunEOnTIndex1(TargetRec1) = cboSHSunEndOnTime(0).SelectedIndex
		SHSunEOffTIndex1(TargetRec1) = cboSHSunEndOffTime(0).SelectedIndex
		' Only the four weekday times get DataTable rows, each passed through HourOf; the index
		' stored above and the hour here must come from the same combo, or the two stores of one
		' pick disagree.
		DataTable(735, TargetRec1) = HourOf(cboSHDayOnTime(0).SelectedIndex)
		DataTable(736, TargetRec1) = HourOf(cboSHDayOffTime(0).SelectedIndex)
		DataTable(737, TargetRec1) = HourOf(cboSHEndOnTime(0).SelectedIndex)
		DataTable(738, TargetRec1) = HourOf(cboSHEndOffTime(0).SelectedIndex)
		' Fixture row 1: block 739 to 746 (731 + 8 × 1), index arrays with suffix 2; the suffix is
		' always the row number plus 1.
		DataTable(739, TargetRec1) = txt1(1).Text
		DataTable(740, TargetRec1) = txt2(1).Text
		DataTable(741, TargetRec1) = cboShomei(1).SelectedIndex
		DataTable(742, TargetRec1) = txt5(1).Text
		SHDOnTIndex2(TargetRec1) = cboSHDayOnTime(1).SelectedIndex
		SHDOffTIndex2(TargetRec1) = cboSHDayOffTime(1).SelectedIndex
		SHEOnTIndex2(TargetRec1) = cboSHEndOnTime(1).SelectedIndex
		SHEOffTIndex2(TargetRec1) = cboSHEndOffTime(1).SelectedIndex
		SHSatOnTIndex2(TargetRec1) = cboSHSatDayOnTime(1).SelectedIndex
		SHSatOffTIndex2(TargetRec1) = cboSHSatDayOffTime(1).SelectedIndex
		SHSatEOnTIndex2(TargetRec1) = cboSHSatEndOnTime(1).SelectedIndex
		SHSatEOffTIndex2(TargetRec1) = cboSHSatEndOffTime(1).SelectedIndex
		SHSunOnTIndex2(TargetRec1) = cboSHSunDayOnTime(1).SelectedIndex
		SHSunOffTIndex2(TargetRec1) = cboSHSunDayOffTime(1).SelectedIndex
		SHSunEOnTIndex2(TargetRec1) = cboSHSunEndOnTime(1).SelectedIndex
		SHSunEOffTIndex2(TargetRec1) = cboSHSunEndOffTime(1).SelectedIndex
		' Its hours go to 743 to 746, the last four rows of the block.
		DataTable(743, TargetRec1) = HourOf(cboSHDayOnTime(1).SelectedIndex)
		DataTable(744, TargetRec1) = HourOf(cboSHDayOffTime(1).SelectedIndex)
		DataTable(745, TargetRec1) = HourOf(cboSHEndOnTime(1).SelectedIndex)
		DataTable(746, TargetRec1) = HourOf(cboSHEndOffTime(1).SelectedIndex)
		' Fixture row 2: block 747 to 754, index arrays with suffix 3.
		DataTable(747, TargetRec1) = txt1(2).Text
		DataTable(748, TargetRec1) = txt2(2).Text
		DataTable(749, TargetRec1) = cboShomei(2).SelectedIndex
		DataTable(750, TargetRec1) = txt5(2).Text
		SHDOnTIndex3(TargetRec1) = cboSHDayOnTime(2).SelectedIndex
		SHDOffTIndex3(TargetRec1) = cboSHDayOffTime(2).SelectedIndex
		SHEOnTIndex3(TargetRec1) = cboSHEndOnTime(2).SelectedIndex
		SHEOffTIndex3(TargetRec1) = cboSHEndOffTime(2).SelectedIndex
		SHSatOnTIndex3(TargetRec1) = cboSHSatDayOnTime(2).SelectedIndex
		SHSatOffTIndex3(TargetRec1) = cboSHSatDayOffTime(2).SelectedIndex
		SHSatEOnTIndex3(TargetRec1) = cboSHSatEndOnTime(2).SelectedIndex
		SHSatEOffTIndex3(TargetRec1) = cboSHSatEndOffTime(2).SelectedIndex
		SHSunOnTIndex3(TargetRec1) = cboSHSunDayOnTime(2).SelectedIndex
		SHSunOffTIndex3(TargetRec1) = cboSHSunDayOffTime(2).SelectedIndex
		SHSunEOnTIndex3(TargetRec1) = cboSHSunEndOnTime(2).SelectedIndex
		SHSunEOffTIndex3(TargetRec1) = cboSHSunEndOffTime(2).SelectedIndex
		DataTable(751, TargetRec1) = HourOf(cboSHDayOnTime(2).SelectedIndex)
		DataTable(752, TargetRec1) = HourOf(cboSHDayOffTime(2).SelectedIndex)
		DataTable(753, TargetRec1) = HourOf(cboSHEndOnTime(2).SelectedIndex)
		DataTable(754, TargetRec1) = HourOf(cboSHEndOffTime(2).SelectedIndex)
		' Fixture row 3: block 755 to 762, suffix 4.
		DataTable(755, TargetRec1) = txt1(3).Text
		DataTable(756, TargetRec1) = txt2(3).Text
		DataTable(757, TargetRec1) = cboShomei(3).SelectedIndex
		DataTable(758, TargetRec1) = txt5(3).Text
		SHDOnTIndex4(TargetRec1) = cboSHDayOnTime(3).SelectedIndex
		SHDOffTIndex4(TargetRec1) = cboSHDayOffTime(3).SelectedIndex
		SHEOnTIndex4(TargetRec1) = cboSHEndOnTime(3).SelectedIndex
		SHEOffTIndex4(TargetRec1) = cboSHEndOffTime(3).SelectedIndex
		SHSatOnTIndex4(TargetRec1) = cboSHSatDayOnTime(3).SelectedIndex
		SHSatOffTIndex4(TargetRec1) = cboSHSatDayOffTime(3).SelectedIndex
		SHSatEOnTIndex4(TargetRec1) = cboSHSatEndOnTime(3).SelectedIndex
		SHSatEOffTIndex4(TargetRec1) = cboSHSatEndOffTime(3).SelectedIndex
		SHSunOnTIndex4(TargetRec1) = cboSHSunDayOnTime(3).SelectedIndex
		SHSunOffTIndex4(TargetRec1) = cboSHSunDayOffTime(3).SelectedIndex
		SHSunEOnTIndex4(TargetRec1) = cboSHSunEndOnTime(3).SelectedIndex
		SHSunEOffTIndex4(TargetRec1) = cboSHSunEndOffTime(3).SelectedIndex
		DataTable(759, TargetRec1) = HourOf(cboSHDayOnTime(3).SelectedIndex)
		DataTable(760, TargetRec1) = HourOf(cboSHDayOffTime(3).SelectedIndex)
		DataTable(761, TargetRec1) = HourOf(cboSHEndOnTime(3).SelectedIndex)
		DataTable(762, TargetRec1) = HourOf(cboSHEndOffTime(3).SelectedIndex)
		' Fixture row 4: block 763 to 770, suffix 5.
		DataTable(763, TargetRec1) = txt1(4).Text
		DataTable(764, TargetRec1) = txt2(4).Text
		DataTable(765, TargetRec1) = cboShomei(4).SelectedIndex
		DataTable(766, TargetRec1) = txt5(4).Text
		SHDOnTIndex5(TargetRec1) = cboSHDayOnTime(4).SelectedIndex
		SHDOffTIndex5(TargetRec1) = cboSHDayOffTime(4).SelectedIndex
		SHEOnTIndex5(TargetRec1) = cboSHEndOnTime(4).SelectedIndex
		SHEOffTIndex5(TargetRec1) = cboSHEndOffTime(4).SelectedIndex
		SHSatOnTIndex5(TargetRec1) = cboSHSatDayOnTime(4).SelectedIndex
		SHSatOffTIndex5(TargetRec1) = cboSHSatDayOffTime(4).SelectedIndex
		SHSatEOnTIndex5(TargetRec1) = cboSHSatEndOnTime(4).SelectedIndex
		SHSatEOffTIndex5(TargetRec1) = cboSHSatEndOffTime(4).SelectedIndex
		SHSunOnTIndex5(TargetRec1) = cboSHSunDayOnTime(4).SelectedIndex
		SHSunOffTIndex5(TargetRec1) = cboSHSunDayOffTime(4).SelectedIndex
		SHSunEOnTIndex5(TargetRec1) = cboSHSunEndOnTime(4).SelectedIndex
		SHSunEOffTIndex5(TargetRec1) = cboSHSunEndOffTime(4).SelectedIndex
		DataTable(767, TargetRec1) = HourOf(cboSHDayOnTime(4).SelectedIndex)
		DataTable(768, TargetRec1) = HourOf(cboSHDayOffTime(4).SelectedIndex)
		DataTable(769, TargetRec1) = HourOf(cboSHEndOnTime(4).SelectedIndex)
		DataTable(770, TargetRec1) = HourOf(cboSHEndOffTime(4).SelectedIndex)
		' Fixture row 5: block 771 to 778, suffix 6.
		DataTable(771, TargetRec1) = txt1(5).Text
		DataTable(772, TargetRec1) = txt2(5).Text
		DataTable(773, TargetRec1) = cboShomei(5).SelectedIndex
		DataTable(774, TargetRec1) = txt5(5).Text
		SHDOnTIndex6(TargetRec1) = cboSHDayOnTime(5).SelectedIndex
		SHDOffTIndex6(TargetRec1) = cboSHDayOffTime(5).SelectedIndex
		SHEOnTIndex6(TargetRec1) = cboSHEndOnTime(5).SelectedIndex
		SHEOffTIndex6(TargetRec1) = cboSHEndOffTime(5).SelectedIndex
		SHSatOnTIndex6(TargetRec1) = cboSHSatDayOnTime(5).SelectedIndex
		SHSatOffTIndex6(TargetRec1) = cboSHSatDayOffTime(5).SelectedIndex
		SHSatEOnTIndex6(TargetRec1) = cboSHSatEndOnTime(5).SelectedIndex
		SHSatEOffTIndex6(TargetRec1) = cboSHSatEndOffTime(5).SelectedIndex
		SHSunOnTIndex6(TargetRec1) = cboSHSunDayOnTime(5).SelectedIndex
		SHSunOffTIndex6(TargetRec1) = cboSHSunDayOffTime(5).SelectedIndex
		SHSunEOnTIndex6(TargetRec1) = cboSHSunEndOnTime(5).SelectedIndex
		SHSunEOffTIndex6(TargetRec1) = cboSHSunEndOffTime(5).SelectedIndex
		DataTable(775, TargetRec1) = HourOf(cboSHDayOnTime(5).SelectedIndex)
		DataTable(776, TargetRec1) = HourOf(cboSHDayOffTime(5).SelectedIndex)
		DataTable(777, TargetRec1) = HourOf(cboSHEndOnTime(5).SelectedIndex)
		DataTable(778, TargetRec1) = HourOf(cboSHEndOffTime(5).SelectedIndex)
		' Fixture row 6: block 779 to 786, suffix 7.
		DataTable(779, TargetRec1) = txt1(6).Text
		DataTable(780, TargetRec1) = txt2(6).Text
		DataTable(781, TargetRec1) = cboShomei(6).SelectedIndex
		DataTable(782, TargetRec1) = txt5(6).Text
		SHDOnTIndex7(TargetRec1) = cboSHDayOnTime(6).SelectedIndex
		SHDOffTIndex7(TargetRec1) = cboSHDayOffTime(6).SelectedIndex
		SHEOnTIndex7(TargetRec1) = cboSHEndOnTime(6).SelectedIndex
		SHEOffTIndex7(TargetRec1) = cboSHEndOffTime(6).SelectedIndex
		SHSatOnTIndex7(TargetRec1) = cboSHSatDayOnTime(6).SelectedIndex
		SHSatOffTIndex7(TargetRec1) = cboSHSatDayOffTime(6).SelectedIndex
		SHSatEOnTIndex7(TargetRec1) = cboSHSatEndOnTime(6).SelectedIndex
		SHSatEOffTIndex7(TargetRec1) = cboSHSatEndOffTime(6).SelectedIndex
		SHSunOnTIndex7(TargetRec1) = cboSHSunDayOnTime(6).SelectedIndex
		SHSunOffTIndex7(TargetRec1) = cboSHSunDayOffTime(6).SelectedIndex
		SHSunEOnTIndex7(TargetRec1) = cboSHSunEndOnTime(6).SelectedIndex
		SHSunEOffTIndex7(TargetRec1) = cboSHSunEndOffTime(6).SelectedIndex
		DataTable(783, TargetRec1) = HourOf(cboSHDayOnTime(6).SelectedIndex)
		DataTable(784, TargetRec1) = HourOf(cboSHDayOffTime(6).SelectedIndex)
		DataTable(785, TargetRec1) = HourOf(cboSHEndOnTime(6).SelectedIndex)
		DataTable(786, TargetRec1) = HourOf(cboSHEndOffTime(6).SelectedIndex)
		' Fixture row 7, the last: block 787 to 794, suffix 8; rows 795 to 1099 are not touched by
		' this method.
		DataTable(787, TargetRec1) = txt1(7).Text
		DataTable(788, TargetRec1) = txt2(7).Text
		DataTable(789, TargetRec1) = cboShomei(7).SelectedIndex
		DataTable(790, TargetRec1) = txt5(7).Text
		SHDOnTIndex8(TargetRec1) = cboSHDayOnTime(7).SelectedIndex
		SHDOffTIndex8(TargetRec1) = cboSHDayOffTime(7).SelectedIndex
		SHEOnTIndex8(TargetRec1) = cboSHEndOnTime(7).SelectedIndex
		SHEOffTIndex8(TargetRec1) = cboSHEndOffTime(7).SelectedIndex
		SHSatOnTIndex8(TargetRec1) = cboSHSatDayOnTime(7).SelectedIndex
		SHSatOffTIndex8(TargetRec1) = cboSHSatDayOffTime(7).SelectedIndex
		SHSatEOnTIndex8(TargetRec1) = cboSHSatEndOnTime(7).SelectedIndex
		SHSatEOffTIndex8(TargetRec1) = cboSHSatEndOffTime(7).SelectedIndex
		SHSunOnTIndex8(TargetRec1) = cboSHSunDayOnTime(7).SelectedIndex
		SHSunOffTIndex8(TargetRec1) = cboSHSunDayOffTime(7).SelectedIndex
		SHSunEOnTIndex8(TargetRec1) = cboSHSunEndOnTime(7).SelectedIndex
		SHSunEOffTIndex8(TargetRec1) = cboSHSunEndOffTime(7).SelectedIndex
		DataTable(791, TargetRec1) = HourOf(cboSHDayOnTime(7).SelectedIndex)
		DataTable(792, TargetRec1) = HourOf(cboSHDayOffTime(7).SelectedIndex)
		DataTable(793, TargetRec1) = HourOf(cboSHEndOnTime(7).SelectedIndex)
		DataTable(794, TargetRec1) = HourOf(cboSHEndOffTime(7).SelectedIndex)
		' Text1 lies outside the fixture blocks, in row 1100 of the same record; text boxes are
		' copied as typed, with no numeric check here.
		DataTable(1100, TargetRec1) = Text1.Text
	End Sub

	'照明器具データ入力終了
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		' The write runs before Close, while the controls still hold what was typed; nothing is
		' validated first, so empty boxes store "" and unpicked combos -1.
		Call SetShomeiData()
		Me.Close()
		frmKakuData.Show()
		' lblOK(15) is made visible only on this path, after frmKakuData is shown again, marking
		' the lighting part as entered.
		frmKakuData.lblOK(15).Visible = True
	End Sub

	'照明器具データ入力無し
	Private Sub Button1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button1.Click
		' Leaving this way writes nothing, so DataTable, the index arrays and lblOK(15) keep
		' whatever they held before.
		Me.Close()
		frmKakuData.Show()
	End Sub
End Class
