' Checks the partition entry grid before saving it: row 0 of the txt1, cboHekitai, txt4 and txt5
' controls must all be filled, and rows 1 through 11 must all be blank. On failure it warns about
' the first empty row-0 field, or gives a general message. On success it saves, closes this form
' and shows frmKakuData with its lblOK(10) label visible.
Option Strict Off
Option Explicit On

Partial Friend Class frmMajikiri2
	Inherits System.Windows.Forms.Form

    Public Sub Tyui1()
        '注意メッセージ出力

        '桁が違う場合にエラーメッセージ表示
        '入力した数より大きい箇所にデータが入っていたらダメ

        'NULLが入っていればエラー表示
        '空欄がある時
        If txt1(0).Text = "" Or cboHekitai(0).Text = "" Or txt4(0).Text = "" Or txt5(0).Text = "" Or txt1(1).Text <> "" Or cboHekitai(1).Text <> "" Or txt4(1).Text <> "" Or txt5(1).Text <> "" Or txt1(2).Text <> "" Or cboHekitai(2).Text <> "" Or txt4(2).Text <> "" Or txt5(2).Text <> "" Or txt1(3).Text <> "" Or cboHekitai(3).Text <> "" Or txt4(3).Text <> "" Or txt5(3).Text <> "" Or txt1(4).Text <> "" Or cboHekitai(4).Text <> "" Or txt4(4).Text <> "" Or txt5(4).Text <> "" Or txt1(5).Text <> "" Or cboHekitai(5).Text <> "" Or txt4(5).Text <> "" Or txt5(5).Text <> "" Or txt1(6).Text <> "" Or cboHekitai(6).Text <> "" Or txt4(6).Text <> "" Or txt5(6).Text <> "" Or txt1(7).Text <> "" Or cboHekitai(7).Text <> "" Or txt4(7).Text <> "" Or txt5(7).Text <> "" Or txt1(8).Text <> "" Or cboHekitai(8).Text <> "" Or txt4(8).Text <> "" Or txt5(8).Text <> "" Or txt1(9).Text <> "" Or cboHekitai(9).Text <> "" Or txt4(9).Text <> "" Or txt5(9).Text <> "" Or txt1(10).Text <> "" Or cboHekitai(10).Text <> "" Or txt4(10).Text <> "" Or txt5(10).Text <> "" Or txt1(11).Text <> "" Or cboHekitai(11).Text <> "" Or txt4(11).Text <> "" Or txt5(11).Text <> "" Then
            ' Every failure branch sets GYO to Val(""), which yields 0, and clears Text1.
            Dim GYO As Object

            ' Row-0 fields are tested in a fixed order, so only the first empty one is reported
            ' and focused.
            If txt1(0).Text = "" Then
                MsgBox("①の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                GYO = Val("")
                Text1.Text = ""
                txt1(0).Focus()
            ElseIf cboHekitai(0).Text = "" Then
                MsgBox("①の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                GYO = Val("")
                Text1.Text = ""
                cboHekitai(0).Focus()
            ElseIf txt4(0).Text = "" Then
                MsgBox("①の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                GYO = Val("")
                Text1.Text = ""
                txt4(0).Focus()
            ElseIf txt5(0).Text = "" Then
                MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                GYO = Val("")
                Text1.Text = ""
                txt5(0).Focus()
            Else
                ' Reached only when row 0 is complete, so some later row holds data; for example,
                ' text typed in txt4(3) lands here, and no control is focused.
                MsgBox("数が間違っているか" & vbCrLf & _
                   "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM") 'メッセージを表示する
                GYO = Val("")
                Text1.Text = ""
            End If
        Else
            ' SetMajikiri2Data is called before Me.Close, while this form's controls still hold
            ' the entered values.
            SetMajikiri2Data() '条件     Call設定処理へ
            Me.Close()   '閉じる処理
            frmKakuData.Show()
            frmKakuData.lblOK(10).Visible = True
        End If

    End Sub
End Class
