Option Strict Off
Option Explicit On
Friend Class frmOldFileCheck
	Inherits System.Windows.Forms.Form
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Dim cfn As String
		cfn = My.Application.Info.DirectoryPath & "\tmpcheck2"

		' Replaces the box contents as plain text; nothing here catches the exception thrown when
		' tmpcheck2 is missing or unreadable.
		RichTextBox1.LoadFile(cfn, System.Windows.Forms.RichTextBoxStreamType.PlainText)

	End Sub
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Me.Close()
		' Still runs after Close, which does not end this handler.
		MDIForm1.Text = "LESCOM SIMULATER"
		
		
	End Sub
	
	Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
		Me.Close()
		frmTiiki2.Show()
	End Sub
End Class
