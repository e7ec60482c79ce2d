' Validates the exterior wall entry grid when exactly two entries are expected. Rows 0 and 1 must
' each have their name, wall part, area, orientation and tilt filled, and rows 2 to 11 must be
' empty. Each failure shows an exclamation message and clears Text1, and when a single missing
' field is to blame it also moves focus to that field, leaving the form open. Only when every
' check passes is SetGaihekiData called, this form closed and frmKakuData shown with lblOK(1)
' visible.
Option Strict Off
Option Explicit On
Partial Friend Class frmGaiheki
	Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナで生成されたコード "
#End Region

	''' <summary>
	''' Every control array read here needs at least 12 elements (indices 0 to 11), because VB's Or
	''' does not short-circuit, so each long condition reads all of its controls.
	''' </summary>
	Public Sub Tyui2()
        Dim resetValue As Object

        ' True when any of the five required fields in rows 0 or 1 is blank, or when any of those
        ' same fields in rows 2 to 11 holds text. cboKage and txt8 are left to the ElseIf below.
        ' For example, rows 0 and 1 fully filled plus txt5(3) = "10" enters here.
        If txt1(0).Text = "" Or cboHekitai(0).Text = "" Or txt5(0).Text = "" Or txt6(0).Text = "" Or txt7(0).Text = "" Or txt1(1).Text = "" Or cboHekitai(1).Text = "" Or txt5(1).Text = "" Or txt6(1).Text = "" Or txt7(1).Text = "" Or txt1(2).Text <> "" Or cboHekitai(2).Text <> "" Or txt5(2).Text <> "" Or txt6(2).Text <> "" Or txt7(2).Text <> "" Or txt1(3).Text <> "" Or cboHekitai(3).Text <> "" Or txt5(3).Text <> "" Or txt6(3).Text <> "" Or txt7(3).Text <> "" Or txt1(4).Text <> "" Or cboHekitai(4).Text <> "" Or txt5(4).Text <> "" Or txt6(4).Text <> "" Or txt7(4).Text <> "" Or txt1(5).Text <> "" Or cboHekitai(5).Text <> "" Or txt5(5).Text <> "" Or txt6(5).Text <> "" Or txt7(5).Text <> "" Or txt1(6).Text <> "" Or cboHekitai(6).Text <> "" Or txt5(6).Text <> "" Or txt6(6).Text <> "" Or txt7(6).Text <> "" Or txt1(7).Text <> "" Or cboHekitai(7).Text <> "" Or txt5(7).Text <> "" Or txt6(7).Text <> "" Or txt7(7).Text <> "" Or txt1(8).Text <> "" Or cboHekitai(8).Text <> "" Or txt5(8).Text <> "" Or txt6(8).Text <> "" Or txt7(8).Text <> "" Or txt1(9).Text <> "" Or cboHekitai(9).Text <> "" Or txt5(9).Text <> "" Or txt6(9).Text <> "" Or txt7(9).Text <> "" Or txt1(10).Text <> "" Or cboHekitai(10).Text <> "" Or txt5(10).Text <> "" Or txt6(10).Text <> "" Or txt7(10).Text <> "" Or txt1(11).Text <> "" Or cboHekitai(11).Text <> "" Or txt5(11).Text <> "" Or txt6(11).Text <> "" Or txt7(11).Text <> "" Then
            ' If row 1 is wholly blank, including its cboKage and txt8, the entry count itself is
            ' doubted and a count message is shown instead of a per-field one.
            If txt1(1).Text = "" And cboHekitai(1).Text = "" And cboKage(1).Text = "" And txt5(1).Text = "" And txt6(1).Text = "" And txt7(1).Text = "" And txt8(1).Text = "" Then
                MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation, "LESCOM")

                resetValue = Val("")
                ' Text1 is cleared on every failure path, so an empty Text1 follows any stopped
                ' validation.
                Text1.Text = ""
            Else
                ' Checks run through row 0 and then row 1, field by field, so only the first blank
                ' field is reported and focused.
                If txt1(0).Text = "" Then
                    MsgBox("①の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                    resetValue = Val("")
                    Text1.Text = ""
                    txt1(0).Focus()
                ElseIf cboHekitai(0).Text = "" Then
                    MsgBox("①の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                    resetValue = Val("")
                    Text1.Text = ""
                    cboHekitai(0).Focus()
                ElseIf txt5(0).Text = "" Then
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
                    MsgBox("②の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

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
                Else
                    ' Reached when rows 0 and 1 are complete, so the outer condition must have
                    ' been raised by data in rows 2 to 11.
                    MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")

                    resetValue = Val("")
                    Text1.Text = ""
                End If
            End If
        ElseIf cboKage(2).Text <> "" Or txt8(2).Text <> "" Or cboKage(3).Text <> "" Or txt8(3).Text <> "" Or cboKage(4).Text <> "" Or txt8(4).Text <> "" Or cboKage(5).Text <> "" Or txt8(5).Text <> "" Or cboKage(6).Text <> "" Or txt8(6).Text <> "" Or cboKage(7).Text <> "" Or txt8(7).Text <> "" Or cboKage(8).Text <> "" Or txt8(8).Text <> "" Or cboKage(9).Text <> "" Or txt8(9).Text <> "" Or cboKage(10).Text <> "" Or txt8(10).Text <> "" Or cboKage(11).Text <> "" Or txt8(11).Text <> "" Then
            MsgBox("入力した数より大きい箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")

            resetValue = Val("")
            Text1.Text = ""
        Else

            ' Val turns an empty or non-numeric string into 0, so a blank absorption rate passes.
            ' Only values above 1 are rejected: "1.2" fails while "1" passes.
            If Val(txt8(0).Text) > 1 Then
                MsgBox("①の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")

                resetValue = Val("")
                Text1.Text = ""
                txt8(0).Focus()
            ElseIf Val(txt8(1).Text) > 1 Then
                MsgBox("②の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")

                resetValue = Val("")
                Text1.Text = ""
                txt8(1).Focus()
            Else
                ' Runs only after every check above has passed, and before Me.Close, while the
                ' controls still hold the entered values.
                SetGaihekiData()


                Me.Close()
                ' frmKakuData is used through its default form instance, so Show and the lblOK(1)
                ' change on the next line act on the same form.
                frmKakuData.Show()
                frmKakuData.lblOK(1).Visible = True
            End If
        End If
    End Sub
End Class
