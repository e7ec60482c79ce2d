' Partial declaration of a designer-generated form that holds a tooltip, two group boxes, three
' text boxes and three labels, plus two Short fields.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend Class Form4
	Inherits System.Windows.Forms.Form
	Public ToolTip1 As System.Windows.Forms.ToolTip
#Region "Windows フォーム デザイナで生成されたコード "
	Private components As System.ComponentModel.IContainer
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
	''' <summary>
	''' Declaring these controls WithEvents lets methods of this class attach to their events
	''' through Handles clauses.
	''' </summary>
	Friend WithEvents txtSitunai As System.Windows.Forms.TextBox
	Friend WithEvents txtSitugai As System.Windows.Forms.TextBox
	Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
	Friend WithEvents Label10 As System.Windows.Forms.Label
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Label11 As System.Windows.Forms.Label
#End Region 
	Private A As Short
	Private B As Short
End Class
