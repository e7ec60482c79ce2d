<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class frmKagu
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
	Public WithEvents _txt1_0 As System.Windows.Forms.TextBox
	Public WithEvents _txt3_0 As System.Windows.Forms.TextBox
	Public WithEvents _txt5_0 As System.Windows.Forms.TextBox
	Public WithEvents _txt6_0 As System.Windows.Forms.TextBox
	Public WithEvents _cboSKDayStartTime_0 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKDayEndTime_0 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKEndStartTime_0 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKEndEndTime_0 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSatDayStartTime_0 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSatDayEndTime_0 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSatEndStartTime_0 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSatEndEndTime_0 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSunDayStartTime_0 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSunDayEndTime_0 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSunEndStartTime_0 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSunEndEndTime_0 As System.Windows.Forms.ComboBox
	Public WithEvents _txt1_1 As System.Windows.Forms.TextBox
	Public WithEvents _txt3_1 As System.Windows.Forms.TextBox
	Public WithEvents _txt5_1 As System.Windows.Forms.TextBox
	Public WithEvents _txt6_1 As System.Windows.Forms.TextBox
	Public WithEvents _cboSKDayStartTime_1 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKDayEndTime_1 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKEndStartTime_1 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKEndEndTime_1 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSatDayStartTime_1 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSatDayEndTime_1 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSatEndStartTime_1 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSatEndEndTime_1 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSunDayStartTime_1 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSunDayEndTime_1 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSunEndStartTime_1 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSunEndEndTime_1 As System.Windows.Forms.ComboBox
	Public WithEvents _txt1_2 As System.Windows.Forms.TextBox
	Public WithEvents _txt3_2 As System.Windows.Forms.TextBox
	Public WithEvents _txt5_2 As System.Windows.Forms.TextBox
	Public WithEvents _txt6_2 As System.Windows.Forms.TextBox
	Public WithEvents _cboSKDayStartTime_2 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKDayEndTime_2 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKEndStartTime_2 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKEndEndTime_2 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSatDayStartTime_2 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSatDayEndTime_2 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSatEndStartTime_2 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSatEndEndTime_2 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSunDayStartTime_2 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSunDayEndTime_2 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSunEndStartTime_2 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSunEndEndTime_2 As System.Windows.Forms.ComboBox
	Public WithEvents _txt1_3 As System.Windows.Forms.TextBox
	Public WithEvents _txt3_3 As System.Windows.Forms.TextBox
	Public WithEvents _txt5_3 As System.Windows.Forms.TextBox
	Public WithEvents _txt6_3 As System.Windows.Forms.TextBox
	Public WithEvents _cboSKDayStartTime_3 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKDayEndTime_3 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKEndStartTime_3 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKEndEndTime_3 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSatDayStartTime_3 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSatDayEndTime_3 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSatEndStartTime_3 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSatEndEndTime_3 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSunDayStartTime_3 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSunDayEndTime_3 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSunEndStartTime_3 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSunEndEndTime_3 As System.Windows.Forms.ComboBox
	Public WithEvents _txt1_4 As System.Windows.Forms.TextBox
	Public WithEvents _txt3_4 As System.Windows.Forms.TextBox
	Public WithEvents _txt5_4 As System.Windows.Forms.TextBox
	Public WithEvents _txt6_4 As System.Windows.Forms.TextBox
	Public WithEvents _cboSKDayStartTime_4 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKDayEndTime_4 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKEndStartTime_4 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKEndEndTime_4 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSatDayStartTime_4 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSatDayEndTime_4 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSatEndStartTime_4 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSatEndEndTime_4 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSunDayStartTime_4 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSunDayEndTime_4 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSunEndStartTime_4 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSunEndEndTime_4 As System.Windows.Forms.ComboBox
	Public WithEvents _txt1_5 As System.Windows.Forms.TextBox
	Public WithEvents _txt3_5 As System.Windows.Forms.TextBox
	Public WithEvents _txt5_5 As System.Windows.Forms.TextBox
	Public WithEvents _txt6_5 As System.Windows.Forms.TextBox
	Public WithEvents _cboSKDayStartTime_5 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKDayEndTime_5 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKEndStartTime_5 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKEndEndTime_5 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSatDayStartTime_5 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSatDayEndTime_5 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSatEndStartTime_5 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSatEndEndTime_5 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSunDayStartTime_5 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSunDayEndTime_5 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSunEndStartTime_5 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSunEndEndTime_5 As System.Windows.Forms.ComboBox
	Public WithEvents _txt1_6 As System.Windows.Forms.TextBox
	Public WithEvents _txt3_6 As System.Windows.Forms.TextBox
	Public WithEvents _txt5_6 As System.Windows.Forms.TextBox
	Public WithEvents _txt6_6 As System.Windows.Forms.TextBox
	Public WithEvents _cboSKDayStartTime_6 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKDayEndTime_6 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKEndStartTime_6 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKEndEndTime_6 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSatDayStartTime_6 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSatDayEndTime_6 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSatEndStartTime_6 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSatEndEndTime_6 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSunDayStartTime_6 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSunDayEndTime_6 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSunEndStartTime_6 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSunEndEndTime_6 As System.Windows.Forms.ComboBox
	Public WithEvents _txt1_7 As System.Windows.Forms.TextBox
	Public WithEvents _txt3_7 As System.Windows.Forms.TextBox
	Public WithEvents _txt5_7 As System.Windows.Forms.TextBox
	Public WithEvents _txt6_7 As System.Windows.Forms.TextBox
	Public WithEvents _cboSKDayStartTime_7 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKDayEndTime_7 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKEndStartTime_7 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKEndEndTime_7 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSatDayStartTime_7 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSatDayEndTime_7 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSatEndStartTime_7 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSatEndEndTime_7 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSunDayStartTime_7 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSunDayEndTime_7 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSunEndStartTime_7 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSunEndEndTime_7 As System.Windows.Forms.ComboBox
	Public WithEvents _txt1_8 As System.Windows.Forms.TextBox
	Public WithEvents _txt3_8 As System.Windows.Forms.TextBox
	Public WithEvents _txt5_8 As System.Windows.Forms.TextBox
	Public WithEvents _txt6_8 As System.Windows.Forms.TextBox
	Public WithEvents _cboSKDayStartTime_8 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKDayEndTime_8 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKEndStartTime_8 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKEndEndTime_8 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSatDayStartTime_8 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSatDayEndTime_8 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSatEndStartTime_8 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSatEndEndTime_8 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSunDayStartTime_8 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSunDayEndTime_8 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSunEndStartTime_8 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSunEndEndTime_8 As System.Windows.Forms.ComboBox
	Public WithEvents _txt1_9 As System.Windows.Forms.TextBox
	Public WithEvents _txt3_9 As System.Windows.Forms.TextBox
	Public WithEvents _txt5_9 As System.Windows.Forms.TextBox
	Public WithEvents _txt6_9 As System.Windows.Forms.TextBox
	Public WithEvents _cboSKDayStartTime_9 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKDayEndTime_9 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKEndStartTime_9 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKEndEndTime_9 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSatDayStartTime_9 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSatDayEndTime_9 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSatEndStartTime_9 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSatEndEndTime_9 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSunDayStartTime_9 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSunDayEndTime_9 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSunEndStartTime_9 As System.Windows.Forms.ComboBox
	Public WithEvents _cboSKSunEndEndTime_9 As System.Windows.Forms.ComboBox
	Public WithEvents txt1 As System.Windows.Forms.TextBox
	Public WithEvents txt2 As System.Windows.Forms.TextBox
	Public WithEvents txt5 As System.Windows.Forms.TextBox
	Public WithEvents Text1 As System.Windows.Forms.TextBox
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Button1 As System.Windows.Forms.Button
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.SuspendLayout()
		Place(Me, New System.Windows.Forms.Label, "lbltxt1", 12, 15, 70, "名称")
		Me.txt1 = Place(Me, New System.Windows.Forms.TextBox, "txt1", 84, 12, 90)
		Place(Me, New System.Windows.Forms.Label, "lbltxt2", 184, 15, 70, "番号")
		Me.txt2 = Place(Me, New System.Windows.Forms.TextBox, "txt2", 256, 12, 60)
		Place(Me, New System.Windows.Forms.Label, "lbltxt5", 356, 15, 70, "値")
		Me.txt5 = Place(Me, New System.Windows.Forms.TextBox, "txt5", 428, 12, 60)
		Place(Me, New System.Windows.Forms.Label, "lblText1", 528, 15, 70, "データの数")
		Me.Text1 = Place(Me, New System.Windows.Forms.TextBox, "Text1", 600, 12, 60)
		Place(Me, New System.Windows.Forms.Label, "lbltxt1", 36, 44, 90, "名称")
		Place(Me, New System.Windows.Forms.Label, "lbltxt3", 128, 44, 56, "相手室")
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
		Place(Me, New System.Windows.Forms.Label, "lblNo0", 12, 69, 22, "1")
		Me._txt1_0 = Place(Me, New System.Windows.Forms.TextBox, "_txt1_0", 36, 66, 90)
		Me._txt3_0 = Place(Me, New System.Windows.Forms.TextBox, "_txt3_0", 128, 66, 56)
		Me._txt5_0 = Place(Me, New System.Windows.Forms.TextBox, "_txt5_0", 186, 66, 56)
		Me._txt6_0 = Place(Me, New System.Windows.Forms.TextBox, "_txt6_0", 244, 66, 56)
		Me._cboSKDayStartTime_0 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKDayStartTime_0", 302, 66, 52)
		Me._cboSKDayEndTime_0 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKDayEndTime_0", 356, 66, 52)
		Me._cboSKEndStartTime_0 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKEndStartTime_0", 410, 66, 52)
		Me._cboSKEndEndTime_0 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKEndEndTime_0", 464, 66, 52)
		Me._cboSKSatDayStartTime_0 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSatDayStartTime_0", 518, 66, 52)
		Me._cboSKSatDayEndTime_0 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSatDayEndTime_0", 572, 66, 52)
		Me._cboSKSatEndStartTime_0 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSatEndStartTime_0", 626, 66, 52)
		Me._cboSKSatEndEndTime_0 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSatEndEndTime_0", 680, 66, 52)
		Me._cboSKSunDayStartTime_0 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSunDayStartTime_0", 734, 66, 52)
		Me._cboSKSunDayEndTime_0 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSunDayEndTime_0", 788, 66, 52)
		Me._cboSKSunEndStartTime_0 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSunEndStartTime_0", 842, 66, 52)
		Me._cboSKSunEndEndTime_0 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSunEndEndTime_0", 896, 66, 52)
		Place(Me, New System.Windows.Forms.Label, "lblNo1", 12, 93, 22, "2")
		Me._txt1_1 = Place(Me, New System.Windows.Forms.TextBox, "_txt1_1", 36, 90, 90)
		Me._txt3_1 = Place(Me, New System.Windows.Forms.TextBox, "_txt3_1", 128, 90, 56)
		Me._txt5_1 = Place(Me, New System.Windows.Forms.TextBox, "_txt5_1", 186, 90, 56)
		Me._txt6_1 = Place(Me, New System.Windows.Forms.TextBox, "_txt6_1", 244, 90, 56)
		Me._cboSKDayStartTime_1 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKDayStartTime_1", 302, 90, 52)
		Me._cboSKDayEndTime_1 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKDayEndTime_1", 356, 90, 52)
		Me._cboSKEndStartTime_1 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKEndStartTime_1", 410, 90, 52)
		Me._cboSKEndEndTime_1 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKEndEndTime_1", 464, 90, 52)
		Me._cboSKSatDayStartTime_1 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSatDayStartTime_1", 518, 90, 52)
		Me._cboSKSatDayEndTime_1 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSatDayEndTime_1", 572, 90, 52)
		Me._cboSKSatEndStartTime_1 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSatEndStartTime_1", 626, 90, 52)
		Me._cboSKSatEndEndTime_1 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSatEndEndTime_1", 680, 90, 52)
		Me._cboSKSunDayStartTime_1 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSunDayStartTime_1", 734, 90, 52)
		Me._cboSKSunDayEndTime_1 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSunDayEndTime_1", 788, 90, 52)
		Me._cboSKSunEndStartTime_1 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSunEndStartTime_1", 842, 90, 52)
		Me._cboSKSunEndEndTime_1 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSunEndEndTime_1", 896, 90, 52)
		Place(Me, New System.Windows.Forms.Label, "lblNo2", 12, 117, 22, "3")
		Me._txt1_2 = Place(Me, New System.Windows.Forms.TextBox, "_txt1_2", 36, 114, 90)
		Me._txt3_2 = Place(Me, New System.Windows.Forms.TextBox, "_txt3_2", 128, 114, 56)
		Me._txt5_2 = Place(Me, New System.Windows.Forms.TextBox, "_txt5_2", 186, 114, 56)
		Me._txt6_2 = Place(Me, New System.Windows.Forms.TextBox, "_txt6_2", 244, 114, 56)
		Me._cboSKDayStartTime_2 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKDayStartTime_2", 302, 114, 52)
		Me._cboSKDayEndTime_2 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKDayEndTime_2", 356, 114, 52)
		Me._cboSKEndStartTime_2 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKEndStartTime_2", 410, 114, 52)
		Me._cboSKEndEndTime_2 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKEndEndTime_2", 464, 114, 52)
		Me._cboSKSatDayStartTime_2 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSatDayStartTime_2", 518, 114, 52)
		Me._cboSKSatDayEndTime_2 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSatDayEndTime_2", 572, 114, 52)
		Me._cboSKSatEndStartTime_2 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSatEndStartTime_2", 626, 114, 52)
		Me._cboSKSatEndEndTime_2 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSatEndEndTime_2", 680, 114, 52)
		Me._cboSKSunDayStartTime_2 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSunDayStartTime_2", 734, 114, 52)
		Me._cboSKSunDayEndTime_2 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSunDayEndTime_2", 788, 114, 52)
		Me._cboSKSunEndStartTime_2 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSunEndStartTime_2", 842, 114, 52)
		Me._cboSKSunEndEndTime_2 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSunEndEndTime_2", 896, 114, 52)
		Place(Me, New System.Windows.Forms.Label, "lblNo3", 12, 141, 22, "4")
		Me._txt1_3 = Place(Me, New System.Windows.Forms.TextBox, "_txt1_3", 36, 138, 90)
		Me._txt3_3 = Place(Me, New System.Windows.Forms.TextBox, "_txt3_3", 128, 138, 56)
		Me._txt5_3 = Place(Me, New System.Windows.Forms.TextBox, "_txt5_3", 186, 138, 56)
		Me._txt6_3 = Place(Me, New System.Windows.Forms.TextBox, "_txt6_3", 244, 138, 56)
		Me._cboSKDayStartTime_3 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKDayStartTime_3", 302, 138, 52)
		Me._cboSKDayEndTime_3 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKDayEndTime_3", 356, 138, 52)
		Me._cboSKEndStartTime_3 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKEndStartTime_3", 410, 138, 52)
		Me._cboSKEndEndTime_3 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKEndEndTime_3", 464, 138, 52)
		Me._cboSKSatDayStartTime_3 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSatDayStartTime_3", 518, 138, 52)
		Me._cboSKSatDayEndTime_3 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSatDayEndTime_3", 572, 138, 52)
		Me._cboSKSatEndStartTime_3 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSatEndStartTime_3", 626, 138, 52)
		Me._cboSKSatEndEndTime_3 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSatEndEndTime_3", 680, 138, 52)
		Me._cboSKSunDayStartTime_3 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSunDayStartTime_3", 734, 138, 52)
		Me._cboSKSunDayEndTime_3 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSunDayEndTime_3", 788, 138, 52)
		Me._cboSKSunEndStartTime_3 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSunEndStartTime_3", 842, 138, 52)
		Me._cboSKSunEndEndTime_3 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSunEndEndTime_3", 896, 138, 52)
		Place(Me, New System.Windows.Forms.Label, "lblNo4", 12, 165, 22, "5")
		Me._txt1_4 = Place(Me, New System.Windows.Forms.TextBox, "_txt1_4", 36, 162, 90)
		Me._txt3_4 = Place(Me, New System.Windows.Forms.TextBox, "_txt3_4", 128, 162, 56)
		Me._txt5_4 = Place(Me, New System.Windows.Forms.TextBox, "_txt5_4", 186, 162, 56)
		Me._txt6_4 = Place(Me, New System.Windows.Forms.TextBox, "_txt6_4", 244, 162, 56)
		Me._cboSKDayStartTime_4 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKDayStartTime_4", 302, 162, 52)
		Me._cboSKDayEndTime_4 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKDayEndTime_4", 356, 162, 52)
		Me._cboSKEndStartTime_4 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKEndStartTime_4", 410, 162, 52)
		Me._cboSKEndEndTime_4 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKEndEndTime_4", 464, 162, 52)
		Me._cboSKSatDayStartTime_4 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSatDayStartTime_4", 518, 162, 52)
		Me._cboSKSatDayEndTime_4 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSatDayEndTime_4", 572, 162, 52)
		Me._cboSKSatEndStartTime_4 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSatEndStartTime_4", 626, 162, 52)
		Me._cboSKSatEndEndTime_4 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSatEndEndTime_4", 680, 162, 52)
		Me._cboSKSunDayStartTime_4 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSunDayStartTime_4", 734, 162, 52)
		Me._cboSKSunDayEndTime_4 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSunDayEndTime_4", 788, 162, 52)
		Me._cboSKSunEndStartTime_4 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSunEndStartTime_4", 842, 162, 52)
		Me._cboSKSunEndEndTime_4 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSunEndEndTime_4", 896, 162, 52)
		Place(Me, New System.Windows.Forms.Label, "lblNo5", 12, 189, 22, "6")
		Me._txt1_5 = Place(Me, New System.Windows.Forms.TextBox, "_txt1_5", 36, 186, 90)
		Me._txt3_5 = Place(Me, New System.Windows.Forms.TextBox, "_txt3_5", 128, 186, 56)
		Me._txt5_5 = Place(Me, New System.Windows.Forms.TextBox, "_txt5_5", 186, 186, 56)
		Me._txt6_5 = Place(Me, New System.Windows.Forms.TextBox, "_txt6_5", 244, 186, 56)
		Me._cboSKDayStartTime_5 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKDayStartTime_5", 302, 186, 52)
		Me._cboSKDayEndTime_5 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKDayEndTime_5", 356, 186, 52)
		Me._cboSKEndStartTime_5 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKEndStartTime_5", 410, 186, 52)
		Me._cboSKEndEndTime_5 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKEndEndTime_5", 464, 186, 52)
		Me._cboSKSatDayStartTime_5 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSatDayStartTime_5", 518, 186, 52)
		Me._cboSKSatDayEndTime_5 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSatDayEndTime_5", 572, 186, 52)
		Me._cboSKSatEndStartTime_5 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSatEndStartTime_5", 626, 186, 52)
		Me._cboSKSatEndEndTime_5 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSatEndEndTime_5", 680, 186, 52)
		Me._cboSKSunDayStartTime_5 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSunDayStartTime_5", 734, 186, 52)
		Me._cboSKSunDayEndTime_5 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSunDayEndTime_5", 788, 186, 52)
		Me._cboSKSunEndStartTime_5 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSunEndStartTime_5", 842, 186, 52)
		Me._cboSKSunEndEndTime_5 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSunEndEndTime_5", 896, 186, 52)
		Place(Me, New System.Windows.Forms.Label, "lblNo6", 12, 213, 22, "7")
		Me._txt1_6 = Place(Me, New System.Windows.Forms.TextBox, "_txt1_6", 36, 210, 90)
		Me._txt3_6 = Place(Me, New System.Windows.Forms.TextBox, "_txt3_6", 128, 210, 56)
		Me._txt5_6 = Place(Me, New System.Windows.Forms.TextBox, "_txt5_6", 186, 210, 56)
		Me._txt6_6 = Place(Me, New System.Windows.Forms.TextBox, "_txt6_6", 244, 210, 56)
		Me._cboSKDayStartTime_6 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKDayStartTime_6", 302, 210, 52)
		Me._cboSKDayEndTime_6 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKDayEndTime_6", 356, 210, 52)
		Me._cboSKEndStartTime_6 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKEndStartTime_6", 410, 210, 52)
		Me._cboSKEndEndTime_6 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKEndEndTime_6", 464, 210, 52)
		Me._cboSKSatDayStartTime_6 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSatDayStartTime_6", 518, 210, 52)
		Me._cboSKSatDayEndTime_6 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSatDayEndTime_6", 572, 210, 52)
		Me._cboSKSatEndStartTime_6 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSatEndStartTime_6", 626, 210, 52)
		Me._cboSKSatEndEndTime_6 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSatEndEndTime_6", 680, 210, 52)
		Me._cboSKSunDayStartTime_6 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSunDayStartTime_6", 734, 210, 52)
		Me._cboSKSunDayEndTime_6 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSunDayEndTime_6", 788, 210, 52)
		Me._cboSKSunEndStartTime_6 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSunEndStartTime_6", 842, 210, 52)
		Me._cboSKSunEndEndTime_6 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSunEndEndTime_6", 896, 210, 52)
		Place(Me, New System.Windows.Forms.Label, "lblNo7", 12, 237, 22, "8")
		Me._txt1_7 = Place(Me, New System.Windows.Forms.TextBox, "_txt1_7", 36, 234, 90)
		Me._txt3_7 = Place(Me, New System.Windows.Forms.TextBox, "_txt3_7", 128, 234, 56)
		Me._txt5_7 = Place(Me, New System.Windows.Forms.TextBox, "_txt5_7", 186, 234, 56)
		Me._txt6_7 = Place(Me, New System.Windows.Forms.TextBox, "_txt6_7", 244, 234, 56)
		Me._cboSKDayStartTime_7 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKDayStartTime_7", 302, 234, 52)
		Me._cboSKDayEndTime_7 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKDayEndTime_7", 356, 234, 52)
		Me._cboSKEndStartTime_7 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKEndStartTime_7", 410, 234, 52)
		Me._cboSKEndEndTime_7 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKEndEndTime_7", 464, 234, 52)
		Me._cboSKSatDayStartTime_7 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSatDayStartTime_7", 518, 234, 52)
		Me._cboSKSatDayEndTime_7 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSatDayEndTime_7", 572, 234, 52)
		Me._cboSKSatEndStartTime_7 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSatEndStartTime_7", 626, 234, 52)
		Me._cboSKSatEndEndTime_7 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSatEndEndTime_7", 680, 234, 52)
		Me._cboSKSunDayStartTime_7 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSunDayStartTime_7", 734, 234, 52)
		Me._cboSKSunDayEndTime_7 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSunDayEndTime_7", 788, 234, 52)
		Me._cboSKSunEndStartTime_7 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSunEndStartTime_7", 842, 234, 52)
		Me._cboSKSunEndEndTime_7 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSunEndEndTime_7", 896, 234, 52)
		Place(Me, New System.Windows.Forms.Label, "lblNo8", 12, 261, 22, "9")
		Me._txt1_8 = Place(Me, New System.Windows.Forms.TextBox, "_txt1_8", 36, 258, 90)
		Me._txt3_8 = Place(Me, New System.Windows.Forms.TextBox, "_txt3_8", 128, 258, 56)
		Me._txt5_8 = Place(Me, New System.Windows.Forms.TextBox, "_txt5_8", 186, 258, 56)
		Me._txt6_8 = Place(Me, New System.Windows.Forms.TextBox, "_txt6_8", 244, 258, 56)
		Me._cboSKDayStartTime_8 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKDayStartTime_8", 302, 258, 52)
		Me._cboSKDayEndTime_8 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKDayEndTime_8", 356, 258, 52)
		Me._cboSKEndStartTime_8 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKEndStartTime_8", 410, 258, 52)
		Me._cboSKEndEndTime_8 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKEndEndTime_8", 464, 258, 52)
		Me._cboSKSatDayStartTime_8 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSatDayStartTime_8", 518, 258, 52)
		Me._cboSKSatDayEndTime_8 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSatDayEndTime_8", 572, 258, 52)
		Me._cboSKSatEndStartTime_8 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSatEndStartTime_8", 626, 258, 52)
		Me._cboSKSatEndEndTime_8 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSatEndEndTime_8", 680, 258, 52)
		Me._cboSKSunDayStartTime_8 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSunDayStartTime_8", 734, 258, 52)
		Me._cboSKSunDayEndTime_8 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSunDayEndTime_8", 788, 258, 52)
		Me._cboSKSunEndStartTime_8 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSunEndStartTime_8", 842, 258, 52)
		Me._cboSKSunEndEndTime_8 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSunEndEndTime_8", 896, 258, 52)
		Place(Me, New System.Windows.Forms.Label, "lblNo9", 12, 285, 22, "10")
		Me._txt1_9 = Place(Me, New System.Windows.Forms.TextBox, "_txt1_9", 36, 282, 90)
		Me._txt3_9 = Place(Me, New System.Windows.Forms.TextBox, "_txt3_9", 128, 282, 56)
		Me._txt5_9 = Place(Me, New System.Windows.Forms.TextBox, "_txt5_9", 186, 282, 56)
		Me._txt6_9 = Place(Me, New System.Windows.Forms.TextBox, "_txt6_9", 244, 282, 56)
		Me._cboSKDayStartTime_9 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKDayStartTime_9", 302, 282, 52)
		Me._cboSKDayEndTime_9 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKDayEndTime_9", 356, 282, 52)
		Me._cboSKEndStartTime_9 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKEndStartTime_9", 410, 282, 52)
		Me._cboSKEndEndTime_9 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKEndEndTime_9", 464, 282, 52)
		Me._cboSKSatDayStartTime_9 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSatDayStartTime_9", 518, 282, 52)
		Me._cboSKSatDayEndTime_9 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSatDayEndTime_9", 572, 282, 52)
		Me._cboSKSatEndStartTime_9 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSatEndStartTime_9", 626, 282, 52)
		Me._cboSKSatEndEndTime_9 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSatEndEndTime_9", 680, 282, 52)
		Me._cboSKSunDayStartTime_9 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSunDayStartTime_9", 734, 282, 52)
		Me._cboSKSunDayEndTime_9 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSunDayEndTime_9", 788, 282, 52)
		Me._cboSKSunEndStartTime_9 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSunEndStartTime_9", 842, 282, 52)
		Me._cboSKSunEndEndTime_9 = Place(Me, New System.Windows.Forms.ComboBox, "_cboSKSunEndEndTime_9", 896, 282, 52)
		Me.Command1 = Place(Me, New System.Windows.Forms.Button, "Command1", 12, 318, 160, "隙間風データ入力終了")
		Me.Button1 = Place(Me, New System.Windows.Forms.Button, "Button1", 184, 318, 160, "隙間風データ入力無し")
		Me.ClientSize = New System.Drawing.Size(962, 354)
		Me.Name = "frmKagu"
		Me.Text = "隙間風（部屋相互換気回数）"
		Me.ResumeLayout(False)
	End Sub
End Class
