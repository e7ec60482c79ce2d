<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class frmKaiko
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
	Public WithEvents cmbKaiko As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents txt2 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents cboKage As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents txt6 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txt7 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents cboDayOpenTime As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboDayCloseTime As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboEndOpenTime As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboEndCloseTime As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboSatOpenTime As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboSatCloseTime As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboSatEndOpenTime As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboSatEndCloseTime As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboSunOpenTime As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboSunCloseTime As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboSunEndOpenTime As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboSunEndCloseTime As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents Text1 As System.Windows.Forms.TextBox
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Button1 As System.Windows.Forms.Button
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.cmbKaiko = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.txt2 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.cboKage = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.txt6 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txt7 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.cboDayOpenTime = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboDayCloseTime = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboEndOpenTime = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboEndCloseTime = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboSatOpenTime = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboSatCloseTime = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboSatEndOpenTime = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboSatEndCloseTime = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboSunOpenTime = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboSunCloseTime = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboSunEndOpenTime = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboSunEndCloseTime = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		CType(Me.cmbKaiko, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboKage, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboDayOpenTime, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboDayCloseTime, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboEndOpenTime, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboEndCloseTime, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboSatOpenTime, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboSatCloseTime, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboSatEndOpenTime, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboSatEndCloseTime, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboSunOpenTime, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboSunCloseTime, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboSunEndOpenTime, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboSunEndCloseTime, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		Place(Me, New System.Windows.Forms.Label, "lblText1", 12, 15, 70, "データの数")
		Me.Text1 = Place(Me, New System.Windows.Forms.TextBox, "Text1", 84, 12, 60)
		Place(Me, New System.Windows.Forms.Label, "lblcmbKaiko", 36, 44, 110, "開口部")
		Place(Me, New System.Windows.Forms.Label, "lbltxt2", 148, 44, 56, "番号")
		Place(Me, New System.Windows.Forms.Label, "lblcboKage", 206, 44, 110, "日除け")
		Place(Me, New System.Windows.Forms.Label, "lbltxt6", 318, 44, 56, "面積")
		Place(Me, New System.Windows.Forms.Label, "lbltxt7", 376, 44, 56, "方位角")
		Place(Me, New System.Windows.Forms.Label, "lblcboDayOpenTime", 434, 44, 52, "平日①開始")
		Place(Me, New System.Windows.Forms.Label, "lblcboDayCloseTime", 488, 44, 52, "平日①終了")
		Place(Me, New System.Windows.Forms.Label, "lblcboEndOpenTime", 542, 44, 52, "平日②開始")
		Place(Me, New System.Windows.Forms.Label, "lblcboEndCloseTime", 596, 44, 52, "平日②終了")
		Place(Me, New System.Windows.Forms.Label, "lblcboSatOpenTime", 650, 44, 52, "土①開始")
		Place(Me, New System.Windows.Forms.Label, "lblcboSatCloseTime", 704, 44, 52, "土①終了")
		Place(Me, New System.Windows.Forms.Label, "lblcboSatEndOpenTime", 758, 44, 52, "土②開始")
		Place(Me, New System.Windows.Forms.Label, "lblcboSatEndCloseTime", 812, 44, 52, "土②終了")
		Place(Me, New System.Windows.Forms.Label, "lblcboSunOpenTime", 866, 44, 52, "日①開始")
		Place(Me, New System.Windows.Forms.Label, "lblcboSunCloseTime", 920, 44, 52, "日①終了")
		Place(Me, New System.Windows.Forms.Label, "lblcboSunEndOpenTime", 974, 44, 52, "日②開始")
		Place(Me, New System.Windows.Forms.Label, "lblcboSunEndCloseTime", 1028, 44, 52, "日②終了")
		Dim i As Short
		For i = 0 To 5
			Place(Me, New System.Windows.Forms.Label, "lblNo" & i, 12, 69 + 24 * i, 22, CStr(i + 1))
			Me.cmbKaiko.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cmbKaiko_" & i, 36, 66 + 24 * i, 110), i)
			Me.txt2.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt2_" & i, 148, 66 + 24 * i, 56), i)
			Me.cboKage.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboKage_" & i, 206, 66 + 24 * i, 110), i)
			Me.txt6.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt6_" & i, 318, 66 + 24 * i, 56), i)
			Me.txt7.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt7_" & i, 376, 66 + 24 * i, 56), i)
			Me.cboDayOpenTime.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboDayOpenTime_" & i, 434, 66 + 24 * i, 52), i)
			Me.cboDayCloseTime.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboDayCloseTime_" & i, 488, 66 + 24 * i, 52), i)
			Me.cboEndOpenTime.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboEndOpenTime_" & i, 542, 66 + 24 * i, 52), i)
			Me.cboEndCloseTime.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboEndCloseTime_" & i, 596, 66 + 24 * i, 52), i)
			Me.cboSatOpenTime.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboSatOpenTime_" & i, 650, 66 + 24 * i, 52), i)
			Me.cboSatCloseTime.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboSatCloseTime_" & i, 704, 66 + 24 * i, 52), i)
			Me.cboSatEndOpenTime.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboSatEndOpenTime_" & i, 758, 66 + 24 * i, 52), i)
			Me.cboSatEndCloseTime.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboSatEndCloseTime_" & i, 812, 66 + 24 * i, 52), i)
			Me.cboSunOpenTime.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboSunOpenTime_" & i, 866, 66 + 24 * i, 52), i)
			Me.cboSunCloseTime.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboSunCloseTime_" & i, 920, 66 + 24 * i, 52), i)
			Me.cboSunEndOpenTime.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboSunEndOpenTime_" & i, 974, 66 + 24 * i, 52), i)
			Me.cboSunEndCloseTime.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboSunEndCloseTime_" & i, 1028, 66 + 24 * i, 52), i)
		Next
		Me.Command1 = Place(Me, New System.Windows.Forms.Button, "Command1", 12, 222, 160, "開口部データ入力終了")
		Me.Button1 = Place(Me, New System.Windows.Forms.Button, "Button1", 184, 222, 160, "開口部データ入力無し")
		Me.ClientSize = New System.Drawing.Size(1094, 258)
		Me.Name = "frmKaiko"
		Me.Text = "開口部"
		CType(Me.cmbKaiko, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboKage, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboDayOpenTime, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboDayCloseTime, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboEndOpenTime, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboEndCloseTime, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboSatOpenTime, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboSatCloseTime, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboSatEndOpenTime, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboSatEndCloseTime, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboSunOpenTime, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboSunCloseTime, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboSunEndOpenTime, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboSunEndCloseTime, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
	End Sub
End Class
