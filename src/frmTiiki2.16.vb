Option Strict Off
Option Explicit On
Partial Friend Class frmTiiki2
	Inherits System.Windows.Forms.Form

	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Me.Close()
		MDIForm1.Text = "LESCOM SIMULATER"
	End Sub

	''' <summary>
	''' The 28 cities sit in six frames, so a choice clears the cities of the other frames as well.
	''' The chosen city's name (Label n + 1 beside Option n) turns red and the others dark blue, as
	''' frmTosoTiiki marks its chosen site.
	''' </summary>
	Private Sub Option_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _
		Option1.CheckedChanged, Option2.CheckedChanged, Option3.CheckedChanged, Option4.CheckedChanged, Option5.CheckedChanged, _
		Option6.CheckedChanged, Option7.CheckedChanged, Option8.CheckedChanged, Option9.CheckedChanged, Option10.CheckedChanged, _
		Option11.CheckedChanged, Option12.CheckedChanged, Option13.CheckedChanged, Option14.CheckedChanged, Option15.CheckedChanged, _
		Option16.CheckedChanged, Option17.CheckedChanged, Option18.CheckedChanged, Option19.CheckedChanged, Option20.CheckedChanged, _
		Option21.CheckedChanged, Option22.CheckedChanged, Option23.CheckedChanged, Option24.CheckedChanged, Option25.CheckedChanged, _
		Option26.CheckedChanged, Option27.CheckedChanged, Option28.CheckedChanged
		If eventSender.Checked Then
			For n As Integer = 1 To 28
				Dim opt As System.Windows.Forms.RadioButton = Controls.Find("Option" & n, True)(0)
				If opt IsNot eventSender Then opt.Checked = False
				Controls.Find("Label" & n + 1, True)(0).ForeColor = System.Drawing.ColorTranslator.FromOle(IIf(opt Is eventSender, &HFF, &HC00000))
			Next
		End If
	End Sub
End Class
