' Menu handlers that move the record editor on frmKage1 to the last record, to the first record or
' to a new blank slot, open frmKageName as a modal dialog, and load a file through OpenFile2.
' Target and R are always set together, so the Kage columns and the HG and K entries all point at
' the same record. Before a move, each navigation handler compares the text boxes with the stored
' row and either asks before discarding typed input or refuses to move while a stored row has
' unregistered edits. After a move, GetKageData fills the form, Grafic redraws it, and lblRec
' shows the position.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Windows.Forms
Partial Class MDIForm1
	Inherits System.Windows.Forms.Form
	
	Public Sub mnuKage2Item_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
Dim tmp, c, t
		
		' MsgBox style 20 is Critical (16) plus YesNo (4), so the box returns vbYes or vbNo.
		t = "今入力中の新規影データが失われます。よろしいですか？"
		c = 20
		tmp = "LESCOM"
		
		' The current row counts as blank only when every listed slot is Nothing, so the form can
		' only hold a new, unregistered entry.
		If IsNothing(Kage(1, Target)) And IsNothing(Kage(2, Target)) And IsNothing(Kage(3, Target)) And IsNothing(Kage(4, Target)) And IsNothing(Kage(5, Target)) And IsNothing(Kage(6, Target)) And IsNothing(Kage(7, Target)) And IsNothing(Kage(8, Target)) And IsNothing(Kage(9, Target)) And IsNothing(Kage(10, Target)) And IsNothing(Kage(11, Target)) And IsNothing(HG(R)) And IsNothing(Kage(13, Target)) Then
			
			' If any text box has content, moving would throw that input away, so the user must
			' confirm with Yes first.
			If frmKage1.txtKageName.Text <> "" Or frmKage1.txtL1.Text <> "" Or frmKage1.txtL2.Text <> "" Or frmKage1.txtL3.Text <> "" Or frmKage1.txtL4.Text <> "" Or frmKage1.txtL5.Text <> "" Or frmKage1.txtL6.Text <> "" Or frmKage1.txtL7.Text <> "" Or frmKage1.txtL8.Text <> "" Or frmKage1.txtL9.Text <> "" Or frmKage1.txtHougaku.Text <> "" Then
				
				Dim btnik As Object = MsgBox(t, c, tmp)
				
				If btnik = vbYes Then
					
					' Target and R must both be set before GetKageData, because it reads the row
					' at that index into the form.
					Target = Max
					R = Max
					
					GetKageData() '//データを格納
					Grafic()
					' The label shows position over total: for example, with Max 6 it reads "6/6".
					frmKage1.lblRec.Text = Trim(Str(Target)) & "/" & Trim(Str(Max))
					
					Exit Sub
				Else
					Exit Sub
				End If
				
			Else
				
				Target = Max
				R = Max
				
				GetKageData() '//データを格納
				Grafic()
				frmKage1.lblRec.Text = Trim(Str(Target)) & "/" & Trim(Str(Max))
				
			End If
			
		Else
			
			' A stored row counts as edited if any text box differs from its column. For Kage(13,
			' Target) = "", K(R) must be 1 to count as unchanged; for "3", it must equal 3.
			If frmKage1.txtKageName.Text <> Kage(1, Target) Or frmKage1.txtL1.Text <> Kage(3, Target) Or frmKage1.txtL2.Text <> Kage(4, Target) Or frmKage1.txtL3.Text <> Kage(5, Target) Or frmKage1.txtL4.Text <> Kage(6, Target) Or frmKage1.txtL5.Text <> Kage(7, Target) Or frmKage1.txtL6.Text <> Kage(8, Target) Or frmKage1.txtL7.Text <> Kage(9, Target) Or frmKage1.txtL8.Text <> Kage(10, Target) Or frmKage1.txtL9.Text <> Kage(11, Target) Or frmKage1.txtHougaku.Text <> HG(R) Or K(R) <> IIf(CStr(Kage(13, Target)) = "", 1, Kage(13, Target)) Then
				
				' The move is refused and the form keeps the edited record, so the changes are not
				' lost before registration.
				MsgBox(CStr(Target) & "番目に登録された影データが変更されています。" & vbCrLf & "登録ボタンを押してください。", MsgBoxStyle.Critical, "LESCOM")
				
			Else
				
				Target = Max
				R = Max
				
				GetKageData() '//データを格納
				Grafic()
				frmKage1.lblRec.Text = Trim(Str(Target)) & "/" & Trim(Str(Max))
				
			End If
			
		End If
		
		frmKage1.txtKageName.Focus()
		
	End Sub
	
	
	Public Sub mnuKage3Item_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		
		frmKageName.ShowDialog()
		
	End Sub
	
	
	Public Sub mnuKage4Item_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		
		' A new slot may only be opened when the shown stored record has no unregistered edits.
		If frmKage1.txtKageName.Text <> Kage(1, Target) Or frmKage1.txtL1.Text <> Kage(3, Target) Or frmKage1.txtL2.Text <> Kage(4, Target) Or frmKage1.txtL3.Text <> Kage(5, Target) Or frmKage1.txtL4.Text <> Kage(6, Target) Or frmKage1.txtL5.Text <> Kage(7, Target) Or frmKage1.txtL6.Text <> Kage(8, Target) Or frmKage1.txtL7.Text <> Kage(9, Target) Or frmKage1.txtL8.Text <> Kage(10, Target) Or frmKage1.txtL9.Text <> Kage(11, Target) Or frmKage1.txtHougaku.Text <> HG(R) Or K(R) <> IIf(CStr(Kage(13, Target)) = "", 1, Kage(13, Target)) Then
			
			MsgBox(CStr(Target) & "番目に登録された影データが変更されています。" & vbCrLf & "登録ボタンを押してください。", MsgBoxStyle.Critical, "LESCOM")
			
		Else
			
			' The new index is one past the last record: with Max 7, Target and R become 8. Max
			' itself is not changed here.
			Target = Max + 1
			R = Max + 1
			
			NewKageData()
			Grafic()
			
			frmKage1.txtKageNumber.Text = CStr(Target)
			' The label marks the unsaved slot, for example "8/新規", and does not show a total.
			frmKage1.lblRec.Text = Trim(Str(Target)) & "/新規"
			
		End If
		
	End Sub
	
	
	Public Sub mnuKageItem_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
Dim tmp, c, t
		
		t = "今入力中の新規影データが失われます。よろしいですか？"
		c = 20
		tmp = "LESCOM"
		
		' Uses the same blank-row and edit checks as the move-to-last handler, but goes to record
		' 1.
		If IsNothing(Kage(1, Target)) And IsNothing(Kage(2, Target)) And IsNothing(Kage(3, Target)) And IsNothing(Kage(4, Target)) And IsNothing(Kage(5, Target)) And IsNothing(Kage(6, Target)) And IsNothing(Kage(7, Target)) And IsNothing(Kage(8, Target)) And IsNothing(Kage(9, Target)) And IsNothing(Kage(10, Target)) And IsNothing(Kage(11, Target)) And IsNothing(HG(R)) And IsNothing(Kage(13, Target)) Then
			
			If frmKage1.txtKageName.Text <> "" Or frmKage1.txtL1.Text <> "" Or frmKage1.txtL2.Text <> "" Or frmKage1.txtL3.Text <> "" Or frmKage1.txtL4.Text <> "" Or frmKage1.txtL5.Text <> "" Or frmKage1.txtL6.Text <> "" Or frmKage1.txtL7.Text <> "" Or frmKage1.txtL8.Text <> "" Or frmKage1.txtL9.Text <> "" Or frmKage1.txtHougaku.Text <> "" Then
				
				Dim btnik As Object = MsgBox(t, c, tmp)
				
				If btnik = vbYes Then
					
					Target = 1
					R = 1
					
					GetKageData() '//データを格納
					Grafic()
					frmKage1.lblRec.Text = Trim(Str(Target)) & "/" & Trim(Str(Max))
					
					Exit Sub
				Else
					Exit Sub
				End If
				
			Else
				
				Target = 1
				R = 1
				
				GetKageData() '//データを格納
				Grafic()
				frmKage1.lblRec.Text = Trim(Str(Target)) & "/" & Trim(Str(Max))
				
			End If
			
		Else
			
			If frmKage1.txtKageName.Text <> Kage(1, Target) Or frmKage1.txtL1.Text <> Kage(3, Target) Or frmKage1.txtL2.Text <> Kage(4, Target) Or frmKage1.txtL3.Text <> Kage(5, Target) Or frmKage1.txtL4.Text <> Kage(6, Target) Or frmKage1.txtL5.Text <> Kage(7, Target) Or frmKage1.txtL6.Text <> Kage(8, Target) Or frmKage1.txtL7.Text <> Kage(9, Target) Or frmKage1.txtL8.Text <> Kage(10, Target) Or frmKage1.txtL9.Text <> Kage(11, Target) Or frmKage1.txtHougaku.Text <> HG(R) Or K(R) <> IIf(CStr(Kage(13, Target)) = "", 1, Kage(13, Target)) Then
				
				MsgBox(CStr(Target) & "番目に登録された影データが変更されています。" & vbCrLf & "登録ボタンを押してください。", MsgBoxStyle.Critical, "LESCOM")
				
			Else
				
				Target = 1
				R = 1
				
				GetKageData() '//データを格納
				Grafic()
				frmKage1.lblRec.Text = Trim(Str(Target)) & "/" & Trim(Str(Max))
				
			End If
			
		End If
		
		frmKage1.txtKageName.Focus()
		
	End Sub
	
	Private Sub mnuOldLescomItem_Click()
		' Errors from the dialog or from OpenFile2 are shown in a message box and the handler exits.
		On Error GoTo PROC_ERR
		
		CommonDialog2Open.Filter = "すべてのファイル(*.*)|*.*|旧LESCOM ファイル(*.dat)|*.dat"
		' FilterIndex is 1-based, so 2 selects the .dat filter, not the all-files one.
		CommonDialog2Open.FilterIndex = 2
		
		' On cancel, Filename2 keeps its earlier value and nothing is loaded.
		If CommonDialog2Open.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
		
		' Filename2 is set before the load, so it still holds the chosen path even if OpenFile2
		' then fails.
		Filename2 = CommonDialog2Open.FileName
		
		OpenFile2(Filename2)
		
PROC_EXIT: 
		Exit Sub
		
PROC_ERR: 
		
		MsgBox("ファイルを開くときにエラーが発生しました。もう一度実行してください。", MsgBoxStyle.Critical, "LESCOM")
		GoTo PROC_EXIT
		
	End Sub
End Class
