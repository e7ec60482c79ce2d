' When the form loads, it looks in the application's folder for five files with fixed names and
' shows each one it finds as plain text in its own rich text box; the button just closes the form.
Imports VB = Microsoft.VisualBasic

Partial Friend Class frmHenkoten
	Inherits System.Windows.Forms.Form
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Me.Close()
	End Sub
	
	Private Sub frmHenkoten_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		' The first four variables are Object, so their checks against an empty string below are
		' late-bound; only the last is typed String.
		Dim 計算概要ファイル, アウトプットファイル, 部材ファイル, 影ファイル As Object, スペースファイル As String
		
		計算概要ファイル = VB.Dir(My.Application.Info.DirectoryPath & "\HikakuGaiyo")
		アウトプットファイル = VB.Dir(My.Application.Info.DirectoryPath & "\Syuturyoku")
		部材ファイル = VB.Dir(My.Application.Info.DirectoryPath & "\BuzaidataHikaku")
		影ファイル = VB.Dir(My.Application.Info.DirectoryPath & "\KageHikaku")
		スペースファイル = VB.Dir(My.Application.Info.DirectoryPath & "\SpaceFile")
		
		' Dir returns the bare file name, or an empty string when nothing matches, so a missing
		' file leaves its box empty and the full path is rebuilt from the folder plus that name.
		If 計算概要ファイル <> "" Then
			RichTextBox1.LoadFile(My.Application.Info.DirectoryPath & "\" & 計算概要ファイル, RichTextBoxStreamType.PlainText)
		End If
		
		If アウトプットファイル <> "" Then
			RichTextBox2.LoadFile(My.Application.Info.DirectoryPath & "\" & アウトプットファイル, RichTextBoxStreamType.PlainText)
		End If
		
		If 部材ファイル <> "" Then
			RichTextBox3.LoadFile(My.Application.Info.DirectoryPath & "\" & 部材ファイル, RichTextBoxStreamType.PlainText)
		End If
		
		If 影ファイル <> "" Then
			RichTextBox4.LoadFile(My.Application.Info.DirectoryPath & "\" & 影ファイル, RichTextBoxStreamType.PlainText)
		End If

        If スペースファイル <> "" Then
            RichTextBox5.LoadFile(My.Application.Info.DirectoryPath & "\" & スペースファイル, RichTextBoxStreamType.PlainText)
        End If
	End Sub
End Class
