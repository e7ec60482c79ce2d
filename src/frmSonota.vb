Option Strict Off
Option Explicit On
''' <summary>
''' The extra layer of a wall record (Cname, Cnameindex, CAtusa, CNetuyoryo, CNetuden of Record),
''' opened by Form4 for its type F and by its reference button. The name list is the その他 material
''' file; Form4 sets the list index before the dialog is shown, so the list is filled here in New.
''' </summary>
Partial Friend Class frmSonota
	Inherits System.Windows.Forms.Form

	Private ListNetuyoryo As New List(Of Object)
	Private ListNetuden As New List(Of Object)

	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		InitializeComponent()
		Dim n As Short = FreeFile()
		Dim a, b, c, d, e As Object
		Dim fname As String = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\sonota"
		If InputTani = 1 Then fname = fname & "-SI"
		FileOpen(n, fname, OpenMode.Input)
		Do While Not EOF(n)
			Input(n, a)
			Input(n, b)
			Input(n, c)
			Input(n, d)
			Input(n, e)
			cboCname.Items.Add(a)
			ListNetuyoryo.Add(c)
			ListNetuden.Add(d)
		Loop
		FileClose(n)
	End Sub

	Private Sub frmSonota_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		If InputTani = 0 Then
			Label3.Text = "熱容量（kｃａｌ／m３・ｄｅｇ）"
			Label4.Text = "熱伝導率（kｃａｌ／ｈ・ｍ・ｄｅｇ）"
		ElseIf InputTani = 1 Then
			Label3.Text = "熱容量（ｋJ／m３・Ｋ）"
			Label4.Text = "熱伝導率（Ｗ／ｍ・Ｋ）"
		End If
	End Sub

	Private Sub cboCname_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboCname.SelectedIndexChanged
		If cboCname.SelectedIndex < 0 Then Exit Sub
		txtCnetuyoryo.Text = ListNetuyoryo(cboCname.SelectedIndex)
		txtCnetuden.Text = ListNetuden(cboCname.SelectedIndex)
	End Sub

	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Cname(Record) = cboCname.Text
		Cnameindex(Record) = cboCname.SelectedIndex
		CAtusa(Record) = txtCatusa.Text
		CNetuyoryo(Record) = txtCnetuyoryo.Text
		CNetuden(Record) = txtCnetuden.Text
		Me.Close()
	End Sub

	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Me.Close()
	End Sub
End Class
