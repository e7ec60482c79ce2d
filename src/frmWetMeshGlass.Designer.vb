''' <summary>
''' Only frmKakuData.20.vb (never called) uses this form: it holds just the controls that method fills.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class frmWetMeshGlass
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
	Public WithEvents txt3 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txt4 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txt5 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents cboHeijituOpen As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboHeijituClose As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboSyumatuOpen As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboSyumatuClose As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents txt6 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents cboHeijituSansuiStart As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboHeijituSansuiEnd As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboSyumatuSansuiStart As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboSyumatuSansuiEnd As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents txt7 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txt8 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtKazu As System.Windows.Forms.TextBox
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.txt1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txt2 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.cboGlass = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboKage = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.txt3 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txt4 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txt5 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.cboHeijituOpen = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboHeijituClose = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboSyumatuOpen = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboSyumatuClose = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.txt6 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.cboHeijituSansuiStart = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboHeijituSansuiEnd = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboSyumatuSansuiStart = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboSyumatuSansuiEnd = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.txt7 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txt8 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		CType(Me.txt1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboGlass, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboKage, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboHeijituOpen, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboHeijituClose, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboSyumatuOpen, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboSyumatuClose, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboHeijituSansuiStart, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboHeijituSansuiEnd, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboSyumatuSansuiStart, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboSyumatuSansuiEnd, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt8, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		Me.txtKazu = Place(Me, New System.Windows.Forms.TextBox, "txtKazu", 12, 12, 60)
		Dim i As Short
		For i = 0 To 11
			Me.txt1.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt1_" & i, 36, 66 + 24 * i, 90), i)
			Me.txt2.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt2_" & i, 128, 66 + 24 * i, 56), i)
			Me.cboGlass.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboGlass_" & i, 186, 66 + 24 * i, 110), i)
			Me.cboKage.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboKage_" & i, 298, 66 + 24 * i, 110), i)
			Me.txt3.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt3_" & i, 410, 66 + 24 * i, 56), i)
			Me.txt4.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt4_" & i, 468, 66 + 24 * i, 56), i)
			Me.txt5.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt5_" & i, 526, 66 + 24 * i, 56), i)
			Me.cboHeijituOpen.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboHeijituOpen_" & i, 584, 66 + 24 * i, 52), i)
			Me.cboHeijituClose.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboHeijituClose_" & i, 638, 66 + 24 * i, 52), i)
			Me.cboSyumatuOpen.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboSyumatuOpen_" & i, 692, 66 + 24 * i, 52), i)
			Me.cboSyumatuClose.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboSyumatuClose_" & i, 746, 66 + 24 * i, 52), i)
			Me.txt6.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt6_" & i, 800, 66 + 24 * i, 56), i)
			Me.cboHeijituSansuiStart.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboHeijituSansuiStart_" & i, 858, 66 + 24 * i, 52), i)
			Me.cboHeijituSansuiEnd.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboHeijituSansuiEnd_" & i, 912, 66 + 24 * i, 52), i)
			Me.cboSyumatuSansuiStart.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboSyumatuSansuiStart_" & i, 966, 66 + 24 * i, 52), i)
			Me.cboSyumatuSansuiEnd.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboSyumatuSansuiEnd_" & i, 1020, 66 + 24 * i, 52), i)
			Me.txt7.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt7_" & i, 1074, 66 + 24 * i, 56), i)
			Me.txt8.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt8_" & i, 1132, 66 + 24 * i, 56), i)
		Next
		Me.ClientSize = New System.Drawing.Size(1202, 366)
		Me.Name = "frmWetMeshGlass"
		Me.Text = "frmWetMeshGlass"
		CType(Me.txt1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboGlass, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboKage, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboHeijituOpen, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboHeijituClose, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboSyumatuOpen, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboSyumatuClose, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboHeijituSansuiStart, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboHeijituSansuiEnd, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboSyumatuSansuiStart, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboSyumatuSansuiEnd, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt8, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
	End Sub
End Class
