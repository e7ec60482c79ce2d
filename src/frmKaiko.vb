Option Strict Off
Option Explicit On
''' <summary>
''' 開口部 editor of the space TargetRec1, opened from frmKakuData, which loads it with GetKaikoData.
''' </summary>
Partial Friend Class frmKaiko

	''' <summary>
	''' Runs when the form loads and fills the item lists of its combo boxes before anything reads a
	''' selection. Each argument is a control array, and index n of every array belongs to the same
	''' opening, with n from 0 to 5 as SetKaikoData reads them.
	''' </summary>
	Private Sub frmKaiko_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' All twelve time arrays go to one call, in pairs of open and close boxes: Day, End, Sat,
		' SatEnd, Sun and SunEnd.
		TimeItems(Me.cboDayOpenTime, Me.cboDayCloseTime, Me.cboEndOpenTime, Me.cboEndCloseTime, Me.cboSatOpenTime, Me.cboSatCloseTime, Me.cboSatEndOpenTime, Me.cboSatEndCloseTime, Me.cboSunOpenTime, Me.cboSunCloseTime, Me.cboSunEndOpenTime, Me.cboSunEndCloseTime)
		' cboKage and cmbKaiko get their items here, and their SelectedIndex values are what
		' SetKaikoData stores for each opening.
		KageItems(Me.cboKage)
		KaikoItems(Me.cmbKaiko)
	End Sub

	''' <summary>
	''' Writes every field back to the rows and index arrays GetKaikoData reads.
	''' </summary>
	Sub SetKaikoData()
		' Row 3700 holds Text1 and sits just after the six opening blocks. Each block takes nine
		' rows starting at 3646 + 9 × n for opening n, so opening 2 starts at 3664 and opening 5
		' ends at 3699.
		DataTable(3700, TargetRec1) = Text1.Text
		' DataTable rows keep the raw SelectedIndex, so an opening with nothing picked writes -1
		' here. For the same case, kaikoubu.Kaiko1 below gets the empty string.
		DataTable(3646, TargetRec1) = cmbKaiko(0).SelectedIndex
		DataTable(3647, TargetRec1) = txt2(0).Text
		DataTable(3648, TargetRec1) = cboKage(0).SelectedIndex
		DataTable(3649, TargetRec1) = txt6(0).Text
		DataTable(3650, TargetRec1) = txt7(0).Text
		' Only the Day and End time pairs reach DataTable, each passed through HourOf from its
		' index. The Sat and Sun boxes are stored only as indices in kaikoubu.
		DataTable(3651, TargetRec1) = HourOf(cboDayOpenTime(0).SelectedIndex)
		DataTable(3652, TargetRec1) = HourOf(cboDayCloseTime(0).SelectedIndex)
		DataTable(3653, TargetRec1) = HourOf(cboEndOpenTime(0).SelectedIndex)
		DataTable(3654, TargetRec1) = HourOf(cboEndCloseTime(0).SelectedIndex)
		' Kaiko1 holds the choice one-based as text, so index 0 gives "1" and index 2 gives "3".
		' The If operator evaluates only the chosen branch, and -1 (no selection) gives "".
		kaikoubu.Kaiko1(TargetRec1) = If(cmbKaiko(0).SelectedIndex >= 0, CStr(cmbKaiko(0).SelectedIndex + 1), "")
		' Unlike Kaiko1, this value is stored zero-based with no empty case, so no selection is
		' stored as "-1".
		kaikoubu.Kaikokage1(TargetRec1) = CStr(cboKage(0).SelectedIndex)
		' The twelve index fields keep each time box's SelectedIndex as it is, -1 included, under
		' record TargetRec1. The digit at the end of each kaikoubu field name is the control index
		' plus one.
		kaikoubu.KDOTIndex1(TargetRec1) = cboDayOpenTime(0).SelectedIndex
		kaikoubu.KDCTIndex1(TargetRec1) = cboDayCloseTime(0).SelectedIndex
		kaikoubu.KEOTIndex1(TargetRec1) = cboEndOpenTime(0).SelectedIndex
		kaikoubu.KECTIndex1(TargetRec1) = cboEndCloseTime(0).SelectedIndex
		kaikoubu.KSatDOTIndex1(TargetRec1) = cboSatOpenTime(0).SelectedIndex
		kaikoubu.KSatCTIndex1(TargetRec1) = cboSatCloseTime(0).SelectedIndex
		kaikoubu.KSatEOTIndex1(TargetRec1) = cboSatEndOpenTime(0).SelectedIndex
		kaikoubu.KSatECTIndex1(TargetRec1) = cboSatEndCloseTime(0).SelectedIndex
		kaikoubu.KSunDOTIndex1(TargetRec1) = cboSunOpenTime(0).SelectedIndex
		kaikoubu.KSunCTIndex1(TargetRec1) = cboSunCloseTime(0).SelectedIndex
		kaikoubu.KSunEOTIndex1(TargetRec1) = cboSunEndOpenTime(0).SelectedIndex
		kaikoubu.KSunECTIndex1(TargetRec1) = cboSunEndCloseTime(0).SelectedIndex
		' Control index 1 repeats the block with rows 3655 to 3663 and the kaikoubu fields ending
		' in 2. A change to one block's layout has to be made in all six blocks.
		DataTable(3655, TargetRec1) = cmbKaiko(1).SelectedIndex
		DataTable(3656, TargetRec1) = txt2(1).Text
		DataTable(3657, TargetRec1) = cboKage(1).SelectedIndex
		DataTable(3658, TargetRec1) = txt6(1).Text
		DataTable(3659, TargetRec1) = txt7(1).Text
		DataTable(3660, TargetRec1) = HourOf(cboDayOpenTime(1).SelectedIndex)
		DataTable(3661, TargetRec1) = HourOf(cboDayCloseTime(1).SelectedIndex)
		DataTable(3662, TargetRec1) = HourOf(cboEndOpenTime(1).SelectedIndex)
		DataTable(3663, TargetRec1) = HourOf(cboEndCloseTime(1).SelectedIndex)
		' Same one-based rule as Kaiko1: index 0 becomes "1", and no selection becomes "".
		kaikoubu.Kaiko2(TargetRec1) = If(cmbKaiko(1).SelectedIndex >= 0, CStr(cmbKaiko(1).SelectedIndex + 1), "")
		kaikoubu.Kaikokage2(TargetRec1) = CStr(cboKage(1).SelectedIndex)
		kaikoubu.KDOTIndex2(TargetRec1) = cboDayOpenTime(1).SelectedIndex
		kaikoubu.KDCTIndex2(TargetRec1) = cboDayCloseTime(1).SelectedIndex
		kaikoubu.KEOTIndex2(TargetRec1) = cboEndOpenTime(1).SelectedIndex
		kaikoubu.KECTIndex2(TargetRec1) = cboEndCloseTime(1).SelectedIndex
		kaikoubu.KSatDOTIndex2(TargetRec1) = cboSatOpenTime(1).SelectedIndex
		kaikoubu.KSatCTIndex2(TargetRec1) = cboSatCloseTime(1).SelectedIndex
		kaikoubu.KSatEOTIndex2(TargetRec1) = cboSatEndOpenTime(1).SelectedIndex
		kaikoubu.KSatECTIndex2(TargetRec1) = cboSatEndCloseTime(1).SelectedIndex
		kaikoubu.KSunDOTIndex2(TargetRec1) = cboSunOpenTime(1).SelectedIndex
		kaikoubu.KSunCTIndex2(TargetRec1) = cboSunCloseTime(1).SelectedIndex
		kaikoubu.KSunEOTIndex2(TargetRec1) = cboSunEndOpenTime(1).SelectedIndex
		kaikoubu.KSunECTIndex2(TargetRec1) = cboSunEndCloseTime(1).SelectedIndex
		' Control index 2 uses rows 3664 to 3672 and the fields ending in 3.
		DataTable(3664, TargetRec1) = cmbKaiko(2).SelectedIndex
		DataTable(3665, TargetRec1) = txt2(2).Text
		DataTable(3666, TargetRec1) = cboKage(2).SelectedIndex
		DataTable(3667, TargetRec1) = txt6(2).Text
		DataTable(3668, TargetRec1) = txt7(2).Text
		DataTable(3669, TargetRec1) = HourOf(cboDayOpenTime(2).SelectedIndex)
		DataTable(3670, TargetRec1) = HourOf(cboDayCloseTime(2).SelectedIndex)
		DataTable(3671, TargetRec1) = HourOf(cboEndOpenTime(2).SelectedIndex)
		DataTable(3672, TargetRec1) = HourOf(cboEndCloseTime(2).SelectedIndex)
		kaikoubu.Kaiko3(TargetRec1) = If(cmbKaiko(2).SelectedIndex >= 0, CStr(cmbKaiko(2).SelectedIndex + 1), "")
		kaikoubu.Kaikokage3(TargetRec1) = CStr(cboKage(2).SelectedIndex)
		kaikoubu.KDOTIndex3(TargetRec1) = cboDayOpenTime(2).SelectedIndex
		kaikoubu.KDCTIndex3(TargetRec1) = cboDayCloseTime(2).SelectedIndex
		kaikoubu.KEOTIndex3(TargetRec1) = cboEndOpenTime(2).SelectedIndex
		kaikoubu.KECTIndex3(TargetRec1) = cboEndCloseTime(2).SelectedIndex
		kaikoubu.KSatDOTIndex3(TargetRec1) = cboSatOpenTime(2).SelectedIndex
		kaikoubu.KSatCTIndex3(TargetRec1) = cboSatCloseTime(2).SelectedIndex
		kaikoubu.KSatEOTIndex3(TargetRec1) = cboSatEndOpenTime(2).SelectedIndex
		kaikoubu.KSatECTIndex3(TargetRec1) = cboSatEndCloseTime(2).SelectedIndex
		kaikoubu.KSunDOTIndex3(TargetRec1) = cboSunOpenTime(2).SelectedIndex
		kaikoubu.KSunCTIndex3(TargetRec1) = cboSunCloseTime(2).SelectedIndex
		kaikoubu.KSunEOTIndex3(TargetRec1) = cboSunEndOpenTime(2).SelectedIndex
		kaikoubu.KSunECTIndex3(TargetRec1) = cboSunEndCloseTime(2).SelectedIndex
		' Control index 3 uses rows 3673 to 3681 and the fields ending in 4.
		DataTable(3673, TargetRec1) = cmbKaiko(3).SelectedIndex
		DataTable(3674, TargetRec1) = txt2(3).Text
		DataTable(3675, TargetRec1) = cboKage(3).SelectedIndex
		DataTable(3676, TargetRec1) = txt6(3).Text
		DataTable(3677, TargetRec1) = txt7(3).Text
		DataTable(3678, TargetRec1) = HourOf(cboDayOpenTime(3).SelectedIndex)
		DataTable(3679, TargetRec1) = HourOf(cboDayCloseTime(3).SelectedIndex)
		DataTable(3680, TargetRec1) = HourOf(cboEndOpenTime(3).SelectedIndex)
		DataTable(3681, TargetRec1) = HourOf(cboEndCloseTime(3).SelectedIndex)
		kaikoubu.Kaiko4(TargetRec1) = If(cmbKaiko(3).SelectedIndex >= 0, CStr(cmbKaiko(3).SelectedIndex + 1), "")
		kaikoubu.Kaikokage4(TargetRec1) = CStr(cboKage(3).SelectedIndex)
		kaikoubu.KDOTIndex4(TargetRec1) = cboDayOpenTime(3).SelectedIndex
		kaikoubu.KDCTIndex4(TargetRec1) = cboDayCloseTime(3).SelectedIndex
		kaikoubu.KEOTIndex4(TargetRec1) = cboEndOpenTime(3).SelectedIndex
		kaikoubu.KECTIndex4(TargetRec1) = cboEndCloseTime(3).SelectedIndex
		kaikoubu.KSatDOTIndex4(TargetRec1) = cboSatOpenTime(3).SelectedIndex
		kaikoubu.KSatCTIndex4(TargetRec1) = cboSatCloseTime(3).SelectedIndex
		kaikoubu.KSatEOTIndex4(TargetRec1) = cboSatEndOpenTime(3).SelectedIndex
		kaikoubu.KSatECTIndex4(TargetRec1) = cboSatEndCloseTime(3).SelectedIndex
		kaikoubu.KSunDOTIndex4(TargetRec1) = cboSunOpenTime(3).SelectedIndex
		kaikoubu.KSunCTIndex4(TargetRec1) = cboSunCloseTime(3).SelectedIndex
		kaikoubu.KSunEOTIndex4(TargetRec1) = cboSunEndOpenTime(3).SelectedIndex
		kaikoubu.KSunECTIndex4(TargetRec1) = cboSunEndCloseTime(3).SelectedIndex
		' Control index 4 uses rows 3682 to 3690 and the fields ending in 5.
		DataTable(3682, TargetRec1) = cmbKaiko(4).SelectedIndex
		DataTable(3683, TargetRec1) = txt2(4).Text
		DataTable(3684, TargetRec1) = cboKage(4).SelectedIndex
		DataTable(3685, TargetRec1) = txt6(4).Text
		DataTable(3686, TargetRec1) = txt7(4).Text
		DataTable(3687, TargetRec1) = HourOf(cboDayOpenTime(4).SelectedIndex)
		DataTable(3688, TargetRec1) = HourOf(cboDayCloseTime(4).SelectedIndex)
		DataTable(3689, TargetRec1) = HourOf(cboEndOpenTime(4).SelectedIndex)
		DataTable(3690, TargetRec1) = HourOf(cboEndCloseTime(4).SelectedIndex)
		kaikoubu.Kaiko5(TargetRec1) = If(cmbKaiko(4).SelectedIndex >= 0, CStr(cmbKaiko(4).SelectedIndex + 1), "")
		kaikoubu.Kaikokage5(TargetRec1) = CStr(cboKage(4).SelectedIndex)
		kaikoubu.KDOTIndex5(TargetRec1) = cboDayOpenTime(4).SelectedIndex
		kaikoubu.KDCTIndex5(TargetRec1) = cboDayCloseTime(4).SelectedIndex
		kaikoubu.KEOTIndex5(TargetRec1) = cboEndOpenTime(4).SelectedIndex
		kaikoubu.KECTIndex5(TargetRec1) = cboEndCloseTime(4).SelectedIndex
		kaikoubu.KSatDOTIndex5(TargetRec1) = cboSatOpenTime(4).SelectedIndex
		kaikoubu.KSatCTIndex5(TargetRec1) = cboSatCloseTime(4).SelectedIndex
		kaikoubu.KSatEOTIndex5(TargetRec1) = cboSatEndOpenTime(4).SelectedIndex
		kaikoubu.KSatECTIndex5(TargetRec1) = cboSatEndCloseTime(4).SelectedIndex
		kaikoubu.KSunDOTIndex5(TargetRec1) = cboSunOpenTime(4).SelectedIndex
		kaikoubu.KSunCTIndex5(TargetRec1) = cboSunCloseTime(4).SelectedIndex
		kaikoubu.KSunEOTIndex5(TargetRec1) = cboSunEndOpenTime(4).SelectedIndex
		kaikoubu.KSunECTIndex5(TargetRec1) = cboSunEndCloseTime(4).SelectedIndex
		' Control index 5 uses rows 3691 to 3699 and the fields ending in 6. It is the last block,
		' just below row 3700, which is written at the top.
		DataTable(3691, TargetRec1) = cmbKaiko(5).SelectedIndex
		DataTable(3692, TargetRec1) = txt2(5).Text
		DataTable(3693, TargetRec1) = cboKage(5).SelectedIndex
		DataTable(3694, TargetRec1) = txt6(5).Text
		DataTable(3695, TargetRec1) = txt7(5).Text
		DataTable(3696, TargetRec1) = HourOf(cboDayOpenTime(5).SelectedIndex)
		DataTable(3697, TargetRec1) = HourOf(cboDayCloseTime(5).SelectedIndex)
		DataTable(3698, TargetRec1) = HourOf(cboEndOpenTime(5).SelectedIndex)
		DataTable(3699, TargetRec1) = HourOf(cboEndCloseTime(5).SelectedIndex)
		kaikoubu.Kaiko6(TargetRec1) = If(cmbKaiko(5).SelectedIndex >= 0, CStr(cmbKaiko(5).SelectedIndex + 1), "")
		kaikoubu.Kaikokage6(TargetRec1) = CStr(cboKage(5).SelectedIndex)
		kaikoubu.KDOTIndex6(TargetRec1) = cboDayOpenTime(5).SelectedIndex
		kaikoubu.KDCTIndex6(TargetRec1) = cboDayCloseTime(5).SelectedIndex
		kaikoubu.KEOTIndex6(TargetRec1) = cboEndOpenTime(5).SelectedIndex
		kaikoubu.KECTIndex6(TargetRec1) = cboEndCloseTime(5).SelectedIndex
		kaikoubu.KSatDOTIndex6(TargetRec1) = cboSatOpenTime(5).SelectedIndex
		kaikoubu.KSatCTIndex6(TargetRec1) = cboSatCloseTime(5).SelectedIndex
		kaikoubu.KSatEOTIndex6(TargetRec1) = cboSatEndOpenTime(5).SelectedIndex
		kaikoubu.KSatECTIndex6(TargetRec1) = cboSatEndCloseTime(5).SelectedIndex
		kaikoubu.KSunDOTIndex6(TargetRec1) = cboSunOpenTime(5).SelectedIndex
		kaikoubu.KSunCTIndex6(TargetRec1) = cboSunCloseTime(5).SelectedIndex
		kaikoubu.KSunEOTIndex6(TargetRec1) = cboSunEndOpenTime(5).SelectedIndex
		' After this line, each of the 54 rows from 3646 to 3699 and row 3700 has been overwritten
		' for TargetRec1, whether or not the user touched that opening.
		kaikoubu.KSunECTIndex6(TargetRec1) = cboSunEndCloseTime(5).SelectedIndex
	End Sub

	'開口部データ入力終了
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		' SetKaikoData runs before Close so it reads the controls while the form is still open. It
		' writes to whichever record TargetRec1 holds at this moment.
		Call SetKaikoData()
		Me.Close()
		frmKakuData.Show()
		' lblOK(4) on frmKakuData is shown only on this saving path. Button1 returns without
		' touching it.
		frmKakuData.lblOK(4).Visible = True
	End Sub

	'開口部データ入力無し
	Private Sub Button1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button1.Click
		' Leaves without calling SetKaikoData, so DataTable and kaikoubu keep their earlier values
		' for TargetRec1. Any change made on this form is dropped.
		Me.Close()
		frmKakuData.Show()
	End Sub
End Class
