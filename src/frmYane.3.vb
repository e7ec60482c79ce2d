' Validates the roof data form when its OK button is pressed. It accepts exactly one roof entry in
' slot 0 and requires slots 1 through 11 to be blank. The checks run in a fixed order: slot 0
' completeness together with the main fields of later slots, then the shading and absorptance
' columns of later slots, then the absorptance range of slot 0. Any failure shows a warning,
' clears Text1 and leaves the form open. Only when every check passes is SetYaneData called, the
' form closed, and frmKakuData shown with lblOK(0) made visible.
Option Strict Off
Option Explicit On

Partial Friend Class frmYane
    Inherits System.Windows.Forms.Form

	'屋根データのＯＫボタンクリック時
	Public Sub Tyui1()

        Dim a As Object
        ' True when any of slot 0's five fields (name, wall part, area, orientation, tilt angle)
        ' is blank, or when any of those fields in slots 1 to 11 holds text; the branches below
        ' work out which case applies.
        If txt1(0).Text = "" Or cboHekitai(0).Text = "" Or txt5(0).Text = "" Or txt6(0).Text = "" Or txt7(0).Text = "" Or txt1(1).Text <> "" Or cboHekitai(1).Text <> "" Or txt5(1).Text <> "" Or txt6(1).Text <> "" Or txt7(1).Text <> "" Or txt1(2).Text <> "" Or cboHekitai(2).Text <> "" Or txt5(2).Text <> "" Or txt6(2).Text <> "" Or txt7(2).Text <> "" Or txt1(3).Text <> "" Or cboHekitai(3).Text <> "" Or txt5(3).Text <> "" Or txt6(3).Text <> "" Or txt7(3).Text <> "" Or txt1(4).Text <> "" Or cboHekitai(4).Text <> "" Or txt5(4).Text <> "" Or txt6(4).Text <> "" Or txt7(4).Text <> "" Or txt1(5).Text <> "" Or cboHekitai(5).Text <> "" Or txt5(5).Text <> "" Or txt6(5).Text <> "" Or txt7(5).Text <> "" Or txt1(6).Text <> "" Or cboHekitai(6).Text <> "" Or txt5(6).Text <> "" Or txt6(6).Text <> "" Or txt7(6).Text <> "" Or txt1(7).Text <> "" Or cboHekitai(7).Text <> "" Or txt5(7).Text <> "" Or txt6(7).Text <> "" Or txt7(7).Text <> "" Or txt1(8).Text <> "" Or cboHekitai(8).Text <> "" Or txt5(8).Text <> "" Or txt6(8).Text <> "" Or txt7(8).Text <> "" Or txt1(9).Text <> "" Or cboHekitai(9).Text <> "" Or txt5(9).Text <> "" Or txt6(9).Text <> "" Or txt7(9).Text <> "" Or txt1(10).Text <> "" Or cboHekitai(10).Text <> "" Or txt5(10).Text <> "" Or txt6(10).Text <> "" Or txt7(10).Text <> "" Or txt1(11).Text <> "" Or cboHekitai(11).Text <> "" Or txt5(11).Text <> "" Or txt6(11).Text <> "" Or txt7(11).Text <> "" Then
            ' Slot 0 fields are checked in on-screen order, so only the first blank one is
            ' reported and receives focus.
            If txt1(0).Text = "" Then
                MsgBox("①の屋根名称が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                a = Val("")
                Me.Text1.Text = ""
                txt1(0).Focus()
            ElseIf cboHekitai(0).Text = "" Then
                MsgBox("①の壁体部位が選択されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                a = Val("")
                Me.Text1.Text = ""
                cboHekitai(0).Focus()
            ElseIf txt5(0).Text = "" Then
                MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                a = Val("")
                Me.Text1.Text = ""
                txt5(0).Focus()
            ElseIf txt6(0).Text = "" Then
                MsgBox("①の方位が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                a = Val("")
                Me.Text1.Text = ""
                txt6(0).Focus()
            ElseIf txt7(0).Text = "" Then
                MsgBox("①の傾斜角が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                a = Val("")
                Me.Text1.Text = ""
                txt7(0).Focus()
            Else
                ' Reached when slot 0 is complete, so the trigger lies in slots 1 to 11; no
                ' control is focused here.
                MsgBox("数が間違っているか" & vbNewLine & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                a = Val("")
                Me.Text1.Text = ""
            End If
        ElseIf cboKage(1).Text <> "" Or txt8(1).Text <> "" Or cboKage(2).Text <> "" Or txt8(2).Text <> "" Or cboKage(3).Text <> "" Or txt8(3).Text <> "" Or cboKage(4).Text <> "" Or txt8(4).Text <> "" Or cboKage(5).Text <> "" Or txt8(5).Text <> "" Or cboKage(6).Text <> "" Or txt8(6).Text <> "" Or cboKage(7).Text <> "" Or txt8(7).Text <> "" Or cboKage(8).Text <> "" Or txt8(8).Text <> "" Or cboKage(9).Text <> "" Or txt8(9).Text <> "" Or cboKage(10).Text <> "" Or txt8(10).Text <> "" Or cboKage(11).Text <> "" Or txt8(11).Text <> "" Then
            ' Shading selections and absorptance values are checked apart from the main fields,
            ' again only for slots 1 to 11.
            MsgBox("入力した数より大きい箇所にデータが入力されています。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
            a = Val("")
            Me.Text1.Text = ""
        Else
            '日射吸収率が不正な値かチェック
            If Val(txt8(0).Text) > 1 Then
                ' Val converts the text, so "1.2" is rejected while "0.9" passes; a blank box
                ' becomes 0 and also passes.
                MsgBox("①の日射吸収率が不正な値です", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                a = Val("")
                Me.Text1.Text = ""
                txt8(0).Focus()
            Else
                ' Reached only when slot 0 is complete, every column of slots 1 to 11 is empty,
                ' and slot 0's absorptance is at most 1.
                Call SetYaneData()
                Me.Close()
                frmKakuData.Show()
                frmKakuData.lblOK(0).Visible = True
            End If
        End If
    End Sub
End Class
