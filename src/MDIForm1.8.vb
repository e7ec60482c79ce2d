' Menu handler on the space form that moves to the last stored record (index MaxRec1), but first
' checks for edits that would be lost. On the slot one past the last record, any field that
' differs from its empty default counts as unsaved input, and the user must confirm before that
' slot's DataTable rows are blanked. On a stored record, every control is compared with that
' record's DataTable rows and SpaceCHK flags, and the move is refused if anything differs. Each
' move sets TargetRec1 and Rec together, reloads through GetFirstData and refreshes the
' "current/total" label.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class MDIForm1
	Inherits System.Windows.Forms.Form
	
	Public Sub mnuSpace2Item_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		Dim Msg, Style, Ttl, Response As Object
		Msg = "今入力中の新規スペースデータが失われます。よろしいですか？"
		' 20 is 16 (critical icon) plus 4 (Yes and No buttons), so Response comes back as Yes or
		' No.
		Style = 20
		Ttl = "LESCOM"
		' With MaxRec1 = 5, TargetRec1 = 6 is the slot being newly entered and takes this branch,
		' while 1 to 5 take the stored-record check below.
		If TargetRec1 = MaxRec1 + 1 Then
			' Not every default is "": txtMinOndo(0) is expected as "0", the humidity boxes as
			' "50", txtYonetu(0) and (1) as "1", and txtMaxOndo(1) as "100". Any mismatch, or
			' either box being checked, counts as input.
			If frmSpace.txtKazu.Text <> "" Or frmSpace.txtName.Text <> "" Or frmSpace.txtMenseki.Text <> "" Or frmSpace.txtOndo(0).Text <> "" Or frmSpace.txtMaxOndo(0).Text <> "" Or frmSpace.txtMinOndo(0).Text <> "0" Or frmSpace.txtSitudo(0).Text <> "50" Or frmSpace.txtMaxSitudo(0).Text <> "50" Or frmSpace.txtMinSitudo(0).Text <> "50" Or frmSpace.txtYonetu(0).Text <> "1" Or frmSpace.txtOndo(1).Text <> "" Or frmSpace.txtMaxOndo(1).Text <> "100" Or frmSpace.txtMinOndo(1).Text <> "" Or frmSpace.txtSitudo(1).Text <> "50" Or frmSpace.txtMaxSitudo(1).Text <> "50" Or frmSpace.txtMinSitudo(1).Text <> "50" Or frmSpace.txtYonetu(1).Text <> "1" Or frmSpace.txtOndo(2).Text <> "" Or frmSpace.txtMaxOndo(2).Text <> "" Or frmSpace.txtMinOndo(2).Text <> "" Or frmSpace.txtSitudo(2).Text <> "50" Or frmSpace.txtMaxSitudo(2).Text <> "50" Or frmSpace.txtMinSitudo(2).Text <> "50" Or frmSpace.txtYonetu(2).Text <> "" Or frmSpace.cboON1(0).Text <> "" Or frmSpace.cboOFF1(0).Text <> "" Or frmSpace.cboON2(0).Text <> "" Or frmSpace.cboOFF2(0).Text <> "" Or frmSpace.cboON3(0).Text <> "" Or frmSpace.cboOFF3(0).Text <> "" Or frmSpace.cboON4(0).Text <> "" Or frmSpace.cboOFF4(0).Text <> "" Or frmSpace.cboON5(0).Text <> "" Or frmSpace.cboOFF5(0).Text <> "" Or frmSpace.cboON6(0).Text <> "" Or frmSpace.cboOFF6(0).Text <> "" Or frmSpace.cboON1(1).Text <> "" Or frmSpace.cboOFF1(1).Text <> "" Or frmSpace.cboON2(1).Text <> "" Or frmSpace.cboOFF2(1).Text <> "" Or frmSpace.cboON3(1).Text <> "" Or frmSpace.cboOFF3(1).Text <> "" Or frmSpace.cboON4(1).Text <> "" Or frmSpace.cboOFF4(1).Text <> "" Or frmSpace.cboON5(1).Text <> "" Or frmSpace.cboOFF5(1).Text <> "" Or frmSpace.cboON6(1).Text <> "" Or frmSpace.cboOFF6(1).Text <> "" Or CBool(frmSpace.Check1.CheckState) Or CBool(frmSpace.Check2.CheckState) Then
				Response = MsgBox(Msg, Style, Ttl)
				If Response = MsgBoxResult.Yes Then
					' Blanks this slot's rows 1066 to 1085 and 1399 before leaving it.
					DataTable(1066, TargetRec1) = vbNullString
					DataTable(1067, TargetRec1) = vbNullString
					DataTable(1068, TargetRec1) = vbNullString
					DataTable(1069, TargetRec1) = vbNullString
					DataTable(1070, TargetRec1) = vbNullString
					DataTable(1071, TargetRec1) = vbNullString
					DataTable(1072, TargetRec1) = vbNullString
					DataTable(1073, TargetRec1) = vbNullString
					DataTable(1074, TargetRec1) = vbNullString
					DataTable(1075, TargetRec1) = vbNullString
					DataTable(1076, TargetRec1) = vbNullString
					DataTable(1077, TargetRec1) = vbNullString
					DataTable(1078, TargetRec1) = vbNullString
					DataTable(1079, TargetRec1) = vbNullString
					DataTable(1080, TargetRec1) = vbNullString
					DataTable(1081, TargetRec1) = vbNullString
					DataTable(1082, TargetRec1) = vbNullString
					DataTable(1083, TargetRec1) = vbNullString
					DataTable(1084, TargetRec1) = vbNullString
					DataTable(1085, TargetRec1) = vbNullString
					DataTable(1399, TargetRec1) = vbNullString
					' With MaxRec1 = 5 the label becomes "5/5"; Trim strips the leading space that
					' Str adds to positive numbers.
					TargetRec1 = MaxRec1
					Rec = MaxRec1
					GetFirstData()
					frmSpace.lblRec.Text = Trim(Str(TargetRec1)) & "/" & Trim(Str(MaxRec1))
				Else
					' Declining leaves the input untouched and also skips the focus change at the
					' end.
					Exit Sub
				End If
			Else
				' Nothing entered, so the move happens without asking.
				TargetRec1 = MaxRec1
				Rec = MaxRec1
				Call Clear()
				GetFirstData()
				frmSpace.lblRec.Text = Trim(Str(TargetRec1)) & "/" & Trim(Str(MaxRec1))
			End If
		Else
			' Rows 2 to 4 hold the first three fields. Rows 5 to 23 and 24 to 42 each hold seven
			' text values followed by twelve combo indices, and rows 43 to 49 hold only the third
			' group's text values. Combos are compared by SelectedIndex, check boxes with
			' SpaceCHK1 and SpaceCHK2.
			If frmSpace.txtKazu.Text <> DataTable(2, TargetRec1) Or frmSpace.txtName.Text <> DataTable(3, TargetRec1) Or frmSpace.txtMenseki.Text <> DataTable(4, TargetRec1) Or frmSpace.txtOndo(0).Text <> DataTable(5, TargetRec1) Or frmSpace.txtMaxOndo(0).Text <> DataTable(6, TargetRec1) Or frmSpace.txtMinOndo(0).Text <> DataTable(7, TargetRec1) Or frmSpace.txtSitudo(0).Text <> DataTable(8, TargetRec1) Or frmSpace.txtMaxSitudo(0).Text <> DataTable(9, TargetRec1) Or frmSpace.txtMinSitudo(0).Text <> DataTable(10, TargetRec1) Or frmSpace.txtYonetu(0).Text <> DataTable(11, TargetRec1) Or frmSpace.cboON1(0).SelectedIndex <> DataTable(12, TargetRec1) Or frmSpace.cboOFF1(0).SelectedIndex <> DataTable(13, TargetRec1) Or frmSpace.cboON2(0).SelectedIndex <> DataTable(14, TargetRec1) Or frmSpace.cboOFF2(0).SelectedIndex <> DataTable(15, TargetRec1) Or frmSpace.cboON3(0).SelectedIndex <> DataTable(16, TargetRec1) Or frmSpace.cboOFF3(0).SelectedIndex <> DataTable(17, TargetRec1) Or frmSpace.cboON4(0).SelectedIndex <> DataTable(18, TargetRec1) Or frmSpace.cboOFF4(0).SelectedIndex <> DataTable(19, TargetRec1) Or frmSpace.cboON5(0).SelectedIndex <> DataTable(20, TargetRec1) Or frmSpace.cboOFF5(0).SelectedIndex <> DataTable(21, TargetRec1) Or frmSpace.cboON6(0).SelectedIndex <> DataTable(22, TargetRec1) Or frmSpace.cboOFF6(0).SelectedIndex <> DataTable(23, TargetRec1) Or frmSpace.txtOndo(1).Text <> DataTable(24, TargetRec1) Or frmSpace.txtMaxOndo(1).Text <> DataTable(25, TargetRec1) Or frmSpace.txtMinOndo(1).Text <> DataTable(26, TargetRec1) Or frmSpace.txtSitudo(1).Text <> DataTable(27, TargetRec1) Or frmSpace.txtMaxSitudo(1).Text <> DataTable(28, TargetRec1) Or frmSpace.txtMinSitudo(1).Text <> DataTable(29, TargetRec1) Or frmSpace.txtYonetu(1).Text <> DataTable(30, TargetRec1) Or frmSpace.cboON1(1).SelectedIndex <> DataTable(31, TargetRec1) Or frmSpace.cboOFF1(1).SelectedIndex <> DataTable(32, TargetRec1) Or frmSpace.cboON2(1).SelectedIndex <> DataTable(33, TargetRec1) Or frmSpace.cboOFF2(1).SelectedIndex <> DataTable(34, TargetRec1) Or frmSpace.cboON3(1).SelectedIndex <> DataTable(35, TargetRec1) Or frmSpace.cboOFF3(1).SelectedIndex <> DataTable(36, TargetRec1) Or frmSpace.cboON4(1).SelectedIndex <> DataTable(37, TargetRec1) Or frmSpace.cboOFF4(1).SelectedIndex <> DataTable(38, TargetRec1) Or frmSpace.cboON5(1).SelectedIndex <> DataTable(39, TargetRec1) Or frmSpace.cboOFF5(1).SelectedIndex <> DataTable(40, TargetRec1) Or frmSpace.cboON6(1).SelectedIndex <> DataTable(41, TargetRec1) Or frmSpace.cboOFF6(1).SelectedIndex <> DataTable(42, TargetRec1) Or frmSpace.txtOndo(2).Text <> DataTable(43, TargetRec1) Or frmSpace.txtMaxOndo(2).Text <> DataTable(44, TargetRec1) Or frmSpace.txtMinOndo(2).Text <> DataTable(45, TargetRec1) Or frmSpace.txtSitudo(2).Text <> DataTable(46, TargetRec1) Or frmSpace.txtMaxSitudo(2).Text <> DataTable(47, TargetRec1) Or frmSpace.txtMinSitudo(2).Text <> DataTable(48, TargetRec1) Or frmSpace.txtYonetu(2).Text <> DataTable(49, TargetRec1) Or frmSpace.Check1.CheckState <> SpaceCHK1(TargetRec1) Or frmSpace.Check2.CheckState <> SpaceCHK2(TargetRec1) Then
				' The user stays on the changed record until it is registered; the message names
				' its number.
				MsgBox(TargetRec1 & "番目に登録されたスペースデータが変更されています。" & Chr(13) & Chr(10) & "登録ボタンを押してください。", MsgBoxStyle.Critical, "LESCOM")
			Else
				' No differences, so the form moves straight to the last record.
				TargetRec1 = MaxRec1
				Rec = MaxRec1
				Call Clear()
				GetFirstData()
				frmSpace.lblRec.Text = Trim(Str(TargetRec1)) & "/" & Trim(Str(MaxRec1))
			End If
		End If
		' Reached on every path except a declined confirmation, including the warning-only path.
		frmSpace.txtNumber.Focus()
	End Sub
End Class
