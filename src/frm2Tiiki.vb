''' <summary>
''' Lets the user pick one of four cities. Each button closes this form, shows Form1 and fills its
''' place-name, latitude and longitude boxes with fixed values.
''' </summary>
Friend Class frm2Tiiki
	Inherits System.Windows.Forms.Form
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Close
		Form1.Show
		Form1.txtTimei.Text = "Akita"
		' The numbers reach Form1 only as text made by CStr, so the decimal separator follows the
		' current culture.
		Form1.txtIdo.Text = CStr(39.717)
		Form1.txtKeido.Text = CStr(140.1)
		Form1.Show
		
	End Sub
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Close
		Form1.Show
		Form1.txtTimei.Text = "Morioka"
		Form1.txtIdo.Text = CStr(39.7)
		Form1.txtKeido.Text = CStr(141.167)
		Form1.Show
		
	End Sub
	
	Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
		Close
		Form1.Show
		Form1.txtTimei.Text = "Aomori"
		Form1.txtIdo.Text = CStr(40.817)
		Form1.txtKeido.Text = CStr(140.767)
		Form1.Show
		
	End Sub
	
	Private Sub Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command4.Click
		Close
		Form1.Show
		Form1.txtTimei.Text = "Hatinohe"
		Form1.txtIdo.Text = CStr(40.533)
		Form1.txtKeido.Text = CStr(141.533)
		Form1.Show
	End Sub
End Class
