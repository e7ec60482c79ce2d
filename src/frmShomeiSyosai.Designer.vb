''' <summary>
''' Detail screen of the lighting editor. GetShomeiData only hides it, so it holds no controls.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class frmShomeiSyosai
	Inherits System.Windows.Forms.Form
	Public Sub New()
		MyBase.New()
		InitializeComponent()
		Me.MdiParent = MDIForm1
	End Sub
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	Private components As System.ComponentModel.IContainer
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.SuspendLayout()
		Me.ClientSize = New System.Drawing.Size(400, 300)
		Me.Name = "frmShomeiSyosai"
		Me.Text = "照明器具詳細"
		Me.ResumeLayout(False)
	End Sub
End Class
