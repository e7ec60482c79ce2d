' Checks an eight-row entry grid before its data is passed on and control returns to frmKakuData.
' Each row spans four parallel text-box arrays, txt1, txt4, txt5 and txt6, which share one index
' per row. Tyui8 requires indexes 0 to 7 of all four arrays to be filled and indexes 8 to 11 to be
' empty; any other state shows a warning and keeps this form open. Only a passing grid reaches
' SetMajikiri3Data, after which this form closes, frmKakuData is shown and its lblOK(11) label is
' made visible.
Partial Friend Class frmMajikiri3
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナーで生成されたコード "
#End Region 

    ''' <summary>
    ''' Does the whole check-and-submit step in one call. On failure it shows exactly one warning,
    ''' clears Text1 and, where one box is at fault, moves focus there. On success it stores the
    ''' data and switches windows. Nothing is returned, so callers can only tell the outcome by
    ''' which form stays open.
    ''' </summary>
    Public Sub Tyui8()

        ' True when any of the 32 boxes in rows 0 to 7 is empty or any of the 16 boxes in rows 8
        ' to 11 holds text. VB's Or does not short-circuit, so every box is read each time.
        ' Example: rows 0 to 7 filled plus txt5(9) = "12" makes this true, so the branch chain
        ' below picks a message instead of saving.
        If txt1(0).Text = "" Or txt4(0).Text = "" Or txt5(0).Text = "" Or txt6(0).Text = "" Or txt1(1).Text = "" Or txt4(1).Text = "" Or txt5(1).Text = "" Or txt6(1).Text = "" Or txt1(2).Text = "" Or txt4(2).Text = "" Or txt5(2).Text = "" Or txt6(2).Text = "" Or txt1(3).Text = "" Or txt4(3).Text = "" Or txt5(3).Text = "" Or txt6(3).Text = "" Or txt1(4).Text = "" Or txt4(4).Text = "" Or txt5(4).Text = "" Or txt6(4).Text = "" Or txt1(5).Text = "" Or txt4(5).Text = "" Or txt5(5).Text = "" Or txt6(5).Text = "" Or txt1(6).Text = "" Or txt4(6).Text = "" Or txt5(6).Text = "" Or txt6(6).Text = "" Or txt1(7).Text = "" Or txt4(7).Text = "" Or txt5(7).Text = "" Or txt6(7).Text = "" Or txt1(8).Text <> "" Or txt4(8).Text <> "" Or txt5(8).Text <> "" Or txt6(8).Text <> "" Or txt1(9).Text <> "" Or txt4(9).Text <> "" Or txt5(9).Text <> "" Or txt6(9).Text <> "" Or txt1(10).Text <> "" Or txt4(10).Text <> "" Or txt5(10).Text <> "" Or txt6(10).Text <> "" Or txt1(11).Text <> "" Or txt4(11).Text <> "" Or txt5(11).Text <> "" Or txt6(11).Text <> "" Then

            ' Tested before any single-field check, so a fully empty last row wins even when
            ' earlier boxes are also blank. With only six rows entered, rows 6 and 7 are empty,
            ' and this count warning appears with no box focused.
            If txt1(7).Text = "" And txt4(7).Text = "" And txt5(7).Text = "" And txt6(7).Text = "" Then '20160323最下行が空白の場合エラーを返す
                MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                ' Every failure branch clears Text1 the same way, so a rejected submission always
                ' leaves it empty.
                Text1.Text = ""
            ElseIf txt1(0).Text = "" Then
                MsgBox("①の薄い間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt1(0).Focus()
            ElseIf txt4(0).Text = "" Then
                MsgBox("①の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt4(0).Focus()
            ElseIf txt5(0).Text = "" Then
                MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt5(0).Focus()
            ElseIf txt6(0).Text = "" Then
                MsgBox("①の熱貫流率が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt6(0).Focus()
            ElseIf txt1(1).Text = "" Then
                MsgBox("②の薄い間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt1(1).Focus()
            ElseIf txt4(1).Text = "" Then
                MsgBox("②の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt4(1).Focus()
            ElseIf txt5(1).Text = "" Then
                MsgBox("②の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt5(1).Focus()
            ElseIf txt6(1).Text = "" Then
                MsgBox("②の熱貫流率が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt6(1).Focus()
            ElseIf txt1(2).Text = "" Then
                MsgBox("③の薄い間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt1(2).Focus()
            ElseIf txt4(2).Text = "" Then
                MsgBox("③の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt4(2).Focus()
            ElseIf txt5(2).Text = "" Then
                MsgBox("③の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt5(2).Focus()
            ElseIf txt6(2).Text = "" Then
                MsgBox("③の熱貫流率が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt6(2).Focus()
            ElseIf txt1(3).Text = "" Then
                MsgBox("④の薄い間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt1(3).Focus()
            ElseIf txt4(3).Text = "" Then
                MsgBox("④の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt4(3).Focus()
            ElseIf txt5(3).Text = "" Then
                MsgBox("④の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt5(3).Focus()
            ElseIf txt6(3).Text = "" Then
                MsgBox("④の熱貫流率が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt6(3).Focus()
            ElseIf txt1(4).Text = "" Then
                MsgBox("⑤の薄い間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt1(4).Focus()
            ElseIf txt4(4).Text = "" Then
                MsgBox("⑤の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt4(4).Focus()
            ElseIf txt5(4).Text = "" Then
                MsgBox("⑤の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt5(4).Focus()
            ElseIf txt6(4).Text = "" Then
                MsgBox("⑤の熱貫流率が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt6(4).Focus()
            ElseIf txt1(5).Text = "" Then
                MsgBox("⑥の薄い間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt1(5).Focus()
            ElseIf txt4(5).Text = "" Then
                MsgBox("⑥の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt4(5).Focus()
            ElseIf txt5(5).Text = "" Then
                MsgBox("⑥の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt5(5).Focus()
            ElseIf txt6(5).Text = "" Then
                MsgBox("⑥の熱貫流率が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt6(5).Focus()
            ElseIf txt1(6).Text = "" Then
                MsgBox("⑦の薄い間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt1(6).Focus()
            ElseIf txt4(6).Text = "" Then
                MsgBox("⑦の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt4(6).Focus()
            ElseIf txt5(6).Text = "" Then
                MsgBox("⑦の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt5(6).Focus()
            ElseIf txt6(6).Text = "" Then
                MsgBox("⑦の熱貫流率が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt6(6).Focus()
            ElseIf txt1(7).Text = "" Then
                MsgBox("⑧の薄い間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt1(7).Focus()
            ElseIf txt4(7).Text = "" Then
                MsgBox("⑧の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt4(7).Focus()
            ElseIf txt5(7).Text = "" Then
                MsgBox("⑧の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt5(7).Focus()
            ElseIf txt6(7).Text = "" Then
                MsgBox("⑧の熱貫流率が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt6(7).Focus()
            Else
                MsgBox("数が間違っているか" & vbNewLine & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
            End If
        Else

            ' Runs while this form is still open, before Close, so the saving step sees the grid
            ' as the user left it.
            SetMajikiri3Data()

            ' The order is: close this form, show frmKakuData, then reveal lblOK(11) on it. This
            ' method reveals that label only on the success path.
            Me.Close()
            frmKakuData.Show()
            frmKakuData.lblOK(11).Visible = True
        End If
    End Sub
End Class
