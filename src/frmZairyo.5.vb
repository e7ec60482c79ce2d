' Wires Frame4's Enter event to a handler that does nothing when the frame gains focus.
Partial Class frmZairyo
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Private Sub Frame4_Enter(sender As System.Object, e As System.EventArgs) Handles Frame4.Enter

	End Sub
#End Region
End Class
