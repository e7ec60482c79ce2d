' Defines a Windows form that closes itself when Command1 is clicked.
Option Strict Off
Option Explicit On
Friend Class frmSyosaiFuyu
	Inherits System.Windows.Forms.Form

	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Me.Close()
	End Sub
End Class
