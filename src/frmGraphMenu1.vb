' Presents a menu of four graph choices. Each command handler sets one of SensibleHeat, TotalHeat,
' SensibleCool and TotalCool to 1 and the other three to 0, closes this menu, then opens
' frmSampleGrafh modally. Closing the menu sets GraphRec1 to 1.
Option Strict Off
Option Explicit On
Friend Class frmGraphMenu1
	Inherits System.Windows.Forms.Form
	
	
	
	Private Sub cmdReturn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdReturn.Click
		Me.Close()
		
	End Sub
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		
		' All four flags are written so that only the chosen one is left at 1.
		SensibleHeat = 1
		TotalHeat = 0
		SensibleCool = 0
		TotalCool = 0
		' Close runs before ShowDialog, so FormClosed has set GraphRec1 to 1 before frmSampleGrafh
		' opens.
		Close()
		frmSampleGrafh.ShowDialog()
		
		
	End Sub
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		
		TotalHeat = 1
		SensibleHeat = 0
		SensibleCool = 0
		TotalCool = 0
		Close()
		
		frmSampleGrafh.ShowDialog()
		
		
	End Sub
	
	Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		
		SensibleCool = 1
		SensibleHeat = 0
		TotalHeat = 0
		TotalCool = 0
		Close()
		frmSampleGrafh.ShowDialog()
		
		
	End Sub
	
	Private Sub Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		
		TotalCool = 1
		SensibleHeat = 0
		TotalHeat = 0
		SensibleCool = 0
		Close()
		frmSampleGrafh.ShowDialog()
		
	End Sub
	
	Private Sub Command5_Click()
		
	End Sub
	
	Private Sub frmGraphMenu1_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		
		GraphRec1 = 1
	End Sub
End Class
