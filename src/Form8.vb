' A dialog whose buttons close it, except Command1_Click, which deletes one leftover Result file
' from the application folder and ends the program.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Friend Class Form8
	Inherits System.Windows.Forms.Form
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		
		
		ChDrive(My.Application.Info.DirectoryPath)
		ChDir(My.Application.Info.DirectoryPath)
		
		Dim als, AHG As Object
		' Dir returns only the first match, so one click checks at most one file; the ChDir above
		' makes Dir and Kill use the same folder.
		als = Dir("Result*")
		
		' For example, Result1.tmp gets deleted, but Result1.txt is kept.
		AHG = (als Like "Result*.txt")
		
		If als <> "" And AHG = False Then
			Kill(My.Application.Info.DirectoryPath & "\" & als)
		End If
		
		
		End
	End Sub
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		Me.Close()
	End Sub
	
	Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
		Me.Close()
	End Sub
	
	Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
		Me.Close()
	End Sub
End Class
