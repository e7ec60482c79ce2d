Option Strict Off
Option Explicit On
Partial Friend Class frmMajikiri2
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Accepts the partition list only when rows 0 to 8 are all filled and rows 9 to 11 are all
    ''' empty. On any failure it warns the user, clears Text1 and returns without saving. On success
    ''' it saves, closes this form and shows the summary form with lblOK(10) visible. Each control
    ''' array must hold indices 0 through 11, because VB's Or does not short-circuit and the test
    ''' reads every element. A field counts as entered whenever its text is not exactly "", so a
    ''' single space passes.
    ''' </summary>
    Public Sub Tyui9()
        Dim valResult As Object

        '入力データ数チェック
        '未入力データの状態（入力時のチェック要素）

        If txt1(0).Text = "" Or cboHekitai(0).Text = "" Or txt4(0).Text = "" Or txt5(0).Text = "" Or txt1(1).Text = "" Or cboHekitai(1).Text = "" Or txt4(1).Text = "" Or txt5(1).Text = "" Or txt1(2).Text = "" Or cboHekitai(2).Text = "" Or txt4(2).Text = "" Or txt5(2).Text = "" Or txt1(3).Text = "" Or cboHekitai(3).Text = "" Or txt4(3).Text = "" Or txt5(3).Text = "" Or txt1(4).Text = "" Or cboHekitai(4).Text = "" Or txt4(4).Text = "" Or txt5(4).Text = "" Or txt1(5).Text = "" Or cboHekitai(5).Text = "" Or txt4(5).Text = "" Or txt5(5).Text = "" Or txt1(6).Text = "" Or cboHekitai(6).Text = "" Or txt4(6).Text = "" Or txt5(6).Text = "" Or txt1(7).Text = "" Or cboHekitai(7).Text = "" Or txt4(7).Text = "" Or txt5(7).Text = "" Or txt1(8).Text = "" Or cboHekitai(8).Text = "" Or txt4(8).Text = "" Or txt5(8).Text = "" Or txt1(9).Text <> "" Or cboHekitai(9).Text <> "" Or txt4(9).Text <> "" Or txt5(9).Text <> "" Or txt1(10).Text <> "" Or cboHekitai(10).Text <> "" Or txt4(10).Text <> "" Or txt5(10).Text <> "" Or txt1(11).Text <> "" Or cboHekitai(11).Text <> "" Or txt4(11).Text <> "" Or txt5(11).Text <> "" Then
            ' This runs before the per-field checks. If the ninth row is blank in all four fields,
            ' the user gets the count warning even when earlier rows are also incomplete. No field
            ' is focused here because no single field is at fault.
            If txt1(8).Text = "" And cboHekitai(8).Text = "" And txt4(8).Text = "" And txt5(8).Text = "" Then
                ' Example: with rows 0 to 7 complete and every field of row 8 blank, the outer
                ' test fails on txt1(8), and this branch is tested before the later txt1(8) check,
                ' so the user sees this count message rather than the ⑨ name message.
                MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                ' This branch focuses no field. Its Exit Sub leaves the routine before the shared
                ' Exit Sub further down, so the form stays open with every entry except Text1 kept
                ' as typed.
                Exit Sub
            ElseIf txt1(0).Text = "" Then
                ' The ElseIf chain walks the rows in index order and, within a row, checks name,
                ' wall part, adjacent space number, then area, so only the first gap is reported.
                ' Example: with row 0 complete and row 1 missing both its name and its area, only
                ' the ② name message appears and txt1(1) gets focus. The circled digit in each
                ' message is the row index plus one.
                MsgBox("①の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                ' Text1 is cleared on every failure path and left unchanged when the data is
                ' saved.
                Text1.Text = ""
                ' Focus moves the cursor to the field that failed so the user can type into it at
                ' once; every per-field branch below repeats this message, clear, focus and exit
                ' pattern.
                Call txt1(0).Focus()
                Exit Sub
            ElseIf cboHekitai(0).Text = "" Then
                ' The wall-part combo box is judged by its Text, the same way as the text boxes,
                ' so it fails here whenever that Text is empty.
                MsgBox("①の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                Call cboHekitai(0).Focus()
                Exit Sub
            ElseIf txt4(0).Text = "" Then
                ' The adjacent space number is only tested for being non-empty; its content is not
                ' parsed in this routine, so any text passes.
                MsgBox("①の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                Call txt4(0).Focus()
                Exit Sub
            ElseIf txt5(0).Text = "" Then
                ' The area is likewise only tested for being non-empty, so a value such as "abc"
                ' or "0" passes and goes on to the save.
                MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                Call txt5(0).Focus()
                Exit Sub


            ElseIf txt1(1).Text = "" Then
                ' Row 1 (②) is reached only when all four fields of row 0 are filled, since any
                ' gap in row 0 ends the routine in an earlier branch.
                MsgBox("②の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                Call txt1(1).Focus()
                Exit Sub
            ElseIf cboHekitai(1).Text = "" Then
                MsgBox("②の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                Call cboHekitai(1).Focus()
                Exit Sub
            ElseIf txt4(1).Text = "" Then
                MsgBox("②の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                Call txt4(1).Focus()
                Exit Sub
            ElseIf txt5(1).Text = "" Then
                MsgBox("②の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                Call txt5(1).Focus()
                Exit Sub


            ElseIf txt1(2).Text = "" Then
                ' Row 2 (③) repeats the same four checks in the same order; each block from here
                ' on differs only in its index, its focused control and the circled digit in its
                ' messages.
                MsgBox("③の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                Call txt1(2).Focus()
                Exit Sub
            ElseIf cboHekitai(2).Text = "" Then
                MsgBox("③の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                Call cboHekitai(2).Focus()
                Exit Sub
            ElseIf txt4(2).Text = "" Then
                MsgBox("③の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                Call txt4(2).Focus()
                Exit Sub
            ElseIf txt5(2).Text = "" Then
                MsgBox("③の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                Call txt5(2).Focus()
                Exit Sub


            ElseIf txt1(3).Text = "" Then
                ' Row 3 (④) is checked only after rows 0 to 2 are complete.
                MsgBox("④の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                Call txt1(3).Focus()
                Exit Sub
            ElseIf cboHekitai(3).Text = "" Then
                MsgBox("④の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                Call cboHekitai(3).Focus()
                Exit Sub
            ElseIf txt4(3).Text = "" Then
                MsgBox("④の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                Call txt4(3).Focus()
                Exit Sub
            ElseIf txt5(3).Text = "" Then
                MsgBox("④の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                Call txt5(3).Focus()
                Exit Sub


            ElseIf txt1(4).Text = "" Then
                ' Row 4 (⑤) follows the same field order: name, wall part, adjacent space number,
                ' area.
                MsgBox("⑤の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                Call txt1(4).Focus()
                Exit Sub
            ElseIf cboHekitai(4).Text = "" Then
                MsgBox("⑤の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                Call cboHekitai(4).Focus()
                Exit Sub
            ElseIf txt4(4).Text = "" Then
                MsgBox("⑤の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                Call txt4(4).Focus()
                Exit Sub
            ElseIf txt5(4).Text = "" Then
                MsgBox("⑤の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                Call txt5(4).Focus()
                Exit Sub


            ElseIf txt1(5).Text = "" Then
                MsgBox("⑥の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                Call txt1(5).Focus()
                Exit Sub
            ElseIf cboHekitai(5).Text = "" Then
                MsgBox("⑥の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                Call cboHekitai(5).Focus()
                Exit Sub
            ElseIf txt4(5).Text = "" Then
                ' Example: rows 0 to 4 fully filled, and in row 5 the name and wall part filled
                ' but txt4(5) blank, so this ⑥ message appears and focus goes to txt4(5).
                MsgBox("⑥の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                Call txt4(5).Focus()
                Exit Sub
            ElseIf txt5(5).Text = "" Then
                MsgBox("⑥の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                Call txt5(5).Focus()
                Exit Sub

            ElseIf txt1(6).Text = "" Then
                ' Rows 6 (⑦) and 7 (⑧) follow the same pattern as the rows above.
                MsgBox("⑦の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                Call txt1(6).Focus()
                Exit Sub
            ElseIf cboHekitai(6).Text = "" Then
                MsgBox("⑦の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                Call cboHekitai(6).Focus()
                Exit Sub
            ElseIf txt4(6).Text = "" Then
                MsgBox("⑦の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                Call txt4(6).Focus()
                Exit Sub
            ElseIf txt5(6).Text = "" Then
                MsgBox("⑦の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                Call txt5(6).Focus()
                Exit Sub

            ElseIf txt1(7).Text = "" Then
                MsgBox("⑧の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                Call txt1(7).Focus()
                Exit Sub
            ElseIf cboHekitai(7).Text = "" Then
                MsgBox("⑧の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                Call cboHekitai(7).Focus()
                Exit Sub
            ElseIf txt4(7).Text = "" Then
                MsgBox("⑧の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                Call txt4(7).Focus()
                Exit Sub
            ElseIf txt5(7).Text = "" Then
                MsgBox("⑧の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                Call txt5(7).Focus()
                Exit Sub

            ElseIf txt1(8).Text = "" Then
                ' The row 8 checks can fire only when row 8 is partly filled, because a fully
                ' blank row 8 was already taken by the first branch of this chain.
                MsgBox("⑨の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                Call txt1(8).Focus()
                Exit Sub
            ElseIf cboHekitai(8).Text = "" Then
                MsgBox("⑨の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                Call cboHekitai(8).Focus()
                Exit Sub
            ElseIf txt4(8).Text = "" Then
                MsgBox("⑨の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                Call txt4(8).Focus()
                Exit Sub
            ElseIf txt5(8).Text = "" Then
                ' Example: txt1(8), cboHekitai(8) and txt4(8) filled with txt5(8) empty gives this
                ' ⑨ area message and focus on txt5(8).
                MsgBox("⑨の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                Call txt5(8).Focus()
                Exit Sub
            Else
                ' Reached only when rows 0 to 8 are all filled, so the outer test must have failed
                ' on a non-empty field in rows 9 to 11; for instance, txt4(10) holding "3" lands
                ' here. vbCrLf splits the warning over two lines. No field is focused because the
                ' stray entry could be in any of the twelve fields of those rows.
                MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
            End If
            ' Every branch ends here or earlier, so invalid input never reaches the save below.
            ' The Else branch has no Exit Sub of its own and depends on this line.
            Exit Sub
        End If
        ' The save runs only after every row check has passed.
        Call SetMajikiri2Data()
        ' Close is called before the summary form is shown. It does not end this method, so the
        ' two lines after it still run.
        Close()
        ' My.Forms.frmKakuData returns the project's default instance of that form, so this Show
        ' call and the lblOK(10) change below act on the same object.
        My.Forms.frmKakuData.Show()
        ' The label is set only on this success path. A failed check therefore never marks it
        ' visible.
        My.Forms.frmKakuData.lblOK(10).Visible = True
    End Sub
End Class
