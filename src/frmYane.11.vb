' Validates the roof rows on this form and saves them only when every check passes. Exactly seven
' of the twelve rows (indices 0 to 6) must be filled. Tyui7 checks in three stages: first, blank
' required fields in rows 0 to 6 or filled required fields in rows 7 to 11; second, stray cboKage
' or txt8 entries in rows 7 to 11; third, txt8 values above 1. Each failure shows an exclamation
' message box titled LESCOM, clears Text1 and stops at the first problem found; field-specific
' failures also move focus to that control. On success the data is stored, this form closes and
' frmKakuData is shown with lblOK(0) made visible.
Option Strict Off
Option Explicit On

Partial Friend Class frmYane
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs every check as one If/ElseIf chain. At most one message appears per call, and saving
    ''' happens only in the last branch.
    ''' </summary>
    Sub Tyui7()

        ' The required fields are txt1, cboHekitai, txt5, txt6 and txt7; cboKage and txt8 are left
        ' out of this test. It is true when any of these is blank in rows 0 to 6 or any is filled
        ' in rows 7 to 11. Example: with eight rows entered, rows 0 to 6 are complete but txt1(7)
        ' is not blank, so this branch is taken and the inner checks fall through to the final
        ' message.
        If txt1(0).Text = "" Or cboHekitai(0).Text = "" Or txt5(0).Text = "" Or txt6(0).Text = "" Or txt7(0).Text = "" Or txt1(1).Text = "" Or cboHekitai(1).Text = "" Or txt5(1).Text = "" Or txt6(1).Text = "" Or txt7(1).Text = "" Or txt1(2).Text = "" Or cboHekitai(2).Text = "" Or txt5(2).Text = "" Or txt6(2).Text = "" Or txt7(2).Text = "" Or txt1(3).Text = "" Or cboHekitai(3).Text = "" Or txt5(3).Text = "" Or txt6(3).Text = "" Or txt7(3).Text = "" Or txt1(4).Text = "" Or cboHekitai(4).Text = "" Or txt5(4).Text = "" Or txt6(4).Text = "" Or txt7(4).Text = "" Or txt1(5).Text = "" Or cboHekitai(5).Text = "" Or txt5(5).Text = "" Or txt6(5).Text = "" Or txt7(5).Text = "" Or txt1(6).Text = "" Or cboHekitai(6).Text = "" Or txt5(6).Text = "" Or txt6(6).Text = "" Or txt7(6).Text = "" Or txt1(7).Text <> "" Or cboHekitai(7).Text <> "" Or txt5(7).Text <> "" Or txt6(7).Text <> "" Or txt7(7).Text <> "" Or txt1(8).Text <> "" Or cboHekitai(8).Text <> "" Or txt5(8).Text <> "" Or txt6(8).Text <> "" Or txt7(8).Text <> "" Or txt1(9).Text <> "" Or cboHekitai(9).Text <> "" Or txt5(9).Text <> "" Or txt6(9).Text <> "" Or txt7(9).Text <> "" Or txt1(10).Text <> "" Or cboHekitai(10).Text <> "" Or txt5(10).Text <> "" Or txt6(10).Text <> "" Or txt7(10).Text <> "" Or txt1(11).Text <> "" Or cboHekitai(11).Text <> "" Or txt5(11).Text <> "" Or txt6(11).Text <> "" Or txt7(11).Text <> "" Then

            ' A completely empty row 6 is treated as the user having entered fewer than seven
            ' rows, and here that includes cboKage(6) and txt8(6). One general message replaces
            ' the per-field checks. If only txt8(6) holds a value, this test fails and the scan
            ' below reports the missing name of row ⑦ instead.
            If txt1(6).Text = "" And cboHekitai(6).Text = "" And cboKage(6).Text = "" And txt5(6).Text = "" And txt6(6).Text = "" And txt7(6).Text = "" And txt8(6).Text = "" Then
                MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation, "LESCOM")

                Dim A1 As Object = Val("")

                ' Every failure path in this method clears Text1 in the same way, whatever the
                ' cause.
                Text1.Text = ""
            Else
                'パラメータ、チェック
                '屋根定数
                If txt1(0).Text = "" Then
                    ' Fields are scanned row by row, and within a row in the order name, wall
                    ' part, area, direction, tilt. Only the first blank one is reported and
                    ' focused. Example: if all of rows 0 to 6 are filled except txt5(3), the ④
                    ' area message appears and focus goes to txt5(3).
                    MsgBox("①の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                    Dim A2 As Object = Val("")

                    Text1.Text = ""
                    ' Focus goes to the blank control so the user can type straight into it after
                    ' closing the message.
                    txt1(0).Focus()
                ElseIf cboHekitai(0).Text = "" Then
                    MsgBox("①の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                    Dim A2 As Object = Val("")

                    Text1.Text = ""
                    cboHekitai(0).Focus()
                ElseIf txt5(0).Text = "" Then
                    ' Area, direction and tilt are only tested for being blank here. Their numeric
                    ' content is not checked anywhere in this method.
                    MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                    Dim A2 As Object = Val("")

                    Text1.Text = ""
                    txt5(0).Focus()
                ElseIf txt6(0).Text = "" Then
                    MsgBox("①の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                    Dim A2 As Object = Val("")

                    Text1.Text = ""
                    txt6(0).Focus()
                ElseIf txt7(0).Text = "" Then
                    MsgBox("①の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                    Dim A2 As Object = Val("")

                    Text1.Text = ""
                    txt7(0).Focus()
                ElseIf txt1(1).Text = "" Then
                    MsgBox("②の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                    Dim A2 As Object = Val("")

                    Text1.Text = ""
                    txt1(1).Focus()
                ElseIf cboHekitai(1).Text = "" Then
                    MsgBox("②の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                    Dim A2 As Object = Val("")

                    Text1.Text = ""
                    cboHekitai(1).Focus()
                ElseIf txt5(1).Text = "" Then
                    MsgBox("②の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                    Dim A2 As Object = Val("")

                    Text1.Text = ""
                    txt5(1).Focus()
                ElseIf txt6(1).Text = "" Then
                    MsgBox("②の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                    Dim A2 As Object = Val("")

                    Text1.Text = ""
                    txt6(1).Focus()
                ElseIf txt7(1).Text = "" Then
                    MsgBox("②の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                    Dim A2 As Object = Val("")

                    Text1.Text = ""
                    txt7(1).Focus()
                ElseIf txt1(2).Text = "" Then
                    MsgBox("③の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                    Dim A2 As Object = Val("")

                    Text1.Text = ""
                    txt1(2).Focus()
                ElseIf cboHekitai(2).Text = "" Then
                    MsgBox("③の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                    Dim A2 As Object = Val("")

                    Text1.Text = ""
                    cboHekitai(2).Focus()
                ElseIf txt5(2).Text = "" Then
                    MsgBox("③の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                    Dim A2 As Object = Val("")

                    Text1.Text = ""
                    txt5(2).Focus()
                ElseIf txt6(2).Text = "" Then
                    MsgBox("③の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                    Dim A2 As Object = Val("")

                    Text1.Text = ""
                    txt6(2).Focus()
                ElseIf txt7(2).Text = "" Then
                    MsgBox("③の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                    Dim A2 As Object = Val("")

                    Text1.Text = ""
                    txt7(2).Focus()
                ElseIf txt1(3).Text = "" Then
                    MsgBox("④の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                    Dim A2 As Object = Val("")

                    Text1.Text = ""
                    txt1(3).Focus()
                ElseIf cboHekitai(3).Text = "" Then
                    MsgBox("④の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                    Dim A2 As Object = Val("")

                    Text1.Text = ""
                    cboHekitai(3).Focus()
                ElseIf txt5(3).Text = "" Then
                    MsgBox("④の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                    Dim A2 As Object = Val("")

                    Text1.Text = ""
                    txt5(3).Focus()
                ElseIf txt6(3).Text = "" Then
                    MsgBox("④の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                    Dim A2 As Object = Val("")

                    Text1.Text = ""
                    txt6(3).Focus()
                ElseIf txt7(3).Text = "" Then
                    MsgBox("④の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                    Dim A2 As Object = Val("")

                    Text1.Text = ""
                    txt7(3).Focus()
                ElseIf txt1(4).Text = "" Then
                    MsgBox("⑤の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                    Dim A2 As Object = Val("")

                    Text1.Text = ""
                    txt1(4).Focus()
                ElseIf cboHekitai(4).Text = "" Then
                    MsgBox("⑤の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                    Dim A2 As Object = Val("")

                    Text1.Text = ""
                    cboHekitai(4).Focus()
                ElseIf txt5(4).Text = "" Then
                    MsgBox("⑤の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                    Dim A2 As Object = Val("")

                    Text1.Text = ""
                    txt5(4).Focus()
                ElseIf txt6(4).Text = "" Then
                    MsgBox("⑤の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                    Dim A2 As Object = Val("")

                    Text1.Text = ""
                    txt6(4).Focus()
                ElseIf txt7(4).Text = "" Then
                    MsgBox("⑤の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                    Dim A2 As Object = Val("")

                    Text1.Text = ""
                    txt7(4).Focus()
                ElseIf txt1(5).Text = "" Then
                    MsgBox("⑥の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                    Dim A2 As Object = Val("")

                    Text1.Text = ""
                    txt1(5).Focus()
                ElseIf cboHekitai(5).Text = "" Then
                    MsgBox("⑥の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                    Dim A2 As Object = Val("")

                    Text1.Text = ""
                    cboHekitai(5).Focus()
                ElseIf txt5(5).Text = "" Then
                    MsgBox("⑥の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                    Dim A2 As Object = Val("")

                    Text1.Text = ""
                    txt5(5).Focus()
                ElseIf txt6(5).Text = "" Then
                    MsgBox("⑥の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                    Dim A2 As Object = Val("")

                    Text1.Text = ""
                    txt6(5).Focus()
                ElseIf txt7(5).Text = "" Then
                    MsgBox("⑥の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                    Dim A2 As Object = Val("")

                    Text1.Text = ""
                    txt7(5).Focus()
                ElseIf txt1(6).Text = "" Then
                    ' Row 6 can reach these per-field checks only if at least one of its seven
                    ' controls is filled, because a wholly empty row 6 was handled above.
                    MsgBox("⑦の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                    Dim A2 As Object = Val("")

                    Text1.Text = ""
                    txt1(6).Focus()
                ElseIf cboHekitai(6).Text = "" Then
                    MsgBox("⑦の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                    Dim A2 As Object = Val("")

                    Text1.Text = ""
                    cboHekitai(6).Focus()
                ElseIf txt5(6).Text = "" Then
                    MsgBox("⑦の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                    Dim A2 As Object = Val("")

                    Text1.Text = ""
                    txt5(6).Focus()
                ElseIf txt6(6).Text = "" Then
                    MsgBox("⑦の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                    Dim A2 As Object = Val("")

                    Text1.Text = ""
                    txt6(6).Focus()
                ElseIf txt7(6).Text = "" Then
                    MsgBox("⑦の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                    Dim A2 As Object = Val("")

                    Text1.Text = ""
                    txt7(6).Focus()
                Else
                    ' Reached when no required field in rows 0 to 6 is blank. Under the outer
                    ' condition, that means some required field in rows 7 to 11 is filled, so more
                    ' rows were entered than expected.
                    MsgBox("数が間違っているか" & vbNewLine & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")

                    Dim A1 As Object = Val("")

                    Text1.Text = ""

                End If

            End If

        ElseIf cboKage(7).Text <> "" Or txt8(7).Text <> "" Or cboKage(8).Text <> "" Or txt8(8).Text <> "" Or cboKage(9).Text <> "" Or txt8(9).Text <> "" Or cboKage(10).Text <> "" Or txt8(10).Text <> "" Or cboKage(11).Text <> "" Or txt8(11).Text <> "" Then
            ' Reached only when rows 0 to 6 have all required fields and rows 7 to 11 have none. A
            ' lone cboKage or txt8 value in those higher rows still counts as extra data and
            ' blocks saving.
            MsgBox("入力した数より大きい箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")

            Dim A1 As Object = Val("")

            Text1.Text = ""

        Else

            ' Val reads the leading number and returns 0 for blank or non-numeric text. So only
            ' values strictly above 1 are rejected: "1.2" fails, while "1" and "0.85" pass, and ""
            ' or "abc" pass as 0. Text such as "0.9x" is read as 0.9 and passes.
            If Val(txt8(0).Text) > 1 Then
                MsgBox("①の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")

                Dim A2 As Object = Val("")

                Text1.Text = ""
                ' Each absorptance failure focuses its own txt8 box, checked in row order, so only
                ' the lowest-numbered bad row is reported per call.
                txt8(0).Focus()
            ElseIf Val(txt8(1).Text) > 1 Then
                MsgBox("②の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")

                Dim A2 As Object = Val("")

                Text1.Text = ""
                txt8(1).Focus()
            ElseIf Val(txt8(2).Text) > 1 Then
                MsgBox("③の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")

                Dim A2 As Object = Val("")

                Text1.Text = ""
                txt8(2).Focus()
            ElseIf Val(txt8(3).Text) > 1 Then
                MsgBox("④の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")

                Dim A2 As Object = Val("")

                Text1.Text = ""
                txt8(3).Focus()
            ElseIf Val(txt8(4).Text) > 1 Then
                MsgBox("⑤の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")

                Dim A2 As Object = Val("")

                Text1.Text = ""
                txt8(4).Focus()
            ElseIf Val(txt8(5).Text) > 1 Then
                MsgBox("⑥の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")

                Dim A2 As Object = Val("")

                Text1.Text = ""
                txt8(5).Focus()
            ElseIf Val(txt8(6).Text) > 1 Then
                MsgBox("⑦の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")

                Dim A2 As Object = Val("")

                Text1.Text = ""
                txt8(6).Focus()
            ElseIf Val(txt8(7).Text) > 1 Then
                MsgBox("⑧の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")

                Dim A2 As Object = Val("")

                Text1.Text = ""
                txt8(7).Focus()
            Else
                'パラメータ、保存
                SetYaneData()
                ' Reached only after every check above passes. SetYaneData is called before Close,
                ' so storing the entries comes first, then this form closes and the next form is
                ' opened.
                Close()
                My.Forms.frmKakuData.Show()
                ' lblOK(0) is set after Show on the default instance that My.Forms returns, which
                ' is the same frmKakuData form just displayed.
                My.Forms.frmKakuData.lblOK(0).Visible = True

            End If

        End If

    End Sub
End Class
