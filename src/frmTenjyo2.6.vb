' Checks a twelve-row ceiling entry grid in which each row has a name box (txt1), a wall-part
' combo (cboHekitai), an adjacent-space box (txt4) and an area box (txt5), against the row count
' the user chose: Tyui2 for two rows, Tyui3 for three. A check passes only when every field of the
' first N rows is filled and every field of rows N through 11 is empty. On failure it shows one
' warning, clears Text1 and, where it can, focuses the first blank field. On success it calls
' SetTenjyo2Data, closes this form, shows frmKakuData and makes that form's lblOK(3) visible.
Partial Friend Class frmTenjyo2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the two-row case, so rows 0 and 1 must be complete and rows 2 to 11 blank. The large
    ''' If is true when any of these rules is broken, and the ElseIf chain then picks one message
    ''' for the first problem it finds.
    ''' </summary>
    Public Sub Tyui2()
        '2行のとき

        '未入力内容がないか確認
        If txt1(0).Text = "" Or cboHekitai(0).Text = "" Or txt4(0).Text = "" Or txt5(0).Text = "" Or _
            txt1(1).Text = "" Or cboHekitai(1).Text = "" Or txt4(1).Text = "" Or txt5(1).Text = "" Or _
            txt1(2).Text <> "" Or cboHekitai(2).Text <> "" Or txt4(2).Text <> "" Or txt5(2).Text <> "" Or _
            txt1(3).Text <> "" Or cboHekitai(3).Text <> "" Or txt4(3).Text <> "" Or txt5(3).Text <> "" Or _
            txt1(4).Text <> "" Or cboHekitai(4).Text <> "" Or txt4(4).Text <> "" Or txt5(4).Text <> "" Or _
            txt1(5).Text <> "" Or cboHekitai(5).Text <> "" Or txt4(5).Text <> "" Or txt5(5).Text <> "" Or _
            txt1(6).Text <> "" Or cboHekitai(6).Text <> "" Or txt4(6).Text <> "" Or txt5(6).Text <> "" Or _
            txt1(7).Text <> "" Or cboHekitai(7).Text <> "" Or txt4(7).Text <> "" Or txt5(7).Text <> "" Or _
            txt1(8).Text <> "" Or cboHekitai(8).Text <> "" Or txt4(8).Text <> "" Or txt5(8).Text <> "" Or _
            txt1(9).Text <> "" Or cboHekitai(9).Text <> "" Or txt4(9).Text <> "" Or txt5(9).Text <> "" Or _
            txt1(10).Text <> "" Or cboHekitai(10).Text <> "" Or txt4(10).Text <> "" Or txt5(10).Text <> "" Or _
            txt1(11).Text <> "" Or cboHekitai(11).Text <> "" Or txt4(11).Text <> "" Or txt5(11).Text <> "" Then
            ' An entirely blank row 1 is reported before any per-field message, since it means the
            ' chosen count is likely too high. For example, if only row 0 is filled, the user gets
            ' the count warning rather than the four "not entered" messages for row 1.
            If txt1(1).Text = "" And cboHekitai(1).Text = "" And txt4(1).Text = "" And txt5(1).Text = "" Then
                MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                ' Text1 is cleared on every failure branch, so a value there stands only for a
                ' passed check.
                Me.Text1.Text = ""
            ElseIf txt1(0).Text = "" Then
                MsgBox("①の天井名称が入力されていません。", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                txt1(0).Focus()
            ElseIf cboHekitai(0).Text = "" Then
                MsgBox("①の壁体部位が選択されていません。", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                cboHekitai(0).Focus()
            ElseIf txt4(0).Text = "" Then
                MsgBox("①の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                txt4(0).Focus()
            ElseIf txt5(0).Text = "" Then
                MsgBox("①の面積が入力されていません。", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                txt5(0).Focus()
            ElseIf txt1(1).Text = "" Then
                MsgBox("②の天井名称が入力されていません。", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                txt1(1).Focus()
            ElseIf cboHekitai(1).Text = "" Then
                MsgBox("②の壁体部位が選択されていません。", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                cboHekitai(1).Focus()
            ElseIf txt4(1).Text = "" Then
                MsgBox("②の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                txt4(1).Focus()
            ElseIf txt5(1).Text = "" Then
                MsgBox("②の面積が入力されていません。", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                txt5(1).Focus()
            Else
                ' Reached when rows 0 and 1 are complete, so the outer test failed only because a
                ' row from 2 upward has some field filled. For example, rows 0 and 1 full plus a
                ' name in row 2 lands here.
                MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Me.Text1.Text = ""
            End If
        Else
            ' Runs only when the grid exactly matches two rows. SetTenjyo2Data is called before
            ' Close so that the form and its controls are still open when it runs.
            SetTenjyo2Data()

            Me.Close()

            ' lblOK(3) is set after Show, on the same frmKakuData instance that has just been
            ' shown, as the success mark for this step.
            frmKakuData.Show()
            frmKakuData.lblOK(3).Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same check as Tyui2, moved one row down: rows 0 to 2 must be complete and rows 3 to 11
    ''' blank. It ends in the same steps on success.
    ''' </summary>
    Public Sub Tyui3()
        '3行のとき

        '未入力内容がないか確認
        If txt1(0).Text = "" Or cboHekitai(0).Text = "" Or txt4(0).Text = "" Or txt5(0).Text = "" Or _
            txt1(1).Text = "" Or cboHekitai(1).Text = "" Or txt4(1).Text = "" Or txt5(1).Text = "" Or _
            txt1(2).Text = "" Or cboHekitai(2).Text = "" Or txt4(2).Text = "" Or txt5(2).Text = "" Or _
            txt1(3).Text <> "" Or cboHekitai(3).Text <> "" Or txt4(3).Text <> "" Or txt5(3).Text <> "" Or _
            txt1(4).Text <> "" Or cboHekitai(4).Text <> "" Or txt4(4).Text <> "" Or txt5(4).Text <> "" Or _
            txt1(5).Text <> "" Or cboHekitai(5).Text <> "" Or txt4(5).Text <> "" Or txt5(5).Text <> "" Or _
            txt1(6).Text <> "" Or cboHekitai(6).Text <> "" Or txt4(6).Text <> "" Or txt5(6).Text <> "" Or _
            txt1(7).Text <> "" Or cboHekitai(7).Text <> "" Or txt4(7).Text <> "" Or txt5(7).Text <> "" Or _
            txt1(8).Text <> "" Or cboHekitai(8).Text <> "" Or txt4(8).Text <> "" Or txt5(8).Text <> "" Or _
            txt1(9).Text <> "" Or cboHekitai(9).Text <> "" Or txt4(9).Text <> "" Or txt5(9).Text <> "" Or _
            txt1(10).Text <> "" Or cboHekitai(10).Text <> "" Or txt4(10).Text <> "" Or txt5(10).Text <> "" Or _
            txt1(11).Text <> "" Or cboHekitai(11).Text <> "" Or txt4(11).Text <> "" Or txt5(11).Text <> "" Then


            ' An entirely blank row 2 is tested first and triggers the count warning. For example,
            ' rows 0 and 1 full with row 2 empty lands here, not at "③ name not entered".
            If txt1(2).Text = "" And cboHekitai(2).Text = "" And txt4(2).Text = "" And txt5(2).Text = "" Then
                MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Me.Text1.Text = ""
            ElseIf txt1(0).Text = "" Then
                MsgBox("①の天井名称が入力されていません。", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                txt1(0).Focus()
            ElseIf cboHekitai(0).Text = "" Then
                MsgBox("①の壁体部位が選択されていません。", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                cboHekitai(0).Focus()
            ElseIf txt4(0).Text = "" Then
                MsgBox("①の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                txt4(0).Focus()
            ElseIf txt5(0).Text = "" Then
                MsgBox("①の面積が入力されていません。", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                txt5(0).Focus()
            ElseIf txt1(1).Text = "" Then
                MsgBox("②の天井名称が入力されていません。", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                txt1(1).Focus()
            ElseIf cboHekitai(1).Text = "" Then
                MsgBox("②の壁体部位が選択されていません。", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                cboHekitai(1).Focus()
            ElseIf txt4(1).Text = "" Then
                MsgBox("②の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                txt4(1).Focus()
            ElseIf txt5(1).Text = "" Then
                MsgBox("②の面積が入力されていません。", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                txt5(1).Focus()
            ElseIf txt1(2).Text = "" Then
                MsgBox("③の天井名称が入力されていません。", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                txt1(2).Focus()
            ElseIf cboHekitai(2).Text = "" Then
                MsgBox("③の壁体部位が選択されていません。", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                cboHekitai(2).Focus()
            ElseIf txt4(2).Text = "" Then
                MsgBox("③の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                txt4(2).Focus()
            ElseIf txt5(2).Text = "" Then
                MsgBox("③の面積が入力されていません。", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                txt5(2).Focus()
            Else
                ' Reached only when rows 0 to 2 are complete, so some field in rows 3 to 11 holds
                ' data.
                MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Me.Text1.Text = ""
            End If
        Else
            ' The order matches Tyui2: the data is saved, then this form is closed, then
            ' frmKakuData is shown with lblOK(3) made visible.
            SetTenjyo2Data()

            Me.Close()

            frmKakuData.Show()
            frmKakuData.lblOK(3).Visible = True

        End If

    End Sub

End Class
