' Checks a twelve-row entry grid built from four parallel control arrays: txt1, cboHekitai, txt4
' and txt5. Per its messages, these hold the partition name, wall part, adjacent space number and
' area. The grid is accepted only when rows 0 to 6 are fully filled and rows 7 to 11 are fully
' blank. On failure, one exclamation message explains the first problem found, Text1 is cleared
' and usually the offending field gets focus. On success, SetMajikiri2Data runs, this form closes,
' frmKakuData is shown and its lblOK(10) becomes visible.
Option Strict Off
Option Explicit On
Partial Friend Class frmMajikiri2
    Inherits System.Windows.Forms.Form

    Sub Tyui7()
        ' Passes only when all four fields in rows 0 to 6 have text and every field in rows 7 to
        ' 11 is empty, so exactly seven rows are accepted. Or does not short-circuit, so all 48
        ' Text values are read each time; the branches below then work out which rule failed.
        If (txt1(0).Text = "" Or cboHekitai(0).Text = "" Or txt4(0).Text = "" Or txt5(0).Text = "" Or txt1(1).Text = "" Or cboHekitai(1).Text = "" Or txt4(1).Text = "" Or txt5(1).Text = "" Or txt1(2).Text = "" Or cboHekitai(2).Text = "" Or txt4(2).Text = "" Or txt5(2).Text = "" Or txt1(3).Text = "" Or cboHekitai(3).Text = "" Or txt4(3).Text = "" Or txt5(3).Text = "" Or txt1(4).Text = "" Or cboHekitai(4).Text = "" Or txt4(4).Text = "" Or txt5(4).Text = "" Or txt1(5).Text = "" Or cboHekitai(5).Text = "" Or txt4(5).Text = "" Or txt5(5).Text = "" Or txt1(6).Text = "" Or cboHekitai(6).Text = "" Or txt4(6).Text = "" Or txt5(6).Text = "" Or txt1(7).Text <> "" Or cboHekitai(7).Text <> "" Or txt4(7).Text <> "" Or txt5(7).Text <> "" Or txt1(8).Text <> "" Or cboHekitai(8).Text <> "" Or txt4(8).Text <> "" Or txt5(8).Text <> "" Or txt1(9).Text <> "" Or cboHekitai(9).Text <> "" Or txt4(9).Text <> "" Or txt5(9).Text <> "" Or txt1(10).Text <> "" Or cboHekitai(10).Text <> "" Or txt4(10).Text <> "" Or txt5(10).Text <> "" Or txt1(11).Text <> "" Or cboHekitai(11).Text <> "" Or txt4(11).Text <> "" Or txt5(11).Text <> "") Then
            Dim resetValue As Object
            ' Tested before any single field: a wholly blank row 6 means fewer than seven rows
            ' were entered. For example, with rows 0 to 4 filled and rows 5 and 6 blank, this
            ' count warning is shown instead of the row ⑥ name message, and no field receives
            ' focus.
            If (txt1(6).Text = "" And cboHekitai(6).Text = "" And txt4(6).Text = "" And txt5(6).Text = "") Then
                ' Style 48 gives an exclamation icon with an OK button; the text warns that the
                ' count may be wrong.
                MsgBox("数が間違っている可能性があります！！", 48, "LESCOM")
                resetValue = Val("")
                ' Text1 is cleared on every failure path, so after a rejected attempt it is always
                ' empty.
                Text1.Text = ""

            ElseIf txt1(0).Text = "" Then
                ' From here fields are tested row by row, and within a row in the order name, wall
                ' part, adjacent space number, area. Only the first gap is reported and focused;
                ' the circled digits ① to ⑦ in the messages match indices 0 to 6.
                MsgBox("①の間仕切り名称が入力されていません。", 48, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                ' Focus moves to the empty control so the user can fill it and retry.
                txt1(0).Focus()

            ElseIf cboHekitai(0).Text = "" Then
                ' The message says the wall part is not selected, but the test is on Text, so any
                ' typed text also passes.
                MsgBox("①の壁体部位が選択されていません。", 48, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                cboHekitai(0).Focus()

            ElseIf txt4(0).Text = "" Then
                ' Only emptiness is tested here; neither this field nor the area is checked for
                ' being numeric.
                MsgBox("①の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt4(0).Focus()

            ElseIf txt5(0).Text = "" Then
                MsgBox("①の面積が入力されていません。", 48, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt5(0).Focus()

            ElseIf txt1(1).Text = "" Then
                MsgBox("②の間仕切り名称が入力されていません。", 48, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt1(1).Focus()

            ElseIf cboHekitai(1).Text = "" Then
                MsgBox("②の壁体部位が選択されていません。", 48, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                cboHekitai(1).Focus()

            ElseIf txt4(1).Text = "" Then
                MsgBox("②の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt4(1).Focus()

            ElseIf txt5(1).Text = "" Then
                MsgBox("②の面積が入力されていません。", 48, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt5(1).Focus()

            ElseIf txt1(2).Text = "" Then
                MsgBox("③の間仕切り名称が入力されていません。", 48, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt1(2).Focus()

            ElseIf cboHekitai(2).Text = "" Then
                MsgBox("③の壁体部位が選択されていません。", 48, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                cboHekitai(2).Focus()

            ElseIf txt4(2).Text = "" Then
                MsgBox("③の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt4(2).Focus()

            ElseIf txt5(2).Text = "" Then
                MsgBox("③の面積が入力されていません。", 48, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt5(2).Focus()

            ElseIf txt1(3).Text = "" Then
                MsgBox("④の間仕切り名称が入力されていません。", 48, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt1(3).Focus()

            ElseIf cboHekitai(3).Text = "" Then
                MsgBox("④の壁体部位が選択されていません。", 48, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                cboHekitai(3).Focus()

            ElseIf txt4(3).Text = "" Then
                MsgBox("④の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt4(3).Focus()

            ElseIf txt5(3).Text = "" Then
                MsgBox("④の面積が入力されていません。", 48, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt5(3).Focus()

            ElseIf txt1(4).Text = "" Then
                MsgBox("⑤の間仕切り名称が入力されていません。", 48, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt1(4).Focus()

            ElseIf cboHekitai(4).Text = "" Then
                MsgBox("⑤の壁体部位が選択されていません。", 48, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                cboHekitai(4).Focus()

            ElseIf txt4(4).Text = "" Then
                MsgBox("⑤の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt4(4).Focus()

            ElseIf txt5(4).Text = "" Then
                MsgBox("⑤の面積が入力されていません。", 48, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt5(4).Focus()

            ElseIf txt1(5).Text = "" Then
                MsgBox("⑥の間仕切り名称が入力されていません。", 48, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt1(5).Focus()

            ElseIf cboHekitai(5).Text = "" Then
                MsgBox("⑥の壁体部位が選択されていません。", 48, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                cboHekitai(5).Focus()

            ElseIf txt4(5).Text = "" Then
                MsgBox("⑥の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt4(5).Focus()

            ElseIf txt5(5).Text = "" Then
                MsgBox("⑥の面積が入力されていません。", 48, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt5(5).Focus()

            ElseIf txt1(6).Text = "" Then
                ' Row ⑦ (index 6) is reached only when that row is partly filled, because the
                ' wholly blank case was caught by the first branch.
                MsgBox("⑦の間仕切り名称が入力されていません。", 48, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt1(6).Focus()

            ElseIf cboHekitai(6).Text = "" Then
                MsgBox("⑦の壁体部位が選択されていません。", 48, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                cboHekitai(6).Focus()

            ElseIf txt4(6).Text = "" Then
                MsgBox("⑦の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt4(6).Focus()

            ElseIf txt5(6).Text = "" Then
                MsgBox("⑦の面積が入力されていません。", 48, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
                txt5(6).Focus()

            Else
                ' Reached only when rows 0 to 6 are complete, so the outer test failed because
                ' some field in rows 7 to 11 holds text; for example, txt5(8) containing 12 lands
                ' here. The message says the count may be wrong or data was entered beyond it.
                MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", 48, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
            End If

        Else
            ' Runs before Me.Close, while this form and its controls are still open.
            SetMajikiri2Data()

            Me.Close()
            ' frmKakuData is used through its default form instance and is shown after this form
            ' closes.
            frmKakuData.Show()
            ' Element 10 of frmKakuData's lblOK array is made visible after that form is shown;
            ' this is the only change the method makes to it.
            frmKakuData.lblOK(10).Visible = True
        End If
    End Sub
End Class
