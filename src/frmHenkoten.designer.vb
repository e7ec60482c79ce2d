<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmHenkoten
#Region "Windows フォーム デザイナによって生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは Windows フォーム デザイナで必要です。
		InitializeComponent()
	End Sub
	'Form は dispose をオーバーライドしてコンポーネント一覧をクリーンアップします。
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
    'Windows フォーム デザイナで必要です
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents RichTextBox5 As System.Windows.Forms.RichTextBox
	Public WithEvents Frame5 As System.Windows.Forms.GroupBox
	Public WithEvents RichTextBox4 As System.Windows.Forms.RichTextBox
	Public WithEvents Frame4 As System.Windows.Forms.GroupBox
	Public WithEvents RichTextBox3 As System.Windows.Forms.RichTextBox
	Public WithEvents Frame3 As System.Windows.Forms.GroupBox
	Public WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents Label1 As System.Windows.Forms.Label
    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です
    '変更するには Windows フォーム デザイナを使用してください。  
    'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmHenkoten))
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.Command1 = New System.Windows.Forms.Button()
        Me.Frame5 = New System.Windows.Forms.GroupBox()
        Me.RichTextBox5 = New System.Windows.Forms.RichTextBox()
        Me.Frame4 = New System.Windows.Forms.GroupBox()
        Me.RichTextBox4 = New System.Windows.Forms.RichTextBox()
        Me.Frame3 = New System.Windows.Forms.GroupBox()
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox()
        Me.Frame2 = New System.Windows.Forms.GroupBox()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Frame5.SuspendLayout()
        Me.Frame4.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        Me.ToolTip1.Active = True
        '
        'frmHenkoten
        '
        Me.Text = "変更点"
        Me.ClientSize = New System.Drawing.Size(599, 563)
        Me.Location = New System.Drawing.Point(4, 23)
        Me.ForeColor = System.Drawing.Color.Black
        Me.MaximizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultLocation
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.ControlBox = True
        Me.Enabled = True
        Me.KeyPreview = False
        Me.MinimizeBox = True
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = True
        Me.HelpButton = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Me.Name = "frmHenkoten"
        '
        'Command1
        '
        Me.Command1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Command1.Text = "OK"
        Me.Command1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Command1.Size = New System.Drawing.Size(65, 25)
        Me.Command1.Location = New System.Drawing.Point(504, 512)
        Me.Command1.TabIndex = 6
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.CausesValidation = True
        Me.Command1.Enabled = True
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.TabStop = True
        Me.Command1.Name = "Command1"
        '
        'Frame5
        '
        Me.Frame5.Text = "スペースデータ"
        Me.Frame5.Size = New System.Drawing.Size(449, 169)
        Me.Frame5.Location = New System.Drawing.Point(16, 376)
        Me.Frame5.TabIndex = 5
        Me.Frame5.BackColor = System.Drawing.SystemColors.Control
        Me.Frame5.Enabled = True
        Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame5.Visible = True
        Me.Frame5.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame5.Name = "Frame5"
        '
        'RichTextBox5
        '
        Me.RichTextBox5.Size = New System.Drawing.Size(433, 145)
        Me.RichTextBox5.Location = New System.Drawing.Point(8, 16)
        Me.RichTextBox5.TabIndex = 11
        Me.RichTextBox5.Enabled = True
        Me.RichTextBox5.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Both
        Me.RichTextBox5.Rtf = resources.GetString("RichTextBox5.TextRTF")
        Me.RichTextBox5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RichTextBox5.Name = "RichTextBox5"
        '
        'Frame4
        '
        Me.Frame4.Text = "影データ"
        Me.Frame4.Size = New System.Drawing.Size(273, 153)
        Me.Frame4.Location = New System.Drawing.Point(304, 208)
        Me.Frame4.TabIndex = 4
        Me.Frame4.BackColor = System.Drawing.SystemColors.Control
        Me.Frame4.Enabled = True
        Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Visible = True
        Me.Frame4.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame4.Name = "Frame4"
        '
        'RichTextBox4
        '
        Me.RichTextBox4.Size = New System.Drawing.Size(257, 129)
        Me.RichTextBox4.Location = New System.Drawing.Point(8, 16)
        Me.RichTextBox4.TabIndex = 10
        Me.RichTextBox4.Enabled = True
        Me.RichTextBox4.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Both
        Me.RichTextBox4.Rtf = resources.GetString("RichTextBox4.TextRTF")
        Me.RichTextBox4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RichTextBox4.Name = "RichTextBox4"
        '
        'Frame3
        '
        Me.Frame3.Text = "部材データ"
        Me.Frame3.Size = New System.Drawing.Size(273, 161)
        Me.Frame3.Location = New System.Drawing.Point(304, 40)
        Me.Frame3.TabIndex = 3
        Me.Frame3.BackColor = System.Drawing.SystemColors.Control
        Me.Frame3.Enabled = True
        Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Visible = True
        Me.Frame3.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame3.Name = "Frame3"
        '
        'RichTextBox3
        '
        Me.RichTextBox3.Size = New System.Drawing.Size(257, 137)
        Me.RichTextBox3.Location = New System.Drawing.Point(8, 16)
        Me.RichTextBox3.TabIndex = 9
        Me.RichTextBox3.Enabled = True
        Me.RichTextBox3.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Both
        Me.RichTextBox3.Rtf = resources.GetString("RichTextBox3.TextRTF")
        Me.RichTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RichTextBox3.Name = "RichTextBox3"
        '
        'Frame2
        '
        Me.Frame2.Text = "アウトプットの指示"
        Me.Frame2.Size = New System.Drawing.Size(273, 153)
        Me.Frame2.Location = New System.Drawing.Point(16, 208)
        Me.Frame2.TabIndex = 2
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Enabled = True
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Visible = True
        Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame2.Name = "Frame2"
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Size = New System.Drawing.Size(257, 129)
        Me.RichTextBox2.Location = New System.Drawing.Point(8, 16)
        Me.RichTextBox2.TabIndex = 8
        Me.RichTextBox2.Enabled = True
        Me.RichTextBox2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Both
        Me.RichTextBox2.Rtf = resources.GetString("RichTextBox2.TextRTF")
        Me.RichTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RichTextBox2.Name = "RichTextBox2"
        '
        'Frame1
        '
        Me.Frame1.Text = "計算概要"
        Me.Frame1.Size = New System.Drawing.Size(273, 161)
        Me.Frame1.Location = New System.Drawing.Point(16, 40)
        Me.Frame1.TabIndex = 1
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Enabled = True
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Visible = True
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.Name = "Frame1"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Size = New System.Drawing.Size(257, 137)
        Me.RichTextBox1.Location = New System.Drawing.Point(8, 16)
        Me.RichTextBox1.TabIndex = 7
        Me.RichTextBox1.Enabled = True
        Me.RichTextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Both
        Me.RichTextBox1.Rtf = resources.GetString("RichTextBox1.TextRTF")
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RichTextBox1.Name = "RichTextBox1"
        '
        'Label1
        '
        Me.Label1.Text = "変更点"
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Size = New System.Drawing.Size(57, 17)
        Me.Label1.Location = New System.Drawing.Point(272, 8)
        Me.Label1.TabIndex = 0
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Enabled = True
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.UseMnemonic = True
        Me.Label1.Visible = True
        Me.Label1.AutoSize = False
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label1.Name = "Label1"
        Me.Controls.Add(Command1)
        Me.Controls.Add(Frame5)
        Me.Controls.Add(Frame4)
        Me.Controls.Add(Frame3)
        Me.Controls.Add(Frame2)
        Me.Controls.Add(Frame1)
        Me.Controls.Add(Label1)
        Me.Frame5.Controls.Add(RichTextBox5)
        Me.Frame4.Controls.Add(RichTextBox4)
        Me.Frame3.Controls.Add(RichTextBox3)
        Me.Frame2.Controls.Add(RichTextBox2)
        Me.Frame1.Controls.Add(RichTextBox1)
        Me.Frame5.ResumeLayout(False)
        Me.Frame4.ResumeLayout(False)
        Me.Frame3.ResumeLayout(False)
        Me.Frame2.ResumeLayout(False)
        Me.Frame1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
