''' <summary>
''' Only frmKakuData.17.vb (never called) uses this form: it holds just the controls that method fills.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class frmWetGaiheki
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
	Public WithEvents cboHekitai As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboKage As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents txt3 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txt4 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txt5 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txt6 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txt7 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txt8 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents cboHeijituStart As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboHeijituEnd As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboSyumatuStart As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboSyumatuEnd As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents txtKazu As System.Windows.Forms.TextBox
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.txt1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txt2 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.cboHekitai = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboKage = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.txt3 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txt4 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txt5 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txt6 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txt7 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txt8 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.cboHeijituStart = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboHeijituEnd = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboSyumatuStart = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboSyumatuEnd = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		CType(Me.txt1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboHekitai, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboKage, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboHeijituStart, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboHeijituEnd, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboSyumatuStart, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboSyumatuEnd, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		Me.txtKazu = Place(Me, New System.Windows.Forms.TextBox, "txtKazu", 12, 12, 60)
		Dim i As Short
		For i = 0 To 11
			Me.txt1.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt1_" & i, 36, 66 + 24 * i, 90), i)
			Me.txt2.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt2_" & i, 128, 66 + 24 * i, 56), i)
			Me.cboHekitai.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboHekitai_" & i, 186, 66 + 24 * i, 110), i)
			Me.cboKage.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboKage_" & i, 298, 66 + 24 * i, 110), i)
			Me.txt3.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt3_" & i, 410, 66 + 24 * i, 56), i)
			Me.txt4.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt4_" & i, 468, 66 + 24 * i, 56), i)
			Me.txt5.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt5_" & i, 526, 66 + 24 * i, 56), i)
			Me.txt6.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt6_" & i, 584, 66 + 24 * i, 56), i)
			Me.txt7.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt7_" & i, 642, 66 + 24 * i, 56), i)
			Me.txt8.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt8_" & i, 700, 66 + 24 * i, 56), i)
			Me.cboHeijituStart.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboHeijituStart_" & i, 758, 66 + 24 * i, 52), i)
			Me.cboHeijituEnd.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboHeijituEnd_" & i, 812, 66 + 24 * i, 52), i)
			Me.cboSyumatuStart.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboSyumatuStart_" & i, 866, 66 + 24 * i, 52), i)
			Me.cboSyumatuEnd.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboSyumatuEnd_" & i, 920, 66 + 24 * i, 52), i)
		Next
		Me.ClientSize = New System.Drawing.Size(986, 366)
		Me.Name = "frmWetGaiheki"
		Me.Text = "frmWetGaiheki"
		CType(Me.txt1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboHekitai, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboKage, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt8, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboHeijituStart, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboHeijituEnd, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboSyumatuStart, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboSyumatuEnd, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
	End Sub
End Class
