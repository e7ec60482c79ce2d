Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmTenjyo2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validates the ten-row ceiling entries. On any failure it warns, clears Text1 and returns
    ''' without saving. On success it saves and hands over to frmKakuData.
    ''' </summary>
    Public Sub Tyui10()
        ' Passes only when rows 0 through 9 have all four fields non-empty and rows 10 and 11 are
        ' fully empty. Only emptiness is tested, so a single space or a non-numeric area counts as
        ' filled. Or does not short-circuit, so all 48 Text values are read, and each of the four
        ' arrays must hold indices 0 through 11.
        If txt1(0).Text = "" Or cboHekitai(0).Text = "" Or txt4(0).Text = "" Or txt5(0).Text = "" Or txt1(1).Text = "" Or cboHekitai(1).Text = "" Or txt4(1).Text = "" Or txt5(1).Text = "" Or txt1(2).Text = "" Or cboHekitai(2).Text = "" Or txt4(2).Text = "" Or txt5(2).Text = "" Or txt1(3).Text = "" Or cboHekitai(3).Text = "" Or txt4(3).Text = "" Or txt5(3).Text = "" Or txt1(4).Text = "" Or cboHekitai(4).Text = "" Or txt4(4).Text = "" Or txt5(4).Text = "" Or txt1(5).Text = "" Or cboHekitai(5).Text = "" Or txt4(5).Text = "" Or txt5(5).Text = "" Or txt1(6).Text = "" Or cboHekitai(6).Text = "" Or txt4(6).Text = "" Or txt5(6).Text = "" Or txt1(7).Text = "" Or cboHekitai(7).Text = "" Or txt4(7).Text = "" Or txt5(7).Text = "" Or txt1(8).Text = "" Or cboHekitai(8).Text = "" Or txt4(8).Text = "" Or txt5(8).Text = "" Or txt1(9).Text = "" Or cboHekitai(9).Text = "" Or txt4(9).Text = "" Or txt5(9).Text = "" Or txt1(10).Text <> "" Or cboHekitai(10).Text <> "" Or txt4(10).Text <> "" Or txt5(10).Text <> "" Or txt1(11).Text <> "" Or cboHekitai(11).Text <> "" Or txt4(11).Text <> "" Or txt5(11).Text <> "" Then
            ' retVal is declared inside the failing branch, so it exists only on the warning
            ' paths. With Option Strict Off it is a late-bound Object, and each Val("") assignment
            ' boxes a Double into it.
            Dim retVal As Object
            ' A fully blank row 9 is taken to mean fewer than ten rows were entered. This branch
            ' wins over every other check. Gaps in rows 0 to 8, or data in rows 10 and 11, then
            ' get only this general warning, and no field is focused.
            If txt1(9).Text = "" And cboHekitai(9).Text = "" And txt4(9).Text = "" And txt5(9).Text = "" Then
                ' MsgBoxStyle.OkOnly is 0, so the sum shows the exclamation icon with a single OK
                ' button under the "LESCOM" caption. The return value is discarded because OK is
                ' the only possible answer.
                MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                ' Val("") is 0, so retVal holds 0 on every failure path.
                retVal = Val("")
                ' Every failure path clears Text1 before returning. The success path never touches
                ' Text1, so whatever it holds survives a successful call.
                Text1.Text = ""
            Else
                ' Rows are checked top to bottom. Within a row the order is name, wall part, space
                ' number, then area, so each call reports and focuses only the first gap. The
                ' circled number in each message is the index plus one: an empty txt4(3) is
                ' reported as ④.
                If txt1(0).Text = "" Then
                    ' This branch is reached when row 9 has at least one field filled and the
                    ' outer test still failed. For example, if txt1(0) is blank and txt5(9) is
                    ' filled, row 9 is not fully blank, so the user gets the ① name message and
                    ' the cursor moves to txt1(0).
                    MsgBox("①の天井名称が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    retVal = Val("")
                    Text1.Text = ""
                    ' Focus puts the cursor on the exact field that failed, so the user can type
                    ' straight into it after closing the message box.
                    txt1(0).Focus()
                    ' Exit Sub is what limits the user to one message per call. Without it, every
                    ' later gap would raise its own box, and the general warning at the end of the
                    ' chain would also appear even though a specific gap was already reported.
                    Exit Sub
                End If
                ' Only the Text property is compared, not a selected index, so any text showing in
                ' this control passes the check.
                If cboHekitai(0).Text = "" Then
                    MsgBox("①の壁体部位が選択されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    retVal = Val("")
                    Text1.Text = ""
                    cboHekitai(0).Focus()
                    Exit Sub
                End If
                ' The neighbouring space number is checked for presence only. A value that names
                ' no real space still passes, and it goes to SetTenjyo2Data on success.
                If txt4(0).Text = "" Then
                    MsgBox("①の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    retVal = Val("")
                    Text1.Text = ""
                    txt4(0).Focus()
                    Exit Sub
                End If
                ' This is the last field of row 0. Once it passes, control can reach row 1 only
                ' because all four row 0 fields are non-empty.
                If txt5(0).Text = "" Then
                    MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    retVal = Val("")
                    Text1.Text = ""
                    txt5(0).Focus()
                    Exit Sub
                End If


                ' For example, with row 0 complete, txt1(1) blank and txt4(9) filled, the call
                ' stops here with the ② name message and focus on txt1(1).
                If txt1(1).Text = "" Then
                    MsgBox("②の天井名称が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    retVal = Val("")
                    Text1.Text = ""
                    txt1(1).Focus()
                    Exit Sub
                End If
                If cboHekitai(1).Text = "" Then
                    MsgBox("②の壁体部位が選択されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    retVal = Val("")
                    Text1.Text = ""
                    cboHekitai(1).Focus()
                    Exit Sub
                End If
                If txt4(1).Text = "" Then
                    MsgBox("②の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    retVal = Val("")
                    Text1.Text = ""
                    txt4(1).Focus()
                    Exit Sub
                End If
                If txt5(1).Text = "" Then
                    MsgBox("②の面積が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    retVal = Val("")
                    Text1.Text = ""
                    txt5(1).Focus()
                    Exit Sub
                End If

                ' Each earlier block exits on its first gap, so gaps are revealed one per call.
                ' Gaps in rows 2, 5 and 7 take three separate calls to report.
                If txt1(2).Text = "" Then
                    MsgBox("③の天井名称が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    retVal = Val("")
                    Text1.Text = ""
                    txt1(2).Focus()
                    Exit Sub
                End If
                If cboHekitai(2).Text = "" Then
                    MsgBox("③の壁体部位が選択されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    retVal = Val("")
                    Text1.Text = ""
                    cboHekitai(2).Focus()
                    Exit Sub
                End If
                If txt4(2).Text = "" Then
                    MsgBox("③の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    retVal = Val("")
                    Text1.Text = ""
                    txt4(2).Focus()
                    Exit Sub
                End If
                If txt5(2).Text = "" Then
                    MsgBox("③の面積が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    retVal = Val("")
                    Text1.Text = ""
                    txt5(2).Focus()
                    Exit Sub
                End If

                ' In each block the message's circled number, the array index and the Focus target
                ' all refer to the same field. Editing one block means changing all three
                ' together, or the user is pointed at the wrong control.
                If txt1(3).Text = "" Then
                    MsgBox("④の天井名称が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    retVal = Val("")
                    Text1.Text = ""
                    txt1(3).Focus()
                    Exit Sub
                End If
                If cboHekitai(3).Text = "" Then
                    MsgBox("④の壁体部位が選択されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    retVal = Val("")
                    Text1.Text = ""
                    cboHekitai(3).Focus()
                    Exit Sub
                End If
                If txt4(3).Text = "" Then
                    MsgBox("④の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    retVal = Val("")
                    Text1.Text = ""
                    txt4(3).Focus()
                    Exit Sub
                End If
                If txt5(3).Text = "" Then
                    MsgBox("④の面積が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    retVal = Val("")
                    Text1.Text = ""
                    txt5(3).Focus()
                    Exit Sub
                End If

                ' The circled numbers run from ① to ⑩ for indices 0 to 9. No message in the chain
                ' ever names rows 10 or 11; those rows are covered only by the general warning at
                ' the end.
                If txt1(4).Text = "" Then
                    MsgBox("⑤の天井名称が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    retVal = Val("")
                    Text1.Text = ""
                    txt1(4).Focus()
                    Exit Sub
                End If
                If cboHekitai(4).Text = "" Then
                    MsgBox("⑤の壁体部位が選択されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    retVal = Val("")
                    Text1.Text = ""
                    cboHekitai(4).Focus()
                    Exit Sub
                End If
                If txt4(4).Text = "" Then
                    MsgBox("⑤の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    retVal = Val("")
                    Text1.Text = ""
                    txt4(4).Focus()
                    Exit Sub
                End If
                If txt5(4).Text = "" Then
                    MsgBox("⑤の面積が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    retVal = Val("")
                    Text1.Text = ""
                    txt5(4).Focus()
                    Exit Sub
                End If

                ' Take a row with only its area missing: txt1(5), cboHekitai(5) and txt4(5)
                ' filled, txt5(5) empty. It passes the first three checks of this row and stops at
                ' the ⑥ area check.
                If txt1(5).Text = "" Then
                    MsgBox("⑥の天井名称が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    retVal = Val("")
                    Text1.Text = ""
                    txt1(5).Focus()
                    Exit Sub
                End If
                If cboHekitai(5).Text = "" Then
                    MsgBox("⑥の壁体部位が選択されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    retVal = Val("")
                    Text1.Text = ""
                    cboHekitai(5).Focus()
                    Exit Sub
                End If
                If txt4(5).Text = "" Then
                    MsgBox("⑥の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    retVal = Val("")
                    Text1.Text = ""
                    txt4(5).Focus()
                    Exit Sub
                End If
                If txt5(5).Text = "" Then
                    MsgBox("⑥の面積が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    retVal = Val("")
                    Text1.Text = ""
                    txt5(5).Focus()
                    Exit Sub
                End If

                ' A control that is disabled or hidden is still read through Text. It must still
                ' hold text for this check to pass.
                If txt1(6).Text = "" Then
                    MsgBox("⑦の天井名称が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    retVal = Val("")
                    Text1.Text = ""
                    txt1(6).Focus()
                    Exit Sub
                End If
                If cboHekitai(6).Text = "" Then
                    MsgBox("⑦の壁体部位が選択されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    retVal = Val("")
                    Text1.Text = ""
                    cboHekitai(6).Focus()
                    Exit Sub
                End If
                If txt4(6).Text = "" Then
                    MsgBox("⑦の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    retVal = Val("")
                    Text1.Text = ""
                    txt4(6).Focus()
                    Exit Sub
                End If
                If txt5(6).Text = "" Then
                    MsgBox("⑦の面積が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    retVal = Val("")
                    Text1.Text = ""
                    txt5(6).Focus()
                    Exit Sub
                End If

                ' Rows 7 and 8 get no special treatment. Their blocks differ from row 0 only in
                ' the index and the circled number.
                If txt1(7).Text = "" Then
                    MsgBox("⑧の天井名称が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    retVal = Val("")
                    Text1.Text = ""
                    txt1(7).Focus()
                    Exit Sub
                End If
                If cboHekitai(7).Text = "" Then
                    MsgBox("⑧の壁体部位が選択されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    retVal = Val("")
                    Text1.Text = ""
                    cboHekitai(7).Focus()
                    Exit Sub
                End If
                If txt4(7).Text = "" Then
                    MsgBox("⑧の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    retVal = Val("")
                    Text1.Text = ""
                    txt4(7).Focus()
                    Exit Sub
                End If
                If txt5(7).Text = "" Then
                    MsgBox("⑧の面積が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    retVal = Val("")
                    Text1.Text = ""
                    txt5(7).Focus()
                    Exit Sub
                End If

                ' Row 8 may be fully blank without triggering the general warning. That happens as
                ' long as row 9 has something in it, and the blank row is then reported here one
                ' field at a time.
                If txt1(8).Text = "" Then
                    MsgBox("⑨の天井名称が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    retVal = Val("")
                    Text1.Text = ""
                    txt1(8).Focus()
                    Exit Sub
                End If
                If cboHekitai(8).Text = "" Then
                    MsgBox("⑨の壁体部位が選択されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    retVal = Val("")
                    Text1.Text = ""
                    cboHekitai(8).Focus()
                    Exit Sub
                End If
                If txt4(8).Text = "" Then
                    MsgBox("⑨の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    retVal = Val("")
                    Text1.Text = ""
                    txt4(8).Focus()
                    Exit Sub
                End If
                If txt5(8).Text = "" Then
                    MsgBox("⑨の面積が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    retVal = Val("")
                    Text1.Text = ""
                    txt5(8).Focus()
                    Exit Sub
                End If

                ' The fully blank case of row 9 was handled at the top of the failing branch, so
                ' at least one of these four fields is filled here. If only txt5(9) is filled, the
                ' first check stops on the ⑩ name.
                If txt1(9).Text = "" Then
                    MsgBox("⑩の天井名称が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    retVal = Val("")
                    Text1.Text = ""
                    txt1(9).Focus()
                    Exit Sub
                End If
                ' Reaching this check means txt1(9) holds text. Any row 9 failure from here on is
                ' a gap in a row the user has partly entered.
                If cboHekitai(9).Text = "" Then
                    MsgBox("⑩の壁体部位が選択されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    retVal = Val("")
                    Text1.Text = ""
                    cboHekitai(9).Focus()
                    Exit Sub
                End If
                ' As with the other rows, the space number is tested only for emptiness before the
                ' area check.
                If txt4(9).Text = "" Then
                    MsgBox("⑩の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    retVal = Val("")
                    Text1.Text = ""
                    txt4(9).Focus()
                    Exit Sub
                End If
                ' If txt5(9) is also filled, rows 0 to 9 are complete. The only way the outer
                ' condition could have failed is then data in rows 10 or 11, which leads to the
                ' warning below.
                If txt5(9).Text = "" Then
                    MsgBox("⑩の面積が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    retVal = Val("")
                    Text1.Text = ""
                    txt5(9).Focus()
                    Exit Sub
                End If

                ' Reached only when rows 0 through 9 are complete, so the outer condition failed
                ' because row 10 or 11 holds data. No field is focused here, so the stray entry is
                ' left for the user to find. Chr(13) & Chr(10) splits the message over two lines.
                MsgBox("数が間違っているか" & Chr(13) & Chr(10) & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                ' This ends the same way as every other failure path: retVal is set, Text1 is
                ' cleared and nothing is saved.
                retVal = Val("")
                ' Text1 is cleared here too, so callers see the same blank Text1 whichever failure
                ' occurred.
                Text1.Text = ""
                ' Returning here ends the failing branch. SetTenjyo2Data, Close and the
                ' frmKakuData steps run only from the Else branch.
                Exit Sub

            End If
        Else
            ' Data is saved before Close, so it is taken while this form and its controls still
            ' exist.
            SetTenjyo2Data()
            ' The form closes before the summary form is shown, so the two are never on screen
            ' together after a successful call.
            Me.Close()
            ' Form.Show is modeless, so it returns at once. Tyui10 goes straight on to set
            ' lblOK(3) without waiting for the user to interact with frmKakuData.
            frmKakuData.Show()
            ' lblOK(3) is set after Show on the same frmKakuData instance, so the summary form
            ' that appears is the one marked.
            frmKakuData.lblOK(3).Visible = True
            ' The success path leaves Text1 untouched, unlike every failure path, and this return
            ' ends the method after the hand-over.
            Exit Sub
        End If
    End Sub
End Class
