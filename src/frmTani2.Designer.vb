<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTani2
#Region "ここに格納するコードは、Windows フォーム デザイナによって変更される場合があります "
	Inherits System.Windows.Forms.Form
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Private components As System.ComponentModel.IContainer
	Public WithEvents cmdModoru As System.Windows.Forms.Button
	Public WithEvents optGJ As System.Windows.Forms.RadioButton
	Public WithEvents optMJ As System.Windows.Forms.RadioButton
	Public WithEvents optKJ As System.Windows.Forms.RadioButton
	Public WithEvents optGcal As System.Windows.Forms.RadioButton
	Public WithEvents optMcal As System.Windows.Forms.RadioButton
	Public WithEvents optKcal As System.Windows.Forms.RadioButton
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents Command1 As System.Windows.Forms.Button
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdModoru = New System.Windows.Forms.Button()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.optGJ = New System.Windows.Forms.RadioButton()
        Me.optMJ = New System.Windows.Forms.RadioButton()
        Me.optKJ = New System.Windows.Forms.RadioButton()
        Me.optGcal = New System.Windows.Forms.RadioButton()
        Me.optMcal = New System.Windows.Forms.RadioButton()
        Me.optKcal = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Command1 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.optSI = New System.Windows.Forms.RadioButton()
        Me.optKogyo = New System.Windows.Forms.RadioButton()
        Me.Frame1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdModoru
        '
        Me.cmdModoru.BackColor = System.Drawing.SystemColors.Control
        Me.cmdModoru.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdModoru.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdModoru.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdModoru.Location = New System.Drawing.Point(824, 729)
        Me.cmdModoru.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmdModoru.Name = "cmdModoru"
        Me.cmdModoru.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdModoru.Size = New System.Drawing.Size(124, 41)
        Me.cmdModoru.TabIndex = 10
        Me.cmdModoru.Text = "<<戻る"
        Me.cmdModoru.UseVisualStyleBackColor = False
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame1.Controls.Add(Me.optGJ)
        Me.Frame1.Controls.Add(Me.optMJ)
        Me.Frame1.Controls.Add(Me.optKJ)
        Me.Frame1.Controls.Add(Me.optGcal)
        Me.Frame1.Controls.Add(Me.optMcal)
        Me.Frame1.Controls.Add(Me.optKcal)
        Me.Frame1.Controls.Add(Me.Label2)
        Me.Frame1.Controls.Add(Me.Label1)
        Me.Frame1.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(728, 15)
        Me.Frame1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(595, 458)
        Me.Frame1.TabIndex = 7
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "出力単位選択"
        '
        'optGJ
        '
        Me.optGJ.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.optGJ.Cursor = System.Windows.Forms.Cursors.Default
        Me.optGJ.Font = New System.Drawing.Font("メイリオ", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optGJ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optGJ.Location = New System.Drawing.Point(45, 292)
        Me.optGJ.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.optGJ.Name = "optGJ"
        Me.optGJ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optGJ.Size = New System.Drawing.Size(161, 51)
        Me.optGJ.TabIndex = 3
        Me.optGJ.TabStop = True
        Me.optGJ.Text = "GJ"
        Me.optGJ.UseVisualStyleBackColor = False
        '
        'optMJ
        '
        Me.optMJ.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.optMJ.Cursor = System.Windows.Forms.Cursors.Default
        Me.optMJ.Font = New System.Drawing.Font("メイリオ", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optMJ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optMJ.Location = New System.Drawing.Point(45, 196)
        Me.optMJ.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.optMJ.Name = "optMJ"
        Me.optMJ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optMJ.Size = New System.Drawing.Size(161, 51)
        Me.optMJ.TabIndex = 2
        Me.optMJ.TabStop = True
        Me.optMJ.Text = "MJ"
        Me.optMJ.UseVisualStyleBackColor = False
        '
        'optKJ
        '
        Me.optKJ.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.optKJ.Cursor = System.Windows.Forms.Cursors.Default
        Me.optKJ.Font = New System.Drawing.Font("メイリオ", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKJ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optKJ.Location = New System.Drawing.Point(45, 102)
        Me.optKJ.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.optKJ.Name = "optKJ"
        Me.optKJ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optKJ.Size = New System.Drawing.Size(161, 51)
        Me.optKJ.TabIndex = 1
        Me.optKJ.TabStop = True
        Me.optKJ.Text = "kJ"
        Me.optKJ.UseVisualStyleBackColor = False
        '
        'optGcal
        '
        Me.optGcal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optGcal.Cursor = System.Windows.Forms.Cursors.Default
        Me.optGcal.Font = New System.Drawing.Font("メイリオ", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optGcal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optGcal.Location = New System.Drawing.Point(333, 292)
        Me.optGcal.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.optGcal.Name = "optGcal"
        Me.optGcal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optGcal.Size = New System.Drawing.Size(151, 51)
        Me.optGcal.TabIndex = 6
        Me.optGcal.TabStop = True
        Me.optGcal.Text = "Gcal"
        Me.optGcal.UseVisualStyleBackColor = False
        '
        'optMcal
        '
        Me.optMcal.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optMcal.Cursor = System.Windows.Forms.Cursors.Default
        Me.optMcal.Font = New System.Drawing.Font("メイリオ", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optMcal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optMcal.Location = New System.Drawing.Point(333, 196)
        Me.optMcal.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.optMcal.Name = "optMcal"
        Me.optMcal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optMcal.Size = New System.Drawing.Size(151, 51)
        Me.optMcal.TabIndex = 5
        Me.optMcal.TabStop = True
        Me.optMcal.Text = "Mcal"
        Me.optMcal.UseVisualStyleBackColor = False
        '
        'optKcal
        '
        Me.optKcal.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optKcal.Cursor = System.Windows.Forms.Cursors.Default
        Me.optKcal.Font = New System.Drawing.Font("メイリオ", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKcal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optKcal.Location = New System.Drawing.Point(333, 102)
        Me.optKcal.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.optKcal.Name = "optKcal"
        Me.optKcal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optKcal.Size = New System.Drawing.Size(151, 51)
        Me.optKcal.TabIndex = 4
        Me.optKcal.TabStop = True
        Me.optKcal.Text = "kcal"
        Me.optKcal.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("メイリオ", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(40, 50)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(108, 31)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "ＳＩ単位"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("メイリオ", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(328, 50)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(119, 31)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "工業単位"
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(973, 729)
        Me.Command1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(108, 41)
        Me.Command1.TabIndex = 0
        Me.Command1.Text = "OK"
        Me.Command1.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.optSI)
        Me.GroupBox1.Controls.Add(Me.optKogyo)
        Me.GroupBox1.Font = New System.Drawing.Font("メイリオ", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(113, 15)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(463, 646)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "入力単位"
        '
        'optSI
        '
        Me.optSI.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optSI.Cursor = System.Windows.Forms.Cursors.Default
        Me.optSI.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optSI.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSI.Location = New System.Drawing.Point(85, 159)
        Me.optSI.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.optSI.Name = "optSI"
        Me.optSI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optSI.Size = New System.Drawing.Size(321, 45)
        Me.optSI.TabIndex = 1
        Me.optSI.TabStop = True
        Me.optSI.Text = "SI単位（W、kJ）"
        Me.optSI.UseVisualStyleBackColor = False
        '
        'optKogyo
        '
        Me.optKogyo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.optKogyo.Cursor = System.Windows.Forms.Cursors.Default
        Me.optKogyo.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKogyo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optKogyo.Location = New System.Drawing.Point(85, 366)
        Me.optKogyo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.optKogyo.Name = "optKogyo"
        Me.optKogyo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optKogyo.Size = New System.Drawing.Size(321, 44)
        Me.optKogyo.TabIndex = 2
        Me.optKogyo.TabStop = True
        Me.optKogyo.Text = "工学単位（kcal）"
        Me.optKogyo.UseVisualStyleBackColor = False
        '
        'frmTani2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1355, 862)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmdModoru)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Command1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Location = New System.Drawing.Point(4, 30)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "frmTani2"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "入出力単位選択"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Frame1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
	Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Public WithEvents optSI As System.Windows.Forms.RadioButton
	Public WithEvents optKogyo As System.Windows.Forms.RadioButton
#End Region 
End Class
