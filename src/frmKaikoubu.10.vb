Option Strict Off
Option Explicit On
Partial Friend Class frmKaikoubu
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' 開口部データ入力終了: returns to the menu like Form4's cmdModoru. A record never saved asks
	''' before dropping typed input; a saved record that differs from the form must be registered
	''' first. Leaving with saved openings marks step 4 on the menu.
	''' </summary>
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Dim n As Short
		Dim Kara As Boolean = True
		For n = 1 To 141
			If Not IsNothing(KPSD(n, KTargetRec)) Then Kara = False
		Next n

		If Kara Then
			If txtKaikoubu.Text <> "" Or txtSosu.Text <> "" Or txtSassiName.Text <> "" Or txtSouname(0).Text <> "" Or txtSouname(1).Text <> "" Or txtSouname(2).Text <> "" Or txtSouname(3).Text <> "" Then
				If MsgBox("今入力中の新規開口部データが失われます。よろしいですか？", MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "LESCOM") <> MsgBoxResult.Yes Then Exit Sub
			End If
		ElseIf txtKaikoubu.Text <> KPSD(1, KTargetRec) Or txtSosu.Text <> KPSD(2, KTargetRec) Or txtSouname(0).Text <> KPSD(3, KTargetRec) Or txtSouname(1).Text <> KPSD(30, KTargetRec) Or txtSouname(2).Text <> KPSD(57, KTargetRec) Or txtSouname(3).Text <> KPSD(84, KTargetRec) Or txtTyuku(0).Text <> KPSD(17, KTargetRec) Or txtTyuku(1).Text <> KPSD(44, KTargetRec) Or txtTyuku(2).Text <> KPSD(71, KTargetRec) Or txtGaiki.Text <> KPSD(107, KTargetRec) Or txtSitunai.Text <> KPSD(108, KTargetRec) Or txtSassiName.Text <> KPSD(109, KTargetRec) Or txtSassiSozai.Text <> KPSD(110, KTargetRec) Or txtW.Text <> KPSD(133, KTargetRec) Or txtH.Text <> KPSD(134, KTargetRec) Or txtFrameNisyaSyutoku.Text <> KPSD(132, KTargetRec) Then
			MsgBox(KTargetRec & "番目に登録した開口部データが変更されています。" & vbCrLf & "登録ボタンを押してください。", MsgBoxStyle.Critical, "LESCOM")
			Exit Sub
		End If

		Me.Close()
		If Kmaxrec > 0 Then
			Pic1A = 0
			Pic2A = 0
			Pic3A = 0
			Pic4A = 1
			Pic5A = 0
			Pic6A = 0
			Pic4 = 1
		End If
		frmMenu.Show()
	End Sub
End Class
