Partial Friend Class frmMajikiri2
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Validates the ten interior partition rows and saves them only when every field is present
	''' and the two spare rows are empty. Otherwise it warns about the first problem and returns
	''' with this form still open.
	''' </summary>
	Sub Tyui10()

        
        ' Or does not short-circuit, so all 48 fields are read on every call. Each of the four
        ' arrays must therefore hold indexes 0 to 11. The test passes only when rows 0 to 9 are
        ' fully filled and rows 10 and 11 are fully blank.
        If txt1(0).Text = "" Or cboHekitai(0).Text = "" Or txt4(0).Text = "" Or txt5(0).Text = "" Or txt1(1).Text = "" Or cboHekitai(1).Text = "" Or txt4(1).Text = "" Or txt5(1).Text = "" Or txt1(2).Text = "" Or cboHekitai(2).Text = "" Or txt4(2).Text = "" Or txt5(2).Text = "" Or txt1(3).Text = "" Or cboHekitai(3).Text = "" Or txt4(3).Text = "" Or txt5(3).Text = "" Or txt1(4).Text = "" Or cboHekitai(4).Text = "" Or txt4(4).Text = "" Or txt5(4).Text = "" Or txt1(5).Text = "" Or cboHekitai(5).Text = "" Or txt4(5).Text = "" Or txt5(5).Text = "" Or txt1(6).Text = "" Or cboHekitai(6).Text = "" Or txt4(6).Text = "" Or txt5(6).Text = "" Or txt1(7).Text = "" Or cboHekitai(7).Text = "" Or txt4(7).Text = "" Or txt5(7).Text = "" Or txt1(8).Text = "" Or cboHekitai(8).Text = "" Or txt4(8).Text = "" Or txt5(8).Text = "" Or txt1(9).Text = "" Or cboHekitai(9).Text = "" Or txt4(9).Text = "" Or txt5(9).Text = "" Or txt1(10).Text <> "" Or cboHekitai(10).Text <> "" Or txt4(10).Text <> "" Or txt5(10).Text <> "" Or txt1(11).Text <> "" Or cboHekitai(11).Text <> "" Or txt4(11).Text <> "" Or txt5(11).Text <> "" Then 'どれか空白の時
            'あるいは11に値が入っている場合
            '合計数より大きいスペースに値が入っている
            Dim temp As Object

            ' This check runs before any per-field check. When all four fields of row 9 are blank,
            ' the user gets the general count warning and no focus moves, even if earlier rows
            ' also have gaps. If row 9 is only partly filled, this branch is skipped and the
            ' per-field checks below run instead.
            If txt1(9).Text = "" And cboHekitai(9).Text = "" And txt4(9).Text = "" And txt5(9).Text = "" Then
                ' Shown when all four fields of row 9 are blank. The user entered fewer than ten
                ' rows, so the form reports a wrong count instead of naming a missing field.
                MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation, "LESCOM")
                ' Val of an empty string returns 0, so temp holds 0 here. Each failure branch
                ' repeats this same assignment before clearing Text1.
                temp = Val("")
                ' Every failure branch clears Text1, while the success path leaves it as it was.
                Me.Text1.Text = ""

            ElseIf txt1(0).Text = "" Then
                ' The per-field checks start here. Within a row they run in a fixed order: name
                ' (txt1), wall part (cboHekitai), adjacent space number (txt4), then area (txt5).
                ' Rows are checked from 0 to 9. Only the first blank field found is reported. For
                ' example, if row 2's area and row 4's name are both blank, only the message for
                ' ③'s area appears. The circled digit in each message is the row index plus one.
                MsgBox("①の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                temp = Val("")
                Me.Text1.Text = ""
                ' Focus is set after the modal message box closes. The caret then lands on the
                ' field that failed, so the user can type into it right away.
                txt1(0).Focus()

            ElseIf cboHekitai(0).Text = "" Then
                ' A combo box counts as blank when its Text is empty. This is true whether nothing
                ' was selected or the typed text was cleared.
                MsgBox("①の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                temp = Val("")
                Me.Text1.Text = ""
                cboHekitai(0).Focus()

            ElseIf txt4(0).Text = "" Then
                ' Only emptiness is tested for the adjacent space number. Any non-empty text
                ' passes this check, even text that is not a number.
                MsgBox("①の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                temp = Val("")
                Me.Text1.Text = ""
                txt4(0).Focus()

            ElseIf txt5(0).Text = "" Then
                ' The area is also only tested for emptiness. Values such as "0" or non-numeric
                ' text reach SetMajikiri2Data unchanged.
                MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                temp = Val("")
                Me.Text1.Text = ""
                txt5(0).Focus()


            ElseIf txt1(1).Text = "" Then
                ' This branch is reached only when every field of row 0 is filled. Each ElseIf
                ' group below works the same way for the next row.
                MsgBox("②の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                temp = Val("")
                Me.Text1.Text = ""
                txt1(1).Focus()

            ElseIf cboHekitai(1).Text = "" Then
                MsgBox("②の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                temp = Val("")
                Me.Text1.Text = ""
                cboHekitai(1).Focus()

            ElseIf txt4(1).Text = "" Then
                MsgBox("②の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                temp = Val("")
                Me.Text1.Text = ""
                txt4(1).Focus()

            ElseIf txt5(1).Text = "" Then
                MsgBox("②の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                temp = Val("")
                Me.Text1.Text = ""
                txt5(1).Focus()


            ElseIf txt1(2).Text = "" Then
                ' Row 2 (③) is checked only after rows 0 and 1 have passed all four field tests.
                MsgBox("③の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                temp = Val("")
                Me.Text1.Text = ""
                txt1(2).Focus()

            ElseIf cboHekitai(2).Text = "" Then
                MsgBox("③の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                temp = Val("")
                Me.Text1.Text = ""
                cboHekitai(2).Focus()
            ElseIf txt4(2).Text = "" Then
                MsgBox("③の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                temp = Val("")
                Me.Text1.Text = ""
                txt4(2).Focus()
            ElseIf txt5(2).Text = "" Then
                MsgBox("③の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                temp = Val("")
                Me.Text1.Text = ""
                txt5(2).Focus()
            ElseIf txt1(3).Text = "" Then
                ' Row 3 (④). It follows the same name, wall part, space number, area order as the
                ' rows before it.
                MsgBox("④の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                temp = Val("")
                Me.Text1.Text = ""
                txt1(3).Focus()
            ElseIf cboHekitai(3).Text = "" Then
                MsgBox("④の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                temp = Val("")
                Me.Text1.Text = ""
                cboHekitai(3).Focus()
            ElseIf txt4(3).Text = "" Then
                MsgBox("④の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                temp = Val("")
                Me.Text1.Text = ""
                txt4(3).Focus()
            ElseIf txt5(3).Text = "" Then
                MsgBox("④の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                temp = Val("")
                Me.Text1.Text = ""
                txt5(3).Focus()

            ElseIf txt1(4).Text = "" Then
                ' Row 4 (⑤). Reaching this branch means rows 0 to 3 are complete.
                MsgBox("⑤の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                temp = Val("")
                Me.Text1.Text = ""
                txt1(4).Focus()
            ElseIf cboHekitai(4).Text = "" Then
                MsgBox("⑤の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                temp = Val("")
                Me.Text1.Text = ""
                cboHekitai(4).Focus()
            ElseIf txt4(4).Text = "" Then
                MsgBox("⑤の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                temp = Val("")
                Me.Text1.Text = ""
                txt4(4).Focus()
            ElseIf txt5(4).Text = "" Then
                MsgBox("⑤の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                temp = Val("")
                Me.Text1.Text = ""
                txt5(4).Focus()

            ElseIf txt1(5).Text = "" Then
                ' Row 5 (⑥). It uses the same four-field order.
                MsgBox("⑥の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                temp = Val("")
                Me.Text1.Text = ""
                txt1(5).Focus()
            ElseIf cboHekitai(5).Text = "" Then
                MsgBox("⑥の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                temp = Val("")
                Me.Text1.Text = ""
                cboHekitai(5).Focus()
            ElseIf txt4(5).Text = "" Then
                MsgBox("⑥の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                temp = Val("")
                Me.Text1.Text = ""
                txt4(5).Focus()
            ElseIf txt5(5).Text = "" Then
                MsgBox("⑥の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                temp = Val("")
                Me.Text1.Text = ""
                txt5(5).Focus()


            ElseIf txt1(6).Text = "" Then
                ' Row 6 (⑦). It is checked only once rows 0 to 5 are fully filled.
                MsgBox("⑦の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                temp = Val("")
                Me.Text1.Text = ""
                txt1(6).Focus()
            ElseIf cboHekitai(6).Text = "" Then
                MsgBox("⑦の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                temp = Val("")
                Me.Text1.Text = ""
                cboHekitai(6).Focus()
            ElseIf txt4(6).Text = "" Then
                MsgBox("⑦の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                temp = Val("")
                Me.Text1.Text = ""
                txt4(6).Focus()
            ElseIf txt5(6).Text = "" Then
                MsgBox("⑦の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                temp = Val("")
                Me.Text1.Text = ""
                txt5(6).Focus()


            ElseIf txt1(7).Text = "" Then
                ' Row 7 (⑧). Rows 0 to 6 are complete at this point.
                MsgBox("⑧の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                temp = Val("")
                Me.Text1.Text = ""
                txt1(7).Focus()
            ElseIf cboHekitai(7).Text = "" Then
                MsgBox("⑧の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                temp = Val("")
                Me.Text1.Text = ""
                cboHekitai(7).Focus()
            ElseIf txt4(7).Text = "" Then
                MsgBox("⑧の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                temp = Val("")
                Me.Text1.Text = ""
                txt4(7).Focus()
            ElseIf txt5(7).Text = "" Then
                MsgBox("⑧の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                temp = Val("")
                Me.Text1.Text = ""
                txt5(7).Focus()

            ElseIf txt1(8).Text = "" Then
                ' Row 8 (⑨). It is the last row checked before row 9, which was partly handled by
                ' the all-blank test above.
                MsgBox("⑨の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                temp = Val("")
                Me.Text1.Text = ""
                txt1(8).Focus()
            ElseIf cboHekitai(8).Text = "" Then
                MsgBox("⑨の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                temp = Val("")
                Me.Text1.Text = ""
                cboHekitai(8).Focus()
            ElseIf txt4(8).Text = "" Then
                MsgBox("⑨の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                temp = Val("")
                Me.Text1.Text = ""
                txt4(8).Focus()
            ElseIf txt5(8).Text = "" Then
                MsgBox("⑨の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                temp = Val("")
                Me.Text1.Text = ""
                txt5(8).Focus()
            ElseIf txt1(9).Text = "" Then
                ' When control gets here, row 9 has at least one field filled, because the
                ' all-blank case was caught first. The user therefore gets a specific
                ' missing-field message for a partly filled last row.
                MsgBox("⑩の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                temp = Val("")
                Me.Text1.Text = ""
                txt1(9).Focus()
            ElseIf cboHekitai(9).Text = "" Then
                MsgBox("⑩の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                temp = Val("")
                Me.Text1.Text = ""
                cboHekitai(9).Focus()
            ElseIf txt4(9).Text = "" Then
                MsgBox("⑩の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                temp = Val("")
                Me.Text1.Text = ""
                txt4(9).Focus()
            ElseIf txt5(9).Text = "" Then
                ' Example: row 9 has name, wall part and space number filled but no area. The
                ' all-blank test fails, every earlier field passes, and this branch reports ⑩'s
                ' area.
                MsgBox("⑩の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                temp = Val("")
                Me.Text1.Text = ""
                txt5(9).Focus()
            Else
                ' Reached only when every field in rows 0 to 9 is filled, so the outer test was
                ' true because some field in row 10 or 11 holds text. For example, with ten
                ' complete rows and "3" typed into txt4(10), control falls through to here. No
                ' focus moves, because the stray value could be in any of the eight spare fields.
                MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
                temp = Val("")
                ' Text1 is cleared here as in the other failure branches. Nothing is saved, and
                ' this form stays open for correction.
                Me.Text1.Text = ""
            End If
        Else
            ' Saving happens only on this path, so any failed check leaves nothing stored. The
            ' save runs before Close, while this form's controls are still open.
            Call SetMajikiri2Data()
            ' frmKakuData is reached through its default instance, so showing it again reuses that
            ' form rather than creating a new one.
            Me.Close()
            ' Close does not end this method, so the lines after it still run. The building data
            ' form is then shown and its label updated.
            frmKakuData.Show()
            ' Label 10 on the building data screen is shown as the mark that this section is
            ' complete. It is set only after a successful save.
            frmKakuData.lblOK(10).Visible = True
        End If
	End Sub
End Class
