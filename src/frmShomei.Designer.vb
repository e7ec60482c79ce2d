<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class frmShomei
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
	Public WithEvents cboShomei As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents txt5 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents cboSHDayOnTime As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboSHDayOffTime As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboSHEndOnTime As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboSHEndOffTime As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboSHSatDayOnTime As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboSHSatDayOffTime As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboSHSatEndOnTime As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboSHSatEndOffTime As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboSHSunDayOnTime As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboSHSunDayOffTime As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboSHSunEndOnTime As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboSHSunEndOffTime As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents Text1 As System.Windows.Forms.TextBox
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Button1 As System.Windows.Forms.Button
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.txt1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txt2 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.cboShomei = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.txt5 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.cboSHDayOnTime = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboSHDayOffTime = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboSHEndOnTime = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboSHEndOffTime = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboSHSatDayOnTime = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboSHSatDayOffTime = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboSHSatEndOnTime = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboSHSatEndOffTime = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboSHSunDayOnTime = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboSHSunDayOffTime = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboSHSunEndOnTime = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboSHSunEndOffTime = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		CType(Me.txt1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboShomei, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboSHDayOnTime, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboSHDayOffTime, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboSHEndOnTime, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboSHEndOffTime, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboSHSatDayOnTime, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboSHSatDayOffTime, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboSHSatEndOnTime, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboSHSatEndOffTime, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboSHSunDayOnTime, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboSHSunDayOffTime, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboSHSunEndOnTime, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboSHSunEndOffTime, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		Place(Me, New System.Windows.Forms.Label, "lblText1", 12, 15, 70, "データの数")
		Me.Text1 = Place(Me, New System.Windows.Forms.TextBox, "Text1", 84, 12, 60)
		Place(Me, New System.Windows.Forms.Label, "lbltxt1", 36, 44, 90, "名称")
		Place(Me, New System.Windows.Forms.Label, "lbltxt2", 128, 44, 56, "番号")
		Place(Me, New System.Windows.Forms.Label, "lblcboShomei", 186, 44, 110, "器具種類")
		Place(Me, New System.Windows.Forms.Label, "lbltxt5", 298, 44, 56, "消費電力")
		Place(Me, New System.Windows.Forms.Label, "lblcboSHDayOnTime", 356, 44, 52, "平日①開始")
		Place(Me, New System.Windows.Forms.Label, "lblcboSHDayOffTime", 410, 44, 52, "平日①終了")
		Place(Me, New System.Windows.Forms.Label, "lblcboSHEndOnTime", 464, 44, 52, "平日②開始")
		Place(Me, New System.Windows.Forms.Label, "lblcboSHEndOffTime", 518, 44, 52, "平日②終了")
		Place(Me, New System.Windows.Forms.Label, "lblcboSHSatDayOnTime", 572, 44, 52, "土①開始")
		Place(Me, New System.Windows.Forms.Label, "lblcboSHSatDayOffTime", 626, 44, 52, "土①終了")
		Place(Me, New System.Windows.Forms.Label, "lblcboSHSatEndOnTime", 680, 44, 52, "土②開始")
		Place(Me, New System.Windows.Forms.Label, "lblcboSHSatEndOffTime", 734, 44, 52, "土②終了")
		Place(Me, New System.Windows.Forms.Label, "lblcboSHSunDayOnTime", 788, 44, 52, "日①開始")
		Place(Me, New System.Windows.Forms.Label, "lblcboSHSunDayOffTime", 842, 44, 52, "日①終了")
		Place(Me, New System.Windows.Forms.Label, "lblcboSHSunEndOnTime", 896, 44, 52, "日②開始")
		Place(Me, New System.Windows.Forms.Label, "lblcboSHSunEndOffTime", 950, 44, 52, "日②終了")
		Dim i As Short
		For i = 0 To 7
			Place(Me, New System.Windows.Forms.Label, "lblNo" & i, 12, 69 + 24 * i, 22, CStr(i + 1))
			Me.txt1.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt1_" & i, 36, 66 + 24 * i, 90), i)
			Me.txt2.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt2_" & i, 128, 66 + 24 * i, 56), i)
			Me.cboShomei.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboShomei_" & i, 186, 66 + 24 * i, 110), i)
			Me.txt5.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt5_" & i, 298, 66 + 24 * i, 56), i)
			Me.cboSHDayOnTime.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboSHDayOnTime_" & i, 356, 66 + 24 * i, 52), i)
			Me.cboSHDayOffTime.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboSHDayOffTime_" & i, 410, 66 + 24 * i, 52), i)
			Me.cboSHEndOnTime.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboSHEndOnTime_" & i, 464, 66 + 24 * i, 52), i)
			Me.cboSHEndOffTime.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboSHEndOffTime_" & i, 518, 66 + 24 * i, 52), i)
			Me.cboSHSatDayOnTime.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboSHSatDayOnTime_" & i, 572, 66 + 24 * i, 52), i)
			Me.cboSHSatDayOffTime.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboSHSatDayOffTime_" & i, 626, 66 + 24 * i, 52), i)
			Me.cboSHSatEndOnTime.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboSHSatEndOnTime_" & i, 680, 66 + 24 * i, 52), i)
			Me.cboSHSatEndOffTime.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboSHSatEndOffTime_" & i, 734, 66 + 24 * i, 52), i)
			Me.cboSHSunDayOnTime.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboSHSunDayOnTime_" & i, 788, 66 + 24 * i, 52), i)
			Me.cboSHSunDayOffTime.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboSHSunDayOffTime_" & i, 842, 66 + 24 * i, 52), i)
			Me.cboSHSunEndOnTime.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboSHSunEndOnTime_" & i, 896, 66 + 24 * i, 52), i)
			Me.cboSHSunEndOffTime.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboSHSunEndOffTime_" & i, 950, 66 + 24 * i, 52), i)
		Next
		Me.Command1 = Place(Me, New System.Windows.Forms.Button, "Command1", 12, 270, 160, "照明器具データ入力終了")
		Me.Button1 = Place(Me, New System.Windows.Forms.Button, "Button1", 184, 270, 160, "照明器具データ入力無し")
		Me.ClientSize = New System.Drawing.Size(1016, 306)
		Me.Name = "frmShomei"
		Me.Text = "照明器具"
		CType(Me.txt1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboShomei, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboSHDayOnTime, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboSHDayOffTime, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboSHEndOnTime, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboSHEndOffTime, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboSHSatDayOnTime, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboSHSatDayOffTime, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboSHSatEndOnTime, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboSHSatEndOffTime, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboSHSunDayOnTime, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboSHSunDayOffTime, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboSHSunEndOnTime, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboSHSunEndOffTime, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
	End Sub
End Class
