' Handles two buttons on this form. One opens frmSassiList beside this form. The other clears the
' working state in Kaikobu and kaikoubu and the matching DataTable entries for each record from 1
' to MaxRec1, then closes this form and shows frmMenu, so whatever runs next starts from the
' cleared values.
Partial Friend Class frmKaikoubu
	Inherits System.Windows.Forms.Form
#Region "Windowsコード S"
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		' Show is modeless, so this form stays open and the handler returns at once.
		Call frmSassiList.Show() 
	End Sub
	
	Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
		Dim i As Short
        
        ' Array.Clear resets every element of KPSD to its type's default whatever its length;
        ' KPSDCHG below is cleared the same way.
        Array.Clear(Kaikobu.KPSD, 0, Kaikobu.KPSD.Length)
        Kaikobu.KTargetRec = 0
        ' Assigning Nothing resets Kmaxrec to the default of its declared type.
        Kaikobu.Kmaxrec = Nothing
        Kaikobu.KRecord = 0
        'ＣＨＧ処理用
        Array.Clear(Kaikobu.KPSDCHG, 0, Kaikobu.KPSDCHG.Length)
        kaikoubu.KaikoIndex = 0
		
		' The loop starts at 1, so index 0 of DataTable and of the kaikoubu arrays is never reset;
		' if MaxRec1 is below 1 the loop body is skipped but the form still closes.
		For i = 1 To MaxRec1
            ' Numeric entries from 1344 to 1398 go back to -1 and text entries to an empty string;
            ' 1345, 1354, 1363, 1372, 1381 and 1390 are not assigned and keep their values.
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
            ' This entry and 1378 are reset to 3 instead of -1 or an empty string.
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
            kaikoubu.Kaiko1(i) = ""
            kaikoubu.Kaiko2(i) = ""
            kaikoubu.Kaiko3(i) = ""
            kaikoubu.Kaiko4(i) = ""
            kaikoubu.Kaiko5(i) = ""
            kaikoubu.Kaiko6(i) = ""
            kaikoubu.Kaikokage1(i) = ""
            kaikoubu.Kaikokage2(i) = ""
            kaikoubu.Kaikokage3(i) = ""
            kaikoubu.Kaikokage4(i) = ""
            kaikoubu.Kaikokage5(i) = ""
            kaikoubu.Kaikokage6(i) = ""
            kaikoubu.KDOTIndex1(i) = ""
            kaikoubu.KDOTIndex2(i) = ""
            kaikoubu.KDOTIndex3(i) = ""
            kaikoubu.KDOTIndex4(i) = ""
            kaikoubu.KDOTIndex5(i) = ""
            kaikoubu.KDOTIndex6(i) = ""
            kaikoubu.KDCTIndex1(i) = ""
            kaikoubu.KDCTIndex2(i) = ""
            kaikoubu.KDCTIndex3(i) = ""
            kaikoubu.KDCTIndex4(i) = ""
            kaikoubu.KDCTIndex5(i) = ""
            kaikoubu.KDCTIndex6(i) = ""
            kaikoubu.KEOTIndex1(i) = ""
            kaikoubu.KEOTIndex2(i) = ""
            kaikoubu.KEOTIndex3(i) = ""
            kaikoubu.KEOTIndex4(i) = ""
            kaikoubu.KEOTIndex5(i) = ""
            kaikoubu.KEOTIndex6(i) = ""
            kaikoubu.KECTIndex1(i) = ""
            kaikoubu.KECTIndex2(i) = ""
            kaikoubu.KECTIndex3(i) = ""
            kaikoubu.KECTIndex4(i) = ""
            kaikoubu.KECTIndex5(i) = ""
            kaikoubu.KECTIndex6(i) = ""

            ' 更新ボタンOK表示消去
            frmKakuData.lblOK(4).Visible = False

            ' Entry 3705 is reset to the string "0", not an empty string like 3700.
            DataTable(3700, i) = ""
            DataTable(3705, i) = "0"
        Next 

		' The form closes only after every record is reset, and frmMenu is shown after that.
		Call Me.Close()
		Call frmMenu.Show() 
	End Sub
	
#End Region 
End Class
