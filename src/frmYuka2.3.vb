Option Strict Off
Option Explicit On

Partial Friend Class frmYuka2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Accepts the screen only when entries 0 to 10 have all four fields filled and entry 11 is
    ''' completely blank. A field holding only spaces counts as filled, and the space number and
    ''' area are never checked to be numeric.
    ''' </summary>
    Sub Tyui11()

        ' Plain Or does not short-circuit, so all 48 Text values are read every time. Any blank in
        ' entries 0 to 10, or any text in entry 11, sends control to the error chain.
        If _
           txt1(0).Text = "" Or cboHekitai(0).Text = "" Or txt4(0).Text = "" Or txt5(0).Text = "" Or _
           txt1(1).Text = "" Or cboHekitai(1).Text = "" Or txt4(1).Text = "" Or txt5(1).Text = "" Or _
           txt1(2).Text = "" Or cboHekitai(2).Text = "" Or txt4(2).Text = "" Or txt5(2).Text = "" Or _
           txt1(3).Text = "" Or cboHekitai(3).Text = "" Or txt4(3).Text = "" Or txt5(3).Text = "" Or _
           txt1(4).Text = "" Or cboHekitai(4).Text = "" Or txt4(4).Text = "" Or txt5(4).Text = "" Or _
           txt1(5).Text = "" Or cboHekitai(5).Text = "" Or txt4(5).Text = "" Or txt5(5).Text = "" Or _
           txt1(6).Text = "" Or cboHekitai(6).Text = "" Or txt4(6).Text = "" Or txt5(6).Text = "" Or _
           txt1(7).Text = "" Or cboHekitai(7).Text = "" Or txt4(7).Text = "" Or txt5(7).Text = "" Or _
           txt1(8).Text = "" Or cboHekitai(8).Text = "" Or txt4(8).Text = "" Or txt5(8).Text = "" Or _
           txt1(9).Text = "" Or cboHekitai(9).Text = "" Or txt4(9).Text = "" Or txt5(9).Text = "" Or _
           txt1(10).Text = "" Or cboHekitai(10).Text = "" Or txt4(10).Text = "" Or txt5(10).Text = "" Or _
           txt1(11).Text <> "" Or cboHekitai(11).Text <> "" Or txt4(11).Text <> "" Or txt5(11).Text <> "" Then


            ' This test runs first. If entry 10 is entirely blank, the count warning is shown even
            ' when earlier entries are also missing fields, and focus is not moved.
            If txt1(10).Text = "" And cboHekitai(10).Text = "" And txt4(10).Text = "" And txt5(10).Text = "" Then
                ' Example: entries 0 to 9 are filled and entry 10 and entry 11 are both blank. The
                ' outer test fails only on entry 10, so this warning appears instead of any ⑪
                ' message, and no field receives focus.
                MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                ' Every rejecting branch clears Text1, so a failed attempt leaves it empty
                ' whichever message was shown and whichever field was at fault.
                Text1.Text = ""
            ElseIf txt1(0).Text = "" Then
                ' From here the checks walk the entries in index order and, inside each entry,
                ' test name, wall member, adjacent space number and area. The first empty field
                ' wins, so each attempt shows exactly one message.
                MsgBox("①の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                ' Focus goes to the same control the message names, so the user can type the
                ' missing value straight away and press the accept control again.
                txt1(0).Focus()
            ElseIf cboHekitai(0).Text = "" Then
                ' The combo box is judged by its Text, not by a selected index. Whatever text the
                ' box shows satisfies this check.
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
                ' The circled digit in each message is the array index plus one. Index 1 is
                ' reported as ②, and index 10 is reported as ⑪.
                MsgBox("②の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                ' The tested index, the circled digit in the message and the focused index must
                ' agree. Adding or moving an entry means changing all three, as well as the
                ' matching row of the outer condition.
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
                ' Each entry repeats the same four-branch pattern. A change to a message, to the
                ' field order or to the focus behaviour has to be copied into all eleven entries
                ' to stay consistent.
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
                ' Entries 0 to 9 are reported here even when entry 10 also has gaps. For example,
                ' if txt1(7) and txt5(10) are both empty, the ⑧ name message appears first and the
                ' entry 10 gap surfaces only on the next attempt.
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
                ' Entry 10 cannot reach its own branches as fully blank, because that case is
                ' caught by the count warning above. These checks only fire when entry 10 is
                ' partly filled.
                txt5(9).Focus()
            ElseIf txt1(10).Text = "" Then
                ' This branch is reached only when entry 10 is partly filled. For example, if its
                ' area is typed but its name is empty, this name message appears.
                MsgBox("⑪の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt1(10).Focus()
            ElseIf cboHekitai(10).Text = "" Then
                MsgBox("⑪の壁体部材が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                ' If entry 10 has a name but no wall member, focus lands here, while any entry 11
                ' text stays unreported until entry 10 is complete.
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
                ' Only a missing area in entry 10, with its other three fields filled, leads here.
                ' This is the last field check before the fallback.
                txt5(10).Focus()
            Else
                ' The Else is reached only when all 44 fields of entries 0 to 10 are filled. The
                ' outer test can then have failed only through text in entry 11. For example,
                ' typing 5 into txt4(11) on an otherwise complete screen produces this message.
                MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                ' No control receives focus in this branch, because the offending text may sit in
                ' any of the four fields of entry 11.
                Text1.Text = ""
            End If

        Else

            ' The data is saved before Close, so the control values are read while the form is
            ' still open.
            SetYuka2Data()

            ' Closing happens only on the success path. Every rejecting branch leaves the form
            ' open with its values intact, so the user can correct them and try again.
            Me.Close()
            ' After the save the form closes and the summary screen opens. The screen is shown
            ' before its marker is changed.
            frmKakuData.Show()
            ' Index 7 of lblOK is the marker this screen sets on the summary. It becomes visible
            ' only on this success path and is never hidden here.
            frmKakuData.lblOK(7).Visible = True

        End If

    End Sub

End Class
