<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmTani
#Region "Windows フォーム デザイナによって生成されたコード "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        InitializeComponent()
        Me.MdiParent = MDIForm1
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Private components As System.ComponentModel.IContainer
    Public WithEvents cmdOK As System.Windows.Forms.Button
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Public WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Public WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Public WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Public WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Public WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Public WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Public WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Frame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Frame1
        '
        Me.Frame1.Controls.Add(Me.RadioButton1)
        Me.Frame1.Controls.Add(Me.RadioButton2)
        Me.Frame1.Controls.Add(Me.RadioButton3)
        Me.Frame1.Controls.Add(Me.RadioButton4)
        Me.Frame1.Controls.Add(Me.RadioButton5)
        Me.Frame1.Controls.Add(Me.RadioButton6)
        Me.Frame1.Controls.Add(Me.RadioButton7)
        Me.Frame1.Controls.Add(Me.RadioButton8)
        Me.Frame1.Location = New System.Drawing.Point(16, 12)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Size = New System.Drawing.Size(280, 260)
        Me.Frame1.Text = "建物の種類"
        '
        'RadioButton1 .. RadioButton8
        '
        Me.RadioButton1.Location = New System.Drawing.Point(16, 24)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(250, 24)
        Me.RadioButton1.Text = "オフィス(学会)"
        Me.RadioButton2.Location = New System.Drawing.Point(16, 52)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(250, 24)
        Me.RadioButton2.Text = "戸建木造(学会)"
        Me.RadioButton3.Location = New System.Drawing.Point(16, 80)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(250, 24)
        Me.RadioButton3.Text = "工場"
        Me.RadioButton4.Location = New System.Drawing.Point(16, 108)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(250, 24)
        Me.RadioButton4.Text = "新規"
        Me.RadioButton5.Location = New System.Drawing.Point(16, 136)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(250, 24)
        Me.RadioButton5.Text = "集合住宅"
        Me.RadioButton6.Location = New System.Drawing.Point(16, 164)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(250, 24)
        Me.RadioButton6.Text = "戸建RC造"
        Me.RadioButton7.Location = New System.Drawing.Point(16, 192)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(250, 24)
        Me.RadioButton7.Text = "オフィス(空衛)"
        Me.RadioButton8.Location = New System.Drawing.Point(16, 220)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(250, 24)
        Me.RadioButton8.Text = "戸建木造(立川)"
        '
        'ListBox1
        '
        Me.ListBox1.Location = New System.Drawing.Point(312, 20)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(420, 252)
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(632, 284)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(100, 32)
        Me.cmdOK.Text = "OK"
        '
        'frmTani
        '
        Me.ClientSize = New System.Drawing.Size(748, 328)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.cmdOK)
        Me.Name = "frmTani"
        Me.Text = "建物データの選択"
        Me.Frame1.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub
#End Region
End Class
