<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class frmSukima2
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
	Public WithEvents cboSKDayStartTime As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboSKDayEndTime As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboSKEndStartTime As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboSKEndEndTime As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboSKSatDayStartTime As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboSKSatDayEndTime As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboSKSatEndStartTime As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboSKSatEndEndTime As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboSKSunDayStartTime As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboSKSunDayEndTime As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboSKSunEndStartTime As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboSKSunEndEndTime As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents txt3 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents Text1 As System.Windows.Forms.TextBox
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Button1 As System.Windows.Forms.Button
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.txt1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txt2 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txt5 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txt6 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.cboSKDayStartTime = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboSKDayEndTime = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboSKEndStartTime = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboSKEndEndTime = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboSKSatDayStartTime = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboSKSatDayEndTime = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboSKSatEndStartTime = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboSKSatEndEndTime = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboSKSunDayStartTime = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboSKSunDayEndTime = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboSKSunEndStartTime = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboSKSunEndEndTime = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.txt3 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		CType(Me.txt1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboSKDayStartTime, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboSKDayEndTime, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboSKEndStartTime, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboSKEndEndTime, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboSKSatDayStartTime, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboSKSatDayEndTime, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboSKSatEndStartTime, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboSKSatEndEndTime, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboSKSunDayStartTime, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboSKSunDayEndTime, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboSKSunEndStartTime, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboSKSunEndEndTime, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt3, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		Place(Me, New System.Windows.Forms.Label, "lblText1", 12, 15, 70, "データの数")
		Me.Text1 = Place(Me, New System.Windows.Forms.TextBox, "Text1", 84, 12, 60)
		Place(Me, New System.Windows.Forms.Label, "lbltxt1", 36, 44, 90, "名称")
		Place(Me, New System.Windows.Forms.Label, "lbltxt2", 128, 44, 56, "番号")
		Place(Me, New System.Windows.Forms.Label, "lbltxt5", 186, 44, 56, "換気回数")
		Place(Me, New System.Windows.Forms.Label, "lbltxt6", 244, 44, 56, "値")
		Place(Me, New System.Windows.Forms.Label, "lblcboSKDayStartTime", 302, 44, 52, "平日①開始")
		Place(Me, New System.Windows.Forms.Label, "lblcboSKDayEndTime", 356, 44, 52, "平日①終了")
		Place(Me, New System.Windows.Forms.Label, "lblcboSKEndStartTime", 410, 44, 52, "平日②開始")
		Place(Me, New System.Windows.Forms.Label, "lblcboSKEndEndTime", 464, 44, 52, "平日②終了")
		Place(Me, New System.Windows.Forms.Label, "lblcboSKSatDayStartTime", 518, 44, 52, "土①開始")
		Place(Me, New System.Windows.Forms.Label, "lblcboSKSatDayEndTime", 572, 44, 52, "土①終了")
		Place(Me, New System.Windows.Forms.Label, "lblcboSKSatEndStartTime", 626, 44, 52, "土②開始")
		Place(Me, New System.Windows.Forms.Label, "lblcboSKSatEndEndTime", 680, 44, 52, "土②終了")
		Place(Me, New System.Windows.Forms.Label, "lblcboSKSunDayStartTime", 734, 44, 52, "日①開始")
		Place(Me, New System.Windows.Forms.Label, "lblcboSKSunDayEndTime", 788, 44, 52, "日①終了")
		Place(Me, New System.Windows.Forms.Label, "lblcboSKSunEndStartTime", 842, 44, 52, "日②開始")
		Place(Me, New System.Windows.Forms.Label, "lblcboSKSunEndEndTime", 896, 44, 52, "日②終了")
		Place(Me, New System.Windows.Forms.Label, "lbltxt3", 950, 44, 56, "合計")
		Dim i As Short
		For i = 0 To 9
			Place(Me, New System.Windows.Forms.Label, "lblNo" & i, 12, 69 + 24 * i, 22, CStr(i + 1))
			Me.txt1.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt1_" & i, 36, 66 + 24 * i, 90), i)
			Me.txt2.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt2_" & i, 128, 66 + 24 * i, 56), i)
			Me.txt5.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt5_" & i, 186, 66 + 24 * i, 56), i)
			Me.txt6.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt6_" & i, 244, 66 + 24 * i, 56), i)
			Me.cboSKDayStartTime.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboSKDayStartTime_" & i, 302, 66 + 24 * i, 52), i)
			Me.cboSKDayEndTime.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboSKDayEndTime_" & i, 356, 66 + 24 * i, 52), i)
			Me.cboSKEndStartTime.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboSKEndStartTime_" & i, 410, 66 + 24 * i, 52), i)
			Me.cboSKEndEndTime.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboSKEndEndTime_" & i, 464, 66 + 24 * i, 52), i)
			Me.cboSKSatDayStartTime.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSatDayStartTime_" & i, 518, 66 + 24 * i, 52), i)
			Me.cboSKSatDayEndTime.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSatDayEndTime_" & i, 572, 66 + 24 * i, 52), i)
			Me.cboSKSatEndStartTime.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSatEndStartTime_" & i, 626, 66 + 24 * i, 52), i)
			Me.cboSKSatEndEndTime.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSatEndEndTime_" & i, 680, 66 + 24 * i, 52), i)
			Me.cboSKSunDayStartTime.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSunDayStartTime_" & i, 734, 66 + 24 * i, 52), i)
			Me.cboSKSunDayEndTime.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSunDayEndTime_" & i, 788, 66 + 24 * i, 52), i)
			Me.cboSKSunEndStartTime.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSunEndStartTime_" & i, 842, 66 + 24 * i, 52), i)
			Me.cboSKSunEndEndTime.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSunEndEndTime_" & i, 896, 66 + 24 * i, 52), i)
			Me.txt3.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt3_" & i, 950, 66 + 24 * i, 56), i)
		Next
		Me.Command1 = Place(Me, New System.Windows.Forms.Button, "Command1", 12, 318, 160, "隙間風データ入力終了")
		Me.Button1 = Place(Me, New System.Windows.Forms.Button, "Button1", 184, 318, 160, "隙間風データ入力無し")
		Me.ClientSize = New System.Drawing.Size(1020, 354)
		Me.Name = "frmSukima2"
		Me.Text = "隙間風（外気との換気回数）"
		CType(Me.txt1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboSKDayStartTime, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboSKDayEndTime, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboSKEndStartTime, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboSKEndEndTime, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboSKSatDayStartTime, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboSKSatDayEndTime, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboSKSatEndStartTime, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboSKSatEndEndTime, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboSKSunDayStartTime, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboSKSunDayEndTime, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboSKSunEndStartTime, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboSKSunEndEndTime, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt3, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
	End Sub
End Class
