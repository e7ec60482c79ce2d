<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class frmJintai1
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
	Public WithEvents txt6 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txt7 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents cboJDayInTime As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboJDayOutTime As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboJEndInTime As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboJEndOutTime As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboJSatInTime As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboJSatOutTime As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboJSunInTime As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboJSunOutTime As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboJSatEndInTime As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboJSatEndOutTime As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboJSunEndInTime As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboJSunEndOutTime As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents Text1 As System.Windows.Forms.TextBox
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Button1 As System.Windows.Forms.Button
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.txt1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txt2 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txt5 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txt6 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txt7 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.cboJDayInTime = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboJDayOutTime = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboJEndInTime = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboJEndOutTime = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboJSatInTime = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboJSatOutTime = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboJSunInTime = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboJSunOutTime = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboJSatEndInTime = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboJSatEndOutTime = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboJSunEndInTime = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboJSunEndOutTime = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		CType(Me.txt1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboJDayInTime, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboJDayOutTime, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboJEndInTime, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboJEndOutTime, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboJSatInTime, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboJSatOutTime, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboJSunInTime, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboJSunOutTime, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboJSatEndInTime, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboJSatEndOutTime, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboJSunEndInTime, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboJSunEndOutTime, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		Place(Me, New System.Windows.Forms.Label, "lblText1", 12, 15, 70, "データの数")
		Me.Text1 = Place(Me, New System.Windows.Forms.TextBox, "Text1", 84, 12, 60)
		Place(Me, New System.Windows.Forms.Label, "lbltxt1", 36, 44, 90, "名称")
		Place(Me, New System.Windows.Forms.Label, "lbltxt2", 128, 44, 56, "番号")
		Place(Me, New System.Windows.Forms.Label, "lbltxt5", 186, 44, 56, "人数")
		Place(Me, New System.Windows.Forms.Label, "lbltxt6", 244, 44, 56, "値1")
		Place(Me, New System.Windows.Forms.Label, "lbltxt7", 302, 44, 56, "値2")
		Place(Me, New System.Windows.Forms.Label, "lblcboJDayInTime", 360, 44, 52, "平日①開始")
		Place(Me, New System.Windows.Forms.Label, "lblcboJDayOutTime", 414, 44, 52, "平日①終了")
		Place(Me, New System.Windows.Forms.Label, "lblcboJEndInTime", 468, 44, 52, "平日②開始")
		Place(Me, New System.Windows.Forms.Label, "lblcboJEndOutTime", 522, 44, 52, "平日②終了")
		Place(Me, New System.Windows.Forms.Label, "lblcboJSatInTime", 576, 44, 52, "土①開始")
		Place(Me, New System.Windows.Forms.Label, "lblcboJSatOutTime", 630, 44, 52, "土①終了")
		Place(Me, New System.Windows.Forms.Label, "lblcboJSunInTime", 684, 44, 52, "日①開始")
		Place(Me, New System.Windows.Forms.Label, "lblcboJSunOutTime", 738, 44, 52, "日①終了")
		Place(Me, New System.Windows.Forms.Label, "lblcboJSatEndInTime", 792, 44, 52, "土②開始")
		Place(Me, New System.Windows.Forms.Label, "lblcboJSatEndOutTime", 846, 44, 52, "土②終了")
		Place(Me, New System.Windows.Forms.Label, "lblcboJSunEndInTime", 900, 44, 52, "日②開始")
		Place(Me, New System.Windows.Forms.Label, "lblcboJSunEndOutTime", 954, 44, 52, "日②終了")
		Dim i As Short
		For i = 0 To 11
			Place(Me, New System.Windows.Forms.Label, "lblNo" & i, 12, 69 + 24 * i, 22, CStr(i + 1))
			Me.txt1.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt1_" & i, 36, 66 + 24 * i, 90), i)
			Me.txt2.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt2_" & i, 128, 66 + 24 * i, 56), i)
			Me.txt5.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt5_" & i, 186, 66 + 24 * i, 56), i)
			Me.txt6.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt6_" & i, 244, 66 + 24 * i, 56), i)
			Me.txt7.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt7_" & i, 302, 66 + 24 * i, 56), i)
			Me.cboJDayInTime.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboJDayInTime_" & i, 360, 66 + 24 * i, 52), i)
			Me.cboJDayOutTime.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboJDayOutTime_" & i, 414, 66 + 24 * i, 52), i)
			Me.cboJEndInTime.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboJEndInTime_" & i, 468, 66 + 24 * i, 52), i)
			Me.cboJEndOutTime.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboJEndOutTime_" & i, 522, 66 + 24 * i, 52), i)
			Me.cboJSatInTime.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboJSatInTime_" & i, 576, 66 + 24 * i, 52), i)
			Me.cboJSatOutTime.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboJSatOutTime_" & i, 630, 66 + 24 * i, 52), i)
			Me.cboJSunInTime.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboJSunInTime_" & i, 684, 66 + 24 * i, 52), i)
			Me.cboJSunOutTime.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboJSunOutTime_" & i, 738, 66 + 24 * i, 52), i)
			Me.cboJSatEndInTime.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboJSatEndInTime_" & i, 792, 66 + 24 * i, 52), i)
			Me.cboJSatEndOutTime.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboJSatEndOutTime_" & i, 846, 66 + 24 * i, 52), i)
			Me.cboJSunEndInTime.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboJSunEndInTime_" & i, 900, 66 + 24 * i, 52), i)
			Me.cboJSunEndOutTime.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboJSunEndOutTime_" & i, 954, 66 + 24 * i, 52), i)
		Next
		Me.Command1 = Place(Me, New System.Windows.Forms.Button, "Command1", 12, 366, 160, "人体データ入力終了")
		Me.Button1 = Place(Me, New System.Windows.Forms.Button, "Button1", 184, 366, 160, "人体データ入力無し")
		Me.ClientSize = New System.Drawing.Size(1020, 402)
		Me.Name = "frmJintai1"
		Me.Text = "人体"
		CType(Me.txt1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboJDayInTime, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboJDayOutTime, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboJEndInTime, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboJEndOutTime, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboJSatInTime, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboJSatOutTime, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboJSunInTime, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboJSunOutTime, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboJSatEndInTime, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboJSatEndOutTime, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboJSunEndInTime, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboJSunEndOutTime, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
	End Sub
End Class
