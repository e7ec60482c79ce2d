<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSyosaiNatu
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents _txtMaxOndo_0 As System.Windows.Forms.TextBox
	Public WithEvents _txtMinOndo_0 As System.Windows.Forms.TextBox
	Public WithEvents _txtMaxSitudo_0 As System.Windows.Forms.TextBox
	Public WithEvents _txtMinSitudo_0 As System.Windows.Forms.TextBox
	Public WithEvents _lblMaxOndo_0 As System.Windows.Forms.Label
	Public WithEvents _lblMinOndo_0 As System.Windows.Forms.Label
	Public WithEvents _lblMaxSitudo_0 As System.Windows.Forms.Label
	Public WithEvents _lblMinSitudo_0 As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents lblMaxOndo As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lblMaxSitudo As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lblMinOndo As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lblMinSitudo As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lblYonetu As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents txtMaxOndo As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtMaxSitudo As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtMinOndo As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtMinSitudo As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtYonetu As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Command1 = New System.Windows.Forms.Button()
		Me._txtMaxOndo_0 = New System.Windows.Forms.TextBox()
		Me._txtMinOndo_0 = New System.Windows.Forms.TextBox()
		Me._txtMaxSitudo_0 = New System.Windows.Forms.TextBox()
		Me._txtMinSitudo_0 = New System.Windows.Forms.TextBox()
		Me.Frame1 = New System.Windows.Forms.GroupBox()
		Me._lblMaxOndo_0 = New System.Windows.Forms.Label()
		Me._lblMinOndo_0 = New System.Windows.Forms.Label()
		Me._lblMaxSitudo_0 = New System.Windows.Forms.Label()
		Me._lblMinSitudo_0 = New System.Windows.Forms.Label()
		Me.lblMaxOndo = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.lblMaxSitudo = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.lblMinOndo = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.lblMinSitudo = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.lblYonetu = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.txtMaxOndo = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.txtMaxSitudo = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.txtMinOndo = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.txtMinSitudo = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.txtYonetu = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.Frame1.SuspendLayout()
		CType(Me.lblMaxOndo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblMaxSitudo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblMinOndo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblMinSitudo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblYonetu, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtMaxOndo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtMaxSitudo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtMinOndo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtMinSitudo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtYonetu, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		Me.Command1.BackColor = System.Drawing.SystemColors.Control
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Location = New System.Drawing.Point(368, 71)
		Me.Command1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.Command1.Name = "Command1"
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.Size = New System.Drawing.Size(76, 31)
		Me.Command1.TabIndex = 5
		Me.Command1.Text = "OK"
		Me.Command1.UseVisualStyleBackColor = False
		Me._txtMaxOndo_0.AcceptsReturn = True
		Me._txtMaxOndo_0.BackColor = System.Drawing.Color.White
		Me._txtMaxOndo_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtMaxOndo_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtMaxOndo_0.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtMaxOndo.SetIndex(Me._txtMaxOndo_0, CType(0, Short))
		Me._txtMaxOndo_0.Location = New System.Drawing.Point(43, 60)
		Me._txtMaxOndo_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._txtMaxOndo_0.MaxLength = 5
		Me._txtMaxOndo_0.Name = "_txtMaxOndo_0"
		Me._txtMaxOndo_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtMaxOndo_0.Size = New System.Drawing.Size(64, 22)
		Me._txtMaxOndo_0.TabIndex = 4
		Me._txtMinOndo_0.AcceptsReturn = True
		Me._txtMinOndo_0.BackColor = System.Drawing.Color.White
		Me._txtMinOndo_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtMinOndo_0.ForeColor = System.Drawing.Color.Red
		Me._txtMinOndo_0.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtMinOndo.SetIndex(Me._txtMinOndo_0, CType(0, Short))
		Me._txtMinOndo_0.Location = New System.Drawing.Point(117, 60)
		Me._txtMinOndo_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._txtMinOndo_0.MaxLength = 5
		Me._txtMinOndo_0.Name = "_txtMinOndo_0"
		Me._txtMinOndo_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtMinOndo_0.Size = New System.Drawing.Size(64, 22)
		Me._txtMinOndo_0.TabIndex = 3
		Me._txtMinOndo_0.Text = "10"
		Me._txtMaxSitudo_0.AcceptsReturn = True
		Me._txtMaxSitudo_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtMaxSitudo_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtMaxSitudo_0.ForeColor = System.Drawing.Color.Red
		Me._txtMaxSitudo_0.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtMaxSitudo.SetIndex(Me._txtMaxSitudo_0, CType(0, Short))
		Me._txtMaxSitudo_0.Location = New System.Drawing.Point(192, 60)
		Me._txtMaxSitudo_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._txtMaxSitudo_0.MaxLength = 5
		Me._txtMaxSitudo_0.Name = "_txtMaxSitudo_0"
		Me._txtMaxSitudo_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtMaxSitudo_0.Size = New System.Drawing.Size(64, 22)
		Me._txtMaxSitudo_0.TabIndex = 2
		Me._txtMaxSitudo_0.Text = "50"
		Me._txtMinSitudo_0.AcceptsReturn = True
		Me._txtMinSitudo_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtMinSitudo_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtMinSitudo_0.ForeColor = System.Drawing.Color.Red
		Me._txtMinSitudo_0.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtMinSitudo.SetIndex(Me._txtMinSitudo_0, CType(0, Short))
		Me._txtMinSitudo_0.Location = New System.Drawing.Point(267, 60)
		Me._txtMinSitudo_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._txtMinSitudo_0.MaxLength = 5
		Me._txtMinSitudo_0.Name = "_txtMinSitudo_0"
		Me._txtMinSitudo_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtMinSitudo_0.Size = New System.Drawing.Size(64, 22)
		Me._txtMinSitudo_0.TabIndex = 1
		Me._txtMinSitudo_0.Text = "50"
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Controls.Add(Me._lblMaxOndo_0)
		Me.Frame1.Controls.Add(Me._lblMinOndo_0)
		Me.Frame1.Controls.Add(Me._lblMaxSitudo_0)
		Me.Frame1.Controls.Add(Me._lblMinSitudo_0)
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(21, 20)
		Me.Frame1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(329, 81)
		Me.Frame1.TabIndex = 6
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "夏期"
		Me._lblMaxOndo_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblMaxOndo_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblMaxOndo_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMaxOndo.SetIndex(Me._lblMaxOndo_0, CType(0, Short))
		Me._lblMaxOndo_0.Location = New System.Drawing.Point(11, 20)
		Me._lblMaxOndo_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._lblMaxOndo_0.Name = "_lblMaxOndo_0"
		Me._lblMaxOndo_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblMaxOndo_0.Size = New System.Drawing.Size(76, 21)
		Me._lblMaxOndo_0.TabIndex = 11
		Me._lblMaxOndo_0.Text = "上限温度"
		Me._lblMinOndo_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblMinOndo_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblMinOndo_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMinOndo.SetIndex(Me._lblMinOndo_0, CType(0, Short))
		Me._lblMinOndo_0.Location = New System.Drawing.Point(85, 20)
		Me._lblMinOndo_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._lblMinOndo_0.Name = "_lblMinOndo_0"
		Me._lblMinOndo_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblMinOndo_0.Size = New System.Drawing.Size(76, 21)
		Me._lblMinOndo_0.TabIndex = 10
		Me._lblMinOndo_0.Text = "下限温度"
		Me._lblMaxSitudo_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblMaxSitudo_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblMaxSitudo_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMaxSitudo.SetIndex(Me._lblMaxSitudo_0, CType(0, Short))
		Me._lblMaxSitudo_0.Location = New System.Drawing.Point(160, 20)
		Me._lblMaxSitudo_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._lblMaxSitudo_0.Name = "_lblMaxSitudo_0"
		Me._lblMaxSitudo_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblMaxSitudo_0.Size = New System.Drawing.Size(77, 21)
		Me._lblMaxSitudo_0.TabIndex = 9
		Me._lblMaxSitudo_0.Text = "上限湿度"
		Me._lblMinSitudo_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblMinSitudo_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblMinSitudo_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMinSitudo.SetIndex(Me._lblMinSitudo_0, CType(0, Short))
		Me._lblMinSitudo_0.Location = New System.Drawing.Point(235, 20)
		Me._lblMinSitudo_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._lblMinSitudo_0.Name = "_lblMinSitudo_0"
		Me._lblMinSitudo_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblMinSitudo_0.Size = New System.Drawing.Size(76, 21)
		Me._lblMinSitudo_0.TabIndex = 8
		Me._lblMinSitudo_0.Text = "下限湿度"
		Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(456, 115)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me._txtMaxOndo_0)
		Me.Controls.Add(Me._txtMinOndo_0)
		Me.Controls.Add(Me._txtMaxSitudo_0)
		Me.Controls.Add(Me._txtMinSitudo_0)
		Me.Controls.Add(Me.Frame1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Location = New System.Drawing.Point(3, 22)
		Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmSyosaiNatu"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.Text = "夏期詳細設定"
		Me.Frame1.ResumeLayout(False)
		CType(Me.lblMaxOndo, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblMaxSitudo, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblMinOndo, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblMinSitudo, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblYonetu, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtMaxOndo, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtMaxSitudo, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtMinOndo, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtMinSitudo, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtYonetu, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region
End Class
