Option Strict Off
Option Explicit On
''' <summary>
''' Form4's 説明 button: what each 熱伝達のタイプ (cboType A-F) sets.
''' </summary>
Friend Class frmHekitaiType
	Inherits System.Windows.Forms.Form

	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Me.Close()
	End Sub
End Class
