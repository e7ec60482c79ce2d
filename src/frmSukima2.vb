Option Strict Off
Option Explicit On
''' <summary>
''' 隙間風（外気との換気回数） editor of the space TargetRec1, opened from frmKakuData, which loads it with GetSukima2Data.
''' </summary>
Partial Friend Class frmSukima2

	Private Sub frmSukima2_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		TimeItems(Me.cboSKDayStartTime, Me.cboSKDayEndTime, Me.cboSKEndStartTime, Me.cboSKEndEndTime, Me.cboSKSatDayStartTime, Me.cboSKSatDayEndTime, Me.cboSKSatEndStartTime, Me.cboSKSatEndEndTime, Me.cboSKSunDayStartTime, Me.cboSKSunDayEndTime, Me.cboSKSunEndStartTime, Me.cboSKSunEndEndTime)
	End Sub

	''' <summary>
	''' Writes every field back to the rows and index arrays GetSukima2Data reads.
	''' </summary>
	Sub SetSukima2Data()
		DataTable(680, TargetRec1) = txt1(0).Text
		DataTable(681, TargetRec1) = txt2(0).Text
		DataTable(682, TargetRec1) = txt5(0).Text
		DataTable(683, TargetRec1) = txt6(0).Text
		SKDSTIndex1(TargetRec1) = cboSKDayStartTime(0).SelectedIndex
		SKDETIndex1(TargetRec1) = cboSKDayEndTime(0).SelectedIndex
		SKESTIndex1(TargetRec1) = cboSKEndStartTime(0).SelectedIndex
		SKEETIndex1(TargetRec1) = cboSKEndEndTime(0).SelectedIndex
		SKSatSTIndex1(TargetRec1) = cboSKSatDayStartTime(0).SelectedIndex
		SKSatETIndex1(TargetRec1) = cboSKSatDayEndTime(0).SelectedIndex
		SKSatESTIndex1(TargetRec1) = cboSKSatEndStartTime(0).SelectedIndex
		SKSatEETIndex1(TargetRec1) = cboSKSatEndEndTime(0).SelectedIndex
		SKSunSTIndex1(TargetRec1) = cboSKSunDayStartTime(0).SelectedIndex
		SKSunETIndex1(TargetRec1) = cboSKSunDayEndTime(0).SelectedIndex
		SKSunESTIndex1(TargetRec1) = cboSKSunEndStartTime(0).SelectedIndex
		SKSunEETIndex1(TargetRec1) = cboSKSunEndEndTime(0).SelectedIndex
		DataTable(688, TargetRec1) = txt1(1).Text
		DataTable(689, TargetRec1) = txt2(1).Text
		DataTable(690, TargetRec1) = txt5(1).Text
		DataTable(691, TargetRec1) = txt6(1).Text
		SKDSTIndex2(TargetRec1) = cboSKDayStartTime(1).SelectedIndex
		SKDETIndex2(TargetRec1) = cboSKDayEndTime(1).SelectedIndex
		SKESTIndex2(TargetRec1) = cboSKEndStartTime(1).SelectedIndex
		SKEETIndex2(TargetRec1) = cboSKEndEndTime(1).SelectedIndex
		SKSatSTIndex2(TargetRec1) = cboSKSatDayStartTime(1).SelectedIndex
		SKSatETIndex2(TargetRec1) = cboSKSatDayEndTime(1).SelectedIndex
		SKSatESTIndex2(TargetRec1) = cboSKSatEndStartTime(1).SelectedIndex
		SKSatEETIndex2(TargetRec1) = cboSKSatEndEndTime(1).SelectedIndex
		SKSunSTIndex2(TargetRec1) = cboSKSunDayStartTime(1).SelectedIndex
		SKSunETIndex2(TargetRec1) = cboSKSunDayEndTime(1).SelectedIndex
		SKSunESTIndex2(TargetRec1) = cboSKSunEndStartTime(1).SelectedIndex
		SKSunEETIndex2(TargetRec1) = cboSKSunEndEndTime(1).SelectedIndex
		DataTable(696, TargetRec1) = txt1(2).Text
		DataTable(697, TargetRec1) = txt2(2).Text
		DataTable(698, TargetRec1) = txt5(2).Text
		DataTable(699, TargetRec1) = txt6(2).Text
		SKDSTIndex3(TargetRec1) = cboSKDayStartTime(2).SelectedIndex
		SKDETIndex3(TargetRec1) = cboSKDayEndTime(2).SelectedIndex
		SKESTIndex3(TargetRec1) = cboSKEndStartTime(2).SelectedIndex
		SKEETIndex3(TargetRec1) = cboSKEndEndTime(2).SelectedIndex
		SKSatSTIndex3(TargetRec1) = cboSKSatDayStartTime(2).SelectedIndex
		SKSatETIndex3(TargetRec1) = cboSKSatDayEndTime(2).SelectedIndex
		SKSatESTIndex3(TargetRec1) = cboSKSatEndStartTime(2).SelectedIndex
		SKSatEETIndex3(TargetRec1) = cboSKSatEndEndTime(2).SelectedIndex
		SKSunSTIndex3(TargetRec1) = cboSKSunDayStartTime(2).SelectedIndex
		SKSunETIndex3(TargetRec1) = cboSKSunDayEndTime(2).SelectedIndex
		SKSunESTIndex3(TargetRec1) = cboSKSunEndStartTime(2).SelectedIndex
		SKSunEETIndex3(TargetRec1) = cboSKSunEndEndTime(2).SelectedIndex
		DataTable(704, TargetRec1) = txt1(3).Text
		DataTable(705, TargetRec1) = txt2(3).Text
		DataTable(706, TargetRec1) = txt5(3).Text
		DataTable(707, TargetRec1) = txt6(3).Text
		SKDSTIndex4(TargetRec1) = cboSKDayStartTime(3).SelectedIndex
		SKDETIndex4(TargetRec1) = cboSKDayEndTime(3).SelectedIndex
		SKESTIndex4(TargetRec1) = cboSKEndStartTime(3).SelectedIndex
		SKEETIndex4(TargetRec1) = cboSKEndEndTime(3).SelectedIndex
		SKSatSTIndex4(TargetRec1) = cboSKSatDayStartTime(3).SelectedIndex
		SKSatETIndex4(TargetRec1) = cboSKSatDayEndTime(3).SelectedIndex
		SKSatESTIndex4(TargetRec1) = cboSKSatEndStartTime(3).SelectedIndex
		SKSatEETIndex4(TargetRec1) = cboSKSatEndEndTime(3).SelectedIndex
		SKSunSTIndex4(TargetRec1) = cboSKSunDayStartTime(3).SelectedIndex
		SKSunETIndex4(TargetRec1) = cboSKSunDayEndTime(3).SelectedIndex
		SKSunESTIndex4(TargetRec1) = cboSKSunEndStartTime(3).SelectedIndex
		SKSunEETIndex4(TargetRec1) = cboSKSunEndEndTime(3).SelectedIndex
		DataTable(712, TargetRec1) = txt1(4).Text
		DataTable(713, TargetRec1) = txt2(4).Text
		DataTable(714, TargetRec1) = txt5(4).Text
		DataTable(715, TargetRec1) = txt6(4).Text
		SKDSTIndex5(TargetRec1) = cboSKDayStartTime(4).SelectedIndex
		SKDETIndex5(TargetRec1) = cboSKDayEndTime(4).SelectedIndex
		SKESTIndex5(TargetRec1) = cboSKEndStartTime(4).SelectedIndex
		SKEETIndex5(TargetRec1) = cboSKEndEndTime(4).SelectedIndex
		SKSatSTIndex5(TargetRec1) = cboSKSatDayStartTime(4).SelectedIndex
		SKSatETIndex5(TargetRec1) = cboSKSatDayEndTime(4).SelectedIndex
		SKSatESTIndex5(TargetRec1) = cboSKSatEndStartTime(4).SelectedIndex
		SKSatEETIndex5(TargetRec1) = cboSKSatEndEndTime(4).SelectedIndex
		SKSunSTIndex5(TargetRec1) = cboSKSunDayStartTime(4).SelectedIndex
		SKSunETIndex5(TargetRec1) = cboSKSunDayEndTime(4).SelectedIndex
		SKSunESTIndex5(TargetRec1) = cboSKSunEndStartTime(4).SelectedIndex
		SKSunEETIndex5(TargetRec1) = cboSKSunEndEndTime(4).SelectedIndex
		DataTable(720, TargetRec1) = txt1(5).Text
		DataTable(721, TargetRec1) = txt2(5).Text
		DataTable(722, TargetRec1) = txt5(5).Text
		DataTable(723, TargetRec1) = txt6(5).Text
		SKDSTIndex6(TargetRec1) = cboSKDayStartTime(5).SelectedIndex
		SKDETIndex6(TargetRec1) = cboSKDayEndTime(5).SelectedIndex
		SKESTIndex6(TargetRec1) = cboSKEndStartTime(5).SelectedIndex
		SKEETIndex6(TargetRec1) = cboSKEndEndTime(5).SelectedIndex
		SKSatSTIndex6(TargetRec1) = cboSKSatDayStartTime(5).SelectedIndex
		SKSatETIndex6(TargetRec1) = cboSKSatDayEndTime(5).SelectedIndex
		SKSatESTIndex6(TargetRec1) = cboSKSatEndStartTime(5).SelectedIndex
		SKSatEETIndex6(TargetRec1) = cboSKSatEndEndTime(5).SelectedIndex
		SKSunSTIndex6(TargetRec1) = cboSKSunDayStartTime(5).SelectedIndex
		SKSunETIndex6(TargetRec1) = cboSKSunDayEndTime(5).SelectedIndex
		SKSunESTIndex6(TargetRec1) = cboSKSunEndStartTime(5).SelectedIndex
		SKSunEETIndex6(TargetRec1) = cboSKSunEndEndTime(5).SelectedIndex
		DataTable(1302, TargetRec1) = txt1(6).Text
		DataTable(1303, TargetRec1) = txt2(6).Text
		DataTable(1304, TargetRec1) = txt5(6).Text
		DataTable(1305, TargetRec1) = txt6(6).Text
		SKDSTIndex7(TargetRec1) = cboSKDayStartTime(6).SelectedIndex
		SKDETIndex7(TargetRec1) = cboSKDayEndTime(6).SelectedIndex
		SKESTIndex7(TargetRec1) = cboSKEndStartTime(6).SelectedIndex
		SKEETIndex7(TargetRec1) = cboSKEndEndTime(6).SelectedIndex
		SKSatSTIndex7(TargetRec1) = cboSKSatDayStartTime(6).SelectedIndex
		SKSatETIndex7(TargetRec1) = cboSKSatDayEndTime(6).SelectedIndex
		SKSatESTIndex7(TargetRec1) = cboSKSatEndStartTime(6).SelectedIndex
		SKSatEETIndex7(TargetRec1) = cboSKSatEndEndTime(6).SelectedIndex
		SKSunSTIndex7(TargetRec1) = cboSKSunDayStartTime(6).SelectedIndex
		SKSunETIndex7(TargetRec1) = cboSKSunDayEndTime(6).SelectedIndex
		SKSunESTIndex7(TargetRec1) = cboSKSunEndStartTime(6).SelectedIndex
		SKSunEETIndex7(TargetRec1) = cboSKSunEndEndTime(6).SelectedIndex
		DataTable(1310, TargetRec1) = txt1(7).Text
		DataTable(1311, TargetRec1) = txt2(7).Text
		DataTable(1312, TargetRec1) = txt5(7).Text
		DataTable(1313, TargetRec1) = txt6(7).Text
		SKDSTIndex8(TargetRec1) = cboSKDayStartTime(7).SelectedIndex
		SKDETIndex8(TargetRec1) = cboSKDayEndTime(7).SelectedIndex
		SKESTIndex8(TargetRec1) = cboSKEndStartTime(7).SelectedIndex
		SKEETIndex8(TargetRec1) = cboSKEndEndTime(7).SelectedIndex
		SKSatSTIndex8(TargetRec1) = cboSKSatDayStartTime(7).SelectedIndex
		SKSatETIndex8(TargetRec1) = cboSKSatDayEndTime(7).SelectedIndex
		SKSatESTIndex8(TargetRec1) = cboSKSatEndStartTime(7).SelectedIndex
		SKSatEETIndex8(TargetRec1) = cboSKSatEndEndTime(7).SelectedIndex
		SKSunSTIndex8(TargetRec1) = cboSKSunDayStartTime(7).SelectedIndex
		SKSunETIndex8(TargetRec1) = cboSKSunDayEndTime(7).SelectedIndex
		SKSunESTIndex8(TargetRec1) = cboSKSunEndStartTime(7).SelectedIndex
		SKSunEETIndex8(TargetRec1) = cboSKSunEndEndTime(7).SelectedIndex
		DataTable(1318, TargetRec1) = txt1(8).Text
		DataTable(1319, TargetRec1) = txt2(8).Text
		DataTable(1320, TargetRec1) = txt5(8).Text
		DataTable(1321, TargetRec1) = txt6(8).Text
		SKDSTIndex9(TargetRec1) = cboSKDayStartTime(8).SelectedIndex
		SKDETIndex9(TargetRec1) = cboSKDayEndTime(8).SelectedIndex
		SKESTIndex9(TargetRec1) = cboSKEndStartTime(8).SelectedIndex
		SKEETIndex9(TargetRec1) = cboSKEndEndTime(8).SelectedIndex
		SKSatSTIndex9(TargetRec1) = cboSKSatDayStartTime(8).SelectedIndex
		SKSatETIndex9(TargetRec1) = cboSKSatDayEndTime(8).SelectedIndex
		SKSatESTIndex9(TargetRec1) = cboSKSatEndStartTime(8).SelectedIndex
		SKSatEETIndex9(TargetRec1) = cboSKSatEndEndTime(8).SelectedIndex
		SKSunSTIndex9(TargetRec1) = cboSKSunDayStartTime(8).SelectedIndex
		SKSunETIndex9(TargetRec1) = cboSKSunDayEndTime(8).SelectedIndex
		SKSunESTIndex9(TargetRec1) = cboSKSunEndStartTime(8).SelectedIndex
		SKSunEETIndex9(TargetRec1) = cboSKSunEndEndTime(8).SelectedIndex
		DataTable(1326, TargetRec1) = txt1(9).Text
		DataTable(1327, TargetRec1) = txt2(9).Text
		DataTable(1328, TargetRec1) = txt5(9).Text
		DataTable(1329, TargetRec1) = txt6(9).Text
		SKDSTIndex10(TargetRec1) = cboSKDayStartTime(9).SelectedIndex
		SKDETIndex10(TargetRec1) = cboSKDayEndTime(9).SelectedIndex
		SKESTIndex10(TargetRec1) = cboSKEndStartTime(9).SelectedIndex
		SKEETIndex10(TargetRec1) = cboSKEndEndTime(9).SelectedIndex
		SKSatSTIndex10(TargetRec1) = cboSKSatDayStartTime(9).SelectedIndex
		SKSatETIndex10(TargetRec1) = cboSKSatDayEndTime(9).SelectedIndex
		SKSatESTIndex10(TargetRec1) = cboSKSatEndStartTime(9).SelectedIndex
		SKSatEETIndex10(TargetRec1) = cboSKSatEndEndTime(9).SelectedIndex
		SKSunSTIndex10(TargetRec1) = cboSKSunDayStartTime(9).SelectedIndex
		SKSunETIndex10(TargetRec1) = cboSKSunDayEndTime(9).SelectedIndex
		SKSunESTIndex10(TargetRec1) = cboSKSunEndStartTime(9).SelectedIndex
		SKSunEETIndex10(TargetRec1) = cboSKSunEndEndTime(9).SelectedIndex
		DataTable(1099, TargetRec1) = Text1.Text
		DataTable(1334, TargetRec1) = txt3(0).Text
		DataTable(1335, TargetRec1) = txt3(1).Text
		DataTable(1336, TargetRec1) = txt3(2).Text
		DataTable(1337, TargetRec1) = txt3(3).Text
		DataTable(1338, TargetRec1) = txt3(4).Text
		DataTable(1339, TargetRec1) = txt3(5).Text
		DataTable(1340, TargetRec1) = txt3(6).Text
		DataTable(1341, TargetRec1) = txt3(7).Text
		DataTable(1342, TargetRec1) = txt3(8).Text
		DataTable(1343, TargetRec1) = txt3(9).Text
	End Sub

	'隙間風（外気との換気回数）データ入力終了
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Call SetSukima2Data()
		Me.Close()
		frmKakuData.Show()
		frmKakuData.lblOK(13).Visible = True
	End Sub

	'隙間風（外気との換気回数）データ入力無し
	Private Sub Button1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button1.Click
		Me.Close()
		frmKakuData.Show()
	End Sub
End Class
