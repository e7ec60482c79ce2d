''' <summary>
''' Only frmKakuData.27.vb (never called) uses this form: it holds just the controls that method fills.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class frmWetUsuiGaiheki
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
	Public WithEvents cboKage As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents txt3 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txt4 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txt5 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txt6 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txt8 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txt9 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents cboHeijituStart As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboHeijituEnd As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboSyumatuStart As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboSyumatuEnd As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents txtKazu As System.Windows.Forms.TextBox
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.txt1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txt2 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.cboKage = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.txt3 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txt4 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txt5 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txt6 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txt8 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txt9 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.cboHeijituStart = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboHeijituEnd = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboSyumatuStart = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboSyumatuEnd = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		CType(Me.txt1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboKage, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt9, System.ComponentModel.ISupportInitialize).BeginInit()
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
			Me.cboKage.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboKage_" & i, 186, 66 + 24 * i, 110), i)
			Me.txt3.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt3_" & i, 298, 66 + 24 * i, 56), i)
			Me.txt4.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt4_" & i, 356, 66 + 24 * i, 56), i)
			Me.txt5.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt5_" & i, 414, 66 + 24 * i, 56), i)
			Me.txt6.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt6_" & i, 472, 66 + 24 * i, 56), i)
			Me.txt8.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt8_" & i, 530, 66 + 24 * i, 56), i)
			Me.txt9.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt9_" & i, 588, 66 + 24 * i, 56), i)
			Me.cboHeijituStart.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboHeijituStart_" & i, 646, 66 + 24 * i, 52), i)
			Me.cboHeijituEnd.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboHeijituEnd_" & i, 700, 66 + 24 * i, 52), i)
			Me.cboSyumatuStart.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboSyumatuStart_" & i, 754, 66 + 24 * i, 52), i)
			Me.cboSyumatuEnd.SetIndex(Place(Me, New System.Windows.Forms.ComboBox, "_cboSyumatuEnd_" & i, 808, 66 + 24 * i, 52), i)
		Next
		Me.ClientSize = New System.Drawing.Size(874, 366)
		Me.Name = "frmWetUsuiGaiheki"
		Me.Text = "frmWetUsuiGaiheki"
		CType(Me.txt1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboKage, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt8, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt9, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboHeijituStart, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboHeijituEnd, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboSyumatuStart, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboSyumatuEnd, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
	End Sub
End Class
