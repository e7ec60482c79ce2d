Option Strict Off
Option Explicit On
''' <summary>
''' 機器 editor of the space TargetRec1, opened from frmKakuData, which loads it with GetKiguData.
''' </summary>
Partial Friend Class frmKigu

	Private Sub frmKigu_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		TimeItems(Me.cboKDayStartTime, Me.cboKDayEndTime, Me.cboKEndStartTime, Me.cboKEndEndTime, Me.cboKSatDayStartTime, Me.cboKSatDayEndTime, Me.cboKSatEndStartTime, Me.cboKSatEndEndTime, Me.cboKSunDayStartTime, Me.cboKSunDayEndTime, Me.cboKSunEndStartTime, Me.cboKSunEndEndTime)
	End Sub

	''' <summary>
	''' Writes every field back to the rows and index arrays GetKiguData reads.
	''' </summary>
	Sub SetKiguData()
		DataTable(963, TargetRec1) = txt1(0).Text
		DataTable(964, TargetRec1) = txt2(0).Text
		DataTable(965, TargetRec1) = txt5(0).Text
		DataTable(966, TargetRec1) = txt6(0).Text
		KDSTIndex1(TargetRec1) = cboKDayStartTime(0).SelectedIndex
		KDETIndex1(TargetRec1) = cboKDayEndTime(0).SelectedIndex
		KESTIndex1(TargetRec1) = cboKEndStartTime(0).SelectedIndex
		KEETIndex1(TargetRec1) = cboKEndEndTime(0).SelectedIndex
		KSatSTIndex1(TargetRec1) = cboKSatDayStartTime(0).SelectedIndex
		KSatETIndex1(TargetRec1) = cboKSatDayEndTime(0).SelectedIndex
		KSatESTIndex1(TargetRec1) = cboKSatEndStartTime(0).SelectedIndex
		KSatEETIndex1(TargetRec1) = cboKSatEndEndTime(0).SelectedIndex
		KSunSTIndex1(TargetRec1) = cboKSunDayStartTime(0).SelectedIndex
		KSunETIndex1(TargetRec1) = cboKSunDayEndTime(0).SelectedIndex
		KSunESTIndex1(TargetRec1) = cboKSunEndStartTime(0).SelectedIndex
		KSunEETIndex1(TargetRec1) = cboKSunEndEndTime(0).SelectedIndex
		DataTable(971, TargetRec1) = txt1(1).Text
		DataTable(972, TargetRec1) = txt2(1).Text
		DataTable(973, TargetRec1) = txt5(1).Text
		DataTable(974, TargetRec1) = txt6(1).Text
		KDSTIndex2(TargetRec1) = cboKDayStartTime(1).SelectedIndex
		KDETIndex2(TargetRec1) = cboKDayEndTime(1).SelectedIndex
		KESTIndex2(TargetRec1) = cboKEndStartTime(1).SelectedIndex
		KEETIndex2(TargetRec1) = cboKEndEndTime(1).SelectedIndex
		KSatSTIndex2(TargetRec1) = cboKSatDayStartTime(1).SelectedIndex
		KSatETIndex2(TargetRec1) = cboKSatDayEndTime(1).SelectedIndex
		KSatESTIndex2(TargetRec1) = cboKSatEndStartTime(1).SelectedIndex
		KSatEETIndex2(TargetRec1) = cboKSatEndEndTime(1).SelectedIndex
		KSunSTIndex2(TargetRec1) = cboKSunDayStartTime(1).SelectedIndex
		KSunETIndex2(TargetRec1) = cboKSunDayEndTime(1).SelectedIndex
		KSunESTIndex2(TargetRec1) = cboKSunEndStartTime(1).SelectedIndex
		KSunEETIndex2(TargetRec1) = cboKSunEndEndTime(1).SelectedIndex
		DataTable(979, TargetRec1) = txt1(2).Text
		DataTable(980, TargetRec1) = txt2(2).Text
		DataTable(981, TargetRec1) = txt5(2).Text
		DataTable(982, TargetRec1) = txt6(2).Text
		KDSTIndex3(TargetRec1) = cboKDayStartTime(2).SelectedIndex
		KDETIndex3(TargetRec1) = cboKDayEndTime(2).SelectedIndex
		KESTIndex3(TargetRec1) = cboKEndStartTime(2).SelectedIndex
		KEETIndex3(TargetRec1) = cboKEndEndTime(2).SelectedIndex
		KSatSTIndex3(TargetRec1) = cboKSatDayStartTime(2).SelectedIndex
		KSatETIndex3(TargetRec1) = cboKSatDayEndTime(2).SelectedIndex
		KSatESTIndex3(TargetRec1) = cboKSatEndStartTime(2).SelectedIndex
		KSatEETIndex3(TargetRec1) = cboKSatEndEndTime(2).SelectedIndex
		KSunSTIndex3(TargetRec1) = cboKSunDayStartTime(2).SelectedIndex
		KSunETIndex3(TargetRec1) = cboKSunDayEndTime(2).SelectedIndex
		KSunESTIndex3(TargetRec1) = cboKSunEndStartTime(2).SelectedIndex
		KSunEETIndex3(TargetRec1) = cboKSunEndEndTime(2).SelectedIndex
		DataTable(987, TargetRec1) = txt1(3).Text
		DataTable(988, TargetRec1) = txt2(3).Text
		DataTable(989, TargetRec1) = txt5(3).Text
		DataTable(990, TargetRec1) = txt6(3).Text
		KDSTIndex4(TargetRec1) = cboKDayStartTime(3).SelectedIndex
		KDETIndex4(TargetRec1) = cboKDayEndTime(3).SelectedIndex
		KESTIndex4(TargetRec1) = cboKEndStartTime(3).SelectedIndex
		KEETIndex4(TargetRec1) = cboKEndEndTime(3).SelectedIndex
		DataTable(995, TargetRec1) = txt1(4).Text
		DataTable(996, TargetRec1) = txt2(4).Text
		DataTable(997, TargetRec1) = txt5(4).Text
		DataTable(998, TargetRec1) = txt6(4).Text
		KDSTIndex5(TargetRec1) = cboKDayStartTime(4).SelectedIndex
		KDETIndex5(TargetRec1) = cboKDayEndTime(4).SelectedIndex
		KESTIndex5(TargetRec1) = cboKEndStartTime(4).SelectedIndex
		KEETIndex5(TargetRec1) = cboKEndEndTime(4).SelectedIndex
		KSatSTIndex5(TargetRec1) = cboKSatDayStartTime(4).SelectedIndex
		KSatETIndex5(TargetRec1) = cboKSatDayEndTime(4).SelectedIndex
		KSatESTIndex5(TargetRec1) = cboKSatEndStartTime(4).SelectedIndex
		KSatEETIndex5(TargetRec1) = cboKSatEndEndTime(4).SelectedIndex
		KSunSTIndex5(TargetRec1) = cboKSunDayStartTime(4).SelectedIndex
		KSunETIndex5(TargetRec1) = cboKSunDayEndTime(4).SelectedIndex
		KSunESTIndex5(TargetRec1) = cboKSunEndStartTime(4).SelectedIndex
		KSunEETIndex5(TargetRec1) = cboKSunEndEndTime(4).SelectedIndex
		DataTable(1003, TargetRec1) = txt1(5).Text
		DataTable(1004, TargetRec1) = txt2(5).Text
		DataTable(1005, TargetRec1) = txt5(5).Text
		DataTable(1006, TargetRec1) = txt6(5).Text
		KDSTIndex6(TargetRec1) = cboKDayStartTime(5).SelectedIndex
		KDETIndex6(TargetRec1) = cboKDayEndTime(5).SelectedIndex
		KESTIndex6(TargetRec1) = cboKEndStartTime(5).SelectedIndex
		KEETIndex6(TargetRec1) = cboKEndEndTime(5).SelectedIndex
		KSatSTIndex6(TargetRec1) = cboKSatDayStartTime(5).SelectedIndex
		KSatETIndex6(TargetRec1) = cboKSatDayEndTime(5).SelectedIndex
		KSatESTIndex6(TargetRec1) = cboKSatEndStartTime(5).SelectedIndex
		KSatEETIndex6(TargetRec1) = cboKSatEndEndTime(5).SelectedIndex
		KSunSTIndex6(TargetRec1) = cboKSunDayStartTime(5).SelectedIndex
		KSunETIndex6(TargetRec1) = cboKSunDayEndTime(5).SelectedIndex
		KSunESTIndex6(TargetRec1) = cboKSunEndStartTime(5).SelectedIndex
		KSunEETIndex6(TargetRec1) = cboKSunEndEndTime(5).SelectedIndex
		DataTable(1011, TargetRec1) = txt1(6).Text
		DataTable(1012, TargetRec1) = txt2(6).Text
		DataTable(1013, TargetRec1) = txt5(6).Text
		DataTable(1014, TargetRec1) = txt6(6).Text
		KDSTIndex7(TargetRec1) = cboKDayStartTime(6).SelectedIndex
		KDETIndex7(TargetRec1) = cboKDayEndTime(6).SelectedIndex
		KESTIndex7(TargetRec1) = cboKEndStartTime(6).SelectedIndex
		KEETIndex7(TargetRec1) = cboKEndEndTime(6).SelectedIndex
		DataTable(1019, TargetRec1) = txt1(7).Text
		DataTable(1020, TargetRec1) = txt2(7).Text
		DataTable(1021, TargetRec1) = txt5(7).Text
		DataTable(1022, TargetRec1) = txt6(7).Text
		KDSTIndex8(TargetRec1) = cboKDayStartTime(7).SelectedIndex
		KDETIndex8(TargetRec1) = cboKDayEndTime(7).SelectedIndex
		KESTIndex8(TargetRec1) = cboKEndStartTime(7).SelectedIndex
		KEETIndex8(TargetRec1) = cboKEndEndTime(7).SelectedIndex
		KSatSTIndex8(TargetRec1) = cboKSatDayStartTime(7).SelectedIndex
		KSatETIndex8(TargetRec1) = cboKSatDayEndTime(7).SelectedIndex
		KSatESTIndex8(TargetRec1) = cboKSatEndStartTime(7).SelectedIndex
		KSatEETIndex8(TargetRec1) = cboKSatEndEndTime(7).SelectedIndex
		KSunSTIndex8(TargetRec1) = cboKSunDayStartTime(7).SelectedIndex
		KSunETIndex8(TargetRec1) = cboKSunDayEndTime(7).SelectedIndex
		KSunESTIndex8(TargetRec1) = cboKSunEndStartTime(7).SelectedIndex
		KSunEETIndex8(TargetRec1) = cboKSunEndEndTime(7).SelectedIndex
		DataTable(1027, TargetRec1) = txt1(8).Text
		DataTable(1028, TargetRec1) = txt2(8).Text
		DataTable(1029, TargetRec1) = txt5(8).Text
		DataTable(1030, TargetRec1) = txt6(8).Text
		KDSTIndex9(TargetRec1) = cboKDayStartTime(8).SelectedIndex
		KDETIndex9(TargetRec1) = cboKDayEndTime(8).SelectedIndex
		KESTIndex9(TargetRec1) = cboKEndStartTime(8).SelectedIndex
		KEETIndex9(TargetRec1) = cboKEndEndTime(8).SelectedIndex
		DataTable(1035, TargetRec1) = txt1(9).Text
		DataTable(1036, TargetRec1) = txt2(9).Text
		DataTable(1037, TargetRec1) = txt5(9).Text
		DataTable(1038, TargetRec1) = txt6(9).Text
		KDSTIndex10(TargetRec1) = cboKDayStartTime(9).SelectedIndex
		KDETIndex10(TargetRec1) = cboKDayEndTime(9).SelectedIndex
		KESTIndex10(TargetRec1) = cboKEndStartTime(9).SelectedIndex
		KEETIndex10(TargetRec1) = cboKEndEndTime(9).SelectedIndex
		KSatSTIndex10(TargetRec1) = cboKSatDayStartTime(9).SelectedIndex
		KSatETIndex10(TargetRec1) = cboKSatDayEndTime(9).SelectedIndex
		KSatESTIndex10(TargetRec1) = cboKSatEndStartTime(9).SelectedIndex
		KSatEETIndex10(TargetRec1) = cboKSatEndEndTime(9).SelectedIndex
		KSunSTIndex10(TargetRec1) = cboKSunDayStartTime(9).SelectedIndex
		KSunETIndex10(TargetRec1) = cboKSunDayEndTime(9).SelectedIndex
		KSunESTIndex10(TargetRec1) = cboKSunEndStartTime(9).SelectedIndex
		KSunEETIndex10(TargetRec1) = cboKSunEndEndTime(9).SelectedIndex
		DataTable(1043, TargetRec1) = txt1(10).Text
		DataTable(1044, TargetRec1) = txt2(10).Text
		DataTable(1045, TargetRec1) = txt5(10).Text
		DataTable(1046, TargetRec1) = txt6(10).Text
		KDSTIndex11(TargetRec1) = cboKDayStartTime(10).SelectedIndex
		KDETIndex11(TargetRec1) = cboKDayEndTime(10).SelectedIndex
		KESTIndex11(TargetRec1) = cboKEndStartTime(10).SelectedIndex
		KEETIndex11(TargetRec1) = cboKEndEndTime(10).SelectedIndex
		KSatSTIndex11(TargetRec1) = cboKSatDayStartTime(10).SelectedIndex
		KSatETIndex11(TargetRec1) = cboKSatDayEndTime(10).SelectedIndex
		KSatESTIndex11(TargetRec1) = cboKSatEndStartTime(10).SelectedIndex
		KSatEETIndex11(TargetRec1) = cboKSatEndEndTime(10).SelectedIndex
		KSunSTIndex11(TargetRec1) = cboKSunDayStartTime(10).SelectedIndex
		KSunETIndex11(TargetRec1) = cboKSunDayEndTime(10).SelectedIndex
		KSunESTIndex11(TargetRec1) = cboKSunEndStartTime(10).SelectedIndex
		KSunEETIndex11(TargetRec1) = cboKSunEndEndTime(10).SelectedIndex
		DataTable(1051, TargetRec1) = txt1(11).Text
		DataTable(1052, TargetRec1) = txt2(11).Text
		DataTable(1053, TargetRec1) = txt5(11).Text
		DataTable(1054, TargetRec1) = txt6(11).Text
		KDSTIndex12(TargetRec1) = cboKDayStartTime(11).SelectedIndex
		KDETIndex12(TargetRec1) = cboKDayEndTime(11).SelectedIndex
		KESTIndex12(TargetRec1) = cboKEndStartTime(11).SelectedIndex
		KEETIndex12(TargetRec1) = cboKEndEndTime(11).SelectedIndex
		KSatSTIndex12(TargetRec1) = cboKSatDayStartTime(11).SelectedIndex
		KSatETIndex12(TargetRec1) = cboKSatDayEndTime(11).SelectedIndex
		KSatESTIndex12(TargetRec1) = cboKSatEndStartTime(11).SelectedIndex
		KSatEETIndex12(TargetRec1) = cboKSatEndEndTime(11).SelectedIndex
		KSunSTIndex12(TargetRec1) = cboKSunDayStartTime(11).SelectedIndex
		KSunETIndex12(TargetRec1) = cboKSunDayEndTime(11).SelectedIndex
		KSunESTIndex12(TargetRec1) = cboKSunEndStartTime(11).SelectedIndex
		KSunEETIndex12(TargetRec1) = cboKSunEndEndTime(11).SelectedIndex
		DataTable(1103, TargetRec1) = Text1.Text
	End Sub

	'機器データ入力終了
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Call SetKiguData()
		Me.Close()
		frmKakuData.Show()
		frmKakuData.lblOK(18).Visible = True
	End Sub

	'機器データ入力無し
	Private Sub Button1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button1.Click
		Me.Close()
		frmKakuData.Show()
	End Sub
End Class
