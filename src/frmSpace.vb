Option Strict Off
Option Explicit On
Partial Friend Class frmSpace
	''' <summary>
	''' One room (スペース) of DataTable, record TargetRec1; the スペース menu of MDIForm1 and frmSpaceName
	''' page between the records. A record past MaxRec1 is a new room that is not registered yet.
	''' </summary>
	Private Sub frmSpace_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		TargetRec1 = 1
		Rec = 1
		If MaxRec1 >= 1 Then
			SpaceClear()
			SpaceGetFirstData()
			lblRec.Text = Trim(Str(TargetRec1)) & "/" & Trim(Str(MaxRec1))
		Else
			MDIForm1.ClearFirstData()
			txtNumber.Text = CStr(TargetRec1)
			lblRec.Text = Trim(Str(TargetRec1)) & "/新規"
		End If
	End Sub

	''' <summary>
	''' True when the shown room differs from its stored record, or, for a new room, from the blank
	''' form that ClearFirstData sets.
	''' </summary>
	Friend Function Henkou() As Boolean
		Dim Ima As New List(Of Object) From {txtKazu.Text, txtName.Text, txtMenseki.Text}
		Dim Moto As New List(Of Object)
		Dim g, i As Short
		For g = 0 To 2
			Ima.AddRange(New Object() {txtOndo(g).Text, txtMaxOndo(g).Text, txtMinOndo(g).Text, txtSitudo(g).Text, txtMaxSitudo(g).Text, txtMinSitudo(g).Text, txtYonetu(g).Text})
			If g < 2 Then Ima.AddRange(New Object() {cboON1(g).SelectedIndex, cboOFF1(g).SelectedIndex, cboON2(g).SelectedIndex, cboOFF2(g).SelectedIndex, cboON3(g).SelectedIndex, cboOFF3(g).SelectedIndex, cboON4(g).SelectedIndex, cboOFF4(g).SelectedIndex, cboON5(g).SelectedIndex, cboOFF5(g).SelectedIndex, cboON6(g).SelectedIndex, cboOFF6(g).SelectedIndex})
		Next g
		Ima.Add(CInt(Check1.CheckState))
		Ima.Add(CInt(Check2.CheckState))
		If TargetRec1 > MaxRec1 Then
			Moto.AddRange(New Object() {"", "", "", "", "", "0", "50", "50", "50", "1"})
			Moto.AddRange(Enumerable.Repeat(CObj(-1), 12))
			Moto.AddRange(New Object() {"", "100", "", "50", "50", "50", "1"})
			Moto.AddRange(Enumerable.Repeat(CObj(-1), 12))
			Moto.AddRange(New Object() {"", "", "", "50", "50", "50", "", 0, 0})
		Else
			For i = 2 To 49
				Moto.Add(DataTable(i, TargetRec1))
			Next i
			Moto.Add(SpaceCHK1(TargetRec1))
			Moto.Add(SpaceCHK2(TargetRec1))
		End If
		For i = 0 To Ima.Count - 1
			If CStr(Ima(i)) <> CStr(Moto(i)) Then Return True
		Next i
		Return False
	End Function

	''' <summary>
	''' Registers the shown room: SpaceSetFirstData and SpaceSetFirstData2 store it in record
	''' TargetRec1, and a new room raises MaxRec1. DataTable holds rooms 1 to 15.
	''' </summary>
	Private Sub cmdTouroku_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTouroku.Click
		If TargetRec1 > 15 Then
			MsgBox("スペースデータは15個まで登録できます。", MsgBoxStyle.Exclamation, "LESCOM")
			Exit Sub
		End If
		If txtName.Text = "" Then
			MsgBox("スペース名称を入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
			txtName.Focus()
			Exit Sub
		End If
		SpaceSetFirstData()
		SpaceSetFirstData2()
		If TargetRec1 > MaxRec1 Then
			MaxRec1 = MaxRec1 + 1
		End If
		lblRec.Text = Trim(Str(TargetRec1)) & "/" & Trim(Str(MaxRec1))
	End Sub

	''' <summary>
	''' Opens the building parts of the shown room; frmKakuData's OK shows this form again.
	''' </summary>
	Private Sub cmdKakuData_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdKakuData.Click
		Me.Hide()
		frmKakuData.Show()
	End Sub

	''' <summary>
	''' Back to the menu. Typed data of a new room is dropped only after the user agrees; a changed
	''' registered room must be registered first.
	''' </summary>
	Private Sub cmdModoru_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdModoru.Click
		If Henkou() Then
			If TargetRec1 > MaxRec1 Then
				If MsgBox("今入力中の新規スペースデータが失われます。よろしいですか？", MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "LESCOM") = MsgBoxResult.No Then Exit Sub
			Else
				MsgBox(TargetRec1 & "番目に登録されたスペースデータが変更されています。" & vbCrLf & "登録ボタンを押してください。", MsgBoxStyle.Critical, "LESCOM")
				Exit Sub
			End If
		End If
		Me.Close()
		frmMenu.Show()
	End Sub

	''' <summary>
	''' Leaving a temperature box checks and copies it (SpaceOndoCheck).
	''' </summary>
	Private Sub txtOndo_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _txtOndo_0.Leave, _txtOndo_1.Leave, _txtOndo_2.Leave
		SpaceOndoCheck(txtOndo.GetIndex(eventSender))
	End Sub
End Class
