Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmYane
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validates the roof grid before leaving the screen. Rows 0 to 7 (shown to the user as ① to ⑧)
    ''' must each have a name, wall part, area, orientation and tilt. Rows 8 to 11 must stay empty.
    ''' Only the first problem found is reported, and the data is saved only when every check
    ''' passes.
    ''' </summary>
    Public Sub Tyui8()
        ' Object under Option Strict Off. Every failure branch sets it to Val(""), which is 0.
        Dim maex_kyoretu_i As Object

        '入力行の検査
        If txt1.Item(0).Text = "" Or cboHekitai.Item(0).Text = "" Or txt5.Item(0).Text = "" Or _
           txt6.Item(0).Text = "" Or txt7.Item(0).Text = "" Or _
           txt1.Item(1).Text = "" Or cboHekitai.Item(1).Text = "" Or txt5.Item(1).Text = "" Or _
           txt6.Item(1).Text = "" Or txt7.Item(1).Text = "" Or _
           txt1.Item(2).Text = "" Or cboHekitai.Item(2).Text = "" Or txt5.Item(2).Text = "" Or _
           txt6.Item(2).Text = "" Or txt7.Item(2).Text = "" Or _
           txt1.Item(3).Text = "" Or cboHekitai.Item(3).Text = "" Or txt5.Item(3).Text = "" Or _
           txt6.Item(3).Text = "" Or txt7.Item(3).Text = "" Or _
           txt1.Item(4).Text = "" Or cboHekitai.Item(4).Text = "" Or txt5.Item(4).Text = "" Or _
           txt6.Item(4).Text = "" Or txt7.Item(4).Text = "" Or _
           txt1.Item(5).Text = "" Or cboHekitai.Item(5).Text = "" Or txt5.Item(5).Text = "" Or _
           txt6.Item(5).Text = "" Or txt7.Item(5).Text = "" Or _
           txt1.Item(6).Text = "" Or cboHekitai.Item(6).Text = "" Or txt5.Item(6).Text = "" Or _
           txt6.Item(6).Text = "" Or txt7.Item(6).Text = "" Or _
           txt1.Item(7).Text = "" Or cboHekitai.Item(7).Text = "" Or txt5.Item(7).Text = "" Or _
           txt6.Item(7).Text = "" Or txt7.Item(7).Text = "" Or _
           txt1.Item(8).Text <> "" Or cboHekitai.Item(8).Text <> "" Or txt5.Item(8).Text <> "" Or _
           txt6.Item(8).Text <> "" Or txt7.Item(8).Text <> "" Or _
           txt1.Item(9).Text <> "" Or cboHekitai.Item(9).Text <> "" Or txt5.Item(9).Text <> "" Or _
           txt6.Item(9).Text <> "" Or txt7.Item(9).Text <> "" Or _
           txt1.Item(10).Text <> "" Or cboHekitai.Item(10).Text <> "" Or txt5.Item(10).Text <> "" Or _
           txt6.Item(10).Text <> "" Or txt7.Item(10).Text <> "" Or _
           txt1.Item(11).Text <> "" Or cboHekitai.Item(11).Text <> "" Or txt5.Item(11).Text <> "" Or _
           txt6.Item(11).Text <> "" Or txt7.Item(11).Text <> "" Then

            ' If row 7 is completely blank, including the shade and absorptance fields, the user
            ' probably set too few rows. This is reported as a count problem instead of a list of
            ' missing fields, and no field gets focus.
            If txt1.Item(7).Text = "" And cboHekitai.Item(7).Text = "" And cboKage.Item(7).Text = "" And _
            txt5.Item(7).Text = "" And txt6.Item(7).Text = "" And txt7.Item(7).Text = "" And txt8.Item(7).Text = "" Then
                ' The count message comes before every per-field message. With rows 0 to 6 filled
                ' and row 7 fully blank, it appears even if row 0 is also empty. If row 7 holds
                ' only a shade or absorptance value, this test fails and the chain below reports
                ' ⑧'s name as missing instead.
                MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation, "LESCOM")
                ' The variable is declared inside the Sub, so it starts fresh on each call and
                ' this value does not carry into the next call.
                maex_kyoretu_i = Val("")
                ' Every failure path in this method clears Text1. The success path at the end does
                ' not touch it.
                Text1.Text = ""
            ElseIf txt1.Item(0).Text = "" Then
                ' Message texts use circled numbers, so ① refers to index 0.
                MsgBox("①の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                ' Checks run row by row and, within a row, in the order name, wall part, area,
                ' orientation, tilt. For example, if row 0 lacks its tilt and row 2 lacks its
                ' area, only ① tilt is reported, and row 2 is reported on a later attempt.
                maex_kyoretu_i = Val("")
                Text1.Text = ""
                ' MsgBox is modal, so Focus runs only after the user closes the box. It lands on
                ' the exact control named in the message.
                txt1.Item(0).Focus()
            ElseIf cboHekitai.Item(0).Text = "" Then
                ' Only the combo's Text is tested, not whether it matches an item in the list.
                MsgBox("①の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                maex_kyoretu_i = Val("")
                Text1.Text = ""
                cboHekitai.Item(0).Focus()
            ElseIf txt5.Item(0).Text = "" Then
                ' For area, orientation and tilt only emptiness is tested at this stage. Any
                ' non-empty text, such as "0" or a non-numeric entry, passes.
                MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                maex_kyoretu_i = Val("")
                Text1.Text = ""
                txt5.Item(0).Focus()
            ElseIf txt6.Item(0).Text = "" Then
                MsgBox("①の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                maex_kyoretu_i = Val("")
                Text1.Text = ""
                txt6.Item(0).Focus()
            ElseIf txt7.Item(0).Text = "" Then
                MsgBox("①の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                maex_kyoretu_i = Val("")
                Text1.Text = ""
                txt7.Item(0).Focus()
            ElseIf txt1.Item(1).Text = "" Then
                MsgBox("②の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                maex_kyoretu_i = Val("")
                Text1.Text = ""
                ' The same five checks repeat for each row up to index 7. A blank field in a later
                ' row is reported only after every earlier row is complete.
                txt1.Item(1).Focus()
            ElseIf cboHekitai.Item(1).Text = "" Then
                MsgBox("②の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                maex_kyoretu_i = Val("")
                Text1.Text = ""
                cboHekitai.Item(1).Focus()
            ElseIf txt5.Item(1).Text = "" Then
                MsgBox("②の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                maex_kyoretu_i = Val("")
                Text1.Text = ""
                txt5.Item(1).Focus()
            ElseIf txt6.Item(1).Text = "" Then
                MsgBox("②の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                maex_kyoretu_i = Val("")
                Text1.Text = ""
                txt6.Item(1).Focus()
            ElseIf txt7.Item(1).Text = "" Then
                MsgBox("②の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                maex_kyoretu_i = Val("")
                Text1.Text = ""
                txt7.Item(1).Focus()
            ElseIf txt1.Item(2).Text = "" Then
                ' Reaching row 2 means rows 0 and 1 are complete. For example, with rows 0 and 1
                ' full and row 2 lacking its name, the method stops here even if row 5 is also
                ' blank.
                MsgBox("③の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                maex_kyoretu_i = Val("")
                Text1.Text = ""
                txt1.Item(2).Focus()
            ElseIf cboHekitai.Item(2).Text = "" Then
                MsgBox("③の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                maex_kyoretu_i = Val("")
                Text1.Text = ""
                cboHekitai.Item(2).Focus()
            ElseIf txt5.Item(2).Text = "" Then
                MsgBox("③の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                maex_kyoretu_i = Val("")
                Text1.Text = ""
                txt5.Item(2).Focus()
            ElseIf txt6.Item(2).Text = "" Then
                MsgBox("③の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                maex_kyoretu_i = Val("")
                Text1.Text = ""
                txt6.Item(2).Focus()
            ElseIf txt7.Item(2).Text = "" Then
                MsgBox("③の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                maex_kyoretu_i = Val("")
                Text1.Text = ""
                txt7.Item(2).Focus()
            ElseIf txt1.Item(3).Text = "" Then
                MsgBox("④の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                maex_kyoretu_i = Val("")
                Text1.Text = ""
                txt1.Item(3).Focus()
            ElseIf cboHekitai.Item(3).Text = "" Then
                MsgBox("④の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                maex_kyoretu_i = Val("")
                Text1.Text = ""
                cboHekitai.Item(3).Focus()
            ElseIf txt5.Item(3).Text = "" Then
                MsgBox("④の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                maex_kyoretu_i = Val("")
                Text1.Text = ""
                txt5.Item(3).Focus()
            ElseIf txt6.Item(3).Text = "" Then
                MsgBox("④の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                maex_kyoretu_i = Val("")
                Text1.Text = ""
                txt6.Item(3).Focus()
            ElseIf txt7.Item(3).Text = "" Then
                MsgBox("④の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                maex_kyoretu_i = Val("")
                Text1.Text = ""
                txt7.Item(3).Focus()
            ElseIf txt1.Item(4).Text = "" Then
                MsgBox("⑤の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                maex_kyoretu_i = Val("")
                Text1.Text = ""
                txt1.Item(4).Focus()
            ElseIf cboHekitai.Item(4).Text = "" Then
                MsgBox("⑤の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                maex_kyoretu_i = Val("")
                Text1.Text = ""
                cboHekitai.Item(4).Focus()
            ElseIf txt5.Item(4).Text = "" Then
                MsgBox("⑤の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                maex_kyoretu_i = Val("")
                Text1.Text = ""
                txt5.Item(4).Focus()
            ElseIf txt6.Item(4).Text = "" Then
                MsgBox("⑤の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                maex_kyoretu_i = Val("")
                Text1.Text = ""
                txt6.Item(4).Focus()
            ElseIf txt7.Item(4).Text = "" Then
                MsgBox("⑤の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                maex_kyoretu_i = Val("")
                Text1.Text = ""
                txt7.Item(4).Focus()
            ElseIf txt1.Item(5).Text = "" Then
                MsgBox("⑥の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                maex_kyoretu_i = Val("")
                Text1.Text = ""
                txt1.Item(5).Focus()
            ElseIf cboHekitai.Item(5).Text = "" Then
                MsgBox("⑥の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                maex_kyoretu_i = Val("")
                Text1.Text = ""
                cboHekitai.Item(5).Focus()
            ElseIf txt5.Item(5).Text = "" Then
                MsgBox("⑥の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                maex_kyoretu_i = Val("")
                Text1.Text = ""
                txt5.Item(5).Focus()
            ElseIf txt6.Item(5).Text = "" Then
                MsgBox("⑥の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                maex_kyoretu_i = Val("")
                Text1.Text = ""
                txt6.Item(5).Focus()
            ElseIf txt7.Item(5).Text = "" Then
                MsgBox("⑥の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                maex_kyoretu_i = Val("")
                Text1.Text = ""
                txt7.Item(5).Focus()
            ElseIf txt1.Item(6).Text = "" Then
                MsgBox("⑦の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                maex_kyoretu_i = Val("")
                Text1.Text = ""
                txt1.Item(6).Focus()
            ElseIf cboHekitai.Item(6).Text = "" Then
                MsgBox("⑦の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                maex_kyoretu_i = Val("")
                Text1.Text = ""
                cboHekitai.Item(6).Focus()
            ElseIf txt5.Item(6).Text = "" Then
                MsgBox("⑦の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                maex_kyoretu_i = Val("")
                Text1.Text = ""
                txt5.Item(6).Focus()
            ElseIf txt6.Item(6).Text = "" Then
                MsgBox("⑦の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                maex_kyoretu_i = Val("")
                Text1.Text = ""
                txt6.Item(6).Focus()
            ElseIf txt7.Item(6).Text = "" Then
                MsgBox("⑦の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                maex_kyoretu_i = Val("")
                Text1.Text = ""
                txt7.Item(6).Focus()
            ElseIf txt1.Item(7).Text = "" Then
                ' Row 7 gets here only when at least one of its seven fields is filled, because a
                ' fully blank row 7 was already reported as a count problem. If only its
                ' absorptance or shade is set, this name message is the one shown.
                MsgBox("⑧の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                maex_kyoretu_i = Val("")
                Text1.Text = ""
                txt1.Item(7).Focus()
            ElseIf cboHekitai.Item(7).Text = "" Then
                ' Example: row 7 with just a name and everything else blank skips the count check
                ' and lands here, so ⑧'s wall part is reported first.
                MsgBox("⑧の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                maex_kyoretu_i = Val("")
                Text1.Text = ""
                cboHekitai.Item(7).Focus()
            ElseIf txt5.Item(7).Text = "" Then
                MsgBox("⑧の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                maex_kyoretu_i = Val("")
                Text1.Text = ""
                txt5.Item(7).Focus()
            ElseIf txt6.Item(7).Text = "" Then
                MsgBox("⑧の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                maex_kyoretu_i = Val("")
                Text1.Text = ""
                txt6.Item(7).Focus()
            ElseIf txt7.Item(7).Text = "" Then
                MsgBox("⑧の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                maex_kyoretu_i = Val("")
                Text1.Text = ""
                ' This is the last of the forty per-field exits, eight rows of five fields. If
                ' none of them fires, the Else below handles the case.
                txt7.Item(7).Focus()
            Else
                ' This branch runs only when rows 0 to 7 are all complete, so the failure came
                ' from data in rows 8 to 11. There is no single field to focus, so focus is left
                ' where it is.
                MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
                ' For example, with rows 0 to 7 complete and "12" typed into the area field at
                ' index 9, the outer test is true through the row 9 term and this message is
                ' shown.
                maex_kyoretu_i = Val("")
                Text1.Text = ""
            End If
            '日照影行の検査
        ElseIf cboKage.Item(8).Text <> "" Or txt8.Item(8).Text <> "" Or _
               cboKage.Item(9).Text <> "" Or txt8.Item(9).Text <> "" Or _
               cboKage.Item(10).Text <> "" Or txt8.Item(10).Text <> "" Or _
               cboKage.Item(11).Text <> "" Or txt8.Item(11).Text <> "" Then

            ' This is only reached when the main grid is valid. It reports extra data in a spare
            ' row and, like the count messages, does not move focus.
            MsgBox("入力した数より大きい箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
            ' Shade and absorptance in rows 8 to 11 are left out of the first test, so they are
            ' checked only here, after the main grid has passed. A shade picked at index 10 with
            ' everything else valid produces this message.
            maex_kyoretu_i = Val("")
            Text1.Text = ""
            '日照影の入力データ検査
        ElseIf Val(txt8.Item(0).Text) > 1 Then
            ' Each absorptance branch moves focus to the offending row's field, so the user can
            ' correct it directly.
            MsgBox("①の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
            ' Absorptance is read with Val, which takes the leading numeric part of the text and
            ' gives 0 for empty text. So "1.5" fails, while "1", an empty field, "0.8x" (read as
            ' 0.8) and negative numbers pass, because only values above 1 are rejected.
            maex_kyoretu_i = Val("")
            Text1.Text = ""
            txt8.Item(0).Focus()
        ElseIf Val(txt8.Item(1).Text) > 1 Then
            MsgBox("②の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
            maex_kyoretu_i = Val("")
            Text1.Text = ""
            ' Val always uses the period as decimal separator, whatever the locale, so "1,5" is
            ' read as 1 and passes this check.
            txt8.Item(1).Focus()
        ElseIf Val(txt8.Item(2).Text) > 1 Then
            MsgBox("③の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
            maex_kyoretu_i = Val("")
            Text1.Text = ""
            txt8.Item(2).Focus()
        ElseIf Val(txt8.Item(3).Text) > 1 Then
            MsgBox("④の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
            maex_kyoretu_i = Val("")
            Text1.Text = ""
            txt8.Item(3).Focus()
        ElseIf Val(txt8.Item(4).Text) > 1 Then
            ' Order matters here too. With absorptance 2 at both index 4 and index 6, only ⑤ is
            ' reported and focused.
            MsgBox("⑤の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
            maex_kyoretu_i = Val("")
            Text1.Text = ""
            txt8.Item(4).Focus()
        ElseIf Val(txt8.Item(5).Text) > 1 Then
            MsgBox("⑥の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
            maex_kyoretu_i = Val("")
            Text1.Text = ""
            txt8.Item(5).Focus()
        ElseIf Val(txt8.Item(6).Text) > 1 Then
            MsgBox("⑦の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
            maex_kyoretu_i = Val("")
            Text1.Text = ""
            txt8.Item(6).Focus()
        ElseIf Val(txt8.Item(7).Text) > 1 Then
            ' Shade values in rows 0 to 7 are never checked anywhere in this method, so an empty
            ' shade there does not block saving.
            MsgBox("⑧の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
            maex_kyoretu_i = Val("")
            Text1.Text = ""
            txt8.Item(7).Focus()
        Else
            ' Data is stored before the form closes, so the next screen never opens without the
            ' roof data saved.
            SetYaneData()
            ' Closing this form does not leave the Sub. The next screen is still shown and updated
            ' by the lines that follow.
            Me.Close()
            ' Show opens the next screen without waiting for it to close, so the label change
            ' below runs right after it appears.
            frmKakuData.Show()
            ' Making label 0 visible marks the roof entry as completed on the next screen. It is
            ' set after Show, on the same default form instance.
            frmKakuData.lblOK.Item(0).Visible = True
        End If

    End Sub

End Class
