' Shows the text file tmpcheck2 from the program's folder in a rich text box, and offers two ways
' to close the form: one resets the main window's title, the other opens frmTiiki2.
Option Strict Off
Option Explicit On
Friend Class frmOldFileCheck
	Inherits System.Windows.Forms.Form
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Dim cfn As String
		' The path is built from the executable's folder, so it does not depend on the working
		' directory.
		cfn = My.Application.Info.DirectoryPath & "\tmpcheck2"

		' Replaces the box contents as plain text; shows a message instead when
		' tmpcheck2 is missing or unreadable.
		Try
			RichTextBox1.LoadFile(cfn, System.Windows.Forms.RichTextBoxStreamType.PlainText)
		Catch ex As System.IO.IOException
			' Only IO and access errors get this message; any other exception type is not caught
			' here.
			MsgBox("ファイルを開くときにエラーが発生しました。", MsgBoxStyle.Critical, "LESCOM")
		Catch ex As System.UnauthorizedAccessException
			MsgBox("ファイルを開くときにエラーが発生しました。", MsgBoxStyle.Critical, "LESCOM")
		End Try

	End Sub
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Me.Close()
		' The title is reset after Close, so the main window shows it once this form is gone.
		MDIForm1.Text = "LESCOM SIMULATER"
		
		
	End Sub
	
	Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
		Me.Close()
		frmTiiki2.Show()
	End Sub
End Class
