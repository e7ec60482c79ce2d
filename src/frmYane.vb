' Declares the fields for this designer-generated form's controls. The buttons and label use
' WithEvents, so other code in the class can bind their events with Handles clauses. Option Strict
' Off allows implicit narrowing conversions and late binding in this file.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmYane
#Region "Windows Form ?c?U?C???l?[?^?? ?R?[?h "
	Inherits System.Windows.Forms.Form
	Private components As System.ComponentModel.IContainer
	''' <summary>
	''' ToolTip1 is Public, while the other controls are Friend, so code outside the assembly can
	''' reach it; without WithEvents, its events cannot be bound with Handles.
	''' </summary>
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Friend WithEvents Button1 As System.Windows.Forms.Button
	Friend WithEvents Button2 As System.Windows.Forms.Button
	Friend WithEvents Button3 As System.Windows.Forms.Button
	Friend WithEvents Button4 As System.Windows.Forms.Button
	Friend WithEvents Button5 As System.Windows.Forms.Button
	Friend WithEvents Button6 As System.Windows.Forms.Button
	Friend WithEvents Button7 As System.Windows.Forms.Button
	Friend WithEvents Button8 As System.Windows.Forms.Button
	Friend WithEvents Button9 As System.Windows.Forms.Button
	Friend WithEvents Button10 As System.Windows.Forms.Button
	Friend WithEvents Button11 As System.Windows.Forms.Button
	Friend WithEvents Button12 As System.Windows.Forms.Button
	Friend WithEvents Label1 As System.Windows.Forms.Label
#End Region 
End Class
