<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmSyosaiFuyu
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは Windows フォーム デザイナで必要です。
		InitializeComponent()
	End Sub
	'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Windows フォーム デザイナで必要です。
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents _txtMinSitudo_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtMaxSitudo_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtMinOndo_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtMaxOndo_1 As System.Windows.Forms.TextBox
	Public WithEvents _lblMinSitudo_1 As System.Windows.Forms.Label
	Public WithEvents _lblMaxSitudo_1 As System.Windows.Forms.Label
	Public WithEvents _lblMinOndo_1 As System.Windows.Forms.Label
	Public WithEvents _lblMaxOndo_1 As System.Windows.Forms.Label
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
	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Command1 = New System.Windows.Forms.Button()
		Me.Frame1 = New System.Windows.Forms.GroupBox()
		Me._txtMinSitudo_1 = New System.Windows.Forms.TextBox()
		Me._txtMaxSitudo_1 = New System.Windows.Forms.TextBox()
		Me._txtMinOndo_1 = New System.Windows.Forms.TextBox()
		Me._txtMaxOndo_1 = New System.Windows.Forms.TextBox()
		Me._lblMinSitudo_1 = New System.Windows.Forms.Label()
		Me._lblMaxSitudo_1 = New System.Windows.Forms.Label()
		Me._lblMinOndo_1 = New System.Windows.Forms.Label()
		Me._lblMaxOndo_1 = New System.Windows.Forms.Label()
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
		Me.Command1.Location = New System.Drawing.Point(378, 65)
		Me.Command1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.Command1.Name = "Command1"
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.Size = New System.Drawing.Size(65, 31)
		Me.Command1.TabIndex = 11
		Me.Command1.Text = "OK"
		Me.Command1.UseVisualStyleBackColor = False
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Controls.Add(Me._txtMinSitudo_1)
		Me.Frame1.Controls.Add(Me._txtMaxSitudo_1)
		Me.Frame1.Controls.Add(Me._txtMinOndo_1)
		Me.Frame1.Controls.Add(Me._txtMaxOndo_1)
		Me.Frame1.Controls.Add(Me._lblMinSitudo_1)
		Me.Frame1.Controls.Add(Me._lblMaxSitudo_1)
		Me.Frame1.Controls.Add(Me._lblMinOndo_1)
		Me.Frame1.Controls.Add(Me._lblMaxOndo_1)
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(0, 10)
		Me.Frame1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(358, 91)
		Me.Frame1.TabIndex = 0
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "冬期"
		Me._txtMinSitudo_1.AcceptsReturn = True
		Me._txtMinSitudo_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtMinSitudo_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtMinSitudo_1.ForeColor = System.Drawing.Color.Red
		Me._txtMinSitudo_1.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtMinSitudo.SetIndex(Me._txtMinSitudo_1, CType(1, Short))
		Me._txtMinSitudo_1.Location = New System.Drawing.Point(256, 50)
		Me._txtMinSitudo_1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._txtMinSitudo_1.MaxLength = 5
		Me._txtMinSitudo_1.Name = "_txtMinSitudo_1"
		Me._txtMinSitudo_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtMinSitudo_1.Size = New System.Drawing.Size(64, 22)
		Me._txtMinSitudo_1.TabIndex = 4
		Me._txtMinSitudo_1.Text = "50"
		Me._txtMaxSitudo_1.AcceptsReturn = True
		Me._txtMaxSitudo_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtMaxSitudo_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtMaxSitudo_1.ForeColor = System.Drawing.Color.Red
		Me._txtMaxSitudo_1.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtMaxSitudo.SetIndex(Me._txtMaxSitudo_1, CType(1, Short))
		Me._txtMaxSitudo_1.Location = New System.Drawing.Point(181, 50)
		Me._txtMaxSitudo_1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._txtMaxSitudo_1.MaxLength = 5
		Me._txtMaxSitudo_1.Name = "_txtMaxSitudo_1"
		Me._txtMaxSitudo_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtMaxSitudo_1.Size = New System.Drawing.Size(64, 22)
		Me._txtMaxSitudo_1.TabIndex = 3
		Me._txtMaxSitudo_1.Text = "50"
		Me._txtMinOndo_1.AcceptsReturn = True
		Me._txtMinOndo_1.BackColor = System.Drawing.Color.White
		Me._txtMinOndo_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtMinOndo_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtMinOndo_1.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtMinOndo.SetIndex(Me._txtMinOndo_1, CType(1, Short))
		Me._txtMinOndo_1.Location = New System.Drawing.Point(96, 50)
		Me._txtMinOndo_1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._txtMinOndo_1.MaxLength = 5
		Me._txtMinOndo_1.Name = "_txtMinOndo_1"
		Me._txtMinOndo_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtMinOndo_1.Size = New System.Drawing.Size(64, 22)
		Me._txtMinOndo_1.TabIndex = 2
		Me._txtMaxOndo_1.AcceptsReturn = True
		Me._txtMaxOndo_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtMaxOndo_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtMaxOndo_1.ForeColor = System.Drawing.Color.Red
		Me._txtMaxOndo_1.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtMaxOndo.SetIndex(Me._txtMaxOndo_1, CType(1, Short))
		Me._txtMaxOndo_1.Location = New System.Drawing.Point(21, 50)
		Me._txtMaxOndo_1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._txtMaxOndo_1.MaxLength = 5
		Me._txtMaxOndo_1.Name = "_txtMaxOndo_1"
		Me._txtMaxOndo_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtMaxOndo_1.Size = New System.Drawing.Size(64, 22)
		Me._txtMaxOndo_1.TabIndex = 1
		Me._txtMaxOndo_1.Text = "50"
		Me._lblMinSitudo_1.BackColor = System.Drawing.SystemColors.Control
		Me._lblMinSitudo_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblMinSitudo_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMinSitudo.SetIndex(Me._lblMinSitudo_1, CType(1, Short))
		Me._lblMinSitudo_1.Location = New System.Drawing.Point(256, 30)
		Me._lblMinSitudo_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._lblMinSitudo_1.Name = "_lblMinSitudo_1"
		Me._lblMinSitudo_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblMinSitudo_1.Size = New System.Drawing.Size(80, 21)
		Me._lblMinSitudo_1.TabIndex = 9
		Me._lblMinSitudo_1.Text = "下限湿度"
		Me._lblMaxSitudo_1.BackColor = System.Drawing.SystemColors.Control
		Me._lblMaxSitudo_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblMaxSitudo_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMaxSitudo.SetIndex(Me._lblMaxSitudo_1, CType(1, Short))
		Me._lblMaxSitudo_1.Location = New System.Drawing.Point(181, 30)
		Me._lblMaxSitudo_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._lblMaxSitudo_1.Name = "_lblMaxSitudo_1"
		Me._lblMaxSitudo_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblMaxSitudo_1.Size = New System.Drawing.Size(84, 21)
		Me._lblMaxSitudo_1.TabIndex = 8
		Me._lblMaxSitudo_1.Text = "上限湿度"
		Me._lblMinOndo_1.BackColor = System.Drawing.SystemColors.Control
		Me._lblMinOndo_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblMinOndo_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMinOndo.SetIndex(Me._lblMinOndo_1, CType(1, Short))
		Me._lblMinOndo_1.Location = New System.Drawing.Point(96, 30)
		Me._lblMinOndo_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._lblMinOndo_1.Name = "_lblMinOndo_1"
		Me._lblMinOndo_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblMinOndo_1.Size = New System.Drawing.Size(77, 21)
		Me._lblMinOndo_1.TabIndex = 7
		Me._lblMinOndo_1.Text = "下限温度"
		Me._lblMaxOndo_1.BackColor = System.Drawing.SystemColors.Control
		Me._lblMaxOndo_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblMaxOndo_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMaxOndo.SetIndex(Me._lblMaxOndo_1, CType(1, Short))
		Me._lblMaxOndo_1.Location = New System.Drawing.Point(21, 30)
		Me._lblMaxOndo_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._lblMaxOndo_1.Name = "_lblMaxOndo_1"
		Me._lblMaxOndo_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblMaxOndo_1.Size = New System.Drawing.Size(79, 21)
		Me._lblMaxOndo_1.TabIndex = 6
		Me._lblMaxOndo_1.Text = "上限温度"
		Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(465, 109)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me.Frame1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Location = New System.Drawing.Point(3, 22)
		Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmSyosaiFuyu"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.Text = "冬期詳細設定"
		Me.Frame1.ResumeLayout(False)
		Me.Frame1.PerformLayout()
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

	End Sub
#End Region
End Class
