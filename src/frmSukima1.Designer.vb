<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class frmSukima1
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
	Public WithEvents txt8 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txt9 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txt10 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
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
		Me.txt8 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txt9 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txt10 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		CType(Me.txt1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt10, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		Place(Me, New System.Windows.Forms.Label, "lblText1", 12, 15, 70, "C値")
		Me.Text1 = Place(Me, New System.Windows.Forms.TextBox, "Text1", 84, 12, 60)
		Place(Me, New System.Windows.Forms.Label, "lbltxt1", 36, 44, 90, "名称")
		Place(Me, New System.Windows.Forms.Label, "lbltxt2", 128, 44, 56, "番号")
		Place(Me, New System.Windows.Forms.Label, "lbltxt5", 186, 44, 56, "値1")
		Place(Me, New System.Windows.Forms.Label, "lbltxt6", 244, 44, 56, "値2")
		Place(Me, New System.Windows.Forms.Label, "lbltxt7", 302, 44, 56, "値3")
		Place(Me, New System.Windows.Forms.Label, "lbltxt8", 360, 44, 56, "値4")
		Place(Me, New System.Windows.Forms.Label, "lbltxt9", 418, 44, 56, "値5")
		Place(Me, New System.Windows.Forms.Label, "lbltxt10", 476, 44, 56, "値6")
		Dim i As Short
		For i = 0 To 4
			Place(Me, New System.Windows.Forms.Label, "lblNo" & i, 12, 69 + 24 * i, 22, CStr(i + 1))
			Me.txt1.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt1_" & i, 36, 66 + 24 * i, 90), i)
			Me.txt2.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt2_" & i, 128, 66 + 24 * i, 56), i)
			Me.txt5.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt5_" & i, 186, 66 + 24 * i, 56), i)
			Me.txt6.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt6_" & i, 244, 66 + 24 * i, 56), i)
			Me.txt7.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt7_" & i, 302, 66 + 24 * i, 56), i)
			Me.txt8.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt8_" & i, 360, 66 + 24 * i, 56), i)
			Me.txt9.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt9_" & i, 418, 66 + 24 * i, 56), i)
			Me.txt10.SetIndex(Place(Me, New System.Windows.Forms.TextBox, "_txt10_" & i, 476, 66 + 24 * i, 56), i)
		Next
		Me.Command1 = Place(Me, New System.Windows.Forms.Button, "Command1", 12, 198, 160, "隙間風データ入力終了")
		Me.Button1 = Place(Me, New System.Windows.Forms.Button, "Button1", 184, 198, 160, "隙間風データ入力無し")
		Me.ClientSize = New System.Drawing.Size(546, 234)
		Me.Name = "frmSukima1"
		Me.Text = "隙間風（サッシ定数）"
		CType(Me.txt1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt8, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt9, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt10, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
	End Sub
End Class
