Partial Friend Class frmYane
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This validates the roof rows before saving. It requires exactly five complete rows, empty
    ''' later rows, and absorptance no greater than 1. On the first failure it warns, clears Text1,
    ''' and usually focuses the offending field. Otherwise it saves and moves on to the summary
    ''' form.
    ''' </summary>
    Public Sub Tyui5()
        Dim resetValue As Object
        ' Rows ①–⑤ (indexes 0–4) must have name, part, area, azimuth and tilt filled, and rows
        ' 6–12 (indexes 5–11) must have those five fields empty. Shading and absorptance are not
        ' part of this test and are checked below.
        If txt1(0).Text = "" Or cboHekitai(0).Text = "" Or txt5(0).Text = "" Or txt6(0).Text = "" Or txt7(0).Text = "" Or txt1(1).Text = "" Or cboHekitai(1).Text = "" Or txt5(1).Text = "" Or txt6(1).Text = "" Or txt7(1).Text = "" Or txt1(2).Text = "" Or cboHekitai(2).Text = "" Or txt5(2).Text = "" Or txt6(2).Text = "" Or txt7(2).Text = "" Or txt1(3).Text = "" Or cboHekitai(3).Text = "" Or txt5(3).Text = "" Or txt6(3).Text = "" Or txt7(3).Text = "" Or txt1(4).Text = "" Or cboHekitai(4).Text = "" Or txt5(4).Text = "" Or txt6(4).Text = "" Or txt7(4).Text = "" Or txt1(5).Text <> "" Or cboHekitai(5).Text <> "" Or txt5(5).Text <> "" Or txt6(5).Text <> "" Or txt7(5).Text <> "" Or txt1(6).Text <> "" Or cboHekitai(6).Text <> "" Or txt5(6).Text <> "" Or txt6(6).Text <> "" Or txt7(6).Text <> "" Or txt1(7).Text <> "" Or cboHekitai(7).Text <> "" Or txt5(7).Text <> "" Or txt6(7).Text <> "" Or txt7(7).Text <> "" Or txt1(8).Text <> "" Or cboHekitai(8).Text <> "" Or txt5(8).Text <> "" Or txt6(8).Text <> "" Or txt7(8).Text <> "" Or txt1(9).Text <> "" Or cboHekitai(9).Text <> "" Or txt5(9).Text <> "" Or txt6(9).Text <> "" Or txt7(9).Text <> "" Or txt1(10).Text <> "" Or cboHekitai(10).Text <> "" Or txt5(10).Text <> "" Or txt6(10).Text <> "" Or txt7(10).Text <> "" Or txt1(11).Text <> "" Or cboHekitai(11).Text <> "" Or txt5(11).Text <> "" Or txt6(11).Text <> "" Or txt7(11).Text <> "" Then
            ' Row ⑤ being blank in all seven fields, shading and absorptance included, is taken to
            ' mean fewer roofs were entered than required. No field gets focus here.
            If txt1(4).Text = "" And cboHekitai(4).Text = "" And cboKage(4).Text = "" And txt5(4).Text = "" And txt6(4).Text = "" And txt7(4).Text = "" And txt8(4).Text = "" Then
                ' Since this test comes before the per-field checks, a blank row ⑤ takes priority
                ' over any gap in rows ①–④. If row ② lacks its area and row ⑤ is wholly empty, the
                ' user sees this count message, not the area message, and focus stays where it
                ' was.
                MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                ' Text1 is cleared on every rejection path, including the two count errors that
                ' set no focus.
                Text1.Text = ""
            ElseIf txt1(0).Text = "" Then
                ' The ElseIf chain walks rows ① to ⑤ and, within each row, name, part, area,
                ' azimuth and tilt, so only the first gap is reported and focused. If row ①'s tilt
                ' and row ②'s name are both empty, only row ①'s tilt is flagged.
                MsgBox("①の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                ' Focus moves the caret to the empty field so the user can type into it straight
                ' after closing the warning; each later branch focuses its own field the same way.
                txt1(0).Focus()
            ElseIf cboHekitai(0).Text = "" Then
                MsgBox("①の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                cboHekitai(0).Focus()
            ElseIf txt5(0).Text = "" Then
                ' Area, like azimuth and tilt below, is tested here only for being empty, so any
                ' text, such as "abc" or "-5", gets through this method.
                MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt5(0).Focus()
            ElseIf txt6(0).Text = "" Then
                MsgBox("①の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt6(0).Focus()
            ElseIf txt7(0).Text = "" Then
                MsgBox("①の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt7(0).Focus()
            ElseIf txt1(1).Text = "" Then
                ' Row ② and later rows are only checked once every required field of the rows
                ' before them is filled, so fixing one gap and retrying can surface the next one.
                MsgBox("②の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt1(1).Focus()
            ElseIf cboHekitai(1).Text = "" Then
                MsgBox("②の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                cboHekitai(1).Focus()
            ElseIf txt5(1).Text = "" Then
                MsgBox("②の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt5(1).Focus()
            ElseIf txt6(1).Text = "" Then
                MsgBox("②の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt6(1).Focus()
            ElseIf txt7(1).Text = "" Then
                MsgBox("②の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt7(1).Focus()
            ElseIf txt1(2).Text = "" Then
                MsgBox("③の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt1(2).Focus()
            ElseIf cboHekitai(2).Text = "" Then
                MsgBox("③の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                cboHekitai(2).Focus()
            ElseIf txt5(2).Text = "" Then
                MsgBox("③の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt5(2).Focus()
            ElseIf txt6(2).Text = "" Then
                MsgBox("③の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt6(2).Focus()
            ElseIf txt7(2).Text = "" Then
                MsgBox("③の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt7(2).Focus()
            ElseIf txt1(3).Text = "" Then
                MsgBox("④の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt1(3).Focus()
            ElseIf cboHekitai(3).Text = "" Then
                MsgBox("④の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                cboHekitai(3).Focus()
            ElseIf txt5(3).Text = "" Then
                MsgBox("④の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt5(3).Focus()
            ElseIf txt6(3).Text = "" Then
                MsgBox("④の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt6(3).Focus()
            ElseIf txt7(3).Text = "" Then
                MsgBox("④の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt7(3).Focus()

            ElseIf txt1(4).Text = "" Then
                ' Reaching row ⑤'s checks means that row is not wholly blank, though it may hold
                ' only shading or absorptance. A row ⑤ with just an absorptance of 0.6 and nothing
                ' else gets this name message instead of the count message.
                MsgBox("⑤の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt1(4).Focus()
            ElseIf cboHekitai(4).Text = "" Then
                MsgBox("⑤の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                cboHekitai(4).Focus()
            ElseIf txt5(4).Text = "" Then
                MsgBox("⑤の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt5(4).Focus()
            ElseIf txt6(4).Text = "" Then
                MsgBox("⑤の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt6(4).Focus()
            ElseIf txt7(4).Text = "" Then
                MsgBox("⑤の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt7(4).Focus()
            Else
                ' Reached when rows ①–⑤ have all five required fields, so the outer test failed
                ' only because some name, part, area, azimuth or tilt in rows 6–12 is filled; an
                ' azimuth of 90 in row 8, for example, lands here. No field is focused, since any
                ' of 35 fields could be the cause.
                MsgBox("数が間違っているか" & vbNewLine & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
            End If
        ElseIf cboKage(5).Text <> "" Or txt8(5).Text <> "" Or cboKage(6).Text <> "" Or txt8(6).Text <> "" Or cboKage(7).Text <> "" Or txt8(7).Text <> "" Or cboKage(8).Text <> "" Or txt8(8).Text <> "" Or cboKage(9).Text <> "" Or txt8(9).Text <> "" Or cboKage(10).Text <> "" Or txt8(10).Text <> "" Or cboKage(11).Text <> "" Or txt8(11).Text <> "" Then
            ' Rows 6–12 can pass the first test while still holding shading or absorptance, which
            ' that test does not look at. With rows ①–⑤ complete, a shading pick in row 7 alone
            ' ends here. Shading in rows ①–⑤ is never checked, so leaving it empty passes.
            MsgBox("入力した数より大きい箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
            resetValue = Val("")
            Text1.Text = ""
        Else
            ' Val reads the leading numeric part, so an empty absorptance counts as 0 and passes.
            ' Only values above 1 are rejected, so exactly 1 is accepted.
            If Val(txt8(0).Text) > 1 Then
                ' Val stops at the first character it cannot read, so "1.2x" is read as 1.2 and
                ' rejected, while "0.85" passes; a negative value such as "-0.3" is not above 1
                ' and passes too. Only rows ①–⑤ are tested, since rows 6–12 were already required
                ' to be empty.
                MsgBox("①の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt8(0).Focus()
            ElseIf Val(txt8(1).Text) > 1 Then
                MsgBox("②の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt8(1).Focus()
            ElseIf Val(txt8(2).Text) > 1 Then
                MsgBox("③の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt8(2).Focus()
            ElseIf Val(txt8(3).Text) > 1 Then
                MsgBox("④の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt8(3).Focus()
            ElseIf Val(txt8(4).Text) > 1 Then
                MsgBox("⑤の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt8(4).Focus()
            Else
                ' Roofs are saved only after every check above has passed. This form is closed
                ' before the summary form is shown and its first OK label is made visible.
                Call SetYaneData()
                Me.Close()
                frmKakuData.Show()
                ' The OK label is switched on only on this success path, so a rejected attempt
                ' leaves the summary form's label as it was.
                frmKakuData.lblOK(0).Visible = True
            End If
        End If
    End Sub
End Class
