' Checks the exterior wall entry grid of this form for exactly four filled rows before its data is
' saved and the next form is opened. Tyui4 reads indexed control arrays in which one index is one
' wall row: txt1 for the name, cboHekitai for the wall part, txt5 for area, txt6 for orientation
' and txt7 for tilt, plus optional cboKage and txt8. Rows 0 to 3 must carry all five required
' fields, and rows 4 to 11 must be wholly empty. On the first problem found it shows one warning,
' clears Text1 and often focuses the offending control. Only when every check passes does it call
' SetGaihekiData, close this form and show frmKakuData.
Option Strict Off
Option Explicit On
Partial Friend Class frmGaiheki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs three tiers of checks in order: presence of the required fields, then emptiness of the
    ''' optional fields beyond row 3, then the absorptance range of rows 0 to 3. Each tier is
    ''' reached only when the earlier ones found nothing.
    ''' </summary>
    Public Sub Tyui4()
        Dim dummy As Object
        ' True when any required field in rows 0 to 3 is blank or any required field in rows 4 to
        ' 11 holds text; the inner branches then work out which case it was. Or does not
        ' short-circuit, so every control is read on each call.
        If txt1(0).Text = "" Or cboHekitai(0).Text = "" Or txt5(0).Text = "" Or txt6(0).Text = "" Or txt7(0).Text = "" Or txt1(1).Text = "" Or cboHekitai(1).Text = "" Or txt5(1).Text = "" Or txt6(1).Text = "" Or txt7(1).Text = "" Or txt1(2).Text = "" Or cboHekitai(2).Text = "" Or txt5(2).Text = "" Or txt6(2).Text = "" Or txt7(2).Text = "" Or txt1(3).Text = "" Or cboHekitai(3).Text = "" Or txt5(3).Text = "" Or txt6(3).Text = "" Or txt7(3).Text = "" Or txt1(4).Text <> "" Or cboHekitai(4).Text <> "" Or txt5(4).Text <> "" Or txt6(4).Text <> "" Or txt7(4).Text <> "" Or txt1(5).Text <> "" Or cboHekitai(5).Text <> "" Or txt5(5).Text <> "" Or txt6(5).Text <> "" Or txt7(5).Text <> "" Or txt1(6).Text <> "" Or cboHekitai(6).Text <> "" Or txt5(6).Text <> "" Or txt6(6).Text <> "" Or txt7(6).Text <> "" Or txt1(7).Text <> "" Or cboHekitai(7).Text <> "" Or txt5(7).Text <> "" Or txt6(7).Text <> "" Or txt7(7).Text <> "" Or txt1(8).Text <> "" Or cboHekitai(8).Text <> "" Or txt5(8).Text <> "" Or txt6(8).Text <> "" Or txt7(8).Text <> "" Or txt1(9).Text <> "" Or cboHekitai(9).Text <> "" Or txt5(9).Text <> "" Or txt6(9).Text <> "" Or txt7(9).Text <> "" Or txt1(10).Text <> "" Or cboHekitai(10).Text <> "" Or txt5(10).Text <> "" Or txt6(10).Text <> "" Or txt7(10).Text <> "" Or txt1(11).Text <> "" Or cboHekitai(11).Text <> "" Or txt5(11).Text <> "" Or txt6(11).Text <> "" Or txt7(11).Text <> "" Then

            ' Tested first so that a row 3 which is completely blank, including its optional shade
            ' and absorptance fields, is reported as a wrong row count rather than as a missing
            ' name. Example: rows 0 to 2 filled and row 3 empty gives the count warning, with no
            ' focus change.
            If txt1(3).Text = "" And cboHekitai(3).Text = "" And cboKage(3).Text = "" And txt5(3).Text = "" And txt6(3).Text = "" And txt7(3).Text = "" And txt8(3).Text = "" Then
                MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation, "LESCOM")
                dummy = Val("")
                ' Every rejection path clears Text1 the same way, so a failed check leaves Text1
                ' empty whichever message was shown.
                Text1.Text = ""
            ElseIf txt1(0).Text = "" Then
                ' From here each branch finds the first blank required field, scanning row by row
                ' and, within a row, in the order name, wall part, area, orientation, tilt, then
                ' moves focus there so the user lands on it.
                MsgBox("①の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                dummy = Val("")
                Text1.Text = ""
                txt1(0).Focus()
            ElseIf cboHekitai(0).Text = "" Then
                MsgBox("①の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                dummy = Val("")
                Text1.Text = ""
                cboHekitai(0).Focus()
            ElseIf txt5(0).Text = "" Then
                MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                dummy = Val("")
                Text1.Text = ""
                txt5(0).Focus()
            ElseIf txt6(0).Text = "" Then
                MsgBox("①の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                dummy = Val("")
                Text1.Text = ""
                txt6(0).Focus()
            ElseIf txt7(0).Text = "" Then
                MsgBox("①の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                dummy = Val("")
                Text1.Text = ""
                txt7(0).Focus()
            ElseIf txt1(1).Text = "" Then
                MsgBox("②の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                dummy = Val("")
                Text1.Text = ""
                txt1(1).Focus()
            ElseIf cboHekitai(1).Text = "" Then
                MsgBox("②の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                dummy = Val("")
                Text1.Text = ""
                cboHekitai(1).Focus()
            ElseIf txt5(1).Text = "" Then
                MsgBox("②の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                dummy = Val("")
                Text1.Text = ""
                txt5(1).Focus()
            ElseIf txt6(1).Text = "" Then
                MsgBox("②の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                dummy = Val("")
                Text1.Text = ""
                txt6(1).Focus()
            ElseIf txt7(1).Text = "" Then
                MsgBox("②の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                dummy = Val("")
                Text1.Text = ""
                txt7(1).Focus()
            ElseIf txt1(2).Text = "" Then
                MsgBox("③の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                dummy = Val("")
                Text1.Text = ""
                txt1(2).Focus()
            ElseIf cboHekitai(2).Text = "" Then
                MsgBox("③の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                dummy = Val("")
                Text1.Text = ""
                cboHekitai(2).Focus()
            ElseIf txt5(2).Text = "" Then
                MsgBox("③の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                dummy = Val("")
                Text1.Text = ""
                txt5(2).Focus()
            ElseIf txt6(2).Text = "" Then
                MsgBox("③の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                dummy = Val("")
                Text1.Text = ""
                txt6(2).Focus()
            ElseIf txt7(2).Text = "" Then
                MsgBox("③の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                dummy = Val("")
                Text1.Text = ""
                txt7(2).Focus()
            ElseIf txt1(3).Text = "" Then
                MsgBox("④の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                dummy = Val("")
                Text1.Text = ""
                txt1(3).Focus()
            ElseIf cboHekitai(3).Text = "" Then
                MsgBox("④の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                dummy = Val("")
                Text1.Text = ""
                cboHekitai(3).Focus()
            ElseIf txt5(3).Text = "" Then
                MsgBox("④の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                dummy = Val("")
                Text1.Text = ""
                txt5(3).Focus()
            ElseIf txt6(3).Text = "" Then
                MsgBox("④の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                dummy = Val("")
                Text1.Text = ""
                txt6(3).Focus()
            ElseIf txt7(3).Text = "" Then
                MsgBox("④の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                dummy = Val("")
                Text1.Text = ""
                txt7(3).Focus()
            Else
                ' Reached only when all twenty required fields of rows 0 to 3 are present, so the
                ' outer test fired because a required field in rows 4 to 11 holds text.
                MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
                dummy = Val("")
                Text1.Text = ""
            End If
        ElseIf cboKage(4).Text <> "" Or txt8(4).Text <> "" Or cboKage(5).Text <> "" Or txt8(5).Text <> "" Or cboKage(6).Text <> "" Or txt8(6).Text <> "" Or cboKage(7).Text <> "" Or txt8(7).Text <> "" Or cboKage(8).Text <> "" Or txt8(8).Text <> "" Or cboKage(9).Text <> "" Or txt8(9).Text <> "" Or cboKage(10).Text <> "" Or txt8(10).Text <> "" Or cboKage(11).Text <> "" Or txt8(11).Text <> "" Then
            ' The outer test covered only the required fields, so this catches rows 4 to 11 where
            ' only the optional shade or absorptance field was filled, for example a value typed
            ' into txt8(5).
            MsgBox("入力した数より大きい箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
            dummy = Val("")
            Text1.Text = ""
        Else

            ' Only values above 1 are rejected: 1.2 fails, while 1 and 0.8 pass because the
            ' comparison is strict. The rows are checked in order, and the first failing row gets
            ' focus.
            If Val(txt8(0).Text) > 1 Then
                MsgBox("①の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
                dummy = Val("")
                Text1.Text = ""
                txt8(0).Focus()
            ElseIf Val(txt8(1).Text) > 1 Then
                MsgBox("②の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
                dummy = Val("")
                Text1.Text = ""
                txt8(1).Focus()
            ElseIf Val(txt8(2).Text) > 1 Then
                MsgBox("③の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
                dummy = Val("")
                Text1.Text = ""
                txt8(2).Focus()
            ElseIf Val(txt8(3).Text) > 1 Then
                MsgBox("④の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
                dummy = Val("")
                Text1.Text = ""
                txt8(3).Focus()
            Else
                ' Runs only after every check passed, so SetGaihekiData is reached with exactly
                ' four complete rows and nothing beyond them.
                Call SetGaihekiData()
                Me.Close()
                frmKakuData.Show()
                ' Marks on the next form that this step is done by showing its second OK label;
                ' this is set after Show, on the form reached through Project1.
                Project1.frmKakuData.lblOK(1).Visible = True
            End If
        End If
    End Sub

End Class
