Option Strict Off
Option Explicit On
''' <summary>
''' 詳細入力 of the sash data of frmKaikoubu: the window type picks a sash list file (read into the
''' SasssiList arrays, list row n is index n + 1); 決定 works out areas and values for the opening
''' W x H and writes them with the picked frame into frmKaikoubu; 追加 opens frmSassiTuika.
''' </summary>
Partial Friend Class frmSassiList
	Inherits System.Windows.Forms.Form

	Private Const Waku As String = "A B C D E F G GA GB GC GD GE GF GG UA UB UC UD UE UF UG FrameNisya"

	Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged, Option2.CheckedChanged, Option3.CheckedChanged
		If Not eventSender.Checked Then Exit Sub
		Dim i As Short = 1
		Mado1 = Option1.Checked
		Mado2 = Option2.Checked
		Mado3 = Option3.Checked
		Mado4 = False
		Mado5 = False
		Mado6 = False
		Mado7 = False
		Mado8 = False
		MadoSyurui = eventSender.Text
		MadoType = IIf(Mado1, 1, IIf(Mado2, 2, 3))
		List1.Items.Clear()
		For Each c As String In Split(Waku)
			CallByName(Me, "txt" & c, CallType.Get).Text = ""
		Next
		FileOpen(1, My.Application.Info.DirectoryPath & IIf(Mado1, "\sassiFixList", IIf(Mado2, "\sassiUtidaoshiList", "\sassiTatesuberiList")), OpenMode.Input)
		Do While Not EOF(1)
			Input(1, SassiName(i))
			Input(1, SassiMitukeA(i))
			Input(1, SassiMitukeB(i))
			Input(1, SassiMitukeC(i))
			Input(1, SassiMitukeD(i))
			Input(1, SassiRosyutuA(i))
			Input(1, SassiRosyutuB(i))
			Input(1, SassiRosyutuC(i))
			Input(1, SassiRosyutuD(i))
			Input(1, SassiUA(i))
			Input(1, SassiUB(i))
			Input(1, SassiUC(i))
			Input(1, SassiUD(i))
			Input(1, SassiNisyaKyusyu(i))
			List1.Items.Add(SassiName(i))
			i = i + 1
		Loop
		FileClose(1)
	End Sub

	''' <summary>The list files hold members a to d only, so e to g stay empty.</summary>
	Private Sub List1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles List1.SelectedIndexChanged
		If List1.SelectedIndex = -1 Then Exit Sub
		SassiIndex = List1.SelectedIndex + 1
		txtA.Text = SassiMitukeA(SassiIndex)
		txtB.Text = SassiMitukeB(SassiIndex)
		txtC.Text = SassiMitukeC(SassiIndex)
		txtD.Text = SassiMitukeD(SassiIndex)
		txtGA.Text = SassiRosyutuA(SassiIndex)
		txtGB.Text = SassiRosyutuB(SassiIndex)
		txtGC.Text = SassiRosyutuC(SassiIndex)
		txtGD.Text = SassiRosyutuD(SassiIndex)
		txtUA.Text = SassiUA(SassiIndex)
		txtUB.Text = SassiUB(SassiIndex)
		txtUC.Text = SassiUC(SassiIndex)
		txtUD.Text = SassiUD(SassiIndex)
		txtFrameNisya.Text = SassiNisyaKyusyu(SassiIndex)
	End Sub

	''' <summary>
	''' Members a (head) and b (sill) run the width W, c and d (jambs) the height between them; their
	''' face widths and exposed lengths are in mm. Sash area is the sum of member faces, glass area
	''' the rest of W x H, the sash U value the area-weighted mean of the member U values, and the
	''' frame solar gain absorptance x outdoor surface resistance x the U-weighted exposed area per
	''' sash area.
	''' </summary>
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		If List1.SelectedIndex = -1 Then
			MsgBox("リストから選択してください。", MsgBoxStyle.Information, "LESCOM")
			Exit Sub
		End If
		If Not IsNumeric(txtW.Text) Or Not IsNumeric(txtH.Text) Then
			MsgBox("開口部幅W(m)と開口部高H(m)を入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
			Exit Sub
		End If
		Dim W As Double = Val(txtW.Text)
		Dim H As Double = Val(txtH.Text)
		Dim m() As Double = {Val(txtA.Text), Val(txtB.Text), Val(txtC.Text), Val(txtD.Text)}
		Dim g() As Double = {Val(txtGA.Text), Val(txtGB.Text), Val(txtGC.Text), Val(txtGD.Text)}
		Dim u() As Double = {Val(txtUA.Text), Val(txtUB.Text), Val(txtUC.Text), Val(txtUD.Text)}
		Dim L() As Double = {W, W, H - (m(0) + m(1)) / 1000, H - (m(0) + m(1)) / 1000}
		Dim S, US, UG As Double
		Dim k As Short
		For k = 0 To 3
			S = S + m(k) / 1000 * L(k)
			US = US + u(k) * m(k) / 1000 * L(k)
			UG = UG + u(k) * g(k) / 1000 * L(k)
		Next k
		If S <= 0 Or S >= W * H Then
			MsgBox("開口部寸法がサッシフレームに合いません。", MsgBoxStyle.Exclamation, "LESCOM")
			Exit Sub
		End If
		With frmKaikoubu
			For Each c As String In Split(Waku)
				If c <> "FrameNisya" Then CallByName(frmKaikoubu, "txt" & c, CallType.Get).Text = CallByName(Me, "txt" & c, CallType.Get).Text
			Next
			.txtSassiName.Text = MadoSyurui
			.txtSassiSozai.Text = List1.Text
			.txtW.Text = txtW.Text
			.txtH.Text = txtH.Text
			.txtSassiMenseki.Text = Math.Round(S, 3)
			.txtGlassMenseki.Text = Math.Round(W * H - S, 3)
			.txtSassiKanryuritu.Text = Math.Round(US / S, 3)
			.txtFrameNisyaSyutoku.Text = Math.Round(Val(txtFrameNisya.Text) * Val(.txtGaiki.Text) * UG / S, 4)
		End With
		Me.Close()
	End Sub

	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		If Not (Option1.Checked Or Option2.Checked Or Option3.Checked) Then
			MsgBox("窓種を選択してください。", MsgBoxStyle.Information, "LESCOM")
			Exit Sub
		End If
		frmSassiTuika.Show()
	End Sub

	Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
		Me.Close()
	End Sub
End Class
