' Validates a twelve-row input grid on the form and, only when every cell is filled, hands the
' data off and returns to frmKakuData. Each row is made of four parallel control arrays sharing
' one index from 0 to 11: txt1 (floor name), cboHekitai (wall member), txt4 (adjacent space
' number) and txt5 (area). Tyui12 first tests all 48 cells at once. If any cell is empty, it picks
' one warning through a fixed order of checks, clears Text1 and usually moves focus to the
' offending control. Only the all-filled path calls SetYuka2Data, closes this form and flags the
' other form.
Option Strict Off
Option Explicit On

Partial Friend Class frmYuka2
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks the grid before data is accepted and has no return value. The caller learns the
    ''' outcome only from what happens on screen: on failure a message box appears and the form
    ''' stays open; on success the form closes. At most one message is shown per call, even when
    ''' several cells are blank.
    ''' </summary>
    Sub Tyui12()

        ' This test passes only if the Text of all 48 controls is non-empty. A cell holding only
        ' spaces counts as filled, because the comparison is against "" with no trimming. Or
        ' evaluates every operand, so all 48 Text properties are read on each call.
        If txt1(0).Text = "" Or cboHekitai(0).Text = "" Or txt4(0).Text = "" Or txt5(0).Text = "" Or txt1(1).Text = "" Or cboHekitai(1).Text = "" Or txt4(1).Text = "" Or txt5(1).Text = "" Or txt1(2).Text = "" Or cboHekitai(2).Text = "" Or txt4(2).Text = "" Or txt5(2).Text = "" Or txt1(3).Text = "" Or cboHekitai(3).Text = "" Or txt4(3).Text = "" Or txt5(3).Text = "" Or txt1(4).Text = "" Or cboHekitai(4).Text = "" Or txt4(4).Text = "" Or txt5(4).Text = "" Or txt1(5).Text = "" Or cboHekitai(5).Text = "" Or txt4(5).Text = "" Or txt5(5).Text = "" Or txt1(6).Text = "" Or cboHekitai(6).Text = "" Or txt4(6).Text = "" Or txt5(6).Text = "" Or txt1(7).Text = "" Or cboHekitai(7).Text = "" Or txt4(7).Text = "" Or txt5(7).Text = "" Or txt1(8).Text = "" Or cboHekitai(8).Text = "" Or txt4(8).Text = "" Or txt5(8).Text = "" Or txt1(9).Text = "" Or cboHekitai(9).Text = "" Or txt4(9).Text = "" Or txt5(9).Text = "" Or txt1(10).Text = "" Or cboHekitai(10).Text = "" Or txt4(10).Text = "" Or txt5(10).Text = "" Or txt1(11).Text = "" Or cboHekitai(11).Text = "" Or txt4(11).Text = "" Or txt5(11).Text = "" Then
            ' The fully blank last row is checked before any per-cell check, so it takes
            ' precedence. For example, if rows 0–10 are complete and row 11 is empty, the user
            ' gets the count warning instead of four missing-field messages. If row 2's area is
            ' also blank, the count warning still wins and that missing area is not reported on
            ' this call.
            If txt1(11).Text = "" And cboHekitai(11).Text = "" And txt4(11).Text = "" And txt5(11).Text = "" Then
                ' The message says the number of rows may be wrong. Unlike the per-cell branches
                ' below, this branch moves focus nowhere.
                MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                ' Every failure branch clears Text1 the same way, so a failed validation always
                ' leaves Text1 empty. Here the control is reached through Me, while the other
                ' branches use the bare name.
                Me.Text1.Text = ""
            ElseIf txt1(0).Text = "" Then
                ' This is reached only when row 11 is not entirely blank, so the specific messages
                ' apply only once the last row holds at least one value.
                MsgBox("①の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                ' Putting focus on the empty control lets the user type the missing value straight
                ' away without hunting for the field.
                txt1(0).Focus()
            ElseIf cboHekitai(0).Text = "" Then
                MsgBox("①の壁体部材が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                cboHekitai(0).Focus()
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
            ElseIf txt1(1).Text = "" Then
                MsgBox("②の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt1(1).Focus()
            ElseIf cboHekitai(1).Text = "" Then
                MsgBox("②の壁体部材が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                cboHekitai(1).Focus()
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
            ElseIf txt1(2).Text = "" Then
                MsgBox("③の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt1(2).Focus()
            ElseIf cboHekitai(2).Text = "" Then
                MsgBox("③の壁体部材が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                cboHekitai(2).Focus()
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
            ElseIf txt1(3).Text = "" Then
                MsgBox("④の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt1(3).Focus()
            ElseIf cboHekitai(3).Text = "" Then
                MsgBox("④の壁体部材が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                cboHekitai(3).Focus()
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
            ElseIf txt1(4).Text = "" Then
                MsgBox("⑤の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt1(4).Focus()
            ElseIf cboHekitai(4).Text = "" Then
                MsgBox("⑤の壁体部材が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                cboHekitai(4).Focus()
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
            ElseIf txt1(5).Text = "" Then
                MsgBox("⑥の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt1(5).Focus()
            ElseIf cboHekitai(5).Text = "" Then
                MsgBox("⑥の壁体部材が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                cboHekitai(5).Focus()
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
            ElseIf txt1(6).Text = "" Then
                MsgBox("⑦の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt1(6).Focus()
            ElseIf cboHekitai(6).Text = "" Then
                MsgBox("⑦の壁体部材が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                cboHekitai(6).Focus()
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
            ElseIf txt1(7).Text = "" Then
                MsgBox("⑧の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt1(7).Focus()
            ElseIf cboHekitai(7).Text = "" Then
                MsgBox("⑧の壁体部材が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                cboHekitai(7).Focus()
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
            ElseIf txt1(8).Text = "" Then
                MsgBox("⑨の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt1(8).Focus()
            ElseIf cboHekitai(8).Text = "" Then
                MsgBox("⑨の壁体部材が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                cboHekitai(8).Focus()
            ElseIf txt4(8).Text = "" Then
                MsgBox("⑨の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt4(8).Focus()
            ElseIf txt5(8).Text = "" Then
                MsgBox("⑨の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt5(8).Focus()
            ElseIf txt1(9).Text = "" Then
                MsgBox("⑩の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt1(9).Focus()
            ElseIf cboHekitai(9).Text = "" Then
                MsgBox("⑩の壁体部材が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                cboHekitai(9).Focus()
            ElseIf txt4(9).Text = "" Then
                MsgBox("⑩の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt4(9).Focus()
            ElseIf txt5(9).Text = "" Then
                MsgBox("⑩の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt5(9).Focus()
            ElseIf txt1(10).Text = "" Then
                MsgBox("⑪の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt1(10).Focus()
            ElseIf cboHekitai(10).Text = "" Then
                MsgBox("⑪の壁体部材が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                cboHekitai(10).Focus()
            ElseIf txt4(10).Text = "" Then
                MsgBox("⑪の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt4(10).Focus()
            ElseIf txt5(10).Text = "" Then
                MsgBox("⑪の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt5(10).Focus()
            ElseIf txt1(11).Text = "" Then
                MsgBox("⑫の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt1(11).Focus()
            ElseIf cboHekitai(11).Text = "" Then
                MsgBox("⑫の壁体部材が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                cboHekitai(11).Focus()
            ElseIf txt4(11).Text = "" Then
                MsgBox("⑫の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt4(11).Focus()
            ElseIf txt5(11).Text = "" Then
                MsgBox("⑫の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt5(11).Focus()
            Else

                MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""

            End If
        Else
            ' This is the only path that accepts the data. It runs only when all 48 cells are
            ' non-empty, and it is called before Me.Close(), while this form and its controls
            ' still exist.
            Call SetYuka2Data()
            ' Closing comes after the save call. Reversing these two lines would run SetYuka2Data
            ' after the form has already been closed.
            Me.Close()
            ' Control returns to frmKakuData, which is referenced through its default form
            ' instance rather than a variable held by this form.
            frmKakuData.Show()
            ' Element 7 of frmKakuData's lblOK control array is made visible only on successful
            ' validation. Failure paths never touch it, so the label stays in whatever state it
            ' was in before.
            frmKakuData.lblOK(7).Visible = True
        End If
    End Sub
End Class
