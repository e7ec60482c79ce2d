<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmHekitaiName
#Region "Windows フォーム デザイナによって生成されたコード "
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
	Public WithEvents List1 As System.Windows.Forms.ListBox
	Public WithEvents Label1 As System.Windows.Forms.Label
	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。  
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmHekitaiName))
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Command1 = New System.Windows.Forms.Button
		Me.List1 = New System.Windows.Forms.ListBox
		Me.Label1 = New System.Windows.Forms.Label
		Me.SuspendLayout()
		ToolTip1.Active = True
		Me.BackColor = System.Drawing.Color.FromARGB(255, 192, 192)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Text = "部材データ指定"
		Me.ClientSize = New System.Drawing.Size(215, 213)
		Me.Location = New System.Drawing.Point(3, 22)
		Me.Icon = CType(resources.GetObject("frmHekitaiName.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultLocation
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ControlBox = True
		Me.Enabled = True
		Me.KeyPreview = False
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpButton = False
		Me.WindowState = System.Windows.Forms.FormWindowState.Normal
		Me.Name = "frmHekitaiName"
		Command1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Command1.Text = "キャンセル"
		Command1.Size = New System.Drawing.Size(81, 25)
		Command1.Location = New System.Drawing.Point(112, 176)
		Command1.TabIndex = 2
		Command1.BackColor = System.Drawing.SystemColors.Control
		Command1.CausesValidation = True
		Command1.Enabled = True
		Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Command1.Cursor = System.Windows.Forms.Cursors.Default
		Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Command1.TabStop = True
		Command1.Name = "Command1"
		List1.Size = New System.Drawing.Size(177, 115)
		List1.Location = New System.Drawing.Point(16, 40)
		List1.TabIndex = 1
		List1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		List1.BackColor = System.Drawing.SystemColors.Window
		List1.CausesValidation = True
		List1.Enabled = True
		List1.ForeColor = System.Drawing.SystemColors.WindowText
		List1.IntegralHeight = True
		List1.Cursor = System.Windows.Forms.Cursors.Default
		List1.SelectionMode = System.Windows.Forms.SelectionMode.One
		List1.RightToLeft = System.Windows.Forms.RightToLeft.No
		List1.Sorted = False
		List1.TabStop = True
		List1.Visible = True
		List1.MultiColumn = False
		List1.Name = "List1"
		Label1.BackColor = System.Drawing.Color.FromARGB(255, 192, 192)
		Label1.Text = "目的の壁体名称を選択してください"
		Label1.Size = New System.Drawing.Size(177, 17)
		Label1.Location = New System.Drawing.Point(16, 8)
		Label1.TabIndex = 0
		Label1.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Label1.Enabled = True
		Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Label1.Cursor = System.Windows.Forms.Cursors.Default
		Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label1.UseMnemonic = True
		Label1.Visible = True
		Label1.AutoSize = False
		Label1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Label1.Name = "Label1"
		Me.Controls.Add(Command1)
		Me.Controls.Add(List1)
		Me.Controls.Add(Label1)
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region 
End Class
