<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class frmFilmGlass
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
	Public WithEvents cboGlass As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboKage As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents txt5 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txt6 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txt7 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txt8 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txt9 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txt10 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txt11 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txt12 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txt13 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents cboHeijituOpen As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboHeijituClose As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboSyumatuOpen As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboSyumatuClose As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents txtKazu As System.Windows.Forms.TextBox
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Button1 As System.Windows.Forms.Button
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.txt1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txt2 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.cboGlass = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboKage = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.txt5 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txt6 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txt7 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txt8 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txt9 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txt10 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txt11 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txt12 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txt13 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.cboHeijituOpen = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboHeijituClose = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboSyumatuOpen = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboSyumatuClose = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		CType(Me.txt1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboGlass, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboKage, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt10, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt11, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt13, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboHeijituOpen, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboHeijituClose, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboSyumatuOpen, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboSyumatuClose, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		Place(Me, New System.Windows.Forms.Label, "lbltxtKazu", 12, 15, 70, "データの数")
		Me.txtKazu = Place(Me, New System.Windows.Forms.TextBox, "txtKazu", 84, 12, 60)
		Place(Me, New System.Windows.Forms.Label, "lbltxt1", 36, 44, 90, "名称")
		Place(Me, New System.Windows.Forms.Label, "lbltxt2", 128, 44, 56, "番号")
		Place(Me, New System.Windows.Forms.Label, "lblcboGlass", 186, 44, 110, "ガラス種類")
		Place(Me, New System.Windows.Forms.Label, "lblcboKage", 298, 44, 110, "日除け")
		Place(Me, New System.Windows.Forms.Label, "lbltxt5", 410, 44, 56, "面積")
		Place(Me, New System.Windows.Forms.Label, "lbltxt6", 468, 44, 56, "方位角")
		Place(Me, New System.Windows.Forms.Label, "lbltxt7", 526, 44, 56, "傾斜角")
		Place(Me, New System.Windows.Forms.Label, "lbltxt8", 584, 44, 56, "値1")
		Place(Me, New System.Windows.Forms.Label, "lbltxt9", 642, 44, 56, "値2")
		Place(Me, New System.Windows.Forms.Label, "lbltxt10", 700, 44, 56, "値3")
		Place(Me, New System.Windows.Forms.Label, "lbltxt11", 758, 44, 56, "値4")
		Place(Me, New System.Windows.Forms.Label, "lbltxt12", 816, 44, 56, "値5")
		Place(Me, New System.Windows.Forms.Label, "lbltxt13", 874, 44, 56, "値6")
		Place(Me, New System.Windows.Forms.Label, "lblcboHeijituOpen", 932, 44, 52, "平日①開始")
		Place(Me, New System.Windows.Forms.Label, "lblcboHeijituClose", 986, 44, 52, "平日①終了")
		Place(Me, New System.Windows.Forms.Label, "lblcboSyumatuOpen", 1040, 44, 52, "週末①開始")
		Place(Me, New System.Windows.Forms.Label, "lblcboSyumatuClose", 1094, 44, 52, "週末①終了")
		Dim i As Short
		For i = 0 To 11
			Place(Me, New System.Windows.Forms.Label, "lblNo" & i, 12, 69 + 24 * i, 22, CStr(i + 1))
			Me.txt1.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt1_" & i, 36, 66 + 24 * i, 90), i)
			Me.txt2.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt2_" & i, 128, 66 + 24 * i, 56), i)
			Me.cboGlass.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboGlass_" & i, 186, 66 + 24 * i, 110), i)
			Me.cboKage.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboKage_" & i, 298, 66 + 24 * i, 110), i)
			Me.txt5.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt5_" & i, 410, 66 + 24 * i, 56), i)
			Me.txt6.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt6_" & i, 468, 66 + 24 * i, 56), i)
			Me.txt7.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt7_" & i, 526, 66 + 24 * i, 56), i)
			Me.txt8.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt8_" & i, 584, 66 + 24 * i, 56), i)
			Me.txt9.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt9_" & i, 642, 66 + 24 * i, 56), i)
			Me.txt10.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt10_" & i, 700, 66 + 24 * i, 56), i)
			Me.txt11.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt11_" & i, 758, 66 + 24 * i, 56), i)
			Me.txt12.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt12_" & i, 816, 66 + 24 * i, 56), i)
			Me.txt13.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt13_" & i, 874, 66 + 24 * i, 56), i)
			Me.cboHeijituOpen.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboHeijituOpen_" & i, 932, 66 + 24 * i, 52), i)
			Me.cboHeijituClose.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboHeijituClose_" & i, 986, 66 + 24 * i, 52), i)
			Me.cboSyumatuOpen.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboSyumatuOpen_" & i, 1040, 66 + 24 * i, 52), i)
			Me.cboSyumatuClose.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboSyumatuClose_" & i, 1094, 66 + 24 * i, 52), i)
		Next
		Me.Command1 = Place(Me, New System.Windows.Forms.Button, "Command1", 12, 366, 210, "フィルム貼付ガラスデータ入力終了")
		Me.Button1 = Place(Me, New System.Windows.Forms.Button, "Button1", 234, 366, 210, "フィルム貼付ガラスデータ入力無し")
		Me.ClientSize = New System.Drawing.Size(1160, 402)
		Me.Name = "frmFilmGlass"
		Me.Text = "フィルム貼付ガラス"
		CType(Me.txt1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboGlass, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboKage, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt8, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt9, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt10, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt11, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt12, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt13, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboHeijituOpen, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboHeijituClose, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboSyumatuOpen, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboSyumatuClose, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
	End Sub
End Class
