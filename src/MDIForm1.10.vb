' Moves the space editor on frmSpace back to the first record, but only after checking for unsaved
' input. When TargetRec1 is one past MaxRec1, the form holds a record not yet registered. If any
' field differs from its blank value, a Yes/No prompt appears, and Yes erases that record's
' pending DataTable entries before the move. For an existing record, the form is compared with the
' stored DataTable entries and the check arrays, and any difference blocks the move with a
' warning. Each completed move sets TargetRec1 and Rec to 1, calls Clear and then GetFirstData,
' and rewrites the position label.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class MDIForm1
	Inherits System.Windows.Forms.Form
	
	Public Sub mnuSpaceItem_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

		' These locals are untyped Objects, which works because Option Strict is Off; response is
		' compared with MsgBoxResult.Yes at run time.
		Dim msg As Object
		Dim style As Object
		Dim title As Object
		Dim response As Object
        msg = "今入力中の新規スペースデータが失われます。よろしいですか？"
        ' Adding the two MsgBoxStyle flags gives a Yes/No box with the critical icon; CInt below
        ' turns the Object back into the integer MsgBox expects.
        style = MsgBoxStyle.YesNo + MsgBoxStyle.Critical
        title = "LESCOM"


        ' Only the exact value MaxRec1 + 1 counts as a new record, and every other TargetRec1 goes
        ' to the comparison with stored data; for example, with MaxRec1 = 5, TargetRec1 = 6 takes
        ' the first branch and 3 takes Case Else.
        Select Case TargetRec1
            Case MaxRec1 + 1

                ' A field counts as entered when it differs from the literal given for it, and the
                ' literals vary: txtMinOndo(0) is tested against "0", txtMaxOndo(1) against "100",
                ' the humidity boxes against "50", and txtYonetu(0) and (1) against "1" but
                ' txtYonetu(2) against "". Combo boxes are tested by Text here, not by
                ' SelectedIndex. VB's Or does not short-circuit, so every control is read even
                ' after one has already matched.
                If frmSpace.txtKazu.Text <> "" Or _
                    frmSpace.txtName.Text <> "" Or _
                    frmSpace.txtMenseki.Text <> "" Or _
                    frmSpace.txtOndo(0).Text <> "" Or _
                    frmSpace.txtMaxOndo(0).Text <> "" Or _
                    frmSpace.txtMinOndo(0).Text <> "0" Or _
                    frmSpace.txtSitudo(0).Text <> "50" Or _
                    frmSpace.txtMaxSitudo(0).Text <> "50" Or _
                    frmSpace.txtMinSitudo(0).Text <> "50" Or _
                    frmSpace.txtYonetu(0).Text <> "1" Or _
                    frmSpace.txtOndo(1).Text <> "" Or _
                    frmSpace.txtMaxOndo(1).Text <> "100" Or _
                    frmSpace.txtMinOndo(1).Text <> "" Or _
                    frmSpace.txtSitudo(1).Text <> "50" Or _
                    frmSpace.txtMaxSitudo(1).Text <> "50" Or _
                    frmSpace.txtMinSitudo(1).Text <> "50" Or _
                    frmSpace.txtYonetu(1).Text <> "1" Or _
                    frmSpace.txtOndo(2).Text <> "" Or _
                    frmSpace.txtMaxOndo(2).Text <> "" Or _
                    frmSpace.txtMinOndo(2).Text <> "" Or _
                    frmSpace.txtSitudo(2).Text <> "50" Or _
                    frmSpace.txtMaxSitudo(2).Text <> "50" Or _
                    frmSpace.txtMinSitudo(2).Text <> "50" Or _
                    frmSpace.txtYonetu(2).Text <> "" Or _
                    frmSpace.cboON1(0).Text <> "" Or _
                    frmSpace.cboOFF1(0).Text <> "" Or _
                    frmSpace.cboON2(0).Text <> "" Or _
                    frmSpace.cboOFF2(0).Text <> "" Or _
                    frmSpace.cboON3(0).Text <> "" Or _
                    frmSpace.cboOFF3(0).Text <> "" Or _
                    frmSpace.cboON4(0).Text <> "" Or _
                    frmSpace.cboOFF4(0).Text <> "" Or _
                    frmSpace.cboON5(0).Text <> "" Or _
                    frmSpace.cboOFF5(0).Text <> "" Or _
                    frmSpace.cboON6(0).Text <> "" Or _
                    frmSpace.cboOFF6(0).Text <> "" Or _
                    frmSpace.cboON1(1).Text <> "" Or _
                    frmSpace.cboOFF1(1).Text <> "" Or _
                    frmSpace.cboON2(1).Text <> "" Or _
                    frmSpace.cboOFF2(1).Text <> "" Or _
                    frmSpace.cboON3(1).Text <> "" Or _
                    frmSpace.cboOFF3(1).Text <> "" Or _
                    frmSpace.cboON4(1).Text <> "" Or _
                    frmSpace.cboOFF4(1).Text <> "" Or _
                    frmSpace.cboON5(1).Text <> "" Or _
                    frmSpace.cboOFF5(1).Text <> "" Or _
                    frmSpace.cboON6(1).Text <> "" Or _
                    frmSpace.cboOFF6(1).Text <> "" Or _
                    frmSpace.Check1.CheckState <> System.Windows.Forms.CheckState.Unchecked Or _
                frmSpace.Check2.CheckState <> System.Windows.Forms.CheckState.Unchecked Then

                    ' Because style includes YesNo, the only possible answers are Yes and No.
                    response = MsgBox(msg, CInt(style), title)

                    If response = MsgBoxResult.Yes Then
                        ' Confirming discards the pending record by setting entries 1066 to 1085
                        ' and 3705 of column TargetRec1 to vbNullString; this handler does not
                        ' touch entries 2 to 49, which Case Else compares.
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
                        DataTable(3705, TargetRec1) = vbNullString

                        ' TargetRec1 and Rec are both set to 1 before Clear and GetFirstData are
                        ' called, and the same sequence appears in all three branches that move,
                        ' so keep them in step if one changes.
                        TargetRec1 = 1
                        Rec = 1

                        Clear()

                        ' The label is built after GetFirstData from TargetRec1 and MaxRec1;
                        ' Str(1) gives " 1" with a leading space, which Trim removes, so with
                        ' MaxRec1 = 5 the label reads "1/5".
                        GetFirstData()

                        'フォームに現在のレコード番号をセット
                        frmSpace.lblRec.Text = Trim(Str(TargetRec1)) & "/" & Trim(Str(MaxRec1))

                    Else
                        ' Answering No leaves the record, the form and the position unchanged, and
                        ' it returns before the focus call at the end.
                        Exit Sub

                    End If
                Else
                    ' Nothing was entered in the new-record slot, so the move happens without a
                    ' prompt and without clearing any DataTable entries.
                    TargetRec1 = 1
                    Rec = 1

                    Clear()

                    GetFirstData()

                    'フォームに現在のレコード番号をセット
                    frmSpace.lblRec.Text = Trim(Str(TargetRec1)) & "/" & Trim(Str(MaxRec1))

                End If

            Case Else

                ' For a stored record, the text boxes are compared with DataTable entries 2 to 49
                ' of column TargetRec1, and the combo boxes by SelectedIndex against the stored
                ' value; with Option Strict Off these mixed comparisons are resolved at run time.
                ' The two check boxes are compared with SpaceCHK1 and SpaceCHK2 at the same index.
                If frmSpace.txtKazu.Text <> DataTable(2, TargetRec1) Or _
                    frmSpace.txtName.Text <> DataTable(3, TargetRec1) Or _
                    frmSpace.txtMenseki.Text <> DataTable(4, TargetRec1) Or _
                    frmSpace.txtOndo(0).Text <> DataTable(5, TargetRec1) Or _
                    frmSpace.txtMaxOndo(0).Text <> DataTable(6, TargetRec1) Or _
                    frmSpace.txtMinOndo(0).Text <> DataTable(7, TargetRec1) Or _
                    frmSpace.txtSitudo(0).Text <> DataTable(8, TargetRec1) Or _
                    frmSpace.txtMaxSitudo(0).Text <> DataTable(9, TargetRec1) Or _
                    frmSpace.txtMinSitudo(0).Text <> DataTable(10, TargetRec1) Or _
                    frmSpace.txtYonetu(0).Text <> DataTable(11, TargetRec1) Or _
                    frmSpace.cboON1(0).SelectedIndex <> DataTable(12, TargetRec1) Or _
                    frmSpace.cboOFF1(0).SelectedIndex <> DataTable(13, TargetRec1) Or _
                    frmSpace.cboON2(0).SelectedIndex <> DataTable(14, TargetRec1) Or _
                    frmSpace.cboOFF2(0).SelectedIndex <> DataTable(15, TargetRec1) Or _
                    frmSpace.cboON3(0).SelectedIndex <> DataTable(16, TargetRec1) Or _
                    frmSpace.cboOFF3(0).SelectedIndex <> DataTable(17, TargetRec1) Or _
                    frmSpace.cboON4(0).SelectedIndex <> DataTable(18, TargetRec1) Or _
                    frmSpace.cboOFF4(0).SelectedIndex <> DataTable(19, TargetRec1) Or _
                    frmSpace.cboON5(0).SelectedIndex <> DataTable(20, TargetRec1) Or _
                    frmSpace.cboOFF5(0).SelectedIndex <> DataTable(21, TargetRec1) Or _
                    frmSpace.cboON6(0).SelectedIndex <> DataTable(22, TargetRec1) Or _
                    frmSpace.cboOFF6(0).SelectedIndex <> DataTable(23, TargetRec1) Or _
                    frmSpace.txtOndo(1).Text <> DataTable(24, TargetRec1) Or _
                    frmSpace.txtMaxOndo(1).Text <> DataTable(25, TargetRec1) Or _
                    frmSpace.txtMinOndo(1).Text <> DataTable(26, TargetRec1) Or _
                    frmSpace.txtSitudo(1).Text <> DataTable(27, TargetRec1) Or _
                    frmSpace.txtMaxSitudo(1).Text <> DataTable(28, TargetRec1) Or _
                    frmSpace.txtMinSitudo(1).Text <> DataTable(29, TargetRec1) Or _
                    frmSpace.txtYonetu(1).Text <> DataTable(30, TargetRec1) Or _
                    frmSpace.cboON1(1).SelectedIndex <> DataTable(31, TargetRec1) Or _
                    frmSpace.cboOFF1(1).SelectedIndex <> DataTable(32, TargetRec1) Or _
                    frmSpace.cboON2(1).SelectedIndex <> DataTable(33, TargetRec1) Or _
                    frmSpace.cboOFF2(1).SelectedIndex <> DataTable(34, TargetRec1) Or _
                    frmSpace.cboON3(1).SelectedIndex <> DataTable(35, TargetRec1) Or _
                    frmSpace.cboOFF3(1).SelectedIndex <> DataTable(36, TargetRec1) Or _
                    frmSpace.cboON4(1).SelectedIndex <> DataTable(37, TargetRec1) Or _
                    frmSpace.cboOFF4(1).SelectedIndex <> DataTable(38, TargetRec1) Or _
                    frmSpace.cboON5(1).SelectedIndex <> DataTable(39, TargetRec1) Or _
                    frmSpace.cboOFF5(1).SelectedIndex <> DataTable(40, TargetRec1) Or _
                    frmSpace.cboON6(1).SelectedIndex <> DataTable(41, TargetRec1) Or _
                    frmSpace.cboOFF6(1).SelectedIndex <> DataTable(42, TargetRec1) Or _
                    frmSpace.txtOndo(2).Text <> DataTable(43, TargetRec1) Or _
                    frmSpace.txtMaxOndo(2).Text <> DataTable(44, TargetRec1) Or _
                    frmSpace.txtMinOndo(2).Text <> DataTable(45, TargetRec1) Or _
                    frmSpace.txtSitudo(2).Text <> DataTable(46, TargetRec1) Or _
                    frmSpace.txtMaxSitudo(2).Text <> DataTable(47, TargetRec1) Or _
                    frmSpace.txtMinSitudo(2).Text <> DataTable(48, TargetRec1) Or _
                    frmSpace.txtYonetu(2).Text <> DataTable(49, TargetRec1) Or _
                    frmSpace.Check1.CheckState <> SpaceCHK1(TargetRec1) Or _
                    frmSpace.Check2.CheckState <> SpaceCHK2(TargetRec1) Then

                    ' The warning names the record number and asks the user to press the register
                    ' button; the position is not changed, so the edits stay on screen.
                    MsgBox(TargetRec1 & "番目に登録されたスペースデータが変更されています。" & vbCr & vbLf & _
                        "登録ボタンを押してください。", MsgBoxStyle.Critical, "LESCOM")

                Else
                    ' The form matches the stored record, so it moves to the first record without
                    ' a prompt.
                    TargetRec1 = 1
                    Rec = 1

                    Clear()

                    GetFirstData()

                    'フォームに現在のレコード番号をセット
                    frmSpace.lblRec.Text = Trim(Str(TargetRec1)) & "/" & Trim(Str(MaxRec1))

                End If
        End Select

        ' This is reached after every branch except the No answer, including after the warning, so
        ' the cursor always returns to txtNumber in those cases.
        frmSpace.txtNumber.Focus()
    End Sub

End Class
