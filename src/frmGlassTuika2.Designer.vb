<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGlassTuika2
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents Text1 As System.Windows.Forms.TextBox
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents Command2 As System.Windows.Forms.Button
    Public WithEvents txtNetu As System.Windows.Forms.TextBox
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents txtHansya2 As System.Windows.Forms.TextBox
    Public WithEvents txtToka As System.Windows.Forms.TextBox
    Public WithEvents txtHansya As System.Windows.Forms.TextBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents 垂直入射時 As System.Windows.Forms.GroupBox
    Public WithEvents Label1 As System.Windows.Forms.Label

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.Text1 = New System.Windows.Forms.TextBox()
        Me.Command1 = New System.Windows.Forms.Button()
        Me.Command2 = New System.Windows.Forms.Button()
        Me.Frame2 = New System.Windows.Forms.GroupBox()
        Me.txtNetu = New System.Windows.Forms.TextBox()
        Me.垂直入射時 = New System.Windows.Forms.GroupBox()
        Me.txtHansya2 = New System.Windows.Forms.TextBox()
        Me.txtToka = New System.Windows.Forms.TextBox()
        Me.txtHansya = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Frame1.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.垂直入射時.SuspendLayout()
        Me.SuspendLayout()
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame1.Controls.Add(Me.Text1)
        Me.Frame1.Font = New System.Drawing.Font("メイリオ", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(96, 70)
        Me.Frame1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(311, 62)
        Me.Frame1.TabIndex = 9
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "ガラス名称"
        '
        'Text1
        '
        Me.Text1.AcceptsReturn = True
        Me.Text1.BackColor = System.Drawing.SystemColors.Window
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.Location = New System.Drawing.Point(21, 20)
        Me.Text1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Text1.MaxLength = 0
        Me.Text1.Name = "Text1"
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.Size = New System.Drawing.Size(267, 33)
        Me.Text1.TabIndex = 10
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(235, 310)
        Me.Command1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(87, 31)
        Me.Command1.TabIndex = 8
        Me.Command1.Text = "登録"
        Me.Command1.UseVisualStyleBackColor = False
        '
        'Command2
        '
        Me.Command2.BackColor = System.Drawing.SystemColors.Control
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Location = New System.Drawing.Point(364, 310)
        Me.Command2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Command2.Name = "Command2"
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(106, 31)
        Me.Command2.TabIndex = 7
        Me.Command2.Text = "キャンセル"
        Me.Command2.UseVisualStyleBackColor = False
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me.txtNetu)
        Me.Frame2.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(96, 140)
        Me.Frame2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(311, 62)
        Me.Frame2.TabIndex = 5
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "ガラスの熱抵抗値　Ｒ値[（K・m2）/Ｗ]"
        '
        'txtNetu
        '
        Me.txtNetu.AcceptsReturn = True
        Me.txtNetu.BackColor = System.Drawing.SystemColors.Window
        Me.txtNetu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNetu.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNetu.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNetu.Location = New System.Drawing.Point(75, 20)
        Me.txtNetu.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtNetu.MaxLength = 8
        Me.txtNetu.Name = "txtNetu"
        Me.txtNetu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNetu.Size = New System.Drawing.Size(149, 30)
        Me.txtNetu.TabIndex = 6
        '
        '垂直入射時
        '
        Me.垂直入射時.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.垂直入射時.Controls.Add(Me.txtHansya2)
        Me.垂直入射時.Controls.Add(Me.txtToka)
        Me.垂直入射時.Controls.Add(Me.txtHansya)
        Me.垂直入射時.Controls.Add(Me.Label2)
        Me.垂直入射時.Controls.Add(Me.Label17)
        Me.垂直入射時.Controls.Add(Me.Label18)
        Me.垂直入射時.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.垂直入射時.ForeColor = System.Drawing.SystemColors.ControlText
        Me.垂直入射時.Location = New System.Drawing.Point(32, 210)
        Me.垂直入射時.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.垂直入射時.Name = "垂直入射時"
        Me.垂直入射時.Padding = New System.Windows.Forms.Padding(0)
        Me.垂直入射時.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.垂直入射時.Size = New System.Drawing.Size(439, 81)
        Me.垂直入射時.TabIndex = 0
        Me.垂直入射時.TabStop = False
        Me.垂直入射時.Text = "垂直入射角時"
        '
        'txtHansya2
        '
        Me.txtHansya2.AcceptsReturn = True
        Me.txtHansya2.BackColor = System.Drawing.SystemColors.Window
        Me.txtHansya2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHansya2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHansya2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtHansya2.Location = New System.Drawing.Point(320, 40)
        Me.txtHansya2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtHansya2.MaxLength = 8
        Me.txtHansya2.Name = "txtHansya2"
        Me.txtHansya2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHansya2.Size = New System.Drawing.Size(96, 30)
        Me.txtHansya2.TabIndex = 12
        '
        'txtToka
        '
        Me.txtToka.AcceptsReturn = True
        Me.txtToka.BackColor = System.Drawing.SystemColors.Window
        Me.txtToka.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtToka.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtToka.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtToka.Location = New System.Drawing.Point(43, 40)
        Me.txtToka.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtToka.MaxLength = 8
        Me.txtToka.Name = "txtToka"
        Me.txtToka.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtToka.Size = New System.Drawing.Size(75, 30)
        Me.txtToka.TabIndex = 2
        '
        'txtHansya
        '
        Me.txtHansya.AcceptsReturn = True
        Me.txtHansya.BackColor = System.Drawing.SystemColors.Window
        Me.txtHansya.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHansya.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHansya.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtHansya.Location = New System.Drawing.Point(171, 40)
        Me.txtHansya.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtHansya.MaxLength = 8
        Me.txtHansya.Name = "txtHansya"
        Me.txtHansya.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHansya.Size = New System.Drawing.Size(85, 30)
        Me.txtHansya.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(277, 20)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(172, 21)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Label2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(32, 20)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(87, 21)
        Me.Label17.TabIndex = 4
        Me.Label17.Text = "日射透過率"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(128, 20)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(161, 21)
        Me.Label18.TabIndex = 3
        Me.Label18.Text = "Label18"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(64, 30)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(375, 31)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Label1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frmGlassTuika2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(491, 356)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me.Command2)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.垂直入射時)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Location = New System.Drawing.Point(3, 29)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGlassTuika2"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.Text = "新規ガラス登録"
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        Me.垂直入射時.ResumeLayout(False)
        Me.垂直入射時.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
