' Menu handlers for the MDI parent: the parts menu checks whether Form4 holds unsaved member data
' before moving to another record, the edit menu clears the clipboard, and the file menu enables
' item 2 by Filename and opens files listed in a menu array. Each record change sets TargetRec and
' Record, then calls Complete, GetData and Remake2 in that order, then refreshes the cmdSansyo
' button and the "current/total" label.
Option Strict Off
Option Explicit On

Partial Friend Class MDIForm1
	Inherits System.Windows.Forms.Form

	Public Sub mnuBuzaiItem_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		Dim J As Short
		Dim Message, Title, Default_Renamed As Object
		Dim Response As Object
		
		' TargetRec one past maxrec means the form is on a slot after the last saved record, which
		' the prompt text calls new, unsaved member data.
		If TargetRec = maxrec + 1 Then
			Message = "今入力中の新規部材データが失われます。よろしいですか？"
			Default_Renamed = MsgBoxStyle.YesNo + MsgBoxStyle.Critical
			Title = "LESCOM"
			' The test also checks the fields that are not per layer, so a non-empty txtHekitai,
			' cboType or txtSosu triggers the prompt on the first pass (J = 0).
			For J = 0 To 7
				If Form4.txtHekitai.Text <> "" Or Form4.cboType.Text <> "" Or Form4.txtSouname(J).Text <> "" Or Form4.txtAtusa(J).Text <> "" Or Form4.txtNetuyoryo(J).Text <> "" Or Form4.txtNetudendo(J).Text <> "" Or Form4.txtSosu.Text <> "" Then
					Response = MsgBox(Message, Default_Renamed, Title)
					If Response = MsgBoxResult.Yes Then
						' Answering Yes discards the new slot's entries and jumps back to record
						' 1.
						HType(Record) = vbNullString
						HTypeIndex(Record) = Nothing
						Cname(Record) = vbNullString
						Cnameindex(Record) = vbNullString
						CAtusa(Record) = vbNullString
						CNetuyoryo(Record) = vbNullString
						CNetuden(Record) = vbNullString
						TargetRec = 1
						Record = 1
						Call Complete()
						Call GetData()
						Call Remake2()
						If HTypeIndex(Record) = 2 Then
							Form4.cmdSansyo.Visible = True
						Else
							Form4.cmdSansyo.Visible = False
						End If
						Form4.lblRec.Text = Trim(Str(TargetRec)) & "/" & Trim(Str(maxrec))
						Exit Sub
					Else
						Exit Sub
					End If
				End If
			Next J
			' Reached only when every field of all eight layers is empty; steps back one record
			' instead of to record 1, e.g. maxrec = 5 moves TargetRec from 6 to 5.
			TargetRec = TargetRec - 1
			Record = TargetRec
			Call Complete()
			Call GetData()
			Call Remake2()
			' cmdSansyo is shown only for records whose HTypeIndex is 2.
			If HTypeIndex(Record) = 2 Then
				Form4.cmdSansyo.Visible = True
			Else
				Form4.cmdSansyo.Visible = False
			End If
			Form4.lblRec.Text = Trim(Str(TargetRec)) & "/" & Trim(Str(maxrec))
		Else
			' PSD row 1 pairs with txtSosu and row 2 with txtHekitai; layer J uses rows 3+4J to
			' 6+4J for txtSouname, txtAtusa, txtNetuyoryo and txtNetudendo, so layer 2 uses rows
			' 11 to 14. Any mismatch, including cboType or txtNetudentatu, counts as a change.
			If Form4.txtSosu.Text <> PSD(1, TargetRec) Or Form4.txtHekitai.Text <> PSD(2, TargetRec) Or Form4.txtSouname(0).Text <> PSD(3, TargetRec) Or Form4.txtAtusa(0).Text <> PSD(4, TargetRec) Or Form4.txtNetuyoryo(0).Text <> PSD(5, TargetRec) Or Form4.txtNetudendo(0).Text <> PSD(6, TargetRec) Or Form4.txtSouname(1).Text <> PSD(7, TargetRec) Or Form4.txtAtusa(1).Text <> PSD(8, TargetRec) Or Form4.txtNetuyoryo(1).Text <> PSD(9, TargetRec) Or Form4.txtNetudendo(1).Text <> PSD(10, TargetRec) Or Form4.txtSouname(2).Text <> PSD(11, TargetRec) Or Form4.txtAtusa(2).Text <> PSD(12, TargetRec) Or Form4.txtNetuyoryo(2).Text <> PSD(13, TargetRec) Or Form4.txtNetudendo(2).Text <> PSD(14, TargetRec) Or Form4.txtSouname(3).Text <> PSD(15, TargetRec) Or Form4.txtAtusa(3).Text <> PSD(16, TargetRec) Or Form4.txtNetuyoryo(3).Text <> PSD(17, TargetRec) Or Form4.txtNetudendo(3).Text <> PSD(18, TargetRec) Or Form4.txtSouname(4).Text <> PSD(19, TargetRec) Or Form4.txtAtusa(4).Text <> PSD(20, TargetRec) Or Form4.txtNetuyoryo(4).Text <> PSD(21, TargetRec) Or Form4.txtNetudendo(4).Text <> PSD(22, TargetRec) Or Form4.txtSouname(5).Text <> PSD(23, TargetRec) Or Form4.txtAtusa(5).Text <> PSD(24, TargetRec) Or Form4.txtNetuyoryo(5).Text <> PSD(25, TargetRec) Or Form4.txtNetudendo(5).Text <> PSD(26, TargetRec) Or Form4.txtSouname(6).Text <> PSD(27, TargetRec) Or Form4.txtAtusa(6).Text <> PSD(28, TargetRec) Or Form4.txtNetuyoryo(6).Text <> PSD(29, TargetRec) Or Form4.txtNetudendo(6).Text <> PSD(30, TargetRec) Or Form4.txtSouname(7).Text <> PSD(31, TargetRec) Or Form4.txtAtusa(7).Text <> PSD(32, TargetRec) Or Form4.txtNetuyoryo(7).Text <> PSD(33, TargetRec) Or Form4.txtNetudendo(7).Text <> PSD(34, TargetRec) Or Form4.cboType.Text <> HType(TargetRec) Or Form4.txtNetudentatu.Text <> Netudentatu(TargetRec) Then
				' The form stays on the current record until its fields match the stored data
				' again.
				MsgBox(TargetRec & "番目に登録した部材データが変更されています。" & vbCrLf & "登録ボタンを押してください。" & vbCrLf & "あるいはデータを削除したままです。" & "データを入力して登録ボタンを押してください。", MsgBoxStyle.Critical, "LESCOM")
			Else
				
				TargetRec = 1
				Record = 1
				Call Complete()
				Call GetData()
				Call Remake2()
				If HTypeIndex(Record) = 2 Then
					Form4.cmdSansyo.Visible = True
				Else
					Form4.cmdSansyo.Visible = False
				End If
				Form4.lblRec.Text = Trim(Str(TargetRec)) & "/" & Trim(Str(maxrec))
			End If
		End If
	End Sub
	
	Public Sub mnuData_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
	End Sub
	
	Public Sub mnuDataItem_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuDataItem.Click
	End Sub
	
	Public Sub mnuEdit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		' Edit items 0 and 1 are disabled whenever this handler runs.
		mnuEditItem(0).Enabled = False
		mnuEditItem(1).Enabled = False
		On Error GoTo 0
	End Sub
	
	Public Sub mnuEditItem_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuEditItem.Click
		Dim Index As Short = mnuEditItem.GetIndex(eventSender)
		On Error GoTo 0
		Select Case Index
			Case 0 'mnuEditItem(0)
                ' Items 0 and 1 both only clear the clipboard; item 2 takes no action here.
                My.Computer.Clipboard.Clear()
            Case 1 'mnuEditItem(1)
                My.Computer.Clipboard.Clear()
            Case 2 'mnuEditItem(2)
                'VBと違い、Ctrl+Vで貼付け可
        End Select
        On Error GoTo 0
    End Sub
	
	Public Sub mnuFile_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		' Item 2 of the file menu is enabled only while Filename is non-empty.
		If Filename = "" Then
			mnuFileItem(2).Enabled = False
		Else
			mnuFileItem(2).Enabled = True
		End If
	End Sub
	
	Public Sub mnuFileArray_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFileArray.Click
		Dim Index As Short = mnuFileArray.GetIndex(eventSender)
		' Index 0 opens nothing; for entries 1 and up, the entry's text is stored in Filename
		' before it is passed to OpenFile.
		If Index > 0 Then
			Filename = mnuFileArray(Index).Text
			Call OpenFile((mnuFileArray(Index).Text))
		End If
	End Sub
End Class
