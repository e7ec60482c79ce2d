' Asks for confirmation in a Yes/No box and, on Yes, shows the row of label, text boxes and combo
' box indexed 11.
Partial Class frmYuka2
    Inherits System.Windows.Forms.Form

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Dim msg As Object
        Dim style As Object
        Dim title As Object
        Dim response As Object

        msg = "12行目を追加します" ' 表示するメッセージを設定します。
        ' The flags add up to 4 + 64 + 256 = 324; DefaultButton2 makes No the default, so pressing
        ' Enter declines.
        style = MsgBoxStyle.YesNo + MsgBoxStyle.Information + MsgBoxStyle.DefaultButton2 ' ボタンを定義します。
        title = "RENVETRO"    ' メッセージ ボックス タイトルを設定します。
        response = MsgBox(msg, CType(CInt(style), MsgBoxStyle), title) ' メッセージを表示します。
        ' On No, nothing changes and the row stays as it was.
        If response = MsgBoxResult.Yes Then    ' ユーザーは「はい」をクリックした。
            _lblNumber_11.Visible = True
            _txt1_11.Visible = True
            cboHekitai(11).Visible = True
            _txt4_11.Visible = True
            _txt5_11.Visible = True
        Else
        End If
    End Sub

End Class
