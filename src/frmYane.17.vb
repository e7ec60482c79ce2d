' Checks the roof entry grid on this form before its data is saved. Rows 0 to 5 must be filled and
' rows 6 to 11 left empty. Tyui6 runs its tests in a fixed order and stops at the first problem it
' finds. For each problem it shows a warning titled LESCOM and clears Text1, and where one field
' is to blame it moves focus to that field. Only when every check passes does it call SetYaneData,
' close this form and show frmKakuData with its first OK label made visible.
Partial Friend Class frmYane
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The control arrays txt1, cboHekitai, txt5, txt6, txt7, cboKage and txt8 are indexed by row
    ''' from 0 to 11, and the circled numbers ① to ⑥ in the messages match indices 0 to 5.
    ''' </summary>
    Public Sub Tyui6()
        Dim V As Object

        ' True when any of the five required fields (txt1, cboHekitai, txt5, txt6, txt7) is blank
        ' in rows 0–5, or when any of those same five fields holds text in rows 6–11. cboKage and
        ' txt8 are left out of this test and are checked in the ElseIf further down. VB's Or does
        ' not short-circuit, so every comparison is evaluated, but each one only reads Text.
        If txt1(0).Text = "" Or cboHekitai(0).Text = "" Or txt5(0).Text = "" Or txt6(0).Text = "" Or txt7(0).Text = "" Or txt1(1).Text = "" Or cboHekitai(1).Text = "" Or txt5(1).Text = "" Or txt6(1).Text = "" Or txt7(1).Text = "" Or txt1(2).Text = "" Or cboHekitai(2).Text = "" Or txt5(2).Text = "" Or txt6(2).Text = "" Or txt7(2).Text = "" Or txt1(3).Text = "" Or cboHekitai(3).Text = "" Or txt5(3).Text = "" Or txt6(3).Text = "" Or txt7(3).Text = "" Or txt1(4).Text = "" Or cboHekitai(4).Text = "" Or txt5(4).Text = "" Or txt6(4).Text = "" Or txt7(4).Text = "" Or txt1(5).Text = "" Or cboHekitai(5).Text = "" Or txt5(5).Text = "" Or txt6(5).Text = "" Or txt7(5).Text = "" Or txt1(6).Text <> "" Or cboHekitai(6).Text <> "" Or txt5(6).Text <> "" Or txt6(6).Text <> "" Or txt7(6).Text <> "" Or txt1(7).Text <> "" Or cboHekitai(7).Text <> "" Or txt5(7).Text <> "" Or txt6(7).Text <> "" Or txt7(7).Text <> "" Or txt1(8).Text <> "" Or cboHekitai(8).Text <> "" Or txt5(8).Text <> "" Or txt6(8).Text <> "" Or txt7(8).Text <> "" Or txt1(9).Text <> "" Or cboHekitai(9).Text <> "" Or txt5(9).Text <> "" Or txt6(9).Text <> "" Or txt7(9).Text <> "" Or txt1(10).Text <> "" Or cboHekitai(10).Text <> "" Or txt5(10).Text <> "" Or txt6(10).Text <> "" Or txt7(10).Text <> "" Or txt1(11).Text <> "" Or cboHekitai(11).Text <> "" Or txt5(11).Text <> "" Or txt6(11).Text <> "" Or txt7(11).Text <> "" Then

            ' A fully blank row 5, with shading and absorptance included, is taken to mean that
            ' fewer than six rows were entered, so a count warning is shown instead of a
            ' missing-field message. For example, with rows 0–4 complete and row 5 untouched, this
            ' branch fires. If only txt8(5) holds a value, control falls through to the per-field
            ' checks and the ⑥ roof name is reported.
            If txt1(5).Text = "" And cboHekitai(5).Text = "" And cboKage(5).Text = "" And txt5(5).Text = "" And txt6(5).Text = "" And txt7(5).Text = "" And txt8(5).Text = "" Then
                MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation, "LESCOM")
                V = Val("")
                Text1.Text = ""
            ElseIf txt1(0).Text = "" Then
                ' From here each ElseIf reports the first blank required field. It scans row by
                ' row, and within a row it checks name, wall part, area, orientation and tilt
                ' angle in that order, so filling one field and retrying may bring up the next.
                MsgBox("①の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                V = Val("")
                Text1.Text = ""
                ' Focus goes to the blank control so the user can type into it at once. The
                ' count-warning branches set no focus because no single field is at fault there.
                txt1(0).Focus()
            ElseIf cboHekitai(0).Text = "" Then
                MsgBox("①の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                V = Val("")
                Text1.Text = ""
                cboHekitai(0).Focus()
            ElseIf txt5(0).Text = "" Then
                MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                V = Val("")
                Text1.Text = ""
                txt5(0).Focus()
            ElseIf txt6(0).Text = "" Then
                MsgBox("①の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                V = Val("")
                Text1.Text = ""
                txt6(0).Focus()
            ElseIf txt7(0).Text = "" Then
                MsgBox("①の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                V = Val("")
                Text1.Text = ""
                txt7(0).Focus()

            ElseIf txt1(1).Text = "" Then
                MsgBox("②の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                V = Val("")
                Text1.Text = ""
                txt1(1).Focus()
            ElseIf cboHekitai(1).Text = "" Then
                MsgBox("②の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                V = Val("")
                Text1.Text = ""
                cboHekitai(1).Focus()
            ElseIf txt5(1).Text = "" Then
                MsgBox("②の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                V = Val("")
                Text1.Text = ""
                txt5(1).Focus()
            ElseIf txt6(1).Text = "" Then
                MsgBox("②の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                V = Val("")
                Text1.Text = ""
                txt6(1).Focus()
            ElseIf txt7(1).Text = "" Then
                MsgBox("②の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                V = Val("")
                Text1.Text = ""
                txt7(1).Focus()

            ElseIf txt1(2).Text = "" Then
                MsgBox("③の屋根部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                V = Val("")
                Text1.Text = ""
                txt1(2).Focus()
            ElseIf cboHekitai(2).Text = "" Then
                MsgBox("③の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                V = Val("")
                Text1.Text = ""
                cboHekitai(2).Focus()
            ElseIf txt5(2).Text = "" Then
                MsgBox("③の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                V = Val("")
                Text1.Text = ""
                txt5(2).Focus()
            ElseIf txt6(2).Text = "" Then
                MsgBox("③の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                V = Val("")
                Text1.Text = ""
                txt6(2).Focus()
            ElseIf txt7(2).Text = "" Then
                MsgBox("③の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                V = Val("")
                Text1.Text = ""
                txt7(2).Focus()

            ElseIf txt1(3).Text = "" Then
                MsgBox("④の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                V = Val("")
                Text1.Text = ""
                txt1(3).Focus()
            ElseIf cboHekitai(3).Text = "" Then
                MsgBox("④の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                V = Val("")
                Text1.Text = ""
                cboHekitai(3).Focus()
            ElseIf txt5(3).Text = "" Then
                MsgBox("④の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                V = Val("")
                Text1.Text = ""
                txt5(3).Focus()
            ElseIf txt6(3).Text = "" Then
                MsgBox("④の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                V = Val("")
                Text1.Text = ""
                txt6(3).Focus()
            ElseIf txt7(3).Text = "" Then
                MsgBox("④の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                V = Val("")
                Text1.Text = ""
                txt7(3).Focus()

            ElseIf txt1(4).Text = "" Then
                MsgBox("⑤の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                V = Val("")
                Text1.Text = ""
                txt1(4).Focus()
            ElseIf cboHekitai(4).Text = "" Then
                MsgBox("⑤の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                V = Val("")
                Text1.Text = ""
                cboHekitai(4).Focus()
            ElseIf txt5(4).Text = "" Then
                MsgBox("⑤の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                V = Val("")
                Text1.Text = ""
                txt5(4).Focus()
            ElseIf txt6(4).Text = "" Then
                MsgBox("⑤の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                V = Val("")
                Text1.Text = ""
                txt6(4).Focus()
            ElseIf txt7(4).Text = "" Then
                MsgBox("⑤の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                V = Val("")
                Text1.Text = ""
                txt7(4).Focus()

            ElseIf txt1(5).Text = "" Then
                MsgBox("⑥の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                V = Val("")
                Text1.Text = ""
                txt1(5).Focus()
            ElseIf cboHekitai(5).Text = "" Then
                MsgBox("⑥の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                V = Val("")
                Text1.Text = ""
                cboHekitai(5).Focus()
            ElseIf txt5(5).Text = "" Then
                MsgBox("⑥の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                V = Val("")
                Text1.Text = ""
                txt5(5).Focus()
            ElseIf txt6(5).Text = "" Then
                MsgBox("⑥の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                V = Val("")
                Text1.Text = ""
                txt6(5).Focus()
            ElseIf txt7(5).Text = "" Then
                MsgBox("⑥の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                V = Val("")
                Text1.Text = ""
                txt7(5).Focus()

            Else
                ' Reached only when the five required fields are complete in rows 0–5. The outer
                ' condition was therefore true because some row from 6 to 11 holds text in one of
                ' those fields.
                MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
                V = Val("")
                Text1.Text = ""
            End If


        ElseIf cboKage(6).Text <> "" Or txt8(6).Text <> "" Or cboKage(7).Text <> "" Or txt8(7).Text <> "" Or cboKage(8).Text <> "" Or txt8(8).Text <> "" Or cboKage(9).Text <> "" Or txt8(9).Text <> "" Or cboKage(10).Text <> "" Or txt8(10).Text <> "" Or cboKage(11).Text <> "" Or txt8(11).Text <> "" Then
            ' Reached when the required fields are complete in rows 0–5 and blank in rows 6–11.
            ' This catches shading or absorptance values left in rows 6–11, which the first test
            ' does not look at.
            MsgBox("入力した数より大きい箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
            V = Val("")
            Text1.Text = ""
        Else
            ' Absorptance in rows 0–5 must not exceed 1, and the test is strict. So "1" passes,
            ' while "1.2" in txt8(2) gives 1.2 > 1 and stops at the ③ message. Val reads only the
            ' leading number of the text, so "0.8abc" is taken as 0.8 and passes.
            If Val(txt8(0).Text) > 1 Then
                MsgBox("①の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
                V = Val("")
                Text1.Text = ""
                txt8(0).Focus()
            ElseIf Val(txt8(1).Text) > 1 Then
                MsgBox("②の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
                V = Val("")
                Text1.Text = ""
                txt8(1).Focus()
            ElseIf Val(txt8(2).Text) > 1 Then
                MsgBox("③の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
                V = Val("")
                Text1.Text = ""
                txt8(2).Focus()
            ElseIf Val(txt8(3).Text) > 1 Then
                MsgBox("④の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
                V = Val("")
                Text1.Text = ""
                txt8(3).Focus()
            ElseIf Val(txt8(4).Text) > 1 Then
                MsgBox("⑤の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
                V = Val("")
                Text1.Text = ""
                txt8(4).Focus()
            ElseIf Val(txt8(5).Text) > 1 Then
                MsgBox("⑥の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
                V = Val("")
                Text1.Text = ""
                txt8(5).Focus()
            Else
                ' This is the only branch that calls SetYaneData and closes the form. Every other
                ' branch leaves the form open for correction.
                Call SetYaneData()
                '屋根のデータをセーブする
                Me.Close()
                ' frmKakuData is used through its VB default instance, so Show displays that
                ' shared form rather than a new one.
                frmKakuData.Show()
                ' Only index 0 of lblOK is changed here. It is set after Show, so the form is
                ' already on screen when the label becomes visible.
                frmKakuData.lblOK(0).Visible = True
            End If
        End If
    End Sub

End Class
