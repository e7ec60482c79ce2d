' Checks a form that has twelve rows of entries, indexed 0 to 11 in the control arrays txt1,
' cboHekitai, txt4 and txt5, which the messages label as name, wall part, adjacent space number
' and area. The form is accepted only when the first six rows are fully filled and the last six
' are blank. On failure it shows the first problem found, clears Text1 and focuses the faulty
' control when it can tell which one. On success it calls SetTenjyo2Data, closes this form, shows
' frmKakuData and makes its lblOK(3) visible.
Option Strict Off
Option Explicit On

Partial Friend Class frmTenjyo2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Tyui6 requires exactly six rows. A row counts as filled only when all four of its controls
    ''' have text, so a row with three of its four fields typed still counts as incomplete.
    ''' </summary>
    Public Sub Tyui6()
        ' The condition is true when any field in rows 0–5 is blank or any field in rows 6–11 has
        ' text. VB's Or does not short-circuit, so every control's Text is read each time. The
        ' form is accepted only through the Else branch, when this condition is false.
        If txt1(0).Text = "" Or cboHekitai(0).Text = "" Or txt4(0).Text = "" Or txt5(0).Text = "" _
           Or txt1(1).Text = "" Or cboHekitai(1).Text = "" Or txt4(1).Text = "" Or txt5(1).Text = "" _
           Or txt1(2).Text = "" Or cboHekitai(2).Text = "" Or txt4(2).Text = "" Or txt5(2).Text = "" _
           Or txt1(3).Text = "" Or cboHekitai(3).Text = "" Or txt4(3).Text = "" Or txt5(3).Text = "" _
           Or txt1(4).Text = "" Or cboHekitai(4).Text = "" Or txt4(4).Text = "" Or txt5(4).Text = "" _
           Or txt1(5).Text = "" Or cboHekitai(5).Text = "" Or txt4(5).Text = "" Or txt5(5).Text = "" _
           Or txt1(6).Text <> "" Or cboHekitai(6).Text <> "" Or txt4(6).Text <> "" Or txt5(6).Text <> "" _
           Or txt1(7).Text <> "" Or cboHekitai(7).Text <> "" Or txt4(7).Text <> "" Or txt5(7).Text <> "" _
           Or txt1(8).Text <> "" Or cboHekitai(8).Text <> "" Or txt4(8).Text <> "" Or txt5(8).Text <> "" _
           Or txt1(9).Text <> "" Or cboHekitai(9).Text <> "" Or txt4(9).Text <> "" Or txt5(9).Text <> "" _
           Or txt1(10).Text <> "" Or cboHekitai(10).Text <> "" Or txt4(10).Text <> "" Or txt5(10).Text <> "" _
           Or txt1(11).Text <> "" Or cboHekitai(11).Text <> "" Or txt4(11).Text <> "" Or txt5(11).Text <> "" Then

            Dim resetValue As Object
            ' A sixth row that is blank in all four fields suggests fewer than six rows were
            ' entered, so this count warning is checked before any per-field message. For example,
            ' if rows 0–4 are complete and row 5 is empty, only this message appears and no
            ' control gets focus, even if row 2 is also missing its area.
            If txt1(5).Text = "" And cboHekitai(5).Text = "" And txt4(5).Text = "" And txt5(5).Text = "" Then
                MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("") : Text1.Text = ""
            ElseIf txt1(0).Text = "" Then
                ' The branches below go through rows 0 to 5 in order, and within each row check
                ' name, wall part, space number, then area. Only the first missing field is
                ' reported. For example, if txt4(1) and txt1(3) are both blank, only the row ②
                ' space-number message appears and focus goes to txt4(1).
                MsgBox("①の天井名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("") : Text1.Text = ""
                ' Focus moves to the empty control so the user can type the missing value at once.
                ' Every per-field branch below repeats this pattern of message, clear Text1, then
                ' focus.
                txt1(0).Focus()
            ElseIf cboHekitai(0).Text = "" Then
                MsgBox("①の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("") : Text1.Text = ""
                cboHekitai(0).Focus()
            ElseIf txt4(0).Text = "" Then
                MsgBox("①の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("") : Text1.Text = ""
                txt4(0).Focus()
            ElseIf txt5(0).Text = "" Then
                MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("") : Text1.Text = ""
                txt5(0).Focus()
            ElseIf txt1(1).Text = "" Then
                MsgBox("②の天井名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("") : Text1.Text = ""
                txt1(1).Focus()
            ElseIf cboHekitai(1).Text = "" Then
                MsgBox("②の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("") : Text1.Text = ""
                cboHekitai(1).Focus()
            ElseIf txt4(1).Text = "" Then
                MsgBox("②の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("") : Text1.Text = ""
                txt4(1).Focus()
            ElseIf txt5(1).Text = "" Then
                MsgBox("②の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("") : Text1.Text = ""
                txt5(1).Focus()
            ElseIf txt1(2).Text = "" Then
                MsgBox("③の天井名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("") : Text1.Text = ""
                txt1(2).Focus()
            ElseIf cboHekitai(2).Text = "" Then
                MsgBox("③の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("") : Text1.Text = ""
                cboHekitai(2).Focus()
            ElseIf txt4(2).Text = "" Then
                MsgBox("③の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("") : Text1.Text = ""
                txt4(2).Focus()
            ElseIf txt5(2).Text = "" Then
                MsgBox("③の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("") : Text1.Text = ""
                txt5(2).Focus()
            ElseIf txt1(3).Text = "" Then
                MsgBox("④の天井名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("") : Text1.Text = ""
                txt1(3).Focus()
            ElseIf cboHekitai(3).Text = "" Then
                MsgBox("④の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("") : Text1.Text = ""
                cboHekitai(3).Focus()
            ElseIf txt4(3).Text = "" Then
                MsgBox("④の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("") : Text1.Text = ""
                txt4(3).Focus()
            ElseIf txt5(3).Text = "" Then
                MsgBox("④の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("") : Text1.Text = ""
                txt5(3).Focus()
            ElseIf txt1(4).Text = "" Then
                MsgBox("⑤の天井名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("") : Text1.Text = ""
                txt1(4).Focus()
            ElseIf cboHekitai(4).Text = "" Then
                MsgBox("⑤の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("") : Text1.Text = ""
                cboHekitai(4).Focus()
            ElseIf txt4(4).Text = "" Then
                MsgBox("⑤の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("") : Text1.Text = ""
                txt4(4).Focus()
            ElseIf txt5(4).Text = "" Then
                MsgBox("⑤の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("") : Text1.Text = ""
                txt5(4).Focus()
            ElseIf txt1(5).Text = "" Then
                ' Row ⑥ reaches these checks only when at least one of its four fields has text,
                ' because a fully blank row 5 was already caught by the first branch.
                MsgBox("⑥の天井名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("") : Text1.Text = ""
                txt1(5).Focus()
            ElseIf cboHekitai(5).Text = "" Then
                MsgBox("⑥の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("") : Text1.Text = ""
                cboHekitai(5).Focus()
            ElseIf txt4(5).Text = "" Then
                MsgBox("⑥の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("") : Text1.Text = ""
                txt4(5).Focus()
            ElseIf txt5(5).Text = "" Then
                MsgBox("⑥の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("") : Text1.Text = ""
                txt5(5).Focus()
            Else
                ' Reaching this branch means rows 0–5 are complete, so the outer condition was
                ' true only because a control in rows 6–11 has text. No focus is set here because
                ' the code does not work out which control it is.
                MsgBox("数が間違っているか" & vbNewLine & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("") : Text1.Text = ""
            End If
        Else
            ' SetTenjyo2Data is called first, while this form is still open. Only then is the form
            ' closed and frmKakuData shown with lblOK(3) made visible.
            Call SetTenjyo2Data() : Me.Close() : frmKakuData.Show() : frmKakuData.lblOK(3).Visible = True
        End If
    End Sub

End Class
