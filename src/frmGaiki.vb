Option Strict Off
Option Explicit On
''' <summary>
''' 外気 editor of the space TargetRec1, opened from frmKakuData, which loads it with GetGaikiData.
''' </summary>
Partial Friend Class frmGaiki

	Private Sub frmGaiki_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		TimeItems(Me.cboGDayStartTime, Me.cboGDayStartTime2, Me.cboGDayStartTime3, Me.cboGDayEndTime, Me.cboGDayEndTime2, Me.cboGDayEndTime3, Me.cboGEndStartTime, Me.cboGEndStartTime2, Me.cboGEndStartTime3, Me.cboGEndEndTime, Me.cboGEndEndTime2, Me.cboGEndEndTime3)
		TimeItems(Me.cboGSatDayStartTime, Me.cboGSatDayStartTime2, Me.cboGSatDayStartTime3, Me.cboGSatDayEndTime, Me.cboGSatDayEndTime2, Me.cboGSatDayEndTime3, Me.cboGSatEndStartTime, Me.cboGSatEndStartTime2, Me.cboGSatEndStartTime3, Me.cboGSatEndEndTime, Me.cboGSatEndEndTime2, Me.cboGSatEndEndTime3)
		TimeItems(Me.cboGSunDayStartTime, Me.cboGSunDayStartTime2, Me.cboGSunDayStartTime3, Me.cboGSunDayEndTime, Me.cboGSunDayEndTime2, Me.cboGSunDayEndTime3, Me.cboGSunEndStartTime, Me.cboGSunEndStartTime2, Me.cboGSunEndStartTime3, Me.cboGSunEndEndTime, Me.cboGSunEndEndTime2, Me.cboGSunEndEndTime3)
	End Sub

	''' <summary>
	''' Writes every field back to the rows and index arrays GetGaikiData reads.
	''' </summary>
	Sub SetGaikiData()
		DataTable(1059, TargetRec1) = txt1(0).Text
		DataTable(1060, TargetRec1) = txt2(0).Text
		DataTable(1061, TargetRec1) = txt5(0).Text
		GDSTIndex(TargetRec1) = cboGDayStartTime.SelectedIndex
		DataTable(1062, TargetRec1) = HourOf(cboGDayStartTime.SelectedIndex)
		GDETIndex(TargetRec1) = cboGDayEndTime.SelectedIndex
		DataTable(1063, TargetRec1) = HourOf(cboGDayEndTime.SelectedIndex)
		GESTIndex(TargetRec1) = cboGEndStartTime.SelectedIndex
		DataTable(1064, TargetRec1) = HourOf(cboGEndStartTime.SelectedIndex)
		GEETIndex(TargetRec1) = cboGEndEndTime.SelectedIndex
		DataTable(1065, TargetRec1) = HourOf(cboGEndEndTime.SelectedIndex)
		GSatSTIndex(TargetRec1) = cboGSatDayStartTime.SelectedIndex
		DataTable(4034, TargetRec1) = HourOf(cboGSatDayStartTime.SelectedIndex)
		GSatETIndex(TargetRec1) = cboGSatDayEndTime.SelectedIndex
		DataTable(4035, TargetRec1) = HourOf(cboGSatDayEndTime.SelectedIndex)
		GSatESTIndex(TargetRec1) = cboGSatEndStartTime.SelectedIndex
		DataTable(4036, TargetRec1) = HourOf(cboGSatEndStartTime.SelectedIndex)
		GSatEETIndex(TargetRec1) = cboGSatEndEndTime.SelectedIndex
		DataTable(4037, TargetRec1) = HourOf(cboGSatEndEndTime.SelectedIndex)
		GSunSTIndex(TargetRec1) = cboGSunDayStartTime.SelectedIndex
		DataTable(4038, TargetRec1) = HourOf(cboGSunDayStartTime.SelectedIndex)
		GSunETIndex(TargetRec1) = cboGSunDayEndTime.SelectedIndex
		DataTable(4039, TargetRec1) = HourOf(cboGSunDayEndTime.SelectedIndex)
		GSunESTIndex(TargetRec1) = cboGSunEndStartTime.SelectedIndex
		DataTable(4040, TargetRec1) = HourOf(cboGSunEndStartTime.SelectedIndex)
		GSunEETIndex(TargetRec1) = cboGSunEndEndTime.SelectedIndex
		DataTable(4041, TargetRec1) = HourOf(cboGSunEndEndTime.SelectedIndex)
		DataTable(4341, TargetRec1) = _txt1_1.Text
		DataTable(4342, TargetRec1) = _txt2_1.Text
		DataTable(4343, TargetRec1) = _txt5_1.Text
		GDSTIndex2(TargetRec1) = cboGDayStartTime2.SelectedIndex
		DataTable(4344, TargetRec1) = HourOf(cboGDayStartTime2.SelectedIndex)
		GDETIndex2(TargetRec1) = cboGDayEndTime2.SelectedIndex
		DataTable(4345, TargetRec1) = HourOf(cboGDayEndTime2.SelectedIndex)
		GESTIndex2(TargetRec1) = cboGEndStartTime2.SelectedIndex
		DataTable(4346, TargetRec1) = HourOf(cboGEndStartTime2.SelectedIndex)
		GEETIndex2(TargetRec1) = cboGEndEndTime2.SelectedIndex
		DataTable(4347, TargetRec1) = HourOf(cboGEndEndTime2.SelectedIndex)
		GSatSTIndex2(TargetRec1) = cboGSatDayStartTime2.SelectedIndex
		DataTable(4348, TargetRec1) = HourOf(cboGSatDayStartTime2.SelectedIndex)
		GSatETIndex2(TargetRec1) = cboGSatDayEndTime2.SelectedIndex
		DataTable(4349, TargetRec1) = HourOf(cboGSatDayEndTime2.SelectedIndex)
		GSatESTIndex2(TargetRec1) = cboGSatEndStartTime2.SelectedIndex
		DataTable(4350, TargetRec1) = HourOf(cboGSatEndStartTime2.SelectedIndex)
		GSatEETIndex2(TargetRec1) = cboGSatEndEndTime2.SelectedIndex
		DataTable(4351, TargetRec1) = HourOf(cboGSatEndEndTime2.SelectedIndex)
		GSunSTIndex2(TargetRec1) = cboGSunDayStartTime2.SelectedIndex
		DataTable(4352, TargetRec1) = HourOf(cboGSunDayStartTime2.SelectedIndex)
		GSunETIndex2(TargetRec1) = cboGSunDayEndTime2.SelectedIndex
		DataTable(4353, TargetRec1) = HourOf(cboGSunDayEndTime2.SelectedIndex)
		GSunESTIndex2(TargetRec1) = cboGSunEndStartTime2.SelectedIndex
		DataTable(4354, TargetRec1) = HourOf(cboGSunEndStartTime2.SelectedIndex)
		GSunEETIndex2(TargetRec1) = cboGSunEndEndTime2.SelectedIndex
		DataTable(4355, TargetRec1) = HourOf(cboGSunEndEndTime2.SelectedIndex)
		DataTable(4356, TargetRec1) = _txt1_2.Text
		DataTable(4357, TargetRec1) = _txt2_2.Text
		DataTable(4358, TargetRec1) = _txt5_2.Text
		GDSTIndex3(TargetRec1) = cboGDayStartTime3.SelectedIndex
		DataTable(4359, TargetRec1) = HourOf(cboGDayStartTime3.SelectedIndex)
		GDETIndex3(TargetRec1) = cboGDayEndTime3.SelectedIndex
		DataTable(4360, TargetRec1) = HourOf(cboGDayEndTime3.SelectedIndex)
		GESTIndex3(TargetRec1) = cboGEndStartTime3.SelectedIndex
		DataTable(4361, TargetRec1) = HourOf(cboGEndStartTime3.SelectedIndex)
		GEETIndex3(TargetRec1) = cboGEndEndTime3.SelectedIndex
		DataTable(4362, TargetRec1) = HourOf(cboGEndEndTime3.SelectedIndex)
		GSatSTIndex3(TargetRec1) = cboGSatDayStartTime3.SelectedIndex
		DataTable(4363, TargetRec1) = HourOf(cboGSatDayStartTime3.SelectedIndex)
		GSatETIndex3(TargetRec1) = cboGSatDayEndTime3.SelectedIndex
		DataTable(4364, TargetRec1) = HourOf(cboGSatDayEndTime3.SelectedIndex)
		GSatESTIndex3(TargetRec1) = cboGSatEndStartTime3.SelectedIndex
		DataTable(4365, TargetRec1) = HourOf(cboGSatEndStartTime3.SelectedIndex)
		GSatEETIndex3(TargetRec1) = cboGSatEndEndTime3.SelectedIndex
		DataTable(4366, TargetRec1) = HourOf(cboGSatEndEndTime3.SelectedIndex)
		GSunSTIndex3(TargetRec1) = cboGSunDayStartTime3.SelectedIndex
		DataTable(4367, TargetRec1) = HourOf(cboGSunDayStartTime3.SelectedIndex)
		GSunETIndex3(TargetRec1) = cboGSunDayEndTime3.SelectedIndex
		DataTable(4368, TargetRec1) = HourOf(cboGSunDayEndTime3.SelectedIndex)
		GSunESTIndex3(TargetRec1) = cboGSunEndStartTime3.SelectedIndex
		DataTable(4369, TargetRec1) = HourOf(cboGSunEndStartTime3.SelectedIndex)
		GSunEETIndex3(TargetRec1) = cboGSunEndEndTime3.SelectedIndex
		DataTable(4370, TargetRec1) = HourOf(cboGSunEndEndTime3.SelectedIndex)
		DataTable(4371, TargetRec1) = Text1.Text
	End Sub

	'外気データ入力終了
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Call SetGaikiData()
		Me.Close()
		frmKakuData.Show()
		frmKakuData.lblOK(19).Visible = True
	End Sub

	'外気データ入力無し
	Private Sub Button1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button1.Click
		Me.Close()
		frmKakuData.Show()
	End Sub
End Class
