' Menu handlers on the main window that move the member-data entry form, Form4, between its saved
' records and a blank new record. They share the module-level cursor TargetRec and Record with
' maxrec, where TargetRec = maxrec + 1 marks an unsaved new record. Before leaving a record the
' on-screen fields are checked, either for any text at all (new record) or against the stored PSD,
' HType and Netudentatu values (saved record). Moving to the last record sets both cursors, then
' runs Complete, GetData and Remake2 in that order before refreshing the Sansyo button and the
' counter label.
Option Strict Off
Option Explicit On
Partial Friend Class MDIForm1
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Jumps to the last saved record, guarding unsaved work first: a new record needs a Yes to
	''' discard any typed text, and a saved record must match its stored values or the move is
	''' refused with an error.
	''' </summary>
	Public Sub mnuBuzai2Item_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim Mform As Object
        Dim MsgBoxAns As Object
		Dim Msgb As Object
        Dim MsgStyle As Object
        Dim MsgBoxTitle As Object
        Dim w As Short

' Only the blank new-record slot sits one past maxrec, so this branch handles leaving a record
' that has never been saved.
If TargetRec = maxrec + 1 Then
	
	MsgStyle = "今入力中の新規部材データが失われます。よろしいですか？"
	MsgBoxTitle = 20
	MsgBoxAns = "LESCOM"
	' The loop checks the shared single fields on every pass plus layer w's four fields, so text
	' in any of the eight layers counts as entered data.
	For w = 0 To 7
		If Form4.txtHekitai.Text <> "" Or Form4.cboType.Text <> "" Or Form4.txtSouname(w).Text <> "" Or Form4.txtAtusa(w).Text <> "" Or Form4.txtNetuyoryo(w).Text <> "" Or Form4.txtNetudendo(w).Text <> "" Or Form4.txtSosu.Text <> "" Then
			
			' MsgStyle carries the prompt text, MsgBoxTitle the button style and MsgBoxAns the
			' caption; only a Yes result leads to the move.
			Msgb = MsgBox(MsgStyle, MsgBoxTitle, MsgBoxAns)
			If Msgb = MsgBoxResult.Yes Then
				' Clears the slot at Record, which is the new-record index here, so the abandoned
				' entry leaves nothing behind in the arrays.
				HType(Record) = Nothing
				HTypeIndex(Record) = 0
				Cname(Record) = Nothing
				Cnameindex(Record) = Nothing
				CAtusa(Record) = Nothing
				CNetuyoryo(Record) = Nothing
				CNetuden(Record) = Nothing
				
				TargetRec = maxrec
                Record = maxrec
                Complete()
                GetData()
                Remake2()
                If HTypeIndex(Record) = 2 Then
                    Form4.cmdSansyo.Visible = True
                Else
                    Form4.cmdSansyo.Visible = False
                End If
                Form4.lblRec.Text = Trim(Str(TargetRec)) & "/" & Trim(Str(maxrec))
            End If
            ' Returns after the first non-empty field whatever the answer, so a No keeps the form
            ' on the new record and the loop never asks twice.
            Exit Sub
        End If
    Next w
    ' Reached only when every field of all eight layers is empty, so the move happens without
    ' asking.
    TargetRec = maxrec
    Record = maxrec
    ' These three calls always follow setting both cursors, and the same order repeats on every
    ' path that changes records here.
    Complete()
    GetData()
    Remake2()
    ' The Sansyo button is shown only for type index 2 and must be reset on each move, or it would
    ' keep the previous record's state.
    If HTypeIndex(Record) = 2 Then
        Form4.cmdSansyo.Visible = True
    Else
        Form4.cmdSansyo.Visible = False
    End If
    ' Str puts a leading space before positive numbers, so Trim is needed; with TargetRec = maxrec
    ' = 5 the label reads 5/5.
    Form4.lblRec.Text = Trim(Str(TargetRec)) & "/" & Trim(Str(maxrec))
Else
    ' PSD keeps layer count at 1 and the wall-body text at 2, then four values per layer from 3 +
    ' 4*w: name, thickness, then the two Netuyoryo and Netudendo fields, so layer 7 uses 31 to 34.
    If Form4.txtSosu.Text <> PSD(1, TargetRec) Or Form4.txtHekitai.Text <> PSD(2, TargetRec) Or Form4.txtSouname(0).Text <> PSD(3, TargetRec) Or Form4.txtAtusa(0).Text <> PSD(4, TargetRec) Or Form4.txtNetuyoryo(0).Text <> PSD(5, TargetRec) Or Form4.txtNetudendo(0).Text <> PSD(6, TargetRec) Or Form4.txtSouname(1).Text <> PSD(7, TargetRec) Or Form4.txtAtusa(1).Text <> PSD(8, TargetRec) Or Form4.txtNetuyoryo(1).Text <> PSD(9, TargetRec) Or Form4.txtNetudendo(1).Text <> PSD(10, TargetRec) Or Form4.txtSouname(2).Text <> PSD(11, TargetRec) Or Form4.txtAtusa(2).Text <> PSD(12, TargetRec) Or Form4.txtNetuyoryo(2).Text <> PSD(13, TargetRec) Or Form4.txtNetudendo(2).Text <> PSD(14, TargetRec) Or Form4.txtSouname(3).Text <> PSD(15, TargetRec) Or Form4.txtAtusa(3).Text <> PSD(16, TargetRec) Or Form4.txtNetuyoryo(3).Text <> PSD(17, TargetRec) Or Form4.txtNetudendo(3).Text <> PSD(18, TargetRec) Or Form4.txtSouname(4).Text <> PSD(19, TargetRec) Or Form4.txtAtusa(4).Text <> PSD(20, TargetRec) Or Form4.txtNetuyoryo(4).Text <> PSD(21, TargetRec) Or Form4.txtNetudendo(4).Text <> PSD(22, TargetRec) Or Form4.txtSouname(5).Text <> PSD(23, TargetRec) Or Form4.txtAtusa(5).Text <> PSD(24, TargetRec) Or Form4.txtNetuyoryo(5).Text <> PSD(25, TargetRec) Or Form4.txtNetudendo(5).Text <> PSD(26, TargetRec) Or Form4.txtSouname(6).Text <> PSD(27, TargetRec) Or Form4.txtAtusa(6).Text <> PSD(28, TargetRec) Or Form4.txtNetuyoryo(6).Text <> PSD(29, TargetRec) Or Form4.txtNetudendo(6).Text <> PSD(30, TargetRec) Or Form4.txtSouname(7).Text <> PSD(31, TargetRec) Or Form4.txtAtusa(7).Text <> PSD(32, TargetRec) Or Form4.txtNetuyoryo(7).Text <> PSD(33, TargetRec) Or Form4.txtNetudendo(7).Text <> PSD(34, TargetRec) Or Form4.cboType.Text <> HType(TargetRec) Or Form4.txtNetudentatu.Text <> Netudentatu(TargetRec) Then
        ' A mismatch blocks the move entirely; the user must register or re-enter the data before
        ' leaving this record.
        MsgBox(TargetRec & "番目に登録した部材データが変更されています。" & vbCrLf & "登録ボタンを押してください。" & vbCrLf & "あるいはデータを削除したままです。データを入力して登録ボタンを押してください。", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "LESCOM")
    Else
		
        TargetRec = maxrec
        Record = maxrec
        Complete()
        GetData()
        Remake2()
        If HTypeIndex(Record) = 2 Then
            Form4.cmdSansyo.Visible = True
        Else
            Form4.cmdSansyo.Visible = False
        End If
        Form4.lblRec.Text = Trim(Str(TargetRec)) & "/" & Trim(Str(maxrec))
    End If
End If
End Sub
	''' <summary>
	''' Opens frmHekitaiName modally, so the main window waits until it closes.
	''' </summary>
	Public Sub mnuBuzai3Item_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        frmHekitaiName.ShowDialog()
	End Sub
	Public Sub mnuBuzai4Item_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		
		
		'部材データの入力が正しいか再確認してやる
		'UPGRADE_ISSUE: IF条件の型を確認するには 'Option Strict On' を追加してください。 ヘルプ 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="E9E157B7-3A3F-47BD-A160-CFA4BC2A87F2"' をクリックしてください。
		If Form4.txtSosu.Text <> PSD(1, TargetRec) Or Form4.txtHekitai.Text <> PSD(2, TargetRec) Or Form4.txtSouname(0).Text <> PSD(3, TargetRec) Or Form4.txtAtusa(0).Text <> PSD(4, TargetRec) Or Form4.txtNetuyoryo(0).Text <> PSD(5, TargetRec) Or Form4.txtNetudendo(0).Text <> PSD(6, TargetRec) Or Form4.txtSouname(1).Text <> PSD(7, TargetRec) Or Form4.txtAtusa(1).Text <> PSD(8, TargetRec) Or Form4.txtNetuyoryo(1).Text <> PSD(9, TargetRec) Or Form4.txtNetudendo(1).Text <> PSD(10, TargetRec) Or Form4.txtSouname(2).Text <> PSD(11, TargetRec) Or Form4.txtAtusa(2).Text <> PSD(12, TargetRec) Or Form4.txtNetuyoryo(2).Text <> PSD(13, TargetRec) Or Form4.txtNetudendo(2).Text <> PSD(14, TargetRec) Or Form4.txtSouname(3).Text <> PSD(15, TargetRec) Or Form4.txtAtusa(3).Text <> PSD(16, TargetRec) Or Form4.txtNetuyoryo(3).Text <> PSD(17, TargetRec) Or Form4.txtNetudendo(3).Text <> PSD(18, TargetRec) Or Form4.txtSouname(4).Text <> PSD(19, TargetRec) Or Form4.txtAtusa(4).Text <> PSD(20, TargetRec) Or Form4.txtNetuyoryo(4).Text <> PSD(21, TargetRec) Or Form4.txtNetudendo(4).Text <> PSD(22, TargetRec) Or Form4.txtSouname(5).Text <> PSD(23, TargetRec) Or Form4.txtAtusa(5).Text <> PSD(24, TargetRec) Or Form4.txtNetuyoryo(5).Text <> PSD(25, TargetRec) Or Form4.txtNetudendo(5).Text <> PSD(26, TargetRec) Or Form4.txtSouname(6).Text <> PSD(27, TargetRec) Or Form4.txtAtusa(6).Text <> PSD(28, TargetRec) Or Form4.txtNetuyoryo(6).Text <> PSD(29, TargetRec) Or Form4.txtNetudendo(6).Text <> PSD(30, TargetRec) Or Form4.txtSouname(7).Text <> PSD(31, TargetRec) Or Form4.txtAtusa(7).Text <> PSD(32, TargetRec) Or Form4.txtNetuyoryo(7).Text <> PSD(33, TargetRec) Or Form4.txtNetudendo(7).Text <> PSD(34, TargetRec) Or Form4.cboType.Text <> HType(TargetRec) Or Form4.txtNetudentatu.Text <> Netudentatu(TargetRec) Then
			MsgBox(TargetRec & "番目に登録した部材データが変更されています。" & vbCrLf & "登録ボタンを押してください。" & vbCrLf & "あるいはデータを削除したままです。データを入力して登録ボタンを押してください。", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "LESCOM")
		Else
			
			
			'新規
			NewData()
			' One past maxrec is the marker the other handler uses to recognise a new, unsaved
			' record, so both cursors must be set to it.
			TargetRec = maxrec + 1
			Record = maxrec + 1
			Form4.cmdSansyo.Visible = False
			' The counter shows the new index against 新規 instead of maxrec, for example 6/新規 when
			' five records exist.
			Form4.lblRec.Text = Trim(Str(TargetRec)) & "/" & "新規"
		End If
		
	End Sub
End Class
