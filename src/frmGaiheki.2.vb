' Checks the wall entry grid before saving it. Of the controls checked, only row 0 may hold data,
' and row 0 must have all five main fields. The checks run in a fixed order, so the user sees one
' message at a time, and each failure clears Text1 without saving. Only when every check passes is
' the data stored through SetGaihekiData, this form closed, and frmKakuData shown with lblOK(1)
' made visible.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmGaiheki
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナで生成されたコード "
#End Region

    ''' <summary>
    ''' A failed check only shows a message, so nothing is saved and the form stays open for
    ''' correction.
    ''' </summary>
    Public Sub Tyui1() 'PD175
        'デザイン変更に伴いコメントアウト    'デザイン変更に伴い再度有効化
        Dim i As Object

        ' True when row 0 lacks any of name, wall part, area, orientation or tilt, or when any of
        ' these five fields holds text in rows 1 to 11.
        If txt1(0).Text = "" Or cboHekitai(0).Text = "" Or txt5(0).Text = "" Or txt6(0).Text = "" Or txt7(0).Text = "" Or txt1(1).Text <> "" Or cboHekitai(1).Text <> "" Or txt5(1).Text <> "" Or txt6(1).Text <> "" Or txt7(1).Text <> "" Or txt1(2).Text <> "" Or cboHekitai(2).Text <> "" Or txt5(2).Text <> "" Or txt6(2).Text <> "" Or txt7(2).Text <> "" Or txt1(3).Text <> "" Or cboHekitai(3).Text <> "" Or txt5(3).Text <> "" Or txt6(3).Text <> "" Or txt7(3).Text <> "" Or txt1(4).Text <> "" Or cboHekitai(4).Text <> "" Or txt5(4).Text <> "" Or txt6(4).Text <> "" Or txt7(4).Text <> "" Or txt1(5).Text <> "" Or cboHekitai(5).Text <> "" Or txt5(5).Text <> "" Or txt6(5).Text <> "" Or txt7(5).Text <> "" Or txt1(6).Text <> "" Or cboHekitai(6).Text <> "" Or txt5(6).Text <> "" Or txt6(6).Text <> "" Or txt7(6).Text <> "" Or txt1(7).Text <> "" Or cboHekitai(7).Text <> "" Or txt5(7).Text <> "" Or txt6(7).Text <> "" Or txt7(7).Text <> "" Or txt1(8).Text <> "" Or cboHekitai(8).Text <> "" Or txt5(8).Text <> "" Or txt6(8).Text <> "" Or txt7(8).Text <> "" Or txt1(9).Text <> "" Or cboHekitai(9).Text <> "" Or txt5(9).Text <> "" Or txt6(9).Text <> "" Or txt7(9).Text <> "" Or txt1(10).Text <> "" Or cboHekitai(10).Text <> "" Or txt5(10).Text <> "" Or txt6(10).Text <> "" Or txt7(10).Text <> "" Or txt1(11).Text <> "" Or cboHekitai(11).Text <> "" Or txt5(11).Text <> "" Or txt6(11).Text <> "" Or txt7(11).Text <> "" Then
            ' Row 0 fields are tested in screen order, so only the first empty one is reported and
            ' given focus.
            If txt1(0).Text = "" Then
                MsgBox("①の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                i = Val("")
                Text1.Text = ""
                txt1(0).Focus()
            ElseIf cboHekitai(0).Text = "" Then
                MsgBox("①の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                i = Val("")
                Text1.Text = ""
                cboHekitai(0).Focus()
            ElseIf txt5(0).Text = "" Then
                MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                i = Val("")
                Text1.Text = ""
                txt5(0).Focus()
            ElseIf txt6(0).Text = "" Then
                MsgBox("①の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                i = Val("")
                Text1.Text = ""
                txt6(0).Focus()
            ElseIf txt7(0).Text = "" Then
                MsgBox("①の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                i = Val("")
                Text1.Text = ""
                txt7(0).Focus()
            Else
                ' Reached only when row 0 is complete, so the failure came from a filled field in
                ' rows 1 to 11; no control gets focus here.
                MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
                i = Val("")
                Text1.Text = ""
            End If
        ElseIf cboKage(1).Text <> "" Or txt8(1).Text <> "" Or cboKage(2).Text <> "" Or txt8(2).Text <> "" Or cboKage(3).Text <> "" Or txt8(3).Text <> "" Or cboKage(4).Text <> "" Or txt8(4).Text <> "" Or cboKage(5).Text <> "" Or txt8(5).Text <> "" Or cboKage(6).Text <> "" Or txt8(6).Text <> "" Or cboKage(7).Text <> "" Or txt8(7).Text <> "" Or cboKage(8).Text <> "" Or txt8(8).Text <> "" Or cboKage(9).Text <> "" Or txt8(9).Text <> "" Or cboKage(10).Text <> "" Or txt8(10).Text <> "" Or cboKage(11).Text <> "" Or txt8(11).Text <> "" Then
            ' The shading combo and txt8 are checked only in rows 1 to 11, and only after the five
            ' main fields pass, so row 0 of these may stay empty.
            MsgBox("入力した数より大きい箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
            i = Val("")
            Text1.Text = ""
        Else
            ' Val reads the leading number, so "0.8" passes and "1.2" fails, while an empty box
            ' counts as 0 and passes. Only the upper bound is tested. Exit Sub is needed because
            ' this check sits inside the save branch.
            If Val(txt8(0).Text) > 1 Then
                MsgBox("①の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
                i = Val("")
                Text1.Text = ""
                txt8(0).Focus()
                Exit Sub
            End If

            'DBに外壁情報を追加
            SetGaihekiData()

            ' The form closes only after SetGaihekiData has returned, so the data is stored before
            ' the next form is shown.
            Close()     'フォームを閉じる
            'PR145
            frmKakuData.Show()                           'frmKakuData表示
            frmKakuData.lblOK(1).Visible = True             '省エネ法対象区分にチェック
        End If
    End Sub
End Class
