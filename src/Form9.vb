Option Strict Off
Option Explicit On
''' <summary>
''' 通常入力 of the sash data of frmKaikoubu (its Button2, beside 詳細入力 = frmSassiList): the
''' opening W and H, the sash area and the sash U value typed directly (SasssiList.Kani*); the
''' glass area is the rest of W x H.
''' </summary>
Partial Friend Class Form9
	Inherits System.Windows.Forms.Form

	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		If Not IsNumeric(txtW.Text) Or Not IsNumeric(txtH.Text) Or Not IsNumeric(txtSassiMenseki.Text) Or Not IsNumeric(txtSassiKanryuritu.Text) Then
			MsgBox("入力エラー！！　 数値を入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
			Exit Sub
		End If
		KaniW = Val(txtW.Text)
		KaniH = Val(txtH.Text)
		KaniSassiMenseki = Val(txtSassiMenseki.Text)
		KaniSassikanryu = Val(txtSassiKanryuritu.Text)
		KaniGlassmenseki = KaniW * KaniH - KaniSassiMenseki
		If KaniGlassmenseki <= 0 Then
			MsgBox("サッシ面積が開口部面積以上です。", MsgBoxStyle.Exclamation, "LESCOM")
			Exit Sub
		End If
		With frmKaikoubu
			.txtSassiName.Text = "通常入力"
			.txtW.Text = txtW.Text
			.txtH.Text = txtH.Text
			.txtSassiMenseki.Text = txtSassiMenseki.Text
			.txtSassiKanryuritu.Text = txtSassiKanryuritu.Text
			.txtGlassMenseki.Text = Math.Round(KaniGlassmenseki, 3)
		End With
		Me.Close()
	End Sub

	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Me.Close()
	End Sub
End Class
