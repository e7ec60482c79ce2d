' Windows form whose only shown behavior is closing itself when Command1 is clicked.
Option Strict Off
Option Explicit On

Friend Class frmSyosaiNatu
	Inherits System.Windows.Forms.Form
	
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		' A dialog opened with ShowDialog just returns to its caller.
		Me.Close()
	End Sub
End Class
