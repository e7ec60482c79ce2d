' Validates a roof-data entry grid that must hold exactly ten rows, indexes 0 to 9, before the
' data is committed and the next form is opened. Tyui10 runs its checks in a fixed order: first it
' checks that rows 0-9 are complete and rows 10-11 are empty, then it checks that the optional
' columns of rows 10-11 are empty, then it checks the range of each row's solar-absorptance value.
' The first failing check shows one LESCOM warning, clears Text1, usually moves focus to the
' offending control, and leaves the form open. Only when every check passes does it call
' SetYaneData, close this form, and show frmKakuData with its first OK label visible.
Partial Class frmYane
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the ten-row case. A row counts as complete when its roof name (txt1), wall part
    ''' (cboHekitai), area (txt5), orientation (txt6) and tilt angle (txt7) are non-blank. cboKage
    ''' and txt8 are not required for a row to count as complete.
    ''' </summary>
    Public Sub Tyui10()

        Dim MyVal10 As Object

        ' This single test catches both kinds of count mismatch at once: any required field of
        ' rows 0-9 is blank, or any required field of rows 10-11 holds text. The nested branches
        ' below then work out which of the two cases happened, so they can show a specific
        ' message.
        If txt1(0).Text = "" Or
           cboHekitai(0).Text = "" Or
           txt5(0).Text = "" Or
           txt6(0).Text = "" Or
           txt7(0).Text = "" Or
           txt1(1).Text = "" Or
           cboHekitai(1).Text = "" Or
           txt5(1).Text = "" Or
           txt6(1).Text = "" Or
           txt7(1).Text = "" Or
           txt1(2).Text = "" Or
           cboHekitai(2).Text = "" Or
           txt5(2).Text = "" Or
           txt6(2).Text = "" Or
           txt7(2).Text = "" Or
           txt1(3).Text = "" Or
           cboHekitai(3).Text = "" Or
           txt5(3).Text = "" Or
           txt6(3).Text = "" Or
           txt7(3).Text = "" Or
           txt1(4).Text = "" Or
           cboHekitai(4).Text = "" Or
           txt5(4).Text = "" Or
           txt6(4).Text = "" Or
           txt7(4).Text = "" Or
           txt1(5).Text = "" Or
           cboHekitai(5).Text = "" Or
           txt5(5).Text = "" Or
           txt6(5).Text = "" Or
           txt7(5).Text = "" Or
           txt1(6).Text = "" Or
           cboHekitai(6).Text = "" Or
           txt5(6).Text = "" Or
           txt6(6).Text = "" Or
           txt7(6).Text = "" Or
           txt1(7).Text = "" Or
           cboHekitai(7).Text = "" Or
           txt5(7).Text = "" Or
           txt6(7).Text = "" Or
           txt7(7).Text = "" Or
           txt1(8).Text = "" Or
           cboHekitai(8).Text = "" Or
           txt5(8).Text = "" Or
           txt6(8).Text = "" Or
           txt7(8).Text = "" Or
           txt1(9).Text = "" Or
           cboHekitai(9).Text = "" Or
           txt5(9).Text = "" Or
           txt6(9).Text = "" Or
           txt7(9).Text = "" Or
           txt1(10).Text <> "" Or
           cboHekitai(10).Text <> "" Or
           txt5(10).Text <> "" Or
           txt6(10).Text <> "" Or
           txt7(10).Text <> "" Or
           txt1(11).Text <> "" Or
           cboHekitai(11).Text <> "" Or
           txt5(11).Text <> "" Or
           txt6(11).Text <> "" Or
           txt7(11).Text <> "" Then
            ' If row 9 has all seven columns blank, including the optional cboKage and txt8, the
            ' user most likely entered fewer than ten rows. That case gets a generic count warning
            ' with no focus change. It takes priority even when an earlier row is also incomplete:
            ' rows 0-8 filled and row 9 empty gives this message, not a per-field one.
            If txt1(9).Text = "" And cboHekitai(9).Text = "" And cboKage(9).Text = "" And txt5(9).Text = "" And txt6(9).Text = "" And txt7(9).Text = "" And txt8(9).Text = "" Then
                ' The message means "the count may be wrong". No control is focused, because no
                ' single field is at fault.
                MsgBox("数が間違っている可能性があります！！", vbExclamation, "LESCOM")
                MyVal10 = Val("")
                ' Every rejection path clears Text1 and returns without closing the form. The user
                ' can correct the grid and trigger the check again.
                Text1.Text = ""
            Else
                ' Walks the required fields row by row and, within each row, in column order:
                ' name, wall part, area, orientation, tilt. Only the first blank field is
                ' reported. Each message names the row by a circled number one higher than the
                ' control index, so index 0 appears as ①.
                If txt1(0).Text = "" Then
                    ' The message says row ①'s roof name is not entered. Focus then moves to the
                    ' same control, so the user lands on the field the message names.
                    MsgBox("①の屋根名称が入力されていません。", vbExclamation, "LESCOM")
                    MyVal10 = Val("")
                    Text1.Text = ""
                    txt1(0).Focus()
                ElseIf cboHekitai(0).Text = "" Then
                    ' The message says the wall-part selection is missing. For combo boxes the
                    ' check reads the Text property, so a selection that shows no text counts as
                    ' blank.
                    MsgBox("①の壁体部位が入力されていません。", vbExclamation, "LESCOM")
                    MyVal10 = Val("")
                    Text1.Text = ""
                    cboHekitai(0).Focus()
                ElseIf txt5(0).Text = "" Then
                    ' The message says the area is missing. Only presence is tested here; the area
                    ' value's numeric content is not checked anywhere in this method.
                    MsgBox("①の面積が入力されていません。", vbExclamation, "LESCOM")
                    MyVal10 = Val("")
                    Text1.Text = ""
                    txt5(0).Focus()
                ElseIf txt6(0).Text = "" Then
                    ' The message says the orientation is missing, checked only for non-blank
                    ' text.
                    MsgBox("①の方位が入力されていません。", vbExclamation, "LESCOM")
                    MyVal10 = Val("")
                    Text1.Text = ""
                    txt6(0).Focus()
                ElseIf txt7(0).Text = "" Then
                    ' The message says the tilt angle is missing. This is the last required column
                    ' of a row, so passing it moves the chain on to the next row's name.
                    MsgBox("①の傾斜角が入力されていません。", vbExclamation, "LESCOM")
                    MyVal10 = Val("")
                    Text1.Text = ""
                    txt7(0).Focus()
                ElseIf txt1(1).Text = "" Then
                    ' Row ② repeats row ①'s five checks in the same order. For example, if rows
                    ' 0-9 are filled except txt5(1), the chain stops here at the area branch with
                    ' "②の面積…" and focuses txt5(1).
                    MsgBox("②の屋根名称が入力されていません。", vbExclamation, "LESCOM")
                    MyVal10 = Val("")
                    Text1.Text = ""
                    txt1(1).Focus()
                ElseIf cboHekitai(1).Text = "" Then
                    MsgBox("②の壁体部位が入力されていません。", vbExclamation, "LESCOM")
                    MyVal10 = Val("")
                    Text1.Text = ""
                    cboHekitai(1).Focus()
                ElseIf txt5(1).Text = "" Then
                    MsgBox("②の面積が入力されていません。", vbExclamation, "LESCOM")
                    MyVal10 = Val("")
                    Text1.Text = ""
                    txt5(1).Focus()
                ElseIf txt6(1).Text = "" Then
                    MsgBox("②の方位が入力されていません。", vbExclamation, "LESCOM")
                    MyVal10 = Val("")
                    Text1.Text = ""
                    txt6(1).Focus()
                ElseIf txt7(1).Text = "" Then
                    MsgBox("②の傾斜角が入力されていません。", vbExclamation, "LESCOM")
                    MyVal10 = Val("")
                    Text1.Text = ""
                    txt7(1).Focus()
                ElseIf txt1(2).Text = "" Then
                    MsgBox("③の屋根名称が入力されていません。", vbExclamation, "LESCOM")
                    MyVal10 = Val("")
                    Text1.Text = ""
                    txt1(2).Focus()
                ElseIf cboHekitai(2).Text = "" Then
                    MsgBox("③の壁体部位が入力されていません。", vbExclamation, "LESCOM")
                    MyVal10 = Val("")
                    Text1.Text = ""
                    cboHekitai(2).Focus()
                ElseIf txt5(2).Text = "" Then
                    MsgBox("③の面積が入力されていません。", vbExclamation, "LESCOM")
                    MyVal10 = Val("")
                    Text1.Text = ""
                    txt5(2).Focus()
                ElseIf txt6(2).Text = "" Then
                    MsgBox("③の方位が入力されていません。", vbExclamation, "LESCOM")
                    MyVal10 = Val("")
                    Text1.Text = ""
                    txt6(2).Focus()
                ElseIf txt7(2).Text = "" Then
                    MsgBox("③の傾斜角が入力されていません。", vbExclamation, "LESCOM")
                    MyVal10 = Val("")
                    Text1.Text = ""
                    txt7(2).Focus()
                ElseIf txt1(3).Text = "" Then
                    ' Row ④ uses the same pattern. For example, if txt5(3) is blank and row 9 has
                    ' data, the message is "④の面積が入力されていません。" and focus moves to txt5(3).
                    MsgBox("④の屋根名称が入力されていません。", vbExclamation, "LESCOM")
                    MyVal10 = Val("")
                    Text1.Text = ""
                    txt1(3).Focus()
                ElseIf cboHekitai(3).Text = "" Then
                    MsgBox("④の壁体部位が入力されていません。", vbExclamation, "LESCOM")
                    MyVal10 = Val("")
                    Text1.Text = ""
                    cboHekitai(3).Focus()
                ElseIf txt5(3).Text = "" Then
                    MsgBox("④の面積が入力されていません。", vbExclamation, "LESCOM")
                    MyVal10 = Val("")
                    Text1.Text = ""
                    txt5(3).Focus()
                ElseIf txt6(3).Text = "" Then
                    MsgBox("④の方位が入力されていません。", vbExclamation, "LESCOM")
                    MyVal10 = Val("")
                    Text1.Text = ""
                    txt6(3).Focus()
                ElseIf txt7(3).Text = "" Then
                    MsgBox("④の傾斜角が入力されていません。", vbExclamation, "LESCOM")
                    MyVal10 = Val("")
                    Text1.Text = ""
                    txt7(3).Focus()
                ElseIf txt1(4).Text = "" Then
                    MsgBox("⑤の屋根名称が入力されていません。", vbExclamation, "LESCOM")
                    MyVal10 = Val("")
                    Text1.Text = ""
                    txt1(4).Focus()
                ElseIf cboHekitai(4).Text = "" Then
                    MsgBox("⑤の壁体部位が入力されていません。", vbExclamation, "LESCOM")
                    MyVal10 = Val("")
                    Text1.Text = ""
                    cboHekitai(4).Focus()
                ElseIf txt5(4).Text = "" Then
                    MsgBox("⑤の面積が入力されていません。", vbExclamation, "LESCOM")
                    MyVal10 = Val("")
                    Text1.Text = ""
                    txt5(4).Focus()
                ElseIf txt6(4).Text = "" Then
                    MsgBox("⑤の方位が入力されていません。", vbExclamation, "LESCOM")
                    MyVal10 = Val("")
                    Text1.Text = ""
                    txt6(4).Focus()
                ElseIf txt7(4).Text = "" Then
                    MsgBox("⑤の傾斜角が入力されていません。", vbExclamation, "LESCOM")
                    MyVal10 = Val("")
                    Text1.Text = ""
                    txt7(4).Focus()
                ElseIf txt1(5).Text = "" Then
                    MsgBox("⑥の屋根名称が入力されていません。", vbExclamation, "LESCOM")
                    MyVal10 = Val("")
                    Text1.Text = ""
                    txt1(5).Focus()
                ElseIf cboHekitai(5).Text = "" Then
                    MsgBox("⑥の壁体部位が入力されていません。", vbExclamation, "LESCOM")
                    MyVal10 = Val("")
                    Text1.Text = ""
                    cboHekitai(5).Focus()
                ElseIf txt5(5).Text = "" Then
                    MsgBox("⑥の面積が入力されていません。", vbExclamation, "LESCOM")
                    MyVal10 = Val("")
                    Text1.Text = ""
                    txt5(5).Focus()
                ElseIf txt6(5).Text = "" Then
                    MsgBox("⑥の方位が入力されていません。", vbExclamation, "LESCOM")
                    MyVal10 = Val("")
                    Text1.Text = ""
                    txt6(5).Focus()
                ElseIf txt7(5).Text = "" Then
                    MsgBox("⑥の傾斜角が入力されていません。", vbExclamation, "LESCOM")
                    MyVal10 = Val("")
                    Text1.Text = ""
                    txt7(5).Focus()
                ElseIf txt1(6).Text = "" Then
                    MsgBox("⑦の屋根名称が入力されていません。", vbExclamation, "LESCOM")
                    MyVal10 = Val("")
                    Text1.Text = ""
                    txt1(6).Focus()
                ElseIf cboHekitai(6).Text = "" Then
                    MsgBox("⑦の壁体部位が入力されていません。", vbExclamation, "LESCOM")
                    MyVal10 = Val("")
                    Text1.Text = ""
                    cboHekitai(6).Focus()
                ElseIf txt5(6).Text = "" Then
                    MsgBox("⑦の面積が入力されていません。", vbExclamation, "LESCOM")
                    MyVal10 = Val("")
                    Text1.Text = ""
                    txt5(6).Focus()
                ElseIf txt6(6).Text = "" Then
                    MsgBox("⑦の方位が入力されていません。", vbExclamation, "LESCOM")
                    MyVal10 = Val("")
                    Text1.Text = ""
                    txt6(6).Focus()
                ElseIf txt7(6).Text = "" Then
                    MsgBox("⑦の傾斜角が入力されていません。", vbExclamation, "LESCOM")
                    MyVal10 = Val("")
                    Text1.Text = ""
                    txt7(6).Focus()
                ElseIf txt1(7).Text = "" Then
                    ' Row ⑧ (index 7): the same five checks in the same order.
                    MsgBox("⑧の屋根名称が入力されていません。", vbExclamation, "LESCOM")
                    MyVal10 = Val("")
                    Text1.Text = ""
                    txt1(7).Focus()
                ElseIf cboHekitai(7).Text = "" Then
                    MsgBox("⑧の壁体部位が入力されていません。", vbExclamation, "LESCOM")
                    MyVal10 = Val("")
                    Text1.Text = ""
                    cboHekitai(7).Focus()
                ElseIf txt5(7).Text = "" Then
                    MsgBox("⑧の面積が入力されていません。", vbExclamation, "LESCOM")
                    MyVal10 = Val("")
                    Text1.Text = ""
                    txt5(7).Focus()
                ElseIf txt6(7).Text = "" Then
                    MsgBox("⑧の方位が入力されていません。", vbExclamation, "LESCOM")
                    MyVal10 = Val("")
                    Text1.Text = ""
                    txt6(7).Focus()
                ElseIf txt7(7).Text = "" Then
                    MsgBox("⑧の傾斜角が入力されていません。", vbExclamation, "LESCOM")
                    MyVal10 = Val("")
                    Text1.Text = ""
                    txt7(7).Focus()
                ElseIf txt1(8).Text = "" Then
                    MsgBox("⑨の屋根名称が入力されていません。", vbExclamation, "LESCOM")
                    MyVal10 = Val("")
                    Text1.Text = ""
                    txt1(8).Focus()
                ElseIf cboHekitai(8).Text = "" Then
                    MsgBox("⑨の壁体部位が入力されていません。", vbExclamation, "LESCOM")
                    MyVal10 = Val("")
                    Text1.Text = ""
                    cboHekitai(8).Focus()
                ElseIf txt5(8).Text = "" Then
                    MsgBox("⑨の面積が入力されていません。", vbExclamation, "LESCOM")
                    MyVal10 = Val("")
                    Text1.Text = ""
                    txt5(8).Focus()
                ElseIf txt6(8).Text = "" Then
                    MsgBox("⑨の方位が入力されていません。", vbExclamation, "LESCOM")
                    MyVal10 = Val("")
                    Text1.Text = ""
                    txt6(8).Focus()
                ElseIf txt7(8).Text = "" Then
                    MsgBox("⑨の傾斜角が入力されていません。", vbExclamation, "LESCOM")
                    MyVal10 = Val("")
                    Text1.Text = ""
                    txt7(8).Focus()
                ElseIf txt1(9).Text = "" Then
                    ' Row ⑩ is reached only when row 9 is partly filled, because a fully blank row
                    ' 9 is caught above. For example, if only txt1(9) has text, the next branch
                    ' reports the missing wall part of ⑩.
                    MsgBox("⑩の屋根名称が入力されていません。", vbExclamation, "LESCOM")
                    MyVal10 = Val("")
                    Text1.Text = ""
                    txt1(9).Focus()
                ElseIf cboHekitai(9).Text = "" Then
                    MsgBox("⑩の壁体部位が入力されていません。", vbExclamation, "LESCOM")
                    MyVal10 = Val("")
                    Text1.Text = ""
                    cboHekitai(9).Focus()
                ElseIf txt5(9).Text = "" Then
                    MsgBox("⑩の面積が入力されていません。", vbExclamation, "LESCOM")
                    MyVal10 = Val("")
                    Text1.Text = ""
                    txt5(9).Focus()
                ElseIf txt6(9).Text = "" Then
                    MsgBox("⑩の方位が入力されていません。", vbExclamation, "LESCOM")
                    MyVal10 = Val("")
                    Text1.Text = ""
                    txt6(9).Focus()
                ElseIf txt7(9).Text = "" Then
                    MsgBox("⑩の傾斜角が入力されていません。", vbExclamation, "LESCOM")
                    MyVal10 = Val("")
                    Text1.Text = ""
                    txt7(9).Focus()
                Else
                    ' This branch is reached when rows 0-9 are fully complete, so the outer test
                    ' must have fired because a required field in row 10 or 11 holds text. For
                    ' example, ten full rows plus a name in txt1(10) ends here. The message says
                    ' the count is wrong or data was entered in a row beyond the entered count.
                    MsgBox("数が間違っているか" & vbCrLf &
                           "入力した数より大きな箇所にデータが入力されています。", vbExclamation, "LESCOM")
                    MyVal10 = Val("")
                    Text1.Text = ""
                End If
            End If
        ElseIf cboKage(10).Text <> "" Or
               txt8(10).Text <> "" Or
               cboKage(11).Text <> "" Or
               txt8(11).Text <> "" Then
            ' Rows 0-9 are complete and rows 10-11 have no required data. The optional columns of
            ' rows 10-11, cboKage and txt8, must also be empty, otherwise the stray entry gets the
            ' same beyond-the-count warning.
            MsgBox("入力した数より大きい箇所にデータが入力されています。", vbExclamation, "LESCOM")
            MyVal10 = Val("")
            Text1.Text = ""
        Else
            ' All row contents are consistent, so only the range of each row's solar-absorptance
            ' value (txt8) is checked, in row order. Val reads the leading number from the text,
            ' so "1.2" gives 1.2 and is rejected, while "1.0" passes because the comparison is
            ' strict. Text such as "0.8x" is read as 0.8 and passes.
            If Val(txt8(0).Text) > 1.0# Then
                ' The message says row ①'s solar absorptance is an invalid value. Only values
                ' above 1 are rejected; no lower bound is checked.
                MsgBox("①の日射吸収率が不正な値です", vbExclamation, "LESCOM")
                MyVal10 = Val("")
                Text1.Text = ""
                txt8(0).Focus()
            ElseIf Val(txt8(1).Text) > 1.0# Then
                MsgBox("②の日射吸収率が不正な値です", vbExclamation, "LESCOM")
                MyVal10 = Val("")
                Text1.Text = ""
                txt8(1).Focus()
            ElseIf Val(txt8(2).Text) > 1.0# Then
                MsgBox("③の日射吸収率が不正な値です", vbExclamation, "LESCOM")
                MyVal10 = Val("")
                Text1.Text = ""
                txt8(2).Focus()
            ElseIf Val(txt8(3).Text) > 1.0# Then
                MsgBox("④の日射吸収率が不正な値です", vbExclamation, "LESCOM")
                MyVal10 = Val("")
                Text1.Text = ""
                txt8(3).Focus()
            ElseIf Val(txt8(4).Text) > 1.0# Then
                MsgBox("⑤の日射吸収率が不正な値です", vbExclamation, "LESCOM")
                MyVal10 = Val("")
                Text1.Text = ""
                txt8(4).Focus()
            ElseIf Val(txt8(5).Text) > 1.0# Then
                MsgBox("⑥の日射吸収率が不正な値です", vbExclamation, "LESCOM")
                MyVal10 = Val("")
                Text1.Text = ""
                txt8(5).Focus()
            ElseIf Val(txt8(6).Text) > 1.0# Then
                MsgBox("⑦の日射吸収率が不正な値です", vbExclamation, "LESCOM")
                MyVal10 = Val("")
                Text1.Text = ""
                txt8(6).Focus()
            ElseIf Val(txt8(7).Text) > 1.0# Then
                MsgBox("⑧の日射吸収率が不正な値です", vbExclamation, "LESCOM")
                MyVal10 = Val("")
                Text1.Text = ""
                txt8(7).Focus()
            ElseIf Val(txt8(8).Text) > 1.0# Then
                MsgBox("⑨の日射吸収率が不正な値です", vbExclamation, "LESCOM")
                MyVal10 = Val("")
                Text1.Text = ""
                txt8(8).Focus()
            ElseIf Val(txt8(9).Text) > 1.0# Then
                ' This is the last range check. If it passes, every txt8 in rows 0-9 is at most 1
                ' and the data can be committed.
                MsgBox("⑩の日射吸収率が不正な値です", vbExclamation, "LESCOM")
                MyVal10 = Val("")
                Text1.Text = ""
                txt8(9).Focus()
            Else
                ' SetYaneData is called before Me.Close, so it completes while this form is still
                ' open.
                SetYaneData()  'データセット
                ' Closing happens only on the fully valid path. Every failure branch above leaves
                ' this form open.
                Me.Close()
                ' Shows the frmKakuData instance referenced by name and then marks its first OK
                ' label visible. The label is set after Show, on the form that has just been
                ' displayed.
                frmKakuData.Show()
                ' lblOK(0) is set only after a successful save, so its visibility records that
                ' this step has completed on frmKakuData.
                frmKakuData.lblOK(0).Visible = True
            End If
        End If

    End Sub


End Class
