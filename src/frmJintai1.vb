Option Strict Off
Option Explicit On
''' <summary>
''' 人体 editor of the space TargetRec1, opened from frmKakuData, which loads it with GetJintai1Data.
''' </summary>
Partial Friend Class frmJintai1

	Private Sub frmJintai1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		TimeItems(Me.cboJDayInTime, Me.cboJDayOutTime, Me.cboJEndInTime, Me.cboJEndOutTime, Me.cboJSatInTime, Me.cboJSatOutTime, Me.cboJSunInTime, Me.cboJSunOutTime, Me.cboJSatEndInTime, Me.cboJSatEndOutTime, Me.cboJSunEndInTime, Me.cboJSunEndOutTime)
	End Sub

	''' <summary>
	''' Writes every field back to the rows and index arrays GetJintai1Data reads.
	''' </summary>
	Sub SetJintai1Data()
		DataTable(795, TargetRec1) = txt1(0).Text
		DataTable(796, TargetRec1) = txt2(0).Text
		DataTable(797, TargetRec1) = txt5(0).Text
		DataTable(798, TargetRec1) = txt6(0).Text
		DataTable(799, TargetRec1) = txt7(0).Text
		JDITIndex1(TargetRec1) = cboJDayInTime(0).SelectedIndex
		JDOTIndex1(TargetRec1) = cboJDayOutTime(0).SelectedIndex
		JEITIndex1(TargetRec1) = cboJEndInTime(0).SelectedIndex
		JEOTIndex1(TargetRec1) = cboJEndOutTime(0).SelectedIndex
		JSatITIndex1(TargetRec1) = cboJSatInTime(0).SelectedIndex
		JSatOTIndex1(TargetRec1) = cboJSatOutTime(0).SelectedIndex
		JSunITIndex1(TargetRec1) = cboJSunInTime(0).SelectedIndex
		JSunOTIndex1(TargetRec1) = cboJSunOutTime(0).SelectedIndex
		JSatEITIndex1(TargetRec1) = cboJSatEndInTime(0).SelectedIndex
		JSatEOTIndex1(TargetRec1) = cboJSatEndOutTime(0).SelectedIndex
		JSunEITIndex1(TargetRec1) = cboJSunEndInTime(0).SelectedIndex
		JSunEOTIndex1(TargetRec1) = cboJSunEndOutTime(0).SelectedIndex
		DataTable(802, TargetRec1) = txt1(1).Text
		DataTable(803, TargetRec1) = txt2(1).Text
		DataTable(804, TargetRec1) = txt5(1).Text
		DataTable(805, TargetRec1) = txt6(1).Text
		DataTable(806, TargetRec1) = txt7(1).Text
		JDITIndex2(TargetRec1) = cboJDayInTime(1).SelectedIndex
		JDOTIndex2(TargetRec1) = cboJDayOutTime(1).SelectedIndex
		JEITIndex2(TargetRec1) = cboJEndInTime(1).SelectedIndex
		JEOTIndex2(TargetRec1) = cboJEndOutTime(1).SelectedIndex
		JSatITIndex2(TargetRec1) = cboJSatInTime(1).SelectedIndex
		JSatOTIndex2(TargetRec1) = cboJSatOutTime(1).SelectedIndex
		JSunITIndex2(TargetRec1) = cboJSunInTime(1).SelectedIndex
		JSunOTIndex2(TargetRec1) = cboJSunOutTime(1).SelectedIndex
		JSatEITIndex2(TargetRec1) = cboJSatEndInTime(1).SelectedIndex
		JSatEOTIndex2(TargetRec1) = cboJSatEndOutTime(1).SelectedIndex
		JSunEITIndex2(TargetRec1) = cboJSunEndInTime(1).SelectedIndex
		JSunEOTIndex2(TargetRec1) = cboJSunEndOutTime(1).SelectedIndex
		DataTable(809, TargetRec1) = txt1(2).Text
		DataTable(810, TargetRec1) = txt2(2).Text
		DataTable(811, TargetRec1) = txt5(2).Text
		DataTable(812, TargetRec1) = txt6(2).Text
		DataTable(813, TargetRec1) = txt7(2).Text
		JDITIndex3(TargetRec1) = cboJDayInTime(2).SelectedIndex
		JDOTIndex3(TargetRec1) = cboJDayOutTime(2).SelectedIndex
		JEITIndex3(TargetRec1) = cboJEndInTime(2).SelectedIndex
		JEOTIndex3(TargetRec1) = cboJEndOutTime(2).SelectedIndex
		JSatITIndex3(TargetRec1) = cboJSatInTime(2).SelectedIndex
		JSatOTIndex3(TargetRec1) = cboJSatOutTime(2).SelectedIndex
		JSunITIndex3(TargetRec1) = cboJSunInTime(2).SelectedIndex
		JSunOTIndex3(TargetRec1) = cboJSunOutTime(2).SelectedIndex
		JSatEITIndex3(TargetRec1) = cboJSatEndInTime(2).SelectedIndex
		JSatEOTIndex3(TargetRec1) = cboJSatEndOutTime(2).SelectedIndex
		JSunEITIndex3(TargetRec1) = cboJSunEndInTime(2).SelectedIndex
		JSunEOTIndex3(TargetRec1) = cboJSunEndOutTime(2).SelectedIndex
		DataTable(816, TargetRec1) = txt1(3).Text
		DataTable(817, TargetRec1) = txt2(3).Text
		DataTable(818, TargetRec1) = txt5(3).Text
		DataTable(819, TargetRec1) = txt6(3).Text
		DataTable(820, TargetRec1) = txt7(3).Text
		JDITIndex4(TargetRec1) = cboJDayInTime(3).SelectedIndex
		JDOTIndex4(TargetRec1) = cboJDayOutTime(3).SelectedIndex
		JEITIndex4(TargetRec1) = cboJEndInTime(3).SelectedIndex
		JEOTIndex4(TargetRec1) = cboJEndOutTime(3).SelectedIndex
		JSatITIndex4(TargetRec1) = cboJSatInTime(3).SelectedIndex
		JSatOTIndex4(TargetRec1) = cboJSatOutTime(3).SelectedIndex
		JSunITIndex4(TargetRec1) = cboJSunInTime(3).SelectedIndex
		JSunOTIndex4(TargetRec1) = cboJSunOutTime(3).SelectedIndex
		JSatEITIndex4(TargetRec1) = cboJSatEndInTime(3).SelectedIndex
		JSatEOTIndex4(TargetRec1) = cboJSatEndOutTime(3).SelectedIndex
		JSunEITIndex4(TargetRec1) = cboJSunEndInTime(3).SelectedIndex
		JSunEOTIndex4(TargetRec1) = cboJSunEndOutTime(3).SelectedIndex
		DataTable(823, TargetRec1) = txt1(4).Text
		DataTable(824, TargetRec1) = txt2(4).Text
		DataTable(825, TargetRec1) = txt5(4).Text
		DataTable(826, TargetRec1) = txt6(4).Text
		DataTable(827, TargetRec1) = txt7(4).Text
		JDITIndex5(TargetRec1) = cboJDayInTime(4).SelectedIndex
		JDOTIndex5(TargetRec1) = cboJDayOutTime(4).SelectedIndex
		JEITIndex5(TargetRec1) = cboJEndInTime(4).SelectedIndex
		JEOTIndex5(TargetRec1) = cboJEndOutTime(4).SelectedIndex
		JSatITIndex5(TargetRec1) = cboJSatInTime(4).SelectedIndex
		JSatOTIndex5(TargetRec1) = cboJSatOutTime(4).SelectedIndex
		JSunITIndex5(TargetRec1) = cboJSunInTime(4).SelectedIndex
		JSunOTIndex5(TargetRec1) = cboJSunOutTime(4).SelectedIndex
		JSatEITIndex5(TargetRec1) = cboJSatEndInTime(4).SelectedIndex
		JSatEOTIndex5(TargetRec1) = cboJSatEndOutTime(4).SelectedIndex
		JSunEITIndex5(TargetRec1) = cboJSunEndInTime(4).SelectedIndex
		JSunEOTIndex5(TargetRec1) = cboJSunEndOutTime(4).SelectedIndex
		DataTable(830, TargetRec1) = txt1(5).Text
		DataTable(831, TargetRec1) = txt2(5).Text
		DataTable(832, TargetRec1) = txt5(5).Text
		DataTable(833, TargetRec1) = txt6(5).Text
		DataTable(834, TargetRec1) = txt7(5).Text
		JDITIndex6(TargetRec1) = cboJDayInTime(5).SelectedIndex
		JDOTIndex6(TargetRec1) = cboJDayOutTime(5).SelectedIndex
		JEITIndex6(TargetRec1) = cboJEndInTime(5).SelectedIndex
		JEOTIndex6(TargetRec1) = cboJEndOutTime(5).SelectedIndex
		JSatITIndex6(TargetRec1) = cboJSatInTime(5).SelectedIndex
		JSatOTIndex6(TargetRec1) = cboJSatOutTime(5).SelectedIndex
		JSunITIndex6(TargetRec1) = cboJSunInTime(5).SelectedIndex
		JSunOTIndex6(TargetRec1) = cboJSunOutTime(5).SelectedIndex
		JSatEITIndex6(TargetRec1) = cboJSatEndInTime(5).SelectedIndex
		JSatEOTIndex6(TargetRec1) = cboJSatEndOutTime(5).SelectedIndex
		JSunEITIndex6(TargetRec1) = cboJSunEndInTime(5).SelectedIndex
		JSunEOTIndex6(TargetRec1) = cboJSunEndOutTime(5).SelectedIndex
		DataTable(837, TargetRec1) = txt1(6).Text
		DataTable(838, TargetRec1) = txt2(6).Text
		DataTable(839, TargetRec1) = txt5(6).Text
		DataTable(840, TargetRec1) = txt6(6).Text
		DataTable(841, TargetRec1) = txt7(6).Text
		JDITIndex7(TargetRec1) = cboJDayInTime(6).SelectedIndex
		JDOTIndex7(TargetRec1) = cboJDayOutTime(6).SelectedIndex
		JEITIndex7(TargetRec1) = cboJEndInTime(6).SelectedIndex
		JEOTIndex7(TargetRec1) = cboJEndOutTime(6).SelectedIndex
		JSatITIndex7(TargetRec1) = cboJSatInTime(6).SelectedIndex
		JSatOTIndex7(TargetRec1) = cboJSatOutTime(6).SelectedIndex
		JSunITIndex7(TargetRec1) = cboJSunInTime(6).SelectedIndex
		JSunOTIndex7(TargetRec1) = cboJSunOutTime(6).SelectedIndex
		JSatEITIndex7(TargetRec1) = cboJSatEndInTime(6).SelectedIndex
		JSatEOTIndex7(TargetRec1) = cboJSatEndOutTime(6).SelectedIndex
		JSunEITIndex7(TargetRec1) = cboJSunEndInTime(6).SelectedIndex
		JSunEOTIndex7(TargetRec1) = cboJSunEndOutTime(6).SelectedIndex
		DataTable(844, TargetRec1) = txt1(7).Text
		DataTable(845, TargetRec1) = txt2(7).Text
		DataTable(846, TargetRec1) = txt5(7).Text
		DataTable(847, TargetRec1) = txt6(7).Text
		DataTable(848, TargetRec1) = txt7(7).Text
		JDITIndex8(TargetRec1) = cboJDayInTime(7).SelectedIndex
		JDOTIndex8(TargetRec1) = cboJDayOutTime(7).SelectedIndex
		JEITIndex8(TargetRec1) = cboJEndInTime(7).SelectedIndex
		JEOTIndex8(TargetRec1) = cboJEndOutTime(7).SelectedIndex
		JSatITIndex8(TargetRec1) = cboJSatInTime(7).SelectedIndex
		JSatOTIndex8(TargetRec1) = cboJSatOutTime(7).SelectedIndex
		JSunITIndex8(TargetRec1) = cboJSunInTime(7).SelectedIndex
		JSunOTIndex8(TargetRec1) = cboJSunOutTime(7).SelectedIndex
		JSatEITIndex8(TargetRec1) = cboJSatEndInTime(7).SelectedIndex
		JSatEOTIndex8(TargetRec1) = cboJSatEndOutTime(7).SelectedIndex
		JSunEITIndex8(TargetRec1) = cboJSunEndInTime(7).SelectedIndex
		JSunEOTIndex8(TargetRec1) = cboJSunEndOutTime(7).SelectedIndex
		DataTable(851, TargetRec1) = txt1(8).Text
		DataTable(852, TargetRec1) = txt2(8).Text
		DataTable(853, TargetRec1) = txt5(8).Text
		DataTable(854, TargetRec1) = txt6(8).Text
		DataTable(855, TargetRec1) = txt7(8).Text
		JDITIndex9(TargetRec1) = cboJDayInTime(8).SelectedIndex
		JDOTIndex9(TargetRec1) = cboJDayOutTime(8).SelectedIndex
		JEITIndex9(TargetRec1) = cboJEndInTime(8).SelectedIndex
		JEOTIndex9(TargetRec1) = cboJEndOutTime(8).SelectedIndex
		JSatITIndex9(TargetRec1) = cboJSatInTime(8).SelectedIndex
		JSatOTIndex9(TargetRec1) = cboJSatOutTime(8).SelectedIndex
		JSunITIndex9(TargetRec1) = cboJSunInTime(8).SelectedIndex
		JSunOTIndex9(TargetRec1) = cboJSunOutTime(8).SelectedIndex
		JSatEITIndex9(TargetRec1) = cboJSatEndInTime(8).SelectedIndex
		JSatEOTIndex9(TargetRec1) = cboJSatEndOutTime(8).SelectedIndex
		JSunEITIndex9(TargetRec1) = cboJSunEndInTime(8).SelectedIndex
		JSunEOTIndex9(TargetRec1) = cboJSunEndOutTime(8).SelectedIndex
		DataTable(858, TargetRec1) = txt1(9).Text
		DataTable(859, TargetRec1) = txt2(9).Text
		DataTable(860, TargetRec1) = txt5(9).Text
		DataTable(861, TargetRec1) = txt6(9).Text
		DataTable(862, TargetRec1) = txt7(9).Text
		JDITIndex10(TargetRec1) = cboJDayInTime(9).SelectedIndex
		JDOTIndex10(TargetRec1) = cboJDayOutTime(9).SelectedIndex
		JEITIndex10(TargetRec1) = cboJEndInTime(9).SelectedIndex
		JEOTIndex10(TargetRec1) = cboJEndOutTime(9).SelectedIndex
		JSatITIndex10(TargetRec1) = cboJSatInTime(9).SelectedIndex
		JSatOTIndex10(TargetRec1) = cboJSatOutTime(9).SelectedIndex
		JSunITIndex10(TargetRec1) = cboJSunInTime(9).SelectedIndex
		JSunOTIndex10(TargetRec1) = cboJSunOutTime(9).SelectedIndex
		JSatEITIndex10(TargetRec1) = cboJSatEndInTime(9).SelectedIndex
		JSatEOTIndex10(TargetRec1) = cboJSatEndOutTime(9).SelectedIndex
		JSunEITIndex10(TargetRec1) = cboJSunEndInTime(9).SelectedIndex
		JSunEOTIndex10(TargetRec1) = cboJSunEndOutTime(9).SelectedIndex
		DataTable(865, TargetRec1) = txt1(10).Text
		DataTable(866, TargetRec1) = txt2(10).Text
		DataTable(867, TargetRec1) = txt5(10).Text
		DataTable(868, TargetRec1) = txt6(10).Text
		DataTable(869, TargetRec1) = txt7(10).Text
		JDITIndex11(TargetRec1) = cboJDayInTime(10).SelectedIndex
		JDOTIndex11(TargetRec1) = cboJDayOutTime(10).SelectedIndex
		JEITIndex11(TargetRec1) = cboJEndInTime(10).SelectedIndex
		JEOTIndex11(TargetRec1) = cboJEndOutTime(10).SelectedIndex
		JSatITIndex11(TargetRec1) = cboJSatInTime(10).SelectedIndex
		JSatOTIndex11(TargetRec1) = cboJSatOutTime(10).SelectedIndex
		JSunITIndex11(TargetRec1) = cboJSunInTime(10).SelectedIndex
		JSunOTIndex11(TargetRec1) = cboJSunOutTime(10).SelectedIndex
		JSatEITIndex11(TargetRec1) = cboJSatEndInTime(10).SelectedIndex
		JSatEOTIndex11(TargetRec1) = cboJSatEndOutTime(10).SelectedIndex
		JSunEITIndex11(TargetRec1) = cboJSunEndInTime(10).SelectedIndex
		JSunEOTIndex11(TargetRec1) = cboJSunEndOutTime(10).SelectedIndex
		DataTable(872, TargetRec1) = txt1(11).Text
		DataTable(873, TargetRec1) = txt2(11).Text
		DataTable(874, TargetRec1) = txt5(11).Text
		DataTable(875, TargetRec1) = txt6(11).Text
		DataTable(876, TargetRec1) = txt7(11).Text
		JDITIndex12(TargetRec1) = cboJDayInTime(11).SelectedIndex
		JDOTIndex12(TargetRec1) = cboJDayOutTime(11).SelectedIndex
		JEITIndex12(TargetRec1) = cboJEndInTime(11).SelectedIndex
		JEOTIndex12(TargetRec1) = cboJEndOutTime(11).SelectedIndex
		JSatITIndex12(TargetRec1) = cboJSatInTime(11).SelectedIndex
		JSatOTIndex12(TargetRec1) = cboJSatOutTime(11).SelectedIndex
		JSunITIndex12(TargetRec1) = cboJSunInTime(11).SelectedIndex
		JSunOTIndex12(TargetRec1) = cboJSunOutTime(11).SelectedIndex
		JSatEITIndex12(TargetRec1) = cboJSatEndInTime(11).SelectedIndex
		JSatEOTIndex12(TargetRec1) = cboJSatEndOutTime(11).SelectedIndex
		JSunEITIndex12(TargetRec1) = cboJSunEndInTime(11).SelectedIndex
		JSunEOTIndex12(TargetRec1) = cboJSunEndOutTime(11).SelectedIndex
		DataTable(1101, TargetRec1) = Text1.Text
	End Sub

	'人体データ入力終了
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Call SetJintai1Data()
		Me.Close()
		frmKakuData.Show()
		frmKakuData.lblOK(16).Visible = True
	End Sub

	'人体データ入力無し
	Private Sub Button1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button1.Click
		Me.Close()
		frmKakuData.Show()
	End Sub
End Class
