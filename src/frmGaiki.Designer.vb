<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class frmGaiki
	Inherits System.Windows.Forms.Form
	Public Sub New()
		MyBase.New()
		InitializeComponent()
		Me.MdiParent = MDIForm1
	End Sub
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	Private components As System.ComponentModel.IContainer
	Public WithEvents txt1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txt2 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txt5 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents _txt1_0 As System.Windows.Forms.TextBox
	Public WithEvents _txt2_0 As System.Windows.Forms.TextBox
	Public WithEvents _txt5_0 As System.Windows.Forms.TextBox
	Public WithEvents cboGDayStartTime As System.Windows.Forms.ComboBox
	Public WithEvents cboGDayEndTime As System.Windows.Forms.ComboBox
	Public WithEvents cboGEndStartTime As System.Windows.Forms.ComboBox
	Public WithEvents cboGEndEndTime As System.Windows.Forms.ComboBox
	Public WithEvents cboGSatDayStartTime As System.Windows.Forms.ComboBox
	Public WithEvents cboGSatDayEndTime As System.Windows.Forms.ComboBox
	Public WithEvents cboGSatEndStartTime As System.Windows.Forms.ComboBox
	Public WithEvents cboGSatEndEndTime As System.Windows.Forms.ComboBox
	Public WithEvents cboGSunDayStartTime As System.Windows.Forms.ComboBox
	Public WithEvents cboGSunDayEndTime As System.Windows.Forms.ComboBox
	Public WithEvents cboGSunEndStartTime As System.Windows.Forms.ComboBox
	Public WithEvents cboGSunEndEndTime As System.Windows.Forms.ComboBox
	Public WithEvents _txt1_1 As System.Windows.Forms.TextBox
	Public WithEvents _txt2_1 As System.Windows.Forms.TextBox
	Public WithEvents _txt5_1 As System.Windows.Forms.TextBox
	Public WithEvents cboGDayStartTime2 As System.Windows.Forms.ComboBox
	Public WithEvents cboGDayEndTime2 As System.Windows.Forms.ComboBox
	Public WithEvents cboGEndStartTime2 As System.Windows.Forms.ComboBox
	Public WithEvents cboGEndEndTime2 As System.Windows.Forms.ComboBox
	Public WithEvents cboGSatDayStartTime2 As System.Windows.Forms.ComboBox
	Public WithEvents cboGSatDayEndTime2 As System.Windows.Forms.ComboBox
	Public WithEvents cboGSatEndStartTime2 As System.Windows.Forms.ComboBox
	Public WithEvents cboGSatEndEndTime2 As System.Windows.Forms.ComboBox
	Public WithEvents cboGSunDayStartTime2 As System.Windows.Forms.ComboBox
	Public WithEvents cboGSunDayEndTime2 As System.Windows.Forms.ComboBox
	Public WithEvents cboGSunEndStartTime2 As System.Windows.Forms.ComboBox
	Public WithEvents cboGSunEndEndTime2 As System.Windows.Forms.ComboBox
	Public WithEvents _txt1_2 As System.Windows.Forms.TextBox
	Public WithEvents _txt2_2 As System.Windows.Forms.TextBox
	Public WithEvents _txt5_2 As System.Windows.Forms.TextBox
	Public WithEvents cboGDayStartTime3 As System.Windows.Forms.ComboBox
	Public WithEvents cboGDayEndTime3 As System.Windows.Forms.ComboBox
	Public WithEvents cboGEndStartTime3 As System.Windows.Forms.ComboBox
	Public WithEvents cboGEndEndTime3 As System.Windows.Forms.ComboBox
	Public WithEvents cboGSatDayStartTime3 As System.Windows.Forms.ComboBox
	Public WithEvents cboGSatDayEndTime3 As System.Windows.Forms.ComboBox
	Public WithEvents cboGSatEndStartTime3 As System.Windows.Forms.ComboBox
	Public WithEvents cboGSatEndEndTime3 As System.Windows.Forms.ComboBox
	Public WithEvents cboGSunDayStartTime3 As System.Windows.Forms.ComboBox
	Public WithEvents cboGSunDayEndTime3 As System.Windows.Forms.ComboBox
	Public WithEvents cboGSunEndStartTime3 As System.Windows.Forms.ComboBox
	Public WithEvents cboGSunEndEndTime3 As System.Windows.Forms.ComboBox
	Public WithEvents Text1 As System.Windows.Forms.TextBox
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Button1 As System.Windows.Forms.Button
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.txt1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txt2 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txt5 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		CType(Me.txt1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt5, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		Place(Me, New System.Windows.Forms.Label, "lblText1", 12, 15, 70, "データの数")
		Me.Text1 = Place(Me, New System.Windows.Forms.TextBox, "Text1", 84, 12, 60)
		Place(Me, New System.Windows.Forms.Label, "lbltxt1", 36, 44, 90, "名称")
		Place(Me, New System.Windows.Forms.Label, "lbltxt2", 128, 44, 56, "番号")
		Place(Me, New System.Windows.Forms.Label, "lbltxt5", 186, 44, 56, "外気量")
		Place(Me, New System.Windows.Forms.Label, "lblcboGDayStartTime", 244, 44, 52, "平日①開始")
		Place(Me, New System.Windows.Forms.Label, "lblcboGDayEndTime", 298, 44, 52, "平日①終了")
		Place(Me, New System.Windows.Forms.Label, "lblcboGEndStartTime", 352, 44, 52, "平日②開始")
		Place(Me, New System.Windows.Forms.Label, "lblcboGEndEndTime", 406, 44, 52, "平日②終了")
		Place(Me, New System.Windows.Forms.Label, "lblcboGSatDayStartTime", 460, 44, 52, "土①開始")
		Place(Me, New System.Windows.Forms.Label, "lblcboGSatDayEndTime", 514, 44, 52, "土①終了")
		Place(Me, New System.Windows.Forms.Label, "lblcboGSatEndStartTime", 568, 44, 52, "土②開始")
		Place(Me, New System.Windows.Forms.Label, "lblcboGSatEndEndTime", 622, 44, 52, "土②終了")
		Place(Me, New System.Windows.Forms.Label, "lblcboGSunDayStartTime", 676, 44, 52, "日①開始")
		Place(Me, New System.Windows.Forms.Label, "lblcboGSunDayEndTime", 730, 44, 52, "日①終了")
		Place(Me, New System.Windows.Forms.Label, "lblcboGSunEndStartTime", 784, 44, 52, "日②開始")
		Place(Me, New System.Windows.Forms.Label, "lblcboGSunEndEndTime", 838, 44, 52, "日②終了")
		Place(Me, New System.Windows.Forms.Label, "lblNo0", 12, 69, 22, "1")
		Me._txt1_0 = Place(Me, New System.Windows.Forms.TextBox, "_txt1_0", 36, 66, 90)
		Me.txt1.SetIndex(Me._txt1_0, 0)
		Me._txt2_0 = Place(Me, New System.Windows.Forms.TextBox, "_txt2_0", 128, 66, 56)
		Me.txt2.SetIndex(Me._txt2_0, 0)
		Me._txt5_0 = Place(Me, New System.Windows.Forms.TextBox, "_txt5_0", 186, 66, 56)
		Me.txt5.SetIndex(Me._txt5_0, 0)
		Me.cboGDayStartTime = Place(Me, New System.Windows.Forms.ComboBox, "cboGDayStartTime", 244, 66, 52)
		Me.cboGDayEndTime = Place(Me, New System.Windows.Forms.ComboBox, "cboGDayEndTime", 298, 66, 52)
		Me.cboGEndStartTime = Place(Me, New System.Windows.Forms.ComboBox, "cboGEndStartTime", 352, 66, 52)
		Me.cboGEndEndTime = Place(Me, New System.Windows.Forms.ComboBox, "cboGEndEndTime", 406, 66, 52)
		Me.cboGSatDayStartTime = Place(Me, New System.Windows.Forms.ComboBox, "cboGSatDayStartTime", 460, 66, 52)
		Me.cboGSatDayEndTime = Place(Me, New System.Windows.Forms.ComboBox, "cboGSatDayEndTime", 514, 66, 52)
		Me.cboGSatEndStartTime = Place(Me, New System.Windows.Forms.ComboBox, "cboGSatEndStartTime", 568, 66, 52)
		Me.cboGSatEndEndTime = Place(Me, New System.Windows.Forms.ComboBox, "cboGSatEndEndTime", 622, 66, 52)
		Me.cboGSunDayStartTime = Place(Me, New System.Windows.Forms.ComboBox, "cboGSunDayStartTime", 676, 66, 52)
		Me.cboGSunDayEndTime = Place(Me, New System.Windows.Forms.ComboBox, "cboGSunDayEndTime", 730, 66, 52)
		Me.cboGSunEndStartTime = Place(Me, New System.Windows.Forms.ComboBox, "cboGSunEndStartTime", 784, 66, 52)
		Me.cboGSunEndEndTime = Place(Me, New System.Windows.Forms.ComboBox, "cboGSunEndEndTime", 838, 66, 52)
		Place(Me, New System.Windows.Forms.Label, "lblNo1", 12, 93, 22, "2")
		Me._txt1_1 = Place(Me, New System.Windows.Forms.TextBox, "_txt1_1", 36, 90, 90)
		Me.txt1.SetIndex(Me._txt1_1, 1)
		Me._txt2_1 = Place(Me, New System.Windows.Forms.TextBox, "_txt2_1", 128, 90, 56)
		Me.txt2.SetIndex(Me._txt2_1, 1)
		Me._txt5_1 = Place(Me, New System.Windows.Forms.TextBox, "_txt5_1", 186, 90, 56)
		Me.txt5.SetIndex(Me._txt5_1, 1)
		Me.cboGDayStartTime2 = Place(Me, New System.Windows.Forms.ComboBox, "cboGDayStartTime2", 244, 90, 52)
		Me.cboGDayEndTime2 = Place(Me, New System.Windows.Forms.ComboBox, "cboGDayEndTime2", 298, 90, 52)
		Me.cboGEndStartTime2 = Place(Me, New System.Windows.Forms.ComboBox, "cboGEndStartTime2", 352, 90, 52)
		Me.cboGEndEndTime2 = Place(Me, New System.Windows.Forms.ComboBox, "cboGEndEndTime2", 406, 90, 52)
		Me.cboGSatDayStartTime2 = Place(Me, New System.Windows.Forms.ComboBox, "cboGSatDayStartTime2", 460, 90, 52)
		Me.cboGSatDayEndTime2 = Place(Me, New System.Windows.Forms.ComboBox, "cboGSatDayEndTime2", 514, 90, 52)
		Me.cboGSatEndStartTime2 = Place(Me, New System.Windows.Forms.ComboBox, "cboGSatEndStartTime2", 568, 90, 52)
		Me.cboGSatEndEndTime2 = Place(Me, New System.Windows.Forms.ComboBox, "cboGSatEndEndTime2", 622, 90, 52)
		Me.cboGSunDayStartTime2 = Place(Me, New System.Windows.Forms.ComboBox, "cboGSunDayStartTime2", 676, 90, 52)
		Me.cboGSunDayEndTime2 = Place(Me, New System.Windows.Forms.ComboBox, "cboGSunDayEndTime2", 730, 90, 52)
		Me.cboGSunEndStartTime2 = Place(Me, New System.Windows.Forms.ComboBox, "cboGSunEndStartTime2", 784, 90, 52)
		Me.cboGSunEndEndTime2 = Place(Me, New System.Windows.Forms.ComboBox, "cboGSunEndEndTime2", 838, 90, 52)
		Place(Me, New System.Windows.Forms.Label, "lblNo2", 12, 117, 22, "3")
		Me._txt1_2 = Place(Me, New System.Windows.Forms.TextBox, "_txt1_2", 36, 114, 90)
		Me.txt1.SetIndex(Me._txt1_2, 2)
		Me._txt2_2 = Place(Me, New System.Windows.Forms.TextBox, "_txt2_2", 128, 114, 56)
		Me.txt2.SetIndex(Me._txt2_2, 2)
		Me._txt5_2 = Place(Me, New System.Windows.Forms.TextBox, "_txt5_2", 186, 114, 56)
		Me.txt5.SetIndex(Me._txt5_2, 2)
		Me.cboGDayStartTime3 = Place(Me, New System.Windows.Forms.ComboBox, "cboGDayStartTime3", 244, 114, 52)
		Me.cboGDayEndTime3 = Place(Me, New System.Windows.Forms.ComboBox, "cboGDayEndTime3", 298, 114, 52)
		Me.cboGEndStartTime3 = Place(Me, New System.Windows.Forms.ComboBox, "cboGEndStartTime3", 352, 114, 52)
		Me.cboGEndEndTime3 = Place(Me, New System.Windows.Forms.ComboBox, "cboGEndEndTime3", 406, 114, 52)
		Me.cboGSatDayStartTime3 = Place(Me, New System.Windows.Forms.ComboBox, "cboGSatDayStartTime3", 460, 114, 52)
		Me.cboGSatDayEndTime3 = Place(Me, New System.Windows.Forms.ComboBox, "cboGSatDayEndTime3", 514, 114, 52)
		Me.cboGSatEndStartTime3 = Place(Me, New System.Windows.Forms.ComboBox, "cboGSatEndStartTime3", 568, 114, 52)
		Me.cboGSatEndEndTime3 = Place(Me, New System.Windows.Forms.ComboBox, "cboGSatEndEndTime3", 622, 114, 52)
		Me.cboGSunDayStartTime3 = Place(Me, New System.Windows.Forms.ComboBox, "cboGSunDayStartTime3", 676, 114, 52)
		Me.cboGSunDayEndTime3 = Place(Me, New System.Windows.Forms.ComboBox, "cboGSunDayEndTime3", 730, 114, 52)
		Me.cboGSunEndStartTime3 = Place(Me, New System.Windows.Forms.ComboBox, "cboGSunEndStartTime3", 784, 114, 52)
		Me.cboGSunEndEndTime3 = Place(Me, New System.Windows.Forms.ComboBox, "cboGSunEndEndTime3", 838, 114, 52)
		Me.Command1 = Place(Me, New System.Windows.Forms.Button, "Command1", 12, 150, 160, "外気データ入力終了")
		Me.Button1 = Place(Me, New System.Windows.Forms.Button, "Button1", 184, 150, 160, "外気データ入力無し")
		Me.ClientSize = New System.Drawing.Size(904, 186)
		Me.Name = "frmGaiki"
		Me.Text = "外気"
		CType(Me.txt1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt5, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
	End Sub
End Class
