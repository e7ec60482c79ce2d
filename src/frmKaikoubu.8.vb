Partial Friend Class frmKaikoubu
	Inherits System.Windows.Forms.Form
#Region "Windowsコード S"
	''' <summary>
	''' Show is modeless, so this screen stays open and usable while the findings list is shown.
	''' </summary>
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Call frmSassiList.Show() 
	End Sub
	
	''' <summary>
	''' Resets all opening data before leaving, so the next screen opened starts from empty records
	''' and change flags.
	''' </summary>
	Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
		Dim i As Short
        
        ' Array.Clear covers the whole array whatever its length, setting each element to its
        ' type's default.
        Array.Clear(Kaikobu.KPSD, 0, Kaikobu.KPSD.Length)
        Kaikobu.KTargetRec = 0
        Kaikobu.Kmaxrec = Nothing
        Kaikobu.KRecord = 0
        'ＣＨＧ処理用
        Array.Clear(Kaikobu.KPSDCHG, 0, Kaikobu.KPSDCHG.Length)
        kaikoubu.KaikoIndex = 0
		
		' Only records 1 through MaxRec1 are reset; index 0 is not touched.
		For i = 1 To MaxRec1
            ' Fields are reset to -1 or an empty string, except 1361 and 1378, which go to 3; a
            ' new field for opening records needs its reset added here.
            DataTable(1344, i) = -1
            DataTable(1346, i) = -1
            DataTable(1347, i) = ""
            DataTable(1348, i) = ""
            DataTable(1349, i) = ""
            DataTable(1350, i) = ""
            DataTable(1351, i) = ""
            DataTable(1352, i) = ""
            DataTable(1353, i) = -1
            DataTable(1355, i) = -1
            DataTable(1356, i) = ""
            DataTable(1357, i) = ""
            DataTable(1358, i) = ""
            DataTable(1359, i) = ""
            DataTable(1360, i) = ""
            DataTable(1361, i) = 3
            DataTable(1362, i) = -1
            DataTable(1364, i) = -1
            DataTable(1365, i) = ""
            DataTable(1366, i) = ""
            DataTable(1367, i) = ""
            DataTable(1368, i) = ""
            DataTable(1369, i) = ""
            DataTable(1370, i) = ""
            DataTable(1371, i) = -1
            DataTable(1373, i) = -1
            DataTable(1374, i) = ""
            DataTable(1375, i) = ""
            DataTable(1376, i) = ""
            DataTable(1377, i) = ""
            DataTable(1378, i) = 3
            DataTable(1379, i) = ""
            DataTable(1380, i) = -1
            DataTable(1382, i) = -1
            DataTable(1383, i) = ""
            DataTable(1384, i) = ""
            DataTable(1385, i) = ""
            DataTable(1386, i) = ""
            DataTable(1387, i) = ""
            DataTable(1388, i) = ""
            DataTable(1389, i) = -1
            DataTable(1391, i) = -1
            DataTable(1392, i) = ""
            DataTable(1393, i) = ""
            DataTable(1394, i) = ""
            DataTable(1395, i) = ""
            DataTable(1396, i) = ""
            DataTable(1397, i) = ""
            DataTable(1398, i) = ""

            ' 区間処理用クリア
            kaikoubu.Kaiko1(Rec) = ""
            kaikoubu.Kaiko2(Rec) = ""
            kaikoubu.Kaiko3(Rec) = ""
            kaikoubu.Kaiko4(Rec) = ""
            kaikoubu.Kaiko5(Rec) = ""
            kaikoubu.Kaiko6(Rec) = ""
            kaikoubu.Kaikokage1(Rec) = ""
            kaikoubu.Kaikokage2(Rec) = ""
            kaikoubu.Kaikokage3(Rec) = ""
            kaikoubu.Kaikokage4(Rec) = ""
            kaikoubu.Kaikokage5(Rec) = ""
            kaikoubu.Kaikokage6(Rec) = ""
            kaikoubu.KDOTIndex1(Rec) = ""
            kaikoubu.KDOTIndex2(Rec) = ""
            kaikoubu.KDOTIndex3(Rec) = ""
            kaikoubu.KDOTIndex4(Rec) = ""
            kaikoubu.KDOTIndex5(Rec) = ""
            kaikoubu.KDOTIndex6(Rec) = ""
            kaikoubu.KDCTIndex1(Rec) = ""
            kaikoubu.KDCTIndex2(Rec) = ""
            kaikoubu.KDCTIndex3(Rec) = ""
            kaikoubu.KDCTIndex4(Rec) = ""
            kaikoubu.KDCTIndex5(Rec) = ""
            kaikoubu.KDCTIndex6(Rec) = ""
            kaikoubu.KEOTIndex1(Rec) = ""
            kaikoubu.KEOTIndex2(Rec) = ""
            kaikoubu.KEOTIndex3(Rec) = ""
            kaikoubu.KEOTIndex4(Rec) = ""
            kaikoubu.KEOTIndex5(Rec) = ""
            kaikoubu.KEOTIndex6(Rec) = ""
            kaikoubu.KECTIndex1(Rec) = ""
            kaikoubu.KECTIndex2(Rec) = ""
            kaikoubu.KECTIndex3(Rec) = ""
            kaikoubu.KECTIndex4(Rec) = ""
            kaikoubu.KECTIndex5(Rec) = ""
            kaikoubu.KECTIndex6(Rec) = ""

            ' 更新ボタンOK表示消去
            frmKakuData.lblOK(4).Visible = False

            DataTable(3700, i) = ""
            ' This field is reset to the text "0", not to an empty string or a number.
            DataTable(3705, i) = "0"
        Next 

		' All state is cleared before the form closes, and the main menu is shown only after that.
		Call Me.Close()
		Call frmMenu.Show() 
	End Sub
	
#End Region 
End Class
