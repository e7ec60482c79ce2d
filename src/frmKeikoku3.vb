Option Strict Off
Option Explicit On
''' <summary>
''' Notice that frmKakuData's special-part buttons (濡れた屋根 ... 中空層換気) show: those parts have
''' no entry screen here. OK closes it; frmKakuData stays open underneath.
''' </summary>
Partial Friend Class frmKeikoku3
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Me.Close()
	End Sub
End Class
