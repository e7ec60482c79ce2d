' Holds a data-entry form whose twelve rows of text boxes (txt1, txt2, txt4, txt5, txt6) and a
' single box Text1 are copied into the shared DataTable for record TargetRec1. Tyui1 is the entry
' point: it checks the rows, and only if they pass does it call SetMajikiri3Data, close this form
' and return to frmKakuData. SetMajikiri3Data does no checking, so it relies on Tyui1 having run
' first. Both methods read the same control arrays, indexed 0 to 11.
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmMajikiri3
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "

#End Region
	''' <summary>
	''' Copies every row into DataTable with no conversion, so the stored values are the raw
	''' strings, including empty ones. Text1 goes to column 1097.
	''' </summary>
	Sub SetMajikiri3Data()
		
        ' Each row fills five consecutive columns in the order txt1, txt2, txt4, txt5, txt6. Rows
        ' 0 to 3 use column 620 + 5 × row, so row 2 starts at 630 and its txt5 lands in 632 + 1 =
        ' 633.
        DataTable(620, TargetRec1) = txt1(0).Text
        DataTable(621, TargetRec1) = txt2(0).Text
        DataTable(622, TargetRec1) = txt4(0).Text
        DataTable(623, TargetRec1) = txt5(0).Text
        DataTable(624, TargetRec1) = txt6(0).Text

        DataTable(625, TargetRec1) = txt1(1).Text
        DataTable(626, TargetRec1) = txt2(1).Text
        DataTable(627, TargetRec1) = txt4(1).Text
        DataTable(628, TargetRec1) = txt5(1).Text
        DataTable(629, TargetRec1) = txt6(1).Text

        DataTable(630, TargetRec1) = txt1(2).Text
        DataTable(631, TargetRec1) = txt2(2).Text
        DataTable(632, TargetRec1) = txt4(2).Text
        DataTable(633, TargetRec1) = txt5(2).Text
        DataTable(634, TargetRec1) = txt6(2).Text

        DataTable(635, TargetRec1) = txt1(3).Text
        DataTable(636, TargetRec1) = txt2(3).Text
        DataTable(637, TargetRec1) = txt4(3).Text
        DataTable(638, TargetRec1) = txt5(3).Text
        DataTable(639, TargetRec1) = txt6(3).Text

        '追加
        DataTable(1262, TargetRec1) = txt1(4).Text
        ' Rows 4 to 11 use a second range that begins at 1262, one line above, with column 1262 +
        ' 5 × (row − 4). For example, row 5's txt5 goes to 1267 + 3 = 1270, and row 11 ends at
        ' 1301.
        DataTable(1263, TargetRec1) = txt2(4).Text
        DataTable(1264, TargetRec1) = txt4(4).Text
        DataTable(1265, TargetRec1) = txt5(4).Text
        DataTable(1266, TargetRec1) = txt6(4).Text

        DataTable(1267, TargetRec1) = txt1(5).Text
        DataTable(1268, TargetRec1) = txt2(5).Text
        DataTable(1269, TargetRec1) = txt4(5).Text
        DataTable(1270, TargetRec1) = txt5(5).Text
        DataTable(1271, TargetRec1) = txt6(5).Text

        DataTable(1272, TargetRec1) = txt1(6).Text
        DataTable(1273, TargetRec1) = txt2(6).Text
        DataTable(1274, TargetRec1) = txt4(6).Text
        DataTable(1275, TargetRec1) = txt5(6).Text
        DataTable(1276, TargetRec1) = txt6(6).Text

        DataTable(1277, TargetRec1) = txt1(7).Text
        DataTable(1278, TargetRec1) = txt2(7).Text
        DataTable(1279, TargetRec1) = txt4(7).Text
        DataTable(1280, TargetRec1) = txt5(7).Text
        DataTable(1281, TargetRec1) = txt6(7).Text

        DataTable(1282, TargetRec1) = txt1(8).Text
        DataTable(1283, TargetRec1) = txt2(8).Text
        DataTable(1284, TargetRec1) = txt4(8).Text
        DataTable(1285, TargetRec1) = txt5(8).Text
        DataTable(1286, TargetRec1) = txt6(8).Text

        DataTable(1287, TargetRec1) = txt1(9).Text
        DataTable(1288, TargetRec1) = txt2(9).Text
        DataTable(1289, TargetRec1) = txt4(9).Text
        DataTable(1290, TargetRec1) = txt5(9).Text
        DataTable(1291, TargetRec1) = txt6(9).Text

        DataTable(1292, TargetRec1) = txt1(10).Text
        DataTable(1293, TargetRec1) = txt2(10).Text
        DataTable(1294, TargetRec1) = txt4(10).Text
        DataTable(1295, TargetRec1) = txt5(10).Text
        DataTable(1296, TargetRec1) = txt6(10).Text

        DataTable(1297, TargetRec1) = txt1(11).Text
        DataTable(1298, TargetRec1) = txt2(11).Text
        DataTable(1299, TargetRec1) = txt4(11).Text
        DataTable(1300, TargetRec1) = txt5(11).Text
        DataTable(1301, TargetRec1) = txt6(11).Text
        '追加 End

        DataTable(1097, TargetRec1) = Text1.Text

    End Sub
    ''' <summary>
    ''' Tyui1 validates the rows, then saves and returns to frmKakuData.
    ''' </summary>
    Sub Tyui1()

        ' Passes only when row 0 has txt1, txt4, txt5 and txt6 all filled and those four boxes are
        ' empty in every row from 1 to 11. txt2 is never checked in any row, so it may be blank or
        ' filled freely.
        If txt1(0).Text = "" Or txt4(0).Text = "" Or txt5(0).Text = "" Or txt6(0).Text = "" _
        Or txt1(1).Text <> "" Or txt4(1).Text <> "" Or txt5(1).Text <> "" Or txt6(1).Text <> "" _
        Or txt1(2).Text <> "" Or txt4(2).Text <> "" Or txt5(2).Text <> "" Or txt6(2).Text <> "" _
        Or txt1(3).Text <> "" Or txt4(3).Text <> "" Or txt5(3).Text <> "" Or txt6(3).Text <> "" _
        Or txt1(4).Text <> "" Or txt4(4).Text <> "" Or txt5(4).Text <> "" Or txt6(4).Text <> "" _
        Or txt1(5).Text <> "" Or txt4(5).Text <> "" Or txt5(5).Text <> "" Or txt6(5).Text <> "" _
        Or txt1(6).Text <> "" Or txt4(6).Text <> "" Or txt5(6).Text <> "" Or txt6(6).Text <> "" _
        Or txt1(7).Text <> "" Or txt4(7).Text <> "" Or txt5(7).Text <> "" Or txt6(7).Text <> "" _
        Or txt1(8).Text <> "" Or txt4(8).Text <> "" Or txt5(8).Text <> "" Or txt6(8).Text <> "" _
        Or txt1(9).Text <> "" Or txt4(9).Text <> "" Or txt5(9).Text <> "" Or txt6(9).Text <> "" _
        Or txt1(10).Text <> "" Or txt4(10).Text <> "" Or txt5(10).Text <> "" Or txt6(10).Text <> "" _
        Or txt1(11).Text <> "" Or txt4(11).Text <> "" Or txt5(11).Text <> "" Or txt6(11).Text <> "" Then
            ' Row 0's missing fields are reported in a fixed order: name, adjacent space number,
            ' area, then heat transmission coefficient. Only the first missing one is reported,
            ' and focus moves to that box.
            If txt1(0).Text = "" Then
                MsgBox("①の薄い間仕切り名称が入力されていません。", vbExclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt1(0).Focus()
            ElseIf txt4(0).Text = "" Then
                MsgBox("①の隣接するスペースＮＯ．が入力されていません。", vbExclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt4(0).Focus()
            ElseIf txt5(0).Text = "" Then
                MsgBox("①の面積が入力されていません。", vbExclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt5(0).Focus()
            ElseIf txt6(0).Text = "" Then
                MsgBox("①の熱貫流率が入力されていません。", vbExclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt6(0).Focus()
            Else
                ' This branch is reached when row 0 is complete but some later row has data. No
                ' box receives focus here.
                MsgBox("数が間違っているか" & vbCrLf & _
                    "入力した数より大きな箇所にデータが入力されています。", vbExclamation, "LESCOM")
                Val("")
                ' Every failure branch clears Text1, so its value is lost and would be saved as
                ' empty on a later successful pass.
                Text1.Text = ""
            End If
        Else
            ' The data is copied while this form's controls still hold the input, before the form
            ' is closed.
            SetMajikiri3Data()
            Me.Close()
            frmKakuData.Show()
            ' After showing frmKakuData, this makes element 11 of its lblOK array visible.
            frmKakuData.lblOK(11).Visible = True

        End If
    End Sub
End Class
