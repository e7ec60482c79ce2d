Option Strict Off
Option Explicit On
Partial Friend Class frmTenjyo2
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Accepts only when rows 0 to 7 have all four fields filled and rows 8 to 11 are entirely
    ''' empty. Only emptiness is tested, so text of spaces or a non-numeric area passes.
    ''' </summary>
    Public Sub Tyui8()
        '1〜8
        If txt1.GetItem(0).Text = "" Or cboHekitai.GetItem(0).Text = "" Or txt4.GetItem(0).Text = "" Or txt5.GetItem(0).Text = "" Or txt1.GetItem(1).Text = "" Or cboHekitai.GetItem(1).Text = "" Or txt4.GetItem(1).Text = "" Or txt5.GetItem(1).Text = "" Or txt1.GetItem(2).Text = "" Or cboHekitai.GetItem(2).Text = "" Or txt4.GetItem(2).Text = "" Or txt5.GetItem(2).Text = "" Or txt1.GetItem(3).Text = "" Or cboHekitai.GetItem(3).Text = "" Or txt4.GetItem(3).Text = "" Or txt5.GetItem(3).Text = "" Or txt1.GetItem(4).Text = "" Or cboHekitai.GetItem(4).Text = "" Or txt4.GetItem(4).Text = "" Or txt5.GetItem(4).Text = "" Or txt1.GetItem(5).Text = "" Or cboHekitai.GetItem(5).Text = "" Or txt4.GetItem(5).Text = "" Or txt5.GetItem(5).Text = "" Or txt1.GetItem(6).Text = "" Or cboHekitai.GetItem(6).Text = "" Or txt4.GetItem(6).Text = "" Or txt5.GetItem(6).Text = "" Or txt1.GetItem(7).Text = "" Or cboHekitai.GetItem(7).Text = "" Or txt4.GetItem(7).Text = "" Or txt5.GetItem(7).Text = "" Or txt1.GetItem(8).Text <> "" Or cboHekitai.GetItem(8).Text <> "" Or txt4.GetItem(8).Text <> "" Or txt5.GetItem(8).Text <> "" Or txt1.GetItem(9).Text <> "" Or cboHekitai.GetItem(9).Text <> "" Or txt4.GetItem(9).Text <> "" Or txt5.GetItem(9).Text <> "" Or txt1.GetItem(10).Text <> "" Or cboHekitai.GetItem(10).Text <> "" Or txt4.GetItem(10).Text <> "" Or txt5.GetItem(10).Text <> "" Or txt1.GetItem(11).Text <> "" Or cboHekitai.GetItem(11).Text <> "" Or txt4.GetItem(11).Text <> "" Or txt5.GetItem(11).Text <> "" Then
            ' The outer test joins all 48 checks with Or, not OrElse, so every field of rows 0 to
            ' 11 is read on each call. Each of txt1, cboHekitai, txt4 and txt5 must therefore hold
            ' items at indexes 0 to 11. The branches below then work out which check made the test
            ' true.
            Dim resetValue As Object
            ' An empty eighth row is taken to mean fewer than eight entries were made. This test
            ' comes first, so a short list gets the count warning even when earlier rows also have
            ' gaps, and no field gets focus.
            If txt1.GetItem(7).Text = "" And cboHekitai.GetItem(7).Text = "" And txt4.GetItem(7).Text = "" And txt5.GetItem(7).Text = "" Then
                ' The message says the count may be wrong. As in every branch here, MsgBox shows a
                ' modal dialog with the exclamation icon, so the lines after it run only once the
                ' user dismisses it.
                MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                ' Text1 is cleared on every failure path, whichever message is shown.
                Text1.Text = ""
            ElseIf txt1.GetItem(0).Text = "" Then
                ' From here the checks run row by row, with ① to ⑧ matching indexes 0 to 7. Within
                ' a row they run in the order name, wall part, adjacent space number, area, so
                ' only the first gap is reported. For example, if row ① is missing its area and
                ' row ② is missing its space number, the chain stops at the ① area branch and
                ' focuses txt5 item 0.
                MsgBox("①の天井名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                ' Focus moves to the one field named in the message, so the user lands on the gap
                ' just reported; later gaps surface only on later calls.
                txt1.GetItem(0).Focus()
            ElseIf cboHekitai.GetItem(0).Text = "" Then
                ' The combo is judged by its Text alone, not by a selected index, so it passes
                ' whenever it shows any text.
                MsgBox("①の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                cboHekitai.GetItem(0).Focus()
            ElseIf txt4.GetItem(0).Text = "" Then
                MsgBox("①の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt4.GetItem(0).Focus()
            ElseIf txt5.GetItem(0).Text = "" Then
                ' Area is checked last in each row, so a row missing both its name and its area
                ' reports only the name.
                MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt5.GetItem(0).Focus()
            ElseIf txt1.GetItem(1).Text = "" Then
                ' Row ② is reached only when all four fields of row ① are filled, since an earlier
                ' branch would have caught any gap there first.
                MsgBox("②の天井名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt1.GetItem(1).Focus()
            ElseIf cboHekitai.GetItem(1).Text = "" Then
                MsgBox("②の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                cboHekitai.GetItem(1).Focus()
            ElseIf txt4.GetItem(1).Text = "" Then
                MsgBox("②の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt4.GetItem(1).Focus()
            ElseIf txt5.GetItem(1).Text = "" Then
                MsgBox("②の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt5.GetItem(1).Focus()
            ElseIf txt1.GetItem(2).Text = "" Then
                ' Row ③ follows the same pattern. Each row block is the row ① block with the index
                ' and the circled numeral changed, and a new row must keep that order to preserve
                ' the first-gap rule.
                MsgBox("③の天井名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt1.GetItem(2).Focus()
            ElseIf cboHekitai.GetItem(2).Text = "" Then
                MsgBox("③の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                cboHekitai.GetItem(2).Focus()
            ElseIf txt4.GetItem(2).Text = "" Then
                MsgBox("③の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt4.GetItem(2).Focus()
            ElseIf txt5.GetItem(2).Text = "" Then
                MsgBox("③の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt5.GetItem(2).Focus()
            ElseIf txt1.GetItem(3).Text = "" Then
                MsgBox("④の天井名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt1.GetItem(3).Focus()
            ElseIf cboHekitai.GetItem(3).Text = "" Then
                MsgBox("④の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                cboHekitai.GetItem(3).Focus()
            ElseIf txt4.GetItem(3).Text = "" Then
                MsgBox("④の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt4.GetItem(3).Focus()
            ElseIf txt5.GetItem(3).Text = "" Then
                MsgBox("④の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt5.GetItem(3).Focus()
            ElseIf txt1.GetItem(4).Text = "" Then
                MsgBox("⑤の天井名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt1.GetItem(4).Focus()
            ElseIf cboHekitai.GetItem(4).Text = "" Then
                MsgBox("⑤の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                cboHekitai.GetItem(4).Focus()
            ElseIf txt4.GetItem(4).Text = "" Then
                MsgBox("⑤の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt4.GetItem(4).Focus()
            ElseIf txt5.GetItem(4).Text = "" Then
                MsgBox("⑤の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt5.GetItem(4).Focus()
            ElseIf txt1.GetItem(5).Text = "" Then
                ' The row ⑥ checks start only once rows ① to ⑤ are complete. The count warning for
                ' an empty row ⑧ would already have fired above.
                MsgBox("⑥の天井名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt1.GetItem(5).Focus()
            ElseIf cboHekitai.GetItem(5).Text = "" Then
                MsgBox("⑥の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                cboHekitai.GetItem(5).Focus()
            ElseIf txt4.GetItem(5).Text = "" Then
                MsgBox("⑥の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt4.GetItem(5).Focus()
            ElseIf txt5.GetItem(5).Text = "" Then
                MsgBox("⑥の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt5.GetItem(5).Focus()
            ElseIf txt1.GetItem(6).Text = "" Then
                ' Row ⑦ is the last row that can be entirely empty and still get a row-specific
                ' message, because an empty row ⑧ is sent to the count warning before any row is
                ' checked.
                MsgBox("⑦の天井名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt1.GetItem(6).Focus()
            ElseIf cboHekitai.GetItem(6).Text = "" Then
                MsgBox("⑦の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                cboHekitai.GetItem(6).Focus()
            ElseIf txt4.GetItem(6).Text = "" Then
                MsgBox("⑦の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt4.GetItem(6).Focus()
            ElseIf txt5.GetItem(6).Text = "" Then
                MsgBox("⑦の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt5.GetItem(6).Focus()
            ElseIf txt1.GetItem(7).Text = "" Then
                ' Reached only when row ⑧ is partly filled, because the fully empty case was
                ' caught above.
                MsgBox("⑧の天井名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt1.GetItem(7).Focus()
            ElseIf cboHekitai.GetItem(7).Text = "" Then
                MsgBox("⑧の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                cboHekitai.GetItem(7).Focus()
            ElseIf txt4.GetItem(7).Text = "" Then
                MsgBox("⑧の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt4.GetItem(7).Focus()
            ElseIf txt5.GetItem(7).Text = "" Then
                ' Example: row ⑧ has a name, wall part and space number but no area, and rows ① to
                ' ⑦ are complete. The count test does not match because row ⑧ has data, the rows ①
                ' to ⑦ branches are skipped, and the chain arrives here.
                MsgBox("⑧の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                ' This is the last per-field branch. No field in rows 8 to 11 gets its own message
                ' or focus; only the Else below covers them.
                txt5.GetItem(7).Focus()
            Else
                ' Reached only when rows 0 to 7 are complete, so the outer condition held because
                ' some field in rows 8 to 11 holds data. The message does not name the row, and
                ' focus does not move.
                MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
                ' For example, rows 0 to 7 complete and txt5 item 9 holding a value lands here, as
                ' does any text in txt1, cboHekitai or txt4 at indexes 8 to 11.
                resetValue = Val("")
                Text1.Text = ""
            End If
        Else
            ' Runs only when every check has passed, and before the form closes.
            Call SetTenjyo2Data()
            ' The form is closed before frmKakuData is shown. frmKakuData is named directly for
            ' both Show and the label change, so both act on the same form object.
            Me.Close()
            frmKakuData.Show()
            ' lblOK index 3 on frmKakuData is made visible only on this success path.
            frmKakuData.lblOK.Item(3).Visible = True
        End If
    End Sub
End Class
