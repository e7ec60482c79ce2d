' Checks a fixed six-row block of an input grid before its data is passed on. Each row uses the
' same index into four control arrays, txt1, txt4, txt5 and txt6. Going by the messages, these
' hold a thin partition's name, the adjacent space number, its area and its heat transmission
' coefficient. Rows 0 to 5 must all be filled and rows 6 to 11 must all be blank; any breach shows
' one warning, clears Text1 and leaves without saving. Only when the block passes does Tyui6 call
' SetMajikiri3Data, close this form and show frmKakuData with lblOK(11) made visible.
Option Strict Off
Option Explicit On
Partial Friend Class frmMajikiri3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes no arguments and reads the control arrays on this form directly, showing at most one
    ''' message per call.
    ''' </summary>
    Sub Tyui6()
        ' True when any of the 24 cells in rows 0 to 5 is empty or any of the 24 cells in rows 6
        ' to 11 holds text; the branches below pick which message explains it. VB's Or does not
        ' short-circuit, so every cell is read each time.
        If (txt1(0).Text = "" Or txt4(0).Text = "" Or txt5(0).Text = "" Or txt6(0).Text = "" Or txt1(1).Text = "" Or txt4(1).Text = "" Or txt5(1).Text = "" Or txt6(1).Text = "" Or txt1(2).Text = "" Or txt4(2).Text = "" Or txt5(2).Text = "" Or txt6(2).Text = "" Or txt1(3).Text = "" Or txt4(3).Text = "" Or txt5(3).Text = "" Or txt6(3).Text = "" Or txt1(4).Text = "" Or txt4(4).Text = "" Or txt5(4).Text = "" Or txt6(4).Text = "" Or txt1(5).Text = "" Or txt4(5).Text = "" Or txt5(5).Text = "" Or txt6(5).Text = "" Or txt1(6).Text <> "" Or txt4(6).Text <> "" Or txt5(6).Text <> "" Or txt6(6).Text <> "" Or txt1(7).Text <> "" Or txt4(7).Text <> "" Or txt5(7).Text <> "" Or txt6(7).Text <> "" Or txt1(8).Text <> "" Or txt4(8).Text <> "" Or txt5(8).Text <> "" Or txt6(8).Text <> "" Or txt1(9).Text <> "" Or txt4(9).Text <> "" Or txt5(9).Text <> "" Or txt6(9).Text <> "" Or txt1(10).Text <> "" Or txt4(10).Text <> "" Or txt5(10).Text <> "" Or txt6(10).Text <> "" Or txt1(11).Text <> "" Or txt4(11).Text <> "" Or txt5(11).Text <> "" Or txt6(11).Text <> "") Then
            Dim resetValue As Object
            ' Checked before any single cell: a fully blank row 5 suggests fewer than six rows
            ' were entered, so a general count warning appears with no focus change. It takes
            ' priority over gaps in earlier rows. For example, if row 2 lacks only its area and
            ' row 5 is blank, this message shows, not the row 2 one.
            If (txt1(5).Text = "" And txt4(5).Text = "" And txt5(5).Text = "" And txt6(5).Text = "") Then
                MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
            ElseIf (txt1(0).Text = "") Then
                ' From here the chain walks rows 0 to 5 in order, checking name, space number,
                ' area, then coefficient within each row. It reports only the first empty cell and
                ' moves focus there so the user lands on the gap. The circled numeral in each
                ' message is the row index plus one.
                MsgBox("①の薄い間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt1(0).Focus()
            ElseIf (txt4(0).Text = "") Then
                MsgBox("①の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt4(0).Focus()
            ElseIf (txt5(0).Text = "") Then
                MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt5(0).Focus()
            ElseIf (txt6(0).Text = "") Then
                MsgBox("①の熱貫流率が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt6(0).Focus()
            ElseIf (txt1(1).Text = "") Then
                MsgBox("②の薄い間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt1(1).Focus()
            ElseIf (txt4(1).Text = "") Then
                MsgBox("②の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt4(1).Focus()
            ElseIf (txt5(1).Text = "") Then
                MsgBox("②の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt5(1).Focus()
            ElseIf (txt6(1).Text = "") Then
                MsgBox("②の熱貫流率が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt6(1).Focus()
            ElseIf (txt1(2).Text = "") Then
                MsgBox("③の薄い間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt1(2).Focus()
            ElseIf (txt4(2).Text = "") Then
                MsgBox("③の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt4(2).Focus()
            ElseIf (txt5(2).Text = "") Then
                MsgBox("③の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt5(2).Focus()
            ElseIf (txt6(2).Text = "") Then
                MsgBox("③の熱貫流率が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt6(2).Focus()
            ElseIf (txt1(3).Text = "") Then
                MsgBox("④の薄い間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt1(3).Focus()
            ElseIf (txt4(3).Text = "") Then
                MsgBox("④の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt4(3).Focus()
            ElseIf (txt5(3).Text = "") Then
                MsgBox("④の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt5(3).Focus()
            ElseIf (txt6(3).Text = "") Then
                MsgBox("④の熱貫流率が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt6(3).Focus()
            ElseIf (txt1(4).Text = "") Then
                MsgBox("⑤の薄い間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt1(4).Focus()
            ElseIf (txt4(4).Text = "") Then
                MsgBox("⑤の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt4(4).Focus()
            ElseIf (txt5(4).Text = "") Then
                MsgBox("⑤の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt5(4).Focus()
            ElseIf (txt6(4).Text = "") Then
                MsgBox("⑤の熱貫流率が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt6(4).Focus()
            ElseIf (txt1(5).Text = "") Then
                MsgBox("⑥の薄い間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt1(5).Focus()
            ElseIf (txt4(5).Text = "") Then
                MsgBox("⑥の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt4(5).Focus()
            ElseIf (txt5(5).Text = "") Then
                MsgBox("⑥の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt5(5).Focus()
            ElseIf (txt6(5).Text = "") Then
                MsgBox("⑥の熱貫流率が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt6(5).Focus()
            Else
                ' Reached only when rows 0 to 5 are all filled, so the outer test must have fired
                ' on text somewhere in rows 6 to 11. The message says the count may be wrong or
                ' data sits in rows past the stated number.
                MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
            End If
        Else

            ' Runs only after the whole block passes, and before Close, so it executes while this
            ' form is still open.
            Call SetMajikiri3Data()

            Me.Close()
            ' frmKakuData is used through its default instance; lblOK(11) is made visible after
            ' Show, on that same instance.
            frmKakuData.Show()
            frmKakuData.lblOK(11).Visible = True

        End If

    End Sub
End Class
