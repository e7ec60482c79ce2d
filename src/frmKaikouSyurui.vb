Option Strict Off
Option Explicit On
''' <summary>
''' Chooses the kind of layer KaikoIndex of frmKaikoubu (opened by its cmdSentaku buttons): a glass
''' list (glassList.GOP flags) or the blind list (BlindList.BOP1). The chosen list is read from its
''' file into frmGlassList or frmBlindList, which hand the picked entry back to frmKaikoubu.
''' </summary>
Partial Friend Class frmKaikouSyurui
	Inherits System.Windows.Forms.Form

	Private Sub frmKaikouSyurui_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Label1.Text = "第" & (kaikoubu.KaikoIndex + 1) & "層の種類を選択してください"
	End Sub

	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Dim AppDir As String = My.Application.Info.DirectoryPath
		Dim KisoDir As String = AppDir & "\基礎データ（熱物性値、形状等）\"
		Dim HansyaText As String = "日射反射率(ガラス面）（－）"
		Dim Hansya2Text As String = "日射反射率(膜面）（－）"
		Dim w As Short

		GOP1 = Option1.Checked
		GOP2 = Option2.Checked
		GOP3 = Option3.Checked
		GOP7 = Option4.Checked
		GOP8 = Option5.Checked
		GOP4 = Option6.Checked
		GOP5 = Option7.Checked
		BlindList.BOP1 = Option8.Checked

		If GOP1 Then
			ReadGlass(KisoDir & "glasslistA", GlassYoso1A, GlassYoso2A, GlassYoso15A, GlassYoso16A, Nothing)
		ElseIf GOP2 Then
			ReadGlass(KisoDir & "glasslistB", GlassYoso1B, GlassYoso2B, GlassYoso15B, GlassYoso16B, Nothing)
		ElseIf GOP4 Then
			ReadGlass(KisoDir & "glasslistF", GlassYoso1F, GlassYoso2F, GlassYoso15F, GlassYoso16F, Nothing)
		ElseIf GOP3 Then
			ReadGlass(AppDir & "\glasslistS", GlassYoso1S, GlassYoso2S, GlassYoso15S, GlassYoso16S, GlassYoso17S)
		ElseIf GOP7 Then
			ReadGlass(AppDir & "\glasslistT", GlassYoso1T, GlassYoso2T, GlassYoso15T, GlassYoso16T, GlassYoso17T)
		ElseIf GOP5 Then
			ReadGlass(AppDir & "\glasslistFL", GlassYoso1FL, GlassYoso2FL, GlassYoso15FL, GlassYoso16FL, GlassYoso17FL)
		ElseIf GOP8 Then
			' frm1Tiiki fills the list with the Low-E film kind the user picks there.
			frmGlassList.List1.Items.Clear()
			frm1Tiiki.Show()
		ElseIf BlindList.BOP1 Then
			frmBlindList.List1.Items.Clear()
			w = 1
			FileOpen(1, AppDir & "\blindlistA", OpenMode.Input)
			Do Until EOF(1)
				Input(1, BlindYoso1A(w))
				Input(1, BlindYoso2A(w))
				Input(1, BlindYoso3A(w))
				Input(1, BlindYoso4A(w))
				Input(1, BlindYoso5A(w))
				Input(1, BlindYoso6A(w))
				Input(1, BlindYoso7A(w))
				Input(1, BlindYoso8A(w))
				Input(1, BlindYoso9A(w))
				Input(1, BlindYoso10A(w))
				Input(1, BlindYoso11A(w))
				Input(1, BlindYoso12A(w))
				Input(1, BlindYoso13A(w))
				Input(1, BlindYoso14A(w))
				frmBlindList.List1.Items.Add(BlindYoso1A(w))
				w = w + 1
			Loop
			FileClose(1)
			Me.Close()
			frmBlindList.Show()
			Exit Sub
		Else
			MsgBox("種類を選択してください。", MsgBoxStyle.Information, "LESCOM")
			Exit Sub
		End If

		' Single-face kinds have one reflectance; the Low-E double glazing names its two faces OUT and IN.
		If GOP5 Then
			HansyaText = "日射反射率(OUT）（－）"
			Hansya2Text = "日射反射率(IN）（－）"
		ElseIf GOP1 Or GOP2 Or GOP4 Then
			HansyaText = "日射反射率（－）"
			Hansya2Text = ""
		End If
		frmGlassList.Label3.Text = HansyaText
		frmGlassList.Label19.Text = HansyaText
		frmGlassList.Label20.Text = Hansya2Text
		frmGlassList.Label27.Text = Hansya2Text
		frmGlassList.Command2.Enabled = Not GOP8
		Me.Close()
		frmGlassList.Show()
	End Sub

	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Me.Close()
	End Sub

	''' <summary>
	''' Reads a glass list file (name, R value, transmittance, reflectance and, for five-field files,
	''' the second reflectance) into the given arrays from index 1, and its names into frmGlassList.
	''' </summary>
	Private Sub ReadGlass(ByVal f As String, ByVal y1() As String, ByVal y2() As Object, ByVal y15() As Object, ByVal y16() As Object, ByVal y17() As Object)
		Dim i As Short = 1
		frmGlassList.List1.Items.Clear()
		FileOpen(1, f, OpenMode.Input)
		Do While Not EOF(1)
			Input(1, y1(i))
			Input(1, y2(i))
			Input(1, y15(i))
			Input(1, y16(i))
			If Not y17 Is Nothing Then Input(1, y17(i))
			frmGlassList.List1.Items.Add(y1(i))
			i = i + 1
		Loop
		FileClose(1)
	End Sub
End Class
