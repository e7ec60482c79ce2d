<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmSassiTuika
#Region "Windows Form Designer generated code "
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
    Public WithEvents txtFrameNisya As System.Windows.Forms.TextBox
    Public WithEvents txtA As System.Windows.Forms.TextBox
    Public WithEvents txtB As System.Windows.Forms.TextBox
    Public WithEvents txtC As System.Windows.Forms.TextBox
    Public WithEvents txtD As System.Windows.Forms.TextBox
    Public WithEvents txtE As System.Windows.Forms.TextBox
    Public WithEvents txtF As System.Windows.Forms.TextBox
    Public WithEvents txtG As System.Windows.Forms.TextBox
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Frame9 As System.Windows.Forms.GroupBox
    Public WithEvents txtGA As System.Windows.Forms.TextBox
    Public WithEvents txtGB As System.Windows.Forms.TextBox
    Public WithEvents txtGC As System.Windows.Forms.TextBox
    Public WithEvents txtGD As System.Windows.Forms.TextBox
    Public WithEvents txtGE As System.Windows.Forms.TextBox
    Public WithEvents txtGF As System.Windows.Forms.TextBox
    Public WithEvents txtGG As System.Windows.Forms.TextBox
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Frame10 As System.Windows.Forms.GroupBox
    Public WithEvents txtUA As System.Windows.Forms.TextBox
    Public WithEvents txtUB As System.Windows.Forms.TextBox
    Public WithEvents txtUC As System.Windows.Forms.TextBox
    Public WithEvents txtUD As System.Windows.Forms.TextBox
    Public WithEvents txtUE As System.Windows.Forms.TextBox
    Public WithEvents txtUF As System.Windows.Forms.TextBox
    Public WithEvents txtUG As System.Windows.Forms.TextBox
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents Frame11 As System.Windows.Forms.GroupBox
    Public WithEvents Command2 As System.Windows.Forms.Button
    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents Text1 As System.Windows.Forms.TextBox
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtFrameNisya = New System.Windows.Forms.TextBox()
        Me.Frame9 = New System.Windows.Forms.GroupBox()
        Me.txtA = New System.Windows.Forms.TextBox()
        Me.txtB = New System.Windows.Forms.TextBox()
        Me.txtC = New System.Windows.Forms.TextBox()
        Me.txtD = New System.Windows.Forms.TextBox()
        Me.txtE = New System.Windows.Forms.TextBox()
        Me.txtF = New System.Windows.Forms.TextBox()
        Me.txtG = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Frame10 = New System.Windows.Forms.GroupBox()
        Me.txtGA = New System.Windows.Forms.TextBox()
        Me.txtGB = New System.Windows.Forms.TextBox()
        Me.txtGC = New System.Windows.Forms.TextBox()
        Me.txtGD = New System.Windows.Forms.TextBox()
        Me.txtGE = New System.Windows.Forms.TextBox()
        Me.txtGF = New System.Windows.Forms.TextBox()
        Me.txtGG = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Frame11 = New System.Windows.Forms.GroupBox()
        Me.txtUA = New System.Windows.Forms.TextBox()
        Me.txtUB = New System.Windows.Forms.TextBox()
        Me.txtUC = New System.Windows.Forms.TextBox()
        Me.txtUD = New System.Windows.Forms.TextBox()
        Me.txtUE = New System.Windows.Forms.TextBox()
        Me.txtUF = New System.Windows.Forms.TextBox()
        Me.txtUG = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Command2 = New System.Windows.Forms.Button()
        Me.Command1 = New System.Windows.Forms.Button()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.Text1 = New System.Windows.Forms.TextBox()
        Me.Frame2 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Frame9.SuspendLayout()
        Me.Frame10.SuspendLayout()
        Me.Frame11.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtFrameNisya
        '
        Me.txtFrameNisya.AcceptsReturn = True
        Me.txtFrameNisya.BackColor = System.Drawing.SystemColors.Window
        Me.txtFrameNisya.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFrameNisya.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFrameNisya.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtFrameNisya.Location = New System.Drawing.Point(144, 304)
        Me.txtFrameNisya.MaxLength = 8
        Me.txtFrameNisya.Name = "txtFrameNisya"
        Me.txtFrameNisya.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFrameNisya.Size = New System.Drawing.Size(57, 18)
        Me.txtFrameNisya.TabIndex = 50
        '
        'Frame9
        '
        Me.Frame9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Frame9.Controls.Add(Me.txtA)
        Me.Frame9.Controls.Add(Me.txtB)
        Me.Frame9.Controls.Add(Me.txtC)
        Me.Frame9.Controls.Add(Me.txtD)
        Me.Frame9.Controls.Add(Me.txtE)
        Me.Frame9.Controls.Add(Me.txtF)
        Me.Frame9.Controls.Add(Me.txtG)
        Me.Frame9.Controls.Add(Me.Label8)
        Me.Frame9.Controls.Add(Me.Label7)
        Me.Frame9.Controls.Add(Me.Label6)
        Me.Frame9.Controls.Add(Me.Label5)
        Me.Frame9.Controls.Add(Me.Label4)
        Me.Frame9.Controls.Add(Me.Label3)
        Me.Frame9.Controls.Add(Me.Label2)
        Me.Frame9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame9.Location = New System.Drawing.Point(16, 88)
        Me.Frame9.Name = "Frame9"
        Me.Frame9.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame9.Size = New System.Drawing.Size(105, 193)
        Me.Frame9.TabIndex = 35
        Me.Frame9.TabStop = False
        Me.Frame9.Text = "見付け寸法"
        '
        'txtA
        '
        Me.txtA.AcceptsReturn = True
        Me.txtA.BackColor = System.Drawing.SystemColors.Window
        Me.txtA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtA.Location = New System.Drawing.Point(24, 24)
        Me.txtA.MaxLength = 8
        Me.txtA.Name = "txtA"
        Me.txtA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtA.Size = New System.Drawing.Size(73, 18)
        Me.txtA.TabIndex = 49
        '
        'txtB
        '
        Me.txtB.AcceptsReturn = True
        Me.txtB.BackColor = System.Drawing.SystemColors.Window
        Me.txtB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtB.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtB.Location = New System.Drawing.Point(24, 48)
        Me.txtB.MaxLength = 8
        Me.txtB.Name = "txtB"
        Me.txtB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtB.Size = New System.Drawing.Size(73, 18)
        Me.txtB.TabIndex = 41
        '
        'txtC
        '
        Me.txtC.AcceptsReturn = True
        Me.txtC.BackColor = System.Drawing.SystemColors.Window
        Me.txtC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtC.Location = New System.Drawing.Point(24, 72)
        Me.txtC.MaxLength = 8
        Me.txtC.Name = "txtC"
        Me.txtC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtC.Size = New System.Drawing.Size(73, 18)
        Me.txtC.TabIndex = 40
        '
        'txtD
        '
        Me.txtD.AcceptsReturn = True
        Me.txtD.BackColor = System.Drawing.SystemColors.Window
        Me.txtD.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtD.Location = New System.Drawing.Point(24, 96)
        Me.txtD.MaxLength = 8
        Me.txtD.Name = "txtD"
        Me.txtD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtD.Size = New System.Drawing.Size(73, 18)
        Me.txtD.TabIndex = 39
        '
        'txtE
        '
        Me.txtE.AcceptsReturn = True
        Me.txtE.BackColor = System.Drawing.SystemColors.Window
        Me.txtE.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtE.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtE.Location = New System.Drawing.Point(24, 120)
        Me.txtE.MaxLength = 8
        Me.txtE.Name = "txtE"
        Me.txtE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtE.Size = New System.Drawing.Size(73, 18)
        Me.txtE.TabIndex = 38
        '
        'txtF
        '
        Me.txtF.AcceptsReturn = True
        Me.txtF.BackColor = System.Drawing.SystemColors.Window
        Me.txtF.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtF.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtF.Location = New System.Drawing.Point(24, 144)
        Me.txtF.MaxLength = 8
        Me.txtF.Name = "txtF"
        Me.txtF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtF.Size = New System.Drawing.Size(73, 18)
        Me.txtF.TabIndex = 37
        '
        'txtG
        '
        Me.txtG.AcceptsReturn = True
        Me.txtG.BackColor = System.Drawing.SystemColors.Window
        Me.txtG.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtG.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtG.Location = New System.Drawing.Point(24, 168)
        Me.txtG.MaxLength = 8
        Me.txtG.Name = "txtG"
        Me.txtG.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtG.Size = New System.Drawing.Size(73, 18)
        Me.txtG.TabIndex = 36
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(8, 168)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(17, 17)
        Me.Label8.TabIndex = 48
        Me.Label8.Text = "g"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(8, 144)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(17, 17)
        Me.Label7.TabIndex = 47
        Me.Label7.Text = "f"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(8, 120)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(17, 17)
        Me.Label6.TabIndex = 46
        Me.Label6.Text = "e"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(8, 96)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(17, 17)
        Me.Label5.TabIndex = 45
        Me.Label5.Text = "d"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(8, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(17, 17)
        Me.Label4.TabIndex = 44
        Me.Label4.Text = "c"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(8, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(17, 17)
        Me.Label3.TabIndex = 43
        Me.Label3.Text = "b"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(8, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(17, 17)
        Me.Label2.TabIndex = 42
        Me.Label2.Text = "a"
        '
        'Frame10
        '
        Me.Frame10.BackColor = System.Drawing.SystemColors.Control
        Me.Frame10.Controls.Add(Me.txtGA)
        Me.Frame10.Controls.Add(Me.txtGB)
        Me.Frame10.Controls.Add(Me.txtGC)
        Me.Frame10.Controls.Add(Me.txtGD)
        Me.Frame10.Controls.Add(Me.txtGE)
        Me.Frame10.Controls.Add(Me.txtGF)
        Me.Frame10.Controls.Add(Me.txtGG)
        Me.Frame10.Controls.Add(Me.Label15)
        Me.Frame10.Controls.Add(Me.Label14)
        Me.Frame10.Controls.Add(Me.Label13)
        Me.Frame10.Controls.Add(Me.Label12)
        Me.Frame10.Controls.Add(Me.Label11)
        Me.Frame10.Controls.Add(Me.Label10)
        Me.Frame10.Controls.Add(Me.Label9)
        Me.Frame10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame10.Location = New System.Drawing.Point(136, 88)
        Me.Frame10.Name = "Frame10"
        Me.Frame10.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame10.Size = New System.Drawing.Size(105, 193)
        Me.Frame10.TabIndex = 20
        Me.Frame10.TabStop = False
        Me.Frame10.Text = "外部露出長さ"
        '
        'txtGA
        '
        Me.txtGA.AcceptsReturn = True
        Me.txtGA.BackColor = System.Drawing.SystemColors.Window
        Me.txtGA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGA.Location = New System.Drawing.Point(24, 24)
        Me.txtGA.MaxLength = 8
        Me.txtGA.Name = "txtGA"
        Me.txtGA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGA.Size = New System.Drawing.Size(73, 18)
        Me.txtGA.TabIndex = 27
        '
        'txtGB
        '
        Me.txtGB.AcceptsReturn = True
        Me.txtGB.BackColor = System.Drawing.SystemColors.Window
        Me.txtGB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGB.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGB.Location = New System.Drawing.Point(24, 48)
        Me.txtGB.MaxLength = 8
        Me.txtGB.Name = "txtGB"
        Me.txtGB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGB.Size = New System.Drawing.Size(73, 18)
        Me.txtGB.TabIndex = 26
        '
        'txtGC
        '
        Me.txtGC.AcceptsReturn = True
        Me.txtGC.BackColor = System.Drawing.SystemColors.Window
        Me.txtGC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGC.Location = New System.Drawing.Point(24, 72)
        Me.txtGC.MaxLength = 8
        Me.txtGC.Name = "txtGC"
        Me.txtGC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGC.Size = New System.Drawing.Size(73, 18)
        Me.txtGC.TabIndex = 25
        '
        'txtGD
        '
        Me.txtGD.AcceptsReturn = True
        Me.txtGD.BackColor = System.Drawing.SystemColors.Window
        Me.txtGD.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGD.Location = New System.Drawing.Point(24, 96)
        Me.txtGD.MaxLength = 8
        Me.txtGD.Name = "txtGD"
        Me.txtGD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGD.Size = New System.Drawing.Size(73, 18)
        Me.txtGD.TabIndex = 24
        '
        'txtGE
        '
        Me.txtGE.AcceptsReturn = True
        Me.txtGE.BackColor = System.Drawing.SystemColors.Window
        Me.txtGE.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGE.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGE.Location = New System.Drawing.Point(24, 120)
        Me.txtGE.MaxLength = 8
        Me.txtGE.Name = "txtGE"
        Me.txtGE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGE.Size = New System.Drawing.Size(73, 18)
        Me.txtGE.TabIndex = 23
        '
        'txtGF
        '
        Me.txtGF.AcceptsReturn = True
        Me.txtGF.BackColor = System.Drawing.SystemColors.Window
        Me.txtGF.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGF.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGF.Location = New System.Drawing.Point(24, 144)
        Me.txtGF.MaxLength = 8
        Me.txtGF.Name = "txtGF"
        Me.txtGF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGF.Size = New System.Drawing.Size(73, 18)
        Me.txtGF.TabIndex = 22
        '
        'txtGG
        '
        Me.txtGG.AcceptsReturn = True
        Me.txtGG.BackColor = System.Drawing.SystemColors.Window
        Me.txtGG.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGG.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGG.Location = New System.Drawing.Point(24, 168)
        Me.txtGG.MaxLength = 8
        Me.txtGG.Name = "txtGG"
        Me.txtGG.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGG.Size = New System.Drawing.Size(73, 18)
        Me.txtGG.TabIndex = 21
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Red
        Me.Label15.Location = New System.Drawing.Point(8, 168)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(17, 17)
        Me.Label15.TabIndex = 34
        Me.Label15.Text = "g"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Red
        Me.Label14.Location = New System.Drawing.Point(8, 144)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(17, 17)
        Me.Label14.TabIndex = 33
        Me.Label14.Text = "f"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Red
        Me.Label13.Location = New System.Drawing.Point(8, 120)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(17, 17)
        Me.Label13.TabIndex = 32
        Me.Label13.Text = "e"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Red
        Me.Label12.Location = New System.Drawing.Point(8, 96)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(17, 17)
        Me.Label12.TabIndex = 31
        Me.Label12.Text = "d"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Red
        Me.Label11.Location = New System.Drawing.Point(8, 72)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(17, 17)
        Me.Label11.TabIndex = 30
        Me.Label11.Text = "c"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Red
        Me.Label10.Location = New System.Drawing.Point(8, 48)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(17, 17)
        Me.Label10.TabIndex = 29
        Me.Label10.Text = "b"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Red
        Me.Label9.Location = New System.Drawing.Point(8, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(17, 17)
        Me.Label9.TabIndex = 28
        Me.Label9.Text = "a"
        '
        'Frame11
        '
        Me.Frame11.BackColor = System.Drawing.SystemColors.Control
        Me.Frame11.Controls.Add(Me.txtUA)
        Me.Frame11.Controls.Add(Me.txtUB)
        Me.Frame11.Controls.Add(Me.txtUC)
        Me.Frame11.Controls.Add(Me.txtUD)
        Me.Frame11.Controls.Add(Me.txtUE)
        Me.Frame11.Controls.Add(Me.txtUF)
        Me.Frame11.Controls.Add(Me.txtUG)
        Me.Frame11.Controls.Add(Me.Label17)
        Me.Frame11.Controls.Add(Me.Label18)
        Me.Frame11.Controls.Add(Me.Label19)
        Me.Frame11.Controls.Add(Me.Label20)
        Me.Frame11.Controls.Add(Me.Label21)
        Me.Frame11.Controls.Add(Me.Label22)
        Me.Frame11.Controls.Add(Me.Label23)
        Me.Frame11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame11.Location = New System.Drawing.Point(256, 88)
        Me.Frame11.Name = "Frame11"
        Me.Frame11.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame11.Size = New System.Drawing.Size(105, 193)
        Me.Frame11.TabIndex = 5
        Me.Frame11.TabStop = False
        Me.Frame11.Text = "フレームＵ値"
        '
        'txtUA
        '
        Me.txtUA.AcceptsReturn = True
        Me.txtUA.BackColor = System.Drawing.SystemColors.Window
        Me.txtUA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUA.Location = New System.Drawing.Point(24, 24)
        Me.txtUA.MaxLength = 8
        Me.txtUA.Name = "txtUA"
        Me.txtUA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtUA.Size = New System.Drawing.Size(73, 18)
        Me.txtUA.TabIndex = 12
        '
        'txtUB
        '
        Me.txtUB.AcceptsReturn = True
        Me.txtUB.BackColor = System.Drawing.SystemColors.Window
        Me.txtUB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUB.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUB.Location = New System.Drawing.Point(24, 48)
        Me.txtUB.MaxLength = 8
        Me.txtUB.Name = "txtUB"
        Me.txtUB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtUB.Size = New System.Drawing.Size(73, 18)
        Me.txtUB.TabIndex = 11
        '
        'txtUC
        '
        Me.txtUC.AcceptsReturn = True
        Me.txtUC.BackColor = System.Drawing.SystemColors.Window
        Me.txtUC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUC.Location = New System.Drawing.Point(24, 72)
        Me.txtUC.MaxLength = 8
        Me.txtUC.Name = "txtUC"
        Me.txtUC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtUC.Size = New System.Drawing.Size(73, 18)
        Me.txtUC.TabIndex = 10
        '
        'txtUD
        '
        Me.txtUD.AcceptsReturn = True
        Me.txtUD.BackColor = System.Drawing.SystemColors.Window
        Me.txtUD.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUD.Location = New System.Drawing.Point(24, 96)
        Me.txtUD.MaxLength = 8
        Me.txtUD.Name = "txtUD"
        Me.txtUD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtUD.Size = New System.Drawing.Size(73, 18)
        Me.txtUD.TabIndex = 9
        '
        'txtUE
        '
        Me.txtUE.AcceptsReturn = True
        Me.txtUE.BackColor = System.Drawing.SystemColors.Window
        Me.txtUE.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUE.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUE.Location = New System.Drawing.Point(24, 120)
        Me.txtUE.MaxLength = 8
        Me.txtUE.Name = "txtUE"
        Me.txtUE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtUE.Size = New System.Drawing.Size(73, 18)
        Me.txtUE.TabIndex = 8
        '
        'txtUF
        '
        Me.txtUF.AcceptsReturn = True
        Me.txtUF.BackColor = System.Drawing.SystemColors.Window
        Me.txtUF.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUF.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUF.Location = New System.Drawing.Point(24, 144)
        Me.txtUF.MaxLength = 8
        Me.txtUF.Name = "txtUF"
        Me.txtUF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtUF.Size = New System.Drawing.Size(73, 18)
        Me.txtUF.TabIndex = 7
        '
        'txtUG
        '
        Me.txtUG.AcceptsReturn = True
        Me.txtUG.BackColor = System.Drawing.SystemColors.Window
        Me.txtUG.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUG.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUG.Location = New System.Drawing.Point(24, 168)
        Me.txtUG.MaxLength = 8
        Me.txtUG.Name = "txtUG"
        Me.txtUG.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtUG.Size = New System.Drawing.Size(73, 18)
        Me.txtUG.TabIndex = 6
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(8, 24)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(17, 17)
        Me.Label17.TabIndex = 19
        Me.Label17.Text = "a"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(8, 48)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(17, 17)
        Me.Label18.TabIndex = 18
        Me.Label18.Text = "b"
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(8, 72)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(17, 17)
        Me.Label19.TabIndex = 17
        Me.Label19.Text = "c"
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(8, 96)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(17, 17)
        Me.Label20.TabIndex = 16
        Me.Label20.Text = "d"
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(8, 120)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(17, 17)
        Me.Label21.TabIndex = 15
        Me.Label21.Text = "e"
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(8, 144)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(17, 17)
        Me.Label22.TabIndex = 14
        Me.Label22.Text = "f"
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.SystemColors.Control
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(8, 168)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(17, 17)
        Me.Label23.TabIndex = 13
        Me.Label23.Text = "g"
        '
        'Command2
        '
        Me.Command2.BackColor = System.Drawing.SystemColors.Control
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Location = New System.Drawing.Point(272, 336)
        Me.Command2.Name = "Command2"
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(97, 25)
        Me.Command2.TabIndex = 3
        Me.Command2.Text = "キャンセル"
        Me.Command2.UseVisualStyleBackColor = False
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(200, 336)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(57, 25)
        Me.Command1.TabIndex = 2
        Me.Command1.Text = "登録"
        Me.Command1.UseVisualStyleBackColor = False
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame1.Controls.Add(Me.Text1)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(72, 40)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(217, 41)
        Me.Frame1.TabIndex = 0
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "サッシフレーム名称"
        '
        'Text1
        '
        Me.Text1.AcceptsReturn = True
        Me.Text1.BackColor = System.Drawing.SystemColors.Window
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.Location = New System.Drawing.Point(24, 16)
        Me.Text1.MaxLength = 0
        Me.Text1.Name = "Text1"
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.Size = New System.Drawing.Size(169, 18)
        Me.Text1.TabIndex = 1
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(112, 288)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(153, 41)
        Me.Frame2.TabIndex = 51
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "フレーム日射吸収率"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(96, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(185, 25)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Label1"
        '
        'frmSassiTuika
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(376, 369)
        Me.Controls.Add(Me.txtFrameNisya)
        Me.Controls.Add(Me.Frame9)
        Me.Controls.Add(Me.Frame10)
        Me.Controls.Add(Me.Frame11)
        Me.Controls.Add(Me.Command2)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Location = New System.Drawing.Point(3, 29)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSassiTuika"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.Text = "新規サッシフレーム登録"
        Me.Frame9.ResumeLayout(False)
        Me.Frame10.ResumeLayout(False)
        Me.Frame11.ResumeLayout(False)
        Me.Frame1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
