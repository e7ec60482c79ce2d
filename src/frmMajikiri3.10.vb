' Checks that exactly nine rows of a four-column grid of text-box arrays are filled in before the
' data is saved and control passes to frmKakuData. Tyui9 treats rows 0 to 8 of txt1, txt4, txt5
' and txt6 as required, and rows 9 to 11 as ones that must stay empty. On any breach it shows one
' warning and clears Text1, and where a single blank field is to blame it moves focus there so the
' user can fix it and try again. Only when every condition holds does it call SetMajikiri3Data,
' close this form, show frmKakuData and make that form's lblOK(11) visible.
Partial Friend Class frmMajikiri3
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナーで必要です。"
#End Region

    ''' <summary>
    ''' Ends in one of two ways: a warning that leaves this form open for correction, or a save
    ''' followed by closing it and opening frmKakuData.
    ''' </summary>
    Sub Tyui9()
        ' The condition is true when any of rows 0 to 8 has a blank cell in any of the four
        ' columns, or when any of rows 9 to 11 has text in any column; only when it is false does
        ' the save path in the outer Else run.
        If txt1(0).Text = "" Or txt4(0).Text = "" Or txt5(0).Text = "" Or txt6(0).Text = "" _
            Or txt1(1).Text = "" Or txt4(1).Text = "" Or txt5(1).Text = "" Or txt6(1).Text = "" _
            Or txt1(2).Text = "" Or txt4(2).Text = "" Or txt5(2).Text = "" Or txt6(2).Text = "" _
            Or txt1(3).Text = "" Or txt4(3).Text = "" Or txt5(3).Text = "" Or txt6(3).Text = "" _
            Or txt1(4).Text = "" Or txt4(4).Text = "" Or txt5(4).Text = "" Or txt6(4).Text = "" _
            Or txt1(5).Text = "" Or txt4(5).Text = "" Or txt5(5).Text = "" Or txt6(5).Text = "" _
            Or txt1(6).Text = "" Or txt4(6).Text = "" Or txt5(6).Text = "" Or txt6(6).Text = "" _
            Or txt1(7).Text = "" Or txt4(7).Text = "" Or txt5(7).Text = "" Or txt6(7).Text = "" _
            Or txt1(8).Text = "" Or txt4(8).Text = "" Or txt5(8).Text = "" Or txt6(8).Text = "" _
            Or txt1(9).Text <> "" Or txt4(9).Text <> "" Or txt5(9).Text <> "" Or txt6(9).Text <> "" _
            Or txt1(10).Text <> "" Or txt4(10).Text <> "" Or txt5(10).Text <> "" Or txt6(10).Text <> "" _
            Or txt1(11).Text <> "" Or txt4(11).Text <> "" Or txt5(11).Text <> "" Or txt6(11).Text <> "" Then
            ' This is tested before the per-field checks. A wholly empty row 8 means fewer than
            ' nine rows were entered, so the count warning is shown with no focus change, even if
            ' earlier rows also have gaps. For example, eight complete rows and an empty ninth end
            ' here rather than at the "⑨ name missing" message.
            If txt1(8).Text = "" And txt4(8).Text = "" And txt5(8).Text = "" And txt6(8).Text = "" Then
                MsgBox("数が間違っている可能性があります！！", 48, "LESCOM")
                Val("")
                ' Every failure branch clears Text1, so nothing from an earlier attempt stays
                ' there, and the branch order below decides which single blank is reported.
                Text1.Text = ""
            ElseIf txt1(0).Text = "" Then
                MsgBox("①の薄い間仕切り名称が入力されていません。", 48, "LESCOM")
                Val("")
                Text1.Text = ""
                txt1(0).Focus()
            ElseIf txt4(0).Text = "" Then
                MsgBox("①の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
                Val("")
                Text1.Text = ""
                txt4(0).Focus()
            ElseIf txt5(0).Text = "" Then
                MsgBox("①の面積が入力されていません。", 48, "LESCOM")
                Val("")
                Text1.Text = ""
                txt5(0).Focus()
            ElseIf txt6(0).Text = "" Then
                MsgBox("①の熱貫流率が入力されていません。", 48, "LESCOM")
                Val("")
                Text1.Text = ""
                txt6(0).Focus()
            ElseIf txt1(1).Text = "" Then
                MsgBox("②の薄い間仕切り名称が入力されていません。", 48, "LESCOM")
                Val("")
                Text1.Text = ""
                txt1(1).Focus()
            ElseIf txt4(1).Text = "" Then
                MsgBox("②の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
                Val("")
                Text1.Text = ""
                txt4(1).Focus()
            ElseIf txt5(1).Text = "" Then
                MsgBox("②の面積が入力されていません。", 48, "LESCOM")
                Val("")
                Text1.Text = ""
                txt5(1).Focus()
            ElseIf txt6(1).Text = "" Then
                MsgBox("②の熱貫流率が入力されていません。", 48, "LESCOM")
                Val("")
                Text1.Text = ""
                txt6(1).Focus()
            ElseIf txt1(2).Text = "" Then
                MsgBox("③の薄い間仕切り名称が入力されていません。", 48, "LESCOM")
                Val("")
                Text1.Text = ""
                txt1(2).Focus()
            ElseIf txt4(2).Text = "" Then
                MsgBox("③の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
                Val("")
                Text1.Text = ""
                txt4(2).Focus()
            ElseIf txt5(2).Text = "" Then
                MsgBox("③の面積が入力されていません。", 48, "LESCOM")
                Val("")
                Text1.Text = ""
                txt5(2).Focus()
            ElseIf txt6(2).Text = "" Then
                MsgBox("③の熱貫流率が入力されていません。", 48, "LESCOM")
                Val("")
                Text1.Text = ""
                txt6(2).Focus()
            ElseIf txt1(3).Text = "" Then
                MsgBox("④の薄い間仕切り名称が入力されていません。", 48, "LESCOM")
                Val("")
                Text1.Text = ""
                txt1(3).Focus()
            ElseIf txt4(3).Text = "" Then
                MsgBox("④の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
                Val("")
                Text1.Text = ""
                txt4(3).Focus()
            ElseIf txt5(3).Text = "" Then
                MsgBox("④の面積が入力されていません。", 48, "LESCOM")
                Val("")
                Text1.Text = ""
                txt5(3).Focus()
            ElseIf txt6(3).Text = "" Then
                MsgBox("④の熱貫流率が入力されていません。", 48, "LESCOM")
                Val("")
                Text1.Text = ""
                txt6(3).Focus()
            ElseIf txt1(4).Text = "" Then
                MsgBox("⑤の薄い間仕切り名称が入力されていません。", 48, "LESCOM")
                Val("")
                Text1.Text = ""
                txt1(4).Focus()
            ElseIf txt4(4).Text = "" Then
                MsgBox("⑤の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
                Val("")
                Text1.Text = ""
                txt4(4).Focus()
            ElseIf txt5(4).Text = "" Then
                MsgBox("⑤の面積が入力されていません。", 48, "LESCOM")
                Val("")
                Text1.Text = ""
                txt5(4).Focus()
            ElseIf txt6(4).Text = "" Then
                MsgBox("⑤の熱貫流率が入力されていません。", 48, "LESCOM")
                Val("")
                Text1.Text = ""
                txt6(4).Focus()
            ElseIf txt1(5).Text = "" Then
                MsgBox("⑥の薄い間仕切り名称が入力されていません。", 48, "LESCOM")
                Val("")
                Text1.Text = ""
                txt1(5).Focus()
            ElseIf txt4(5).Text = "" Then
                MsgBox("⑥の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
                Val("")
                Text1.Text = ""
                txt4(5).Focus()
            ElseIf txt5(5).Text = "" Then
                MsgBox("⑥の面積が入力されていません。", 48, "LESCOM")
                Val("")
                Text1.Text = ""
                txt5(5).Focus()
            ElseIf txt6(5).Text = "" Then
                MsgBox("⑥の熱貫流率が入力されていません。", 48, "LESCOM")
                Val("")
                Text1.Text = ""
                txt6(5).Focus()
            ElseIf txt1(6).Text = "" Then
                MsgBox("⑦の薄い間仕切り名称が入力されていません。", 48, "LESCOM")
                Val("")
                Text1.Text = ""
                txt1(6).Focus()
            ElseIf txt4(6).Text = "" Then
                MsgBox("⑦の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
                Val("")
                Text1.Text = ""
                txt4(6).Focus()
            ElseIf txt5(6).Text = "" Then
                MsgBox("⑦の面積が入力されていません。", 48, "LESCOM")
                Val("")
                Text1.Text = ""
                txt5(6).Focus()
            ElseIf txt6(6).Text = "" Then
                MsgBox("⑦の熱貫流率が入力されていません。", 48, "LESCOM")
                Val("")
                Text1.Text = ""
                txt6(6).Focus()
            ElseIf txt1(7).Text = "" Then
                MsgBox("⑧の薄い間仕切り名称が入力されていません。", 48, "LESCOM")
                Val("")
                Text1.Text = ""
                txt1(7).Focus()
            ElseIf txt4(7).Text = "" Then
                MsgBox("⑧の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
                Val("")
                Text1.Text = ""
                txt4(7).Focus()
            ElseIf txt5(7).Text = "" Then
                MsgBox("⑧の面積が入力されていません。", 48, "LESCOM")
                Val("")
                Text1.Text = ""
                txt5(7).Focus()
            ElseIf txt6(7).Text = "" Then
                MsgBox("⑧の熱貫流率が入力されていません。", 48, "LESCOM")
                Val("")
                Text1.Text = ""
                txt6(7).Focus()
            ElseIf txt1(8).Text = "" Then
                MsgBox("⑨の薄い間仕切り名称が入力されていません。", 48, "LESCOM")
                Val("")
                Text1.Text = ""
                txt1(8).Focus()
            ElseIf txt4(8).Text = "" Then
                MsgBox("⑨の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
                Val("")
                Text1.Text = ""
                txt4(8).Focus()
            ElseIf txt5(8).Text = "" Then
                MsgBox("⑨の面積が入力されていません。", 48, "LESCOM")
                Val("")
                Text1.Text = ""
                txt5(8).Focus()
            ElseIf txt6(8).Text = "" Then
                MsgBox("⑨の熱貫流率が入力されていません。", 48, "LESCOM")
                Val("")
                Text1.Text = ""
                txt6(8).Focus()
            Else
                MsgBox("数が間違っているか" & vbCrLf & _
                    "入力した数より大きな箇所にデータが入力されています。", 48, "LESCOM")
                Val("")
                Text1.Text = ""
            End If
        Else
            ' On the success path SetMajikiri3Data runs first, while this form and its text boxes
            ' are still open.
            Call SetMajikiri3Data()
            ' Closing comes before showing frmKakuData, so the user is never left with both forms
            ' open from this path.
            Me.Close()
            frmKakuData.Show()
            ' Makes entry 11 of frmKakuData's lblOK array visible once that form is shown. This is
            ' the only change this method makes to another form's controls.
            frmKakuData.lblOK(11).Visible = True
        End If
    End Sub
End Class
