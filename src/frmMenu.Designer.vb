<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmMenu
    Inherits System.Windows.Forms.Form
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
    Public WithEvents cmdForm1 As System.Windows.Forms.Button
    Public WithEvents cmdTosoTiiki As System.Windows.Forms.Button
    Public WithEvents cmdTani2 As System.Windows.Forms.Button
    Public WithEvents cmdForm2 As System.Windows.Forms.Button
    Public WithEvents cmdForm4 As System.Windows.Forms.Button
    Public WithEvents cmdKaikoubu As System.Windows.Forms.Button
    Public WithEvents cmdKage1 As System.Windows.Forms.Button
    Public WithEvents cmdSpace As System.Windows.Forms.Button
    Public WithEvents cmdCheckYN As System.Windows.Forms.Button
    Public WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Public WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.cmdForm1 = New System.Windows.Forms.Button()
        Me.cmdTosoTiiki = New System.Windows.Forms.Button()
        Me.cmdTani2 = New System.Windows.Forms.Button()
        Me.cmdForm2 = New System.Windows.Forms.Button()
        Me.cmdForm4 = New System.Windows.Forms.Button()
        Me.cmdKaikoubu = New System.Windows.Forms.Button()
        Me.cmdKage1 = New System.Windows.Forms.Button()
        Me.cmdSpace = New System.Windows.Forms.Button()
        Me.cmdCheckYN = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.SuspendLayout()
        '
        'cmdForm1
        '
        Me.cmdForm1.Location = New System.Drawing.Point(40, 24)
        Me.cmdForm1.Name = "cmdForm1"
        Me.cmdForm1.Size = New System.Drawing.Size(320, 36)
        Me.cmdForm1.Text = "建物・記入者・計算期間"
        '
        'cmdTosoTiiki
        '
        Me.cmdTosoTiiki.Location = New System.Drawing.Point(40, 68)
        Me.cmdTosoTiiki.Name = "cmdTosoTiiki"
        Me.cmdTosoTiiki.Size = New System.Drawing.Size(320, 36)
        Me.cmdTosoTiiki.Text = "地域"
        '
        'cmdTani2
        '
        Me.cmdTani2.Location = New System.Drawing.Point(40, 112)
        Me.cmdTani2.Name = "cmdTani2"
        Me.cmdTani2.Size = New System.Drawing.Size(320, 36)
        Me.cmdTani2.Text = "入出力単位"
        '
        'cmdForm2
        '
        Me.cmdForm2.Location = New System.Drawing.Point(40, 156)
        Me.cmdForm2.Name = "cmdForm2"
        Me.cmdForm2.Size = New System.Drawing.Size(320, 36)
        Me.cmdForm2.Text = "計算結果とアウトプットの指示"
        '
        'cmdForm4
        '
        Me.cmdForm4.Location = New System.Drawing.Point(40, 200)
        Me.cmdForm4.Name = "cmdForm4"
        Me.cmdForm4.Size = New System.Drawing.Size(320, 36)
        Me.cmdForm4.Text = "部材データ"
        '
        'cmdKaikoubu
        '
        Me.cmdKaikoubu.Location = New System.Drawing.Point(40, 244)
        Me.cmdKaikoubu.Name = "cmdKaikoubu"
        Me.cmdKaikoubu.Size = New System.Drawing.Size(320, 36)
        Me.cmdKaikoubu.Text = "開口部データ"
        '
        'cmdKage1
        '
        Me.cmdKage1.Location = New System.Drawing.Point(40, 288)
        Me.cmdKage1.Name = "cmdKage1"
        Me.cmdKage1.Size = New System.Drawing.Size(320, 36)
        Me.cmdKage1.Text = "影データ"
        '
        'cmdSpace
        '
        Me.cmdSpace.Location = New System.Drawing.Point(40, 332)
        Me.cmdSpace.Name = "cmdSpace"
        Me.cmdSpace.Size = New System.Drawing.Size(320, 36)
        Me.cmdSpace.Text = "スペース"
        '
        'cmdCheckYN
        '
        Me.cmdCheckYN.Location = New System.Drawing.Point(40, 376)
        Me.cmdCheckYN.Name = "cmdCheckYN"
        Me.cmdCheckYN.Size = New System.Drawing.Size(320, 36)
        Me.cmdCheckYN.Text = "チェック・保存"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Red
        Me.PictureBox2.Location = New System.Drawing.Point(16, 166)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox2.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Red
        Me.PictureBox3.Location = New System.Drawing.Point(16, 210)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox3.Visible = False
        '
        'frmMenu
        '
        Me.ClientSize = New System.Drawing.Size(400, 432)
        Me.Controls.Add(Me.cmdForm1)
        Me.Controls.Add(Me.cmdTosoTiiki)
        Me.Controls.Add(Me.cmdTani2)
        Me.Controls.Add(Me.cmdForm2)
        Me.Controls.Add(Me.cmdForm4)
        Me.Controls.Add(Me.cmdKaikoubu)
        Me.Controls.Add(Me.cmdKage1)
        Me.Controls.Add(Me.cmdSpace)
        Me.Controls.Add(Me.cmdCheckYN)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox3)
        Me.Name = "frmMenu"
        Me.Text = "メニュー"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
    End Sub
#End Region
End Class
