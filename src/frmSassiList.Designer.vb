<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmSassiList
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		InitializeComponent()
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
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents Option1 As System.Windows.Forms.RadioButton
	Public WithEvents Option2 As System.Windows.Forms.RadioButton
	Public WithEvents Option3 As System.Windows.Forms.RadioButton
	Public WithEvents List1 As System.Windows.Forms.ListBox
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents txtA As System.Windows.Forms.TextBox
	Public WithEvents txtB As System.Windows.Forms.TextBox
	Public WithEvents txtC As System.Windows.Forms.TextBox
	Public WithEvents txtD As System.Windows.Forms.TextBox
	Public WithEvents txtE As System.Windows.Forms.TextBox
	Public WithEvents txtF As System.Windows.Forms.TextBox
	Public WithEvents txtG As System.Windows.Forms.TextBox
	Public WithEvents txtGA As System.Windows.Forms.TextBox
	Public WithEvents txtGB As System.Windows.Forms.TextBox
	Public WithEvents txtGC As System.Windows.Forms.TextBox
	Public WithEvents txtGD As System.Windows.Forms.TextBox
	Public WithEvents txtGE As System.Windows.Forms.TextBox
	Public WithEvents txtGF As System.Windows.Forms.TextBox
	Public WithEvents txtGG As System.Windows.Forms.TextBox
	Public WithEvents txtUA As System.Windows.Forms.TextBox
	Public WithEvents txtUB As System.Windows.Forms.TextBox
	Public WithEvents txtUC As System.Windows.Forms.TextBox
	Public WithEvents txtUD As System.Windows.Forms.TextBox
	Public WithEvents txtUE As System.Windows.Forms.TextBox
	Public WithEvents txtUF As System.Windows.Forms.TextBox
	Public WithEvents txtUG As System.Windows.Forms.TextBox
	Public WithEvents txtFrameNisya As System.Windows.Forms.TextBox
	Public WithEvents Frame3 As System.Windows.Forms.GroupBox
	Public WithEvents txtW As System.Windows.Forms.TextBox
	Public WithEvents txtH As System.Windows.Forms.TextBox
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents Command3 As System.Windows.Forms.Button

	''' <summary>Places control c in parent p; boxes in Frame2 only show list values.</summary>
	Private Sub Put(ByVal p As System.Windows.Forms.Control, ByVal c As System.Windows.Forms.Control, ByVal name As String, ByVal x As Integer, ByVal y As Integer, ByVal w As Integer, ByVal text As String)
		c.Name = name
		c.Location = New System.Drawing.Point(x, y)
		c.Size = New System.Drawing.Size(w, If(TypeOf c Is System.Windows.Forms.Button, 28, 22))
		c.Text = text
		If TypeOf c Is System.Windows.Forms.TextBox And p Is Me.Frame2 Then CType(c, System.Windows.Forms.TextBox).ReadOnly = True
		p.Controls.Add(c)
	End Sub

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.Frame1 = New System.Windows.Forms.GroupBox()
		Me.Option1 = New System.Windows.Forms.RadioButton()
		Me.Option2 = New System.Windows.Forms.RadioButton()
		Me.Option3 = New System.Windows.Forms.RadioButton()
		Me.List1 = New System.Windows.Forms.ListBox()
		Me.Frame2 = New System.Windows.Forms.GroupBox()
		Me.txtA = New System.Windows.Forms.TextBox()
		Me.txtB = New System.Windows.Forms.TextBox()
		Me.txtC = New System.Windows.Forms.TextBox()
		Me.txtD = New System.Windows.Forms.TextBox()
		Me.txtE = New System.Windows.Forms.TextBox()
		Me.txtF = New System.Windows.Forms.TextBox()
		Me.txtG = New System.Windows.Forms.TextBox()
		Me.txtGA = New System.Windows.Forms.TextBox()
		Me.txtGB = New System.Windows.Forms.TextBox()
		Me.txtGC = New System.Windows.Forms.TextBox()
		Me.txtGD = New System.Windows.Forms.TextBox()
		Me.txtGE = New System.Windows.Forms.TextBox()
		Me.txtGF = New System.Windows.Forms.TextBox()
		Me.txtGG = New System.Windows.Forms.TextBox()
		Me.txtUA = New System.Windows.Forms.TextBox()
		Me.txtUB = New System.Windows.Forms.TextBox()
		Me.txtUC = New System.Windows.Forms.TextBox()
		Me.txtUD = New System.Windows.Forms.TextBox()
		Me.txtUE = New System.Windows.Forms.TextBox()
		Me.txtUF = New System.Windows.Forms.TextBox()
		Me.txtUG = New System.Windows.Forms.TextBox()
		Me.txtFrameNisya = New System.Windows.Forms.TextBox()
		Me.Frame3 = New System.Windows.Forms.GroupBox()
		Me.txtW = New System.Windows.Forms.TextBox()
		Me.txtH = New System.Windows.Forms.TextBox()
		Me.Command1 = New System.Windows.Forms.Button()
		Me.Command2 = New System.Windows.Forms.Button()
		Me.Command3 = New System.Windows.Forms.Button()
		Me.SuspendLayout()
		Me.Frame1.Location = New System.Drawing.Point(12, 8)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.Size = New System.Drawing.Size(500, 50)
		Me.Frame1.Text = "窓種"
		Put(Me.Frame1, Me.Option1, "Option1", 12, 20, 120, "FIX窓")
		Put(Me.Frame1, Me.Option2, "Option2", 150, 20, 120, "内倒し窓")
		Put(Me.Frame1, Me.Option3, "Option3", 290, 20, 160, "たてすべり出し窓")
		Put(Me, Me.List1, "List1", 12, 66, 500, "")
		Me.List1.Size = New System.Drawing.Size(500, 120)
		Me.Frame2.Location = New System.Drawing.Point(12, 192)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.Size = New System.Drawing.Size(500, 172)
		Me.Frame2.Text = "サッシフレーム"
		Put(Me.Frame2, New System.Windows.Forms.Label(), "", 142, 22, 30, "a")
		Put(Me.Frame2, New System.Windows.Forms.Label(), "", 194, 22, 30, "b")
		Put(Me.Frame2, New System.Windows.Forms.Label(), "", 246, 22, 30, "c")
		Put(Me.Frame2, New System.Windows.Forms.Label(), "", 298, 22, 30, "d")
		Put(Me.Frame2, New System.Windows.Forms.Label(), "", 350, 22, 30, "e")
		Put(Me.Frame2, New System.Windows.Forms.Label(), "", 402, 22, 30, "f")
		Put(Me.Frame2, New System.Windows.Forms.Label(), "", 454, 22, 30, "g")
		Put(Me.Frame2, New System.Windows.Forms.Label(), "", 8, 47, 110, "見付け寸法(mm)")
		Put(Me.Frame2, Me.txtA, "txtA", 124, 44, 48, "")
		Put(Me.Frame2, Me.txtB, "txtB", 176, 44, 48, "")
		Put(Me.Frame2, Me.txtC, "txtC", 228, 44, 48, "")
		Put(Me.Frame2, Me.txtD, "txtD", 280, 44, 48, "")
		Put(Me.Frame2, Me.txtE, "txtE", 332, 44, 48, "")
		Put(Me.Frame2, Me.txtF, "txtF", 384, 44, 48, "")
		Put(Me.Frame2, Me.txtG, "txtG", 436, 44, 48, "")
		Put(Me.Frame2, New System.Windows.Forms.Label(), "", 8, 77, 110, "外部露出長さ(mm)")
		Put(Me.Frame2, Me.txtGA, "txtGA", 124, 74, 48, "")
		Put(Me.Frame2, Me.txtGB, "txtGB", 176, 74, 48, "")
		Put(Me.Frame2, Me.txtGC, "txtGC", 228, 74, 48, "")
		Put(Me.Frame2, Me.txtGD, "txtGD", 280, 74, 48, "")
		Put(Me.Frame2, Me.txtGE, "txtGE", 332, 74, 48, "")
		Put(Me.Frame2, Me.txtGF, "txtGF", 384, 74, 48, "")
		Put(Me.Frame2, Me.txtGG, "txtGG", 436, 74, 48, "")
		Put(Me.Frame2, New System.Windows.Forms.Label(), "", 8, 107, 110, "フレームＵ値")
		Put(Me.Frame2, Me.txtUA, "txtUA", 124, 104, 48, "")
		Put(Me.Frame2, Me.txtUB, "txtUB", 176, 104, 48, "")
		Put(Me.Frame2, Me.txtUC, "txtUC", 228, 104, 48, "")
		Put(Me.Frame2, Me.txtUD, "txtUD", 280, 104, 48, "")
		Put(Me.Frame2, Me.txtUE, "txtUE", 332, 104, 48, "")
		Put(Me.Frame2, Me.txtUF, "txtUF", 384, 104, 48, "")
		Put(Me.Frame2, Me.txtUG, "txtUG", 436, 104, 48, "")
		Put(Me.Frame2, New System.Windows.Forms.Label(), "", 8, 137, 180, "フレーム日射吸収率")
		Put(Me.Frame2, Me.txtFrameNisya, "txtFrameNisya", 196, 134, 60, "")
		Me.Frame3.Location = New System.Drawing.Point(12, 370)
		Me.Frame3.Name = "Frame3"
		Me.Frame3.Size = New System.Drawing.Size(500, 50)
		Me.Frame3.Text = "開口部寸法"
		Put(Me.Frame3, New System.Windows.Forms.Label(), "", 12, 23, 110, "開口部幅W(m)")
		Put(Me.Frame3, Me.txtW, "txtW", 124, 20, 80, "")
		Put(Me.Frame3, New System.Windows.Forms.Label(), "", 240, 23, 110, "開口部高H(m)")
		Put(Me.Frame3, Me.txtH, "txtH", 352, 20, 80, "")
		Put(Me, Me.Command1, "Command1", 200, 430, 96, "決定")
		Put(Me, Me.Command2, "Command2", 308, 430, 96, "追加")
		Put(Me, Me.Command3, "Command3", 416, 430, 96, "キャンセル")
		Me.Controls.Add(Me.Frame1)
		Me.Controls.Add(Me.Frame2)
		Me.Controls.Add(Me.Frame3)
		Me.ClientSize = New System.Drawing.Size(524, 470)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmSassiList"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "サッシリスト"
		Me.ResumeLayout(False)
	End Sub
#End Region
End Class
