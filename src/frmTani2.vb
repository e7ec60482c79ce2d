' Lets the user choose input and output units, stores them as numeric codes in the shared
' InputTani and OutputTani values, then closes and moves on to frmMenu. The form is created as a
' child of MDIForm1, Load preselects the output option matching the current OutputTani, and the
' back button returns to frmTani.
Partial Friend Class frmTani2
	Inherits System.Windows.Forms.Form
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
        InitializeComponent()
        Me.MdiParent = MDIForm1
        MDIForm1.Show()
    End Sub
	
	Private Sub cmdModoru_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdModoru.Click
		'戻るボタンが押された場合終了する処理
        Debug.Print("←Command2_Click")
        Close()
        frmTani.Show()

        Debug.Print("END Command2_Click →")
	End Sub
	
	''' <summary>
	''' OutputTani is first forced to 3 by the input choice and then overwritten by whichever output
	''' option is checked; for example optSI with optMJ gives InputTani 1 and OutputTani 4. frmMenu
	''' opens only when an output option is checked.
	''' </summary>
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        If optKogyo.Checked Then
            InputTani = 0
            Close()
            OutputTani = 3
        ElseIf optSI.Checked = True Then
            InputTani = 1
            Close()
            OutputTani = 3
        End If

        If optKcal.Checked = True Then
            OutputTani = 0 'kcal
            Close()
            frmMenu.Show()
        ElseIf optMcal.Checked = True Then
            OutputTani = 1 'Mcal
            Close()
            frmMenu.Show()
        ElseIf optGcal.Checked = True Then
            OutputTani = 2 'gcal
            Close()
            frmMenu.Show()
        ElseIf optKJ.Checked = True Then
            OutputTani = 3 'kj
            Close()
            frmMenu.Show()
        ElseIf optMJ.Checked = True Then
            OutputTani = 4 'mj
            Close()
            frmMenu.Show()
        ElseIf optGJ.Checked = True Then
            OutputTani = 5 'gj
            Close()
            frmMenu.Show()
        End If

    End Sub
	
	Private Sub frmTani2_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

		' A code outside 0 to 5 leaves the options as set in the designer.
		If OutputTani = 0 Then
			optKcal.Checked = True
		ElseIf OutputTani = 1 Then
			optMcal.Checked = True
		ElseIf OutputTani = 2 Then
			optGcal.Checked = True
		ElseIf OutputTani = 3 Then
			optKJ.Checked = True
		ElseIf OutputTani = 4 Then
			optMJ.Checked = True
		ElseIf OutputTani = 5 Then
			optGJ.Checked = True
		End If
		
	End Sub
End Class
