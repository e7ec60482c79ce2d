Partial Class frmYane
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validates the twelve roof rows before moving on. On the first problem it shows one message
    ''' and returns, and for a per-field problem it also focuses that control. With no problem it
    ''' saves the rows, closes this form and opens frmKakuData.
    ''' </summary>
    Sub Tyui12()

        Dim MyData As Object

        ' The block is entered when any of the five required fields in any of the twelve rows is
        ' empty. Shading (cboKage) and solar absorptance (txt8) are not required, so a blank
        ' absorptance is accepted and later reads as 0. A field holding only spaces does not equal
        ' "" and counts as filled. Or evaluates all sixty comparisons instead of stopping at the
        ' first hit; the reads have no side effects, so the result is the same. A new required
        ' field must be added both here and to the per-row checks below, or the two will disagree.
        If txt1(0).Text = "" Or cboHekitai(0).Text = "" Or txt5(0).Text = "" Or txt6(0).Text = "" Or txt7(0).Text = "" Or txt1(1).Text = "" Or cboHekitai(1).Text = "" Or txt5(1).Text = "" Or txt6(1).Text = "" Or txt7(1).Text = "" Or txt1(2).Text = "" Or cboHekitai(2).Text = "" Or txt5(2).Text = "" Or txt6(2).Text = "" Or txt7(2).Text = "" Or txt1(3).Text = "" Or cboHekitai(3).Text = "" Or txt5(3).Text = "" Or txt6(3).Text = "" Or txt7(3).Text = "" Or txt1(4).Text = "" Or cboHekitai(4).Text = "" Or txt5(4).Text = "" Or txt6(4).Text = "" Or txt7(4).Text = "" Or txt1(5).Text = "" Or cboHekitai(5).Text = "" Or txt5(5).Text = "" Or txt6(5).Text = "" Or txt7(5).Text = "" Or txt1(6).Text = "" Or cboHekitai(6).Text = "" Or txt5(6).Text = "" Or txt6(6).Text = "" Or txt7(6).Text = "" Or txt1(7).Text = "" Or cboHekitai(7).Text = "" Or txt5(7).Text = "" Or txt6(7).Text = "" Or txt7(7).Text = "" Or txt1(8).Text = "" Or cboHekitai(8).Text = "" Or txt5(8).Text = "" Or txt6(8).Text = "" Or txt7(8).Text = "" Or txt1(9).Text = "" Or cboHekitai(9).Text = "" Or txt5(9).Text = "" Or txt6(9).Text = "" Or txt7(9).Text = "" Or txt1(10).Text = "" Or cboHekitai(10).Text = "" Or txt5(10).Text = "" Or txt6(10).Text = "" Or txt7(10).Text = "" Or txt1(11).Text = "" Or cboHekitai(11).Text = "" Or txt5(11).Text = "" Or txt6(11).Text = "" Or txt7(11).Text = "" Then

            ' When the twelfth row is wholly empty, including its shading and absorptance fields,
            ' the user gets only this warning that the row count may be wrong. No field takes
            ' focus, even if earlier rows also have gaps. The per-field checks below run only when
            ' that row holds some input.
            If txt1(11).Text = "" And cboHekitai(11).Text = "" And cboKage(11).Text = "" And txt5(11).Text = "" And txt6(11).Text = "" And txt7(11).Text = "" And txt8(11).Text = "" Then

                ' Example: the user fills rows ① to ⑤ and leaves rows ⑥ to ⑫ blank. Row ⑥'s name
                ' is empty, so the outer test is true. Row ⑫'s seven fields are all empty, so this
                ' message is shown rather than one naming row ⑥. The same message appears when
                ' rows ① to ⑪ are complete and only row ⑫ is untouched.
                MsgBox("数が間違っている可能性があります！！", vbExclamation, "LESCOM")

                MyData = Val("")

                ' Unlike the per-field paths, this one has no Exit Sub and sets no focus. None is
                ' needed, because control leaves both If blocks and the rest of the method lies in
                ' the outer Else. End Sub is therefore reached next, and SetYaneData is not called
                ' on this path.
                Text1.Text = ""
            Else

                ' Rows are checked from ① to ⑫, and within a row in the order name, wall part,
                ' area, orientation, tilt. The first empty field wins, so the user is sent to the
                ' earliest gap and fixes one field per attempt. These checks test only for empty
                ' text; area, orientation and tilt are not parsed as numbers here.
                If txt1(0).Text = "" Then
                    ' This is reached only when row ⑫ holds at least one value, counting its
                    ' shading and absorptance. For example, if only row ⑫'s shading is chosen and
                    ' everything else is blank, this is the first test to fail. The user is then
                    ' sent to row ①'s name rather than to row ⑫.
                    MsgBox("①の屋根名称が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    ' Every rejection path clears Text1 before returning. A new rejection path
                    ' should do the same so that each failure leaves the form in the same state.
                    Text1.Text = ""
                    ' MsgBox is modal, so this Focus call runs only after the user closes the
                    ' message. The caret is then placed in the field that the message named.
                    txt1(0).Focus()

                    ' Exit Sub stops the remaining checks from running. Without it, each further
                    ' blank field would show another message box and move focus again, leaving
                    ' focus on the last gap rather than the first.
                    Exit Sub
                End If
                ' The wall part is tested through the combo box's Text, not its selection index.
                ' Any non-empty text passes this check, whether or not it matches an item in the
                ' list.
                If cboHekitai(0).Text = "" Then
                    ' Each message names the row by its circled number and the missing field in
                    ' Japanese. The title LESCOM and the exclamation icon are the same for every
                    ' message in this method.
                    MsgBox("①の壁体部位が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    cboHekitai(0).Focus()

                    Exit Sub
                End If
                ' Only emptiness is tested here. An area of "0", "-5" or "abc" passes this check
                ' and reaches SetYaneData unless another check stops it.
                If txt5(0).Text = "" Then
                    MsgBox("①の面積が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    txt5(0).Focus()

                    Exit Sub
                End If
                ' Orientation is not range-checked in this method, so any non-empty text, such as
                ' "999", passes.
                If txt6(0).Text = "" Then
                    MsgBox("①の方位が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    txt6(0).Focus()

                    Exit Sub
                End If
                ' Tilt is the last required field of a row. A row whose five required fields are
                ' all filled moves straight on to the next row's name check.
                If txt7(0).Text = "" Then
                    MsgBox("①の傾斜角が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    txt7(0).Focus()

                    Exit Sub
                End If
                '--------------------------------------------------------------
                If txt1(1).Text = "" Then
                    ' Row ② is checked only after all five required fields of row ① are filled.
                    ' Each control array is indexed from zero, so row ② is index 1 and the circled
                    ' number in every message is the index plus one.
                    MsgBox("②の屋根名称が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    txt1(1).Focus()

                    Exit Sub
                End If
                If cboHekitai(1).Text = "" Then
                    MsgBox("②の壁体部位が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    cboHekitai(1).Focus()

                    Exit Sub
                End If
                If txt5(1).Text = "" Then
                    ' Each row's fields are required on their own terms. An area filled in row ①
                    ' does not cover a blank area in row ②, which still stops here.
                    MsgBox("②の面積が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    txt5(1).Focus()

                    Exit Sub
                End If
                If txt6(1).Text = "" Then
                    MsgBox("②の方位が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    txt6(1).Focus()

                    Exit Sub
                End If
                If txt7(1).Text = "" Then
                    MsgBox("②の傾斜角が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    txt7(1).Focus()

                    Exit Sub
                End If
                '--------------------------------------------------------------
                If txt1(2).Text = "" Then
                    ' Example of the ordering: rows ① and ② are complete, and row ③ is missing
                    ' both its name and its tilt. This name check fires first and focus goes to
                    ' txt1(2). The tilt gap is reported only on the next attempt.
                    MsgBox("③の屋根名称が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    txt1(2).Focus()

                    Exit Sub
                End If
                If cboHekitai(2).Text = "" Then
                    MsgBox("③の壁体部位が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    cboHekitai(2).Focus()

                    Exit Sub
                End If
                If txt5(2).Text = "" Then
                    MsgBox("③の面積が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    txt5(2).Focus()

                    Exit Sub
                End If
                If txt6(2).Text = "" Then
                    MsgBox("③の方位が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    txt6(2).Focus()

                    Exit Sub
                End If
                If txt7(2).Text = "" Then
                    MsgBox("③の傾斜角が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    txt7(2).Focus()

                    Exit Sub
                End If
                '------------------------------------------------------------------------
                If txt1(3).Text = "" Then
                    ' From here on, each row repeats the same five checks with the index raised by
                    ' one. A change to one row's checks, such as a new required field, must be
                    ' copied to all twelve rows and to the combined test at the top.
                    MsgBox("④の屋根名称が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    txt1(3).Focus()

                    Exit Sub
                End If
                If cboHekitai(3).Text = "" Then
                    MsgBox("④の壁体部位が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    cboHekitai(3).Focus()

                    Exit Sub
                End If
                If txt5(3).Text = "" Then
                    MsgBox("④の面積が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    txt5(3).Focus()

                    Exit Sub
                End If
                If txt6(3).Text = "" Then
                    MsgBox("④の方位が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    txt6(3).Focus()

                    Exit Sub
                End If
                If txt7(3).Text = "" Then
                    MsgBox("④の傾斜角が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    txt7(3).Focus()

                    Exit Sub
                End If
                '------------------------------------------------------------------------
                If txt1(4).Text = "" Then
                    MsgBox("⑤の屋根名称が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    txt1(4).Focus()

                    Exit Sub
                End If
                If cboHekitai(4).Text = "" Then
                    MsgBox("⑤の壁体部位が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    cboHekitai(4).Focus()

                    Exit Sub
                End If
                If txt5(4).Text = "" Then
                    MsgBox("⑤の面積が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    txt5(4).Focus()

                    Exit Sub
                End If
                If txt6(4).Text = "" Then
                    MsgBox("⑤の方位が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    txt6(4).Focus()

                    Exit Sub
                End If
                If txt7(4).Text = "" Then
                    MsgBox("⑤の傾斜角が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    txt7(4).Focus()

                    Exit Sub
                End If
                '-----------------------------------------------------------------------
                If txt1(5).Text = "" Then
                    MsgBox("⑥の屋根名称が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    txt1(5).Focus()

                    Exit Sub
                End If
                If cboHekitai(5).Text = "" Then
                    MsgBox("⑥の壁体部位が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    cboHekitai(5).Focus()

                    Exit Sub
                End If
                If txt5(5).Text = "" Then
                    MsgBox("⑥の面積が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    txt5(5).Focus()

                    Exit Sub
                End If
                If txt6(5).Text = "" Then
                    MsgBox("⑥の方位が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    txt6(5).Focus()

                    Exit Sub
                End If
                If txt7(5).Text = "" Then
                    MsgBox("⑥の傾斜角が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    txt7(5).Focus()

                    Exit Sub
                End If
                '--------------------------------------------------------------------------
                If txt1(6).Text = "" Then
                    MsgBox("⑦の屋根名称が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    txt1(6).Focus()

                    Exit Sub
                End If
                If cboHekitai(6).Text = "" Then
                    MsgBox("⑦の壁体部位が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    cboHekitai(6).Focus()

                    Exit Sub
                End If
                If txt5(6).Text = "" Then
                    MsgBox("⑦の面積が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    txt5(6).Focus()

                    Exit Sub
                End If
                If txt6(6).Text = "" Then
                    MsgBox("⑦の方位が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    txt6(6).Focus()

                    Exit Sub
                End If
                If txt7(6).Text = "" Then
                    MsgBox("⑦の傾斜角が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    txt7(6).Focus()

                    Exit Sub
                End If
                '------------------------------------------------------------------------------
                If txt1(7).Text = "" Then
                    MsgBox("⑧の屋根名称が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    txt1(7).Focus()

                    Exit Sub
                End If
                If cboHekitai(7).Text = "" Then
                    MsgBox("⑧の壁体部位が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    cboHekitai(7).Focus()

                    Exit Sub
                End If
                If txt5(7).Text = "" Then
                    MsgBox("⑧の面積が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    txt5(7).Focus()

                    Exit Sub
                End If
                If txt6(7).Text = "" Then
                    MsgBox("⑧の方位が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    txt6(7).Focus()

                    Exit Sub
                End If
                If txt7(7).Text = "" Then
                    MsgBox("⑧の傾斜角が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    txt7(7).Focus()

                    Exit Sub
                End If
                '------------------------------------------------------------------------------
                If txt1(8).Text = "" Then
                    MsgBox("⑨の屋根名称が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    txt1(8).Focus()

                    Exit Sub
                End If
                If cboHekitai(8).Text = "" Then
                    MsgBox("⑨の壁体部位が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    cboHekitai(8).Focus()

                    Exit Sub
                End If
                If txt5(8).Text = "" Then
                    MsgBox("⑨の面積が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    txt5(8).Focus()

                    Exit Sub
                End If
                If txt6(8).Text = "" Then
                    MsgBox("⑨の方位が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    txt6(8).Focus()

                    Exit Sub
                End If
                If txt7(8).Text = "" Then
                    MsgBox("⑨の傾斜角が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    txt7(8).Focus()

                    Exit Sub
                End If
                '-----------------------------------------------------------------------------
                If txt1(9).Text = "" Then
                    MsgBox("⑩の屋根名称が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    txt1(9).Focus()

                    Exit Sub
                End If
                If cboHekitai(9).Text = "" Then
                    MsgBox("⑩の壁体部位が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    cboHekitai(9).Focus()

                    Exit Sub
                End If
                If txt5(9).Text = "" Then
                    MsgBox("⑩の面積が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    txt5(9).Focus()

                    Exit Sub
                End If
                If txt6(9).Text = "" Then
                    MsgBox("⑩の方位が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    txt6(9).Focus()

                    Exit Sub
                End If
                If txt7(9).Text = "" Then
                    MsgBox("⑩の傾斜角が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    txt7(9).Focus()

                    Exit Sub
                End If
                '-------------------------------------------------------------------------------
                If txt1(10).Text = "" Then
                    MsgBox("⑪の屋根名称が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    txt1(10).Focus()

                    Exit Sub
                End If
                If cboHekitai(10).Text = "" Then
                    MsgBox("⑪の壁体部位が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    cboHekitai(10).Focus()

                    Exit Sub
                End If
                If txt5(10).Text = "" Then
                    MsgBox("⑪の面積が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    txt5(10).Focus()

                    Exit Sub
                End If
                If txt6(10).Text = "" Then
                    MsgBox("⑪の方位が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    txt6(10).Focus()

                    Exit Sub
                End If
                If txt7(10).Text = "" Then
                    MsgBox("⑪の傾斜角が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    txt7(10).Focus()

                    Exit Sub
                End If
                '-----------------------------------------------------------------------------
                If txt1(11).Text = "" Then
                    ' Reaching this check with row ⑫'s name blank means rows ① to ⑪ are complete
                    ' and row ⑫ holds some other input, such as an area or only a shading choice.
                    ' A wholly empty row ⑫ would already have been caught by the count warning
                    ' above.
                    MsgBox("⑫の屋根名称が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    ' txt1(11) is the last element of the name array, and index 11 is row ⑫.
                    txt1(11).Focus()

                    Exit Sub
                End If
                If cboHekitai(11).Text = "" Then
                    MsgBox("⑫の壁体部位が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    cboHekitai(11).Focus()

                    Exit Sub
                End If
                If txt5(11).Text = "" Then
                    MsgBox("⑫の面積が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    txt5(11).Focus()

                    Exit Sub
                End If
                If txt6(11).Text = "" Then
                    MsgBox("⑫の方位が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    txt6(11).Focus()

                    Exit Sub
                End If
                ' If row ⑫'s tilt is the only blank field among all sixty required ones, this is
                ' the check that reports it and focuses txt7(11).
                If txt7(11).Text = "" Then
                    MsgBox("⑫の傾斜角が入力されていません。", vbExclamation, "LESCOM")

                    MyData = Val("")

                    Text1.Text = ""
                    txt7(11).Focus()

                    Exit Sub
                End If

                MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", vbExclamation, "LESCOM")

                MyData = Val("")

                Text1.Text = ""

                Exit Sub
            End If
        Else

            ' This ElseIf chain is reached only once every required field is filled, and it
            ' reports only the lowest-numbered row whose absorptance is too high. Only the upper
            ' bound is tested. Val("1.2") gives 1.2 and is rejected, Val("1") gives 1 and passes,
            ' and a negative value passes. Val stops at the first character it cannot read and
            ' takes only a period as the decimal point. So "0,8" and "abc" both read as 0 and
            ' pass, while "0.9x" reads as 0.9 and passes.
            If Val(txt8(0).Text) > 1 Then

                ' This is reached only when no required field is blank. The message names row ①
                ' and calls the value invalid without stating the allowed range. Any value Val
                ' reads as 1 or less, including a blank, moves on to the next row.
                MsgBox("①の日射吸収率が不正な値です", vbExclamation, "LESCOM")

                MyData = Val("")

                Text1.Text = ""
                ' Focus goes to the absorptance box of the reported row, so the user lands on the
                ' value that failed and not on the first row.
                txt8(0).Focus()

                Exit Sub

            ElseIf Val(txt8(1).Text) > 1 Then

                ' Because this is an ElseIf chain, row ② is tested only if row ① passed. Example:
                ' with "1.5" in row ② and "3" in row ⑤, only row ② is reported. Row ⑤ is reported
                ' on the next attempt, after row ② is corrected.
                MsgBox("②の日射吸収率が不正な値です", vbExclamation, "LESCOM")

                MyData = Val("")

                Text1.Text = ""
                ' Focus goes to txt8(1), the absorptance box of row ②, which matches the row named
                ' in the message.
                txt8(1).Focus()

                Exit Sub

            ElseIf Val(txt8(2).Text) > 1 Then

                MsgBox("③の日射吸収率が不正な値です", vbExclamation, "LESCOM")

                MyData = Val("")

                Text1.Text = ""
                txt8(2).Focus()

                Exit Sub

            ElseIf Val(txt8(3).Text) > 1 Then

                MsgBox("④の日射吸収率が不正な値です", vbExclamation, "LESCOM")

                MyData = Val("")

                Text1.Text = ""
                txt8(3).Focus()

                Exit Sub

            ElseIf Val(txt8(4).Text) > 1 Then

                MsgBox("⑤の日射吸収率が不正な値です", vbExclamation, "LESCOM")

                MyData = Val("")

                Text1.Text = ""
                txt8(4).Focus()

                Exit Sub

            ElseIf Val(txt8(5).Text) > 1 Then

                MsgBox("⑥の日射吸収率が不正な値です", vbExclamation, "LESCOM")

                MyData = Val("")

                Text1.Text = ""
                txt8(5).Focus()

                Exit Sub

            ElseIf Val(txt8(6).Text) > 1 Then

                MsgBox("⑦の日射吸収率が不正な値です", vbExclamation, "LESCOM")

                MyData = Val("")

                Text1.Text = ""
                txt8(6).Focus()

                Exit Sub

            ElseIf Val(txt8(7).Text) > 1 Then

                MsgBox("⑧の日射吸収率が不正な値です", vbExclamation, "LESCOM")

                MyData = Val("")

                Text1.Text = ""
                txt8(7).Focus()

                Exit Sub

            ElseIf Val(txt8(8).Text) > 1 Then

                MsgBox("⑨の日射吸収率が不正な値です", vbExclamation, "LESCOM")

                MyData = Val("")

                Text1.Text = ""
                txt8(8).Focus()

                Exit Sub

            ElseIf Val(txt8(9).Text) > 1 Then

                MsgBox("⑩の日射吸収率が不正な値です", vbExclamation, "LESCOM")

                MyData = Val("")

                Text1.Text = ""
                txt8(9).Focus()

                Exit Sub

            ElseIf Val(txt8(10).Text) > 1 Then

                MsgBox("⑪の日射吸収率が不正な値です", vbExclamation, "LESCOM")

                MyData = Val("")

                Text1.Text = ""
                txt8(10).Focus()

                Exit Sub

            ElseIf Val(txt8(11).Text) > 1 Then

                ' Row ⑫ is the last absorptance test. If it also passes, the final Else saves the
                ' data and switches forms.
                MsgBox("⑫の日射吸収率が不正な値です", vbExclamation, "LESCOM")

                MyData = Val("")

                Text1.Text = ""
                txt8(11).Focus()

                Exit Sub

            Else

                ' SetYaneData runs only after every check has passed. It therefore sees twelve
                ' rows with name, wall part, area, orientation and tilt all non-empty, and no
                ' absorptance above 1 as read by Val.
                Call SetYaneData()

                ' Close does not end this method, so the lines after it still run and open
                ' frmKakuData.
                Me.Close()
                ' Show opens the form without waiting for it to close. The next line therefore
                ' runs at once and sets the label on the form just shown.
                frmKakuData.Show()

                ' lblOK(0) is made visible only on this path, after every check has passed and
                ' SetYaneData has run.
                frmKakuData.lblOK(0).Visible = True

                Exit Sub
            End If
        End If

    End Sub

End Class
