' Drives the forward button of a record-entry form whose numbered records hold header fields plus
' up to eight rows of layer boxes. The click compares TargetRec with maxrec to choose one of four
' actions: store the shown record and step to the next, re-store an edited last record, add a new
' record after the last one, or commit a record entered past the end. TargetRec, Record, maxrec,
' the PSD, HType and Netudentatu stores and the eight-element text box arrays are form state that
' this handler reads and updates between clicks. Each branch that commits a record first passes a
' fixed gate: header checks, a lower bound on txtNetudendo, and a layer count of 1 to 8 that must
' match exactly which rows are filled. It then calls Remake, SetData and Remake2 in that order.
Partial Friend Class Form4
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Dispatches on TargetRec in Select order, so when two cases could match the earlier one wins:
	''' with maxrec = 1 and TargetRec = 1 the Case maxrec branch runs, not Case 1. Step paths store
	''' the shown record with SetData and move TargetRec up by one, while commit paths validate
	''' first and may append by raising maxrec. A TargetRec above maxrec + 1 matches no case and
	''' only refocuses txtHekitai. Traced: TargetRec 3 with maxrec 5 steps to 4, and TargetRec 6
	''' with maxrec 5 is validated and appended, giving 6/6.
	''' </summary>
	Private Sub cmdFF_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFF.Click
		' S does two jobs: first the row index 0 to 7 in the txtNetudendo loop, then the layer
		' count read from txtSosu. Because it is Short, the Double from Val is rounded when
		' assigned, so "2.4" becomes 2.
		Dim S, V As Short
		
		
		' At TargetRec 50 no branch runs at all, so the button neither steps forward, saves nor
		' adds a record at that position.
		If TargetRec = 50 Then Exit Sub
		' An empty txtSosu stops the click before any branch, even a plain step forward. Several
		' failed checks below clear txtSosu, so after such a failure the button does nothing until
		' a count is typed again.
		If txtSosu.Text = "" Then Exit Sub
		
		' Case maxrec is tested first, then 1, then Is < maxrec, then maxrec + 1; reordering them
		' changes which branch handles the overlapping positions.
		Select Case TargetRec
			' TargetRec is on the last stored record. The branch first asks whether the form still
			' matches what is stored for it, then either re-stores the edits or offers to open a
			' new record after it.
			Case maxrec
				' Field map used for the comparison: PSD column 1 is txtSosu, 2 is txtHekitai, and
				' layer row k uses columns 3 + 4k to 6 + 4k for txtSouname, txtAtusa, txtNetuyoryo
				' and txtNetudendo, so row 2 maps to columns 11 to 14. cboType and txtNetudentatu
				' are compared with HType and Netudentatu. One difference is enough to take the
				' re-store path, and Or evaluates every comparison rather than stopping at the
				' first.
				If txtSosu.Text <> PSD(1, TargetRec) Or txtHekitai.Text <> PSD(2, TargetRec) Or txtSouname(0).Text <> PSD(3, TargetRec) Or txtAtusa(0).Text <> PSD(4, TargetRec) Or txtNetuyoryo(0).Text <> PSD(5, TargetRec) Or txtNetudendo(0).Text <> PSD(6, TargetRec) Or txtSouname(1).Text <> PSD(7, TargetRec) Or txtAtusa(1).Text <> PSD(8, TargetRec) Or txtNetuyoryo(1).Text <> PSD(9, TargetRec) Or txtNetudendo(1).Text <> PSD(10, TargetRec) Or txtSouname(2).Text <> PSD(11, TargetRec) Or txtAtusa(2).Text <> PSD(12, TargetRec) Or txtNetuyoryo(2).Text <> PSD(13, TargetRec) Or txtNetudendo(2).Text <> PSD(14, TargetRec) Or txtSouname(3).Text <> PSD(15, TargetRec) Or txtAtusa(3).Text <> PSD(16, TargetRec) Or txtNetuyoryo(3).Text <> PSD(17, TargetRec) Or txtNetudendo(3).Text <> PSD(18, TargetRec) Or txtSouname(4).Text <> PSD(19, TargetRec) Or txtAtusa(4).Text <> PSD(20, TargetRec) Or txtNetuyoryo(4).Text <> PSD(21, TargetRec) Or txtNetudendo(4).Text <> PSD(22, TargetRec) Or txtSouname(5).Text <> PSD(23, TargetRec) Or txtAtusa(5).Text <> PSD(24, TargetRec) Or txtNetuyoryo(5).Text <> PSD(25, TargetRec) Or txtNetudendo(5).Text <> PSD(26, TargetRec) Or txtSouname(6).Text <> PSD(27, TargetRec) Or txtAtusa(6).Text <> PSD(28, TargetRec) Or txtNetuyoryo(6).Text <> PSD(29, TargetRec) Or txtNetudendo(6).Text <> PSD(30, TargetRec) Or txtSouname(7).Text <> PSD(31, TargetRec) Or txtAtusa(7).Text <> PSD(32, TargetRec) Or txtNetuyoryo(7).Text <> PSD(33, TargetRec) Or txtNetudendo(7).Text <> PSD(34, TargetRec) Or cboType.Text <> HType(TargetRec) Or txtNetudentatu.Text <> Netudentatu(TargetRec) Then
					' The warning only informs: once it is closed, the code goes straight on to
					' validate and store the edited record without a further question.
					MsgBox(TargetRec & "番目に登録した部材データが変更されています。" & vbCrLf & "登録ボタンを押してください。" & vbCrLf & "あるいはデータを削除したままです。データを入力して登録ボタンを押してください。", MsgBoxStyle.Critical, "LESCOM")
					' Header checks run in a fixed order: txtHekitai, cboType, txtSosu,
					' txtNetudentatu. Only the first two clear txtSosu when they fail; the last
					' two leave it as typed.
					If txtHekitai.Text = "" Then
						MsgBox("壁体名称を入力してください", MsgBoxStyle.Critical, "LESCOM")
						txtSosu.Text = ""
						Exit Sub
					End If
					If cboType.Text = "" Then
						MsgBox("壁体のタイプを選択してください。", MsgBoxStyle.Critical, "LESCOM")
						txtSosu.Text = ""
						Exit Sub
					End If
					If txtSosu.Text = "" Then
						MsgBox("層数を入力してください。", MsgBoxStyle.Critical, "LESCOM")
						Exit Sub
					End If
					' txtNetudentatu only has to be non-empty; its value gets no numeric bound
					' here, unlike the txtNetudendo rows checked next.
					If txtNetudentatu.Text = "" Then
						MsgBox("内側熱伝達率を入力してください。", MsgBoxStyle.Critical, "LESCOM")
						Exit Sub
					End If
					' Every non-empty txtNetudendo row is checked, including rows beyond the layer
					' count, before the count itself is examined. A row fails when Val gives
					' 0.0001 or less, so "0.0001", "-2" and text such as "abc" (Val 0) all fail,
					' while "0.00011" passes.
					For S = 0 To 7
						If txtNetudendo(S).Text <> "" Then
							If Val(txtNetudendo(S).Text) <= 0.0001 Then
								MsgBox("層" & (S + 1) & "の熱伝導率が、０．０００１以下です。" & vbCrLf & "０．０００１より大きい値を入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
								' Only the failing box is cleared and txtSosu is kept. Checking
								' stops at the first bad row, so a second bad row is reported only
								' on the next click.
								txtNetudendo(S).Text = ""
								Exit Sub
							End If
						End If
					Next S
					' Val reads the leading number of txtSosu, so "3x" gives 3 and text with no
					' leading digits gives 0.
					S = Val(txtSosu.Text)
					' Counts outside 1 to 8, including 0 and negatives, fall to Case Else and are
					' rejected before the store below.
					Select Case S
						'ここから層数判断
						Case 1
							' Each count case requires rows 0 to n − 1 to have all four boxes
							' filled and rows n to 7 to have all four empty. For n = 1 that means
							' row 0 complete and rows 1 to 7 blank, so either a stray txtAtusa(3)
							' entry or a blank txtNetuyoryo(0) fails it.
							If txtSouname(0).Text = "" Or txtAtusa(0).Text = "" Or txtNetuyoryo(0).Text = "" Or txtNetudendo(0).Text = "" Or txtSouname(1).Text <> "" Or txtAtusa(1).Text <> "" Or txtNetuyoryo(1).Text <> "" Or txtNetudendo(1).Text <> "" Or txtSouname(2).Text <> "" Or txtAtusa(2).Text <> "" Or txtNetuyoryo(2).Text <> "" Or txtNetudendo(2).Text <> "" Or txtSouname(3).Text <> "" Or txtAtusa(3).Text <> "" Or txtNetuyoryo(3).Text <> "" Or txtNetudendo(3).Text <> "" Or txtSouname(4).Text <> "" Or txtAtusa(4).Text <> "" Or txtNetuyoryo(4).Text <> "" Or txtNetudendo(4).Text <> "" Or txtSouname(5).Text <> "" Or txtAtusa(5).Text <> "" Or txtNetuyoryo(5).Text <> "" Or txtNetudendo(5).Text <> "" Or txtSouname(6).Text <> "" Or txtAtusa(6).Text <> "" Or txtNetuyoryo(6).Text <> "" Or txtNetudendo(6).Text <> "" Or txtSouname(7).Text <> "" Or txtAtusa(7).Text <> "" Or txtNetuyoryo(7).Text <> "" Or txtNetudendo(7).Text <> "" Then
								MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
								S = Val("")
								' Clearing txtSosu forces the count to be entered again, because
								' the click exits at the top while it is blank; the row boxes keep
								' their contents.
								txtSosu.Text = ""
								Exit Sub
							End If
						Case 2
							' For n = 2, rows 0 and 1 must be full and rows 2 to 7 blank. Three
							' filled rows with a count of 2 fail here, as does a missing
							' txtSouname(1).
							If txtSouname(0).Text = "" Or txtAtusa(0).Text = "" Or txtNetuyoryo(0).Text = "" Or txtNetudendo(0).Text = "" Or txtSouname(1).Text = "" Or txtAtusa(1).Text = "" Or txtNetuyoryo(1).Text = "" Or txtNetudendo(1).Text = "" Or txtSouname(2).Text <> "" Or txtAtusa(2).Text <> "" Or txtNetuyoryo(2).Text <> "" Or txtNetudendo(2).Text <> "" Or txtSouname(3).Text <> "" Or txtAtusa(3).Text <> "" Or txtNetuyoryo(3).Text <> "" Or txtNetudendo(3).Text <> "" Or txtSouname(4).Text <> "" Or txtAtusa(4).Text <> "" Or txtNetuyoryo(4).Text <> "" Or txtNetudendo(4).Text <> "" Or txtSouname(5).Text <> "" Or txtAtusa(5).Text <> "" Or txtNetuyoryo(5).Text <> "" Or txtNetudendo(5).Text <> "" Or txtSouname(6).Text <> "" Or txtAtusa(6).Text <> "" Or txtNetuyoryo(6).Text <> "" Or txtNetudendo(6).Text <> "" Or txtSouname(7).Text <> "" Or txtAtusa(7).Text <> "" Or txtNetuyoryo(7).Text <> "" Or txtNetudendo(7).Text <> "" Then
								MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
								S = Val("")
								txtSosu.Text = ""
								Exit Sub
							End If
						Case 3
							' For n = 3, rows 0 to 2 must be full and rows 3 to 7 blank. Entering
							' 3 when only rows 0 and 1 are filled fails on the blank
							' txtSouname(2).
							If txtSouname(0).Text = "" Or txtAtusa(0).Text = "" Or txtNetuyoryo(0).Text = "" Or txtNetudendo(0).Text = "" Or txtSouname(1).Text = "" Or txtAtusa(1).Text = "" Or txtNetuyoryo(1).Text = "" Or txtNetudendo(1).Text = "" Or txtSouname(2).Text = "" Or txtAtusa(2).Text = "" Or txtNetuyoryo(2).Text = "" Or txtNetudendo(2).Text = "" Or txtSouname(3).Text <> "" Or txtAtusa(3).Text <> "" Or txtNetuyoryo(3).Text <> "" Or txtNetudendo(3).Text <> "" Or txtSouname(4).Text <> "" Or txtAtusa(4).Text <> "" Or txtNetuyoryo(4).Text <> "" Or txtNetudendo(4).Text <> "" Or txtSouname(5).Text <> "" Or txtAtusa(5).Text <> "" Or txtNetuyoryo(5).Text <> "" Or txtNetudendo(5).Text <> "" Or txtSouname(6).Text <> "" Or txtAtusa(6).Text <> "" Or txtNetuyoryo(6).Text <> "" Or txtNetudendo(6).Text <> "" Or txtSouname(7).Text <> "" Or txtAtusa(7).Text <> "" Or txtNetuyoryo(7).Text <> "" Or txtNetudendo(7).Text <> "" Then
								MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
								S = Val("")
								txtSosu.Text = ""
								Exit Sub
							End If
						Case 4
							' For n = 4, the eight rows split at index 4: rows 0 to 3 full and
							' rows 4 to 7 empty.
							If txtSouname(0).Text = "" Or txtAtusa(0).Text = "" Or txtNetuyoryo(0).Text = "" Or txtNetudendo(0).Text = "" Or txtSouname(1).Text = "" Or txtAtusa(1).Text = "" Or txtNetuyoryo(1).Text = "" Or txtNetudendo(1).Text = "" Or txtSouname(2).Text = "" Or txtAtusa(2).Text = "" Or txtNetuyoryo(2).Text = "" Or txtNetudendo(2).Text = "" Or txtSouname(3).Text = "" Or txtAtusa(3).Text = "" Or txtNetuyoryo(3).Text = "" Or txtNetudendo(3).Text = "" Or txtSouname(4).Text <> "" Or txtAtusa(4).Text <> "" Or txtNetuyoryo(4).Text <> "" Or txtNetudendo(4).Text <> "" Or txtSouname(5).Text <> "" Or txtAtusa(5).Text <> "" Or txtNetuyoryo(5).Text <> "" Or txtNetudendo(5).Text <> "" Or txtSouname(6).Text <> "" Or txtAtusa(6).Text <> "" Or txtNetuyoryo(6).Text <> "" Or txtNetudendo(6).Text <> "" Or txtSouname(7).Text <> "" Or txtAtusa(7).Text <> "" Or txtNetuyoryo(7).Text <> "" Or txtNetudendo(7).Text <> "" Then
								MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
								S = Val("")
								txtSosu.Text = ""
								Exit Sub
							End If
						Case 5
							' For n = 5, rows 0 to 4 must be full; any text in rows 5 to 7 fails
							' the check.
							If txtSouname(0).Text = "" Or txtAtusa(0).Text = "" Or txtNetuyoryo(0).Text = "" Or txtNetudendo(0).Text = "" Or txtSouname(1).Text = "" Or txtAtusa(1).Text = "" Or txtNetuyoryo(1).Text = "" Or txtNetudendo(1).Text = "" Or txtSouname(2).Text = "" Or txtAtusa(2).Text = "" Or txtNetuyoryo(2).Text = "" Or txtNetudendo(2).Text = "" Or txtSouname(3).Text = "" Or txtAtusa(3).Text = "" Or txtNetuyoryo(3).Text = "" Or txtNetudendo(3).Text = "" Or txtSouname(4).Text = "" Or txtAtusa(4).Text = "" Or txtNetuyoryo(4).Text = "" Or txtNetudendo(4).Text = "" Or txtSouname(5).Text <> "" Or txtAtusa(5).Text <> "" Or txtNetuyoryo(5).Text <> "" Or txtNetudendo(5).Text <> "" Or txtSouname(6).Text <> "" Or txtAtusa(6).Text <> "" Or txtNetuyoryo(6).Text <> "" Or txtNetudendo(6).Text <> "" Or txtSouname(7).Text <> "" Or txtAtusa(7).Text <> "" Or txtNetuyoryo(7).Text <> "" Or txtNetudendo(7).Text <> "" Then
								MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
								S = Val("")
								txtSosu.Text = ""
								Exit Sub
							End If
						Case 6
							' For n = 6, rows 0 to 5 must be full and only rows 6 and 7 must be
							' blank.
							If txtSouname(0).Text = "" Or txtAtusa(0).Text = "" Or txtNetuyoryo(0).Text = "" Or txtNetudendo(0).Text = "" Or txtSouname(1).Text = "" Or txtAtusa(1).Text = "" Or txtNetuyoryo(1).Text = "" Or txtNetudendo(1).Text = "" Or txtSouname(2).Text = "" Or txtAtusa(2).Text = "" Or txtNetuyoryo(2).Text = "" Or txtNetudendo(2).Text = "" Or txtSouname(3).Text = "" Or txtAtusa(3).Text = "" Or txtNetuyoryo(3).Text = "" Or txtNetudendo(3).Text = "" Or txtSouname(4).Text = "" Or txtAtusa(4).Text = "" Or txtNetuyoryo(4).Text = "" Or txtNetudendo(4).Text = "" Or txtSouname(5).Text = "" Or txtAtusa(5).Text = "" Or txtNetuyoryo(5).Text = "" Or txtNetudendo(5).Text = "" Or txtSouname(6).Text <> "" Or txtAtusa(6).Text <> "" Or txtNetuyoryo(6).Text <> "" Or txtNetudendo(6).Text <> "" Or txtSouname(7).Text <> "" Or txtAtusa(7).Text <> "" Or txtNetuyoryo(7).Text <> "" Or txtNetudendo(7).Text <> "" Then
								MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
								S = Val("")
								txtSosu.Text = ""
								Exit Sub
							End If
						Case 7
							' For n = 7, only row 7 must stay empty, so filling all eight rows
							' with a count of 7 fails here.
							If txtSouname(0).Text = "" Or txtAtusa(0).Text = "" Or txtNetuyoryo(0).Text = "" Or txtNetudendo(0).Text = "" Or txtSouname(1).Text = "" Or txtAtusa(1).Text = "" Or txtNetuyoryo(1).Text = "" Or txtNetudendo(1).Text = "" Or txtSouname(2).Text = "" Or txtAtusa(2).Text = "" Or txtNetuyoryo(2).Text = "" Or txtNetudendo(2).Text = "" Or txtSouname(3).Text = "" Or txtAtusa(3).Text = "" Or txtNetuyoryo(3).Text = "" Or txtNetudendo(3).Text = "" Or txtSouname(4).Text = "" Or txtAtusa(4).Text = "" Or txtNetuyoryo(4).Text = "" Or txtNetudendo(4).Text = "" Or txtSouname(5).Text = "" Or txtAtusa(5).Text = "" Or txtNetuyoryo(5).Text = "" Or txtNetudendo(5).Text = "" Or txtSouname(6).Text = "" Or txtAtusa(6).Text = "" Or txtNetuyoryo(6).Text = "" Or txtNetudendo(6).Text = "" Or txtSouname(7).Text <> "" Or txtAtusa(7).Text <> "" Or txtNetuyoryo(7).Text <> "" Or txtNetudendo(7).Text <> "" Then
								MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
								S = Val("")
								txtSosu.Text = ""
								Exit Sub
							End If
						Case 8
							' For n = 8 there is no blank-row part: all 32 layer boxes must be
							' filled.
							If txtSouname(0).Text = "" Or txtAtusa(0).Text = "" Or txtNetuyoryo(0).Text = "" Or txtNetudendo(0).Text = "" Or txtSouname(1).Text = "" Or txtAtusa(1).Text = "" Or txtNetuyoryo(1).Text = "" Or txtNetudendo(1).Text = "" Or txtSouname(2).Text = "" Or txtAtusa(2).Text = "" Or txtNetuyoryo(2).Text = "" Or txtNetudendo(2).Text = "" Or txtSouname(3).Text = "" Or txtAtusa(3).Text = "" Or txtNetuyoryo(3).Text = "" Or txtNetudendo(3).Text = "" Or txtSouname(4).Text = "" Or txtAtusa(4).Text = "" Or txtNetuyoryo(4).Text = "" Or txtNetudendo(4).Text = "" Or txtSouname(5).Text = "" Or txtAtusa(5).Text = "" Or txtNetuyoryo(5).Text = "" Or txtNetudendo(5).Text = "" Or txtSouname(6).Text = "" Or txtAtusa(6).Text = "" Or txtNetuyoryo(6).Text = "" Or txtNetudendo(6).Text = "" Or txtSouname(7).Text = "" Or txtAtusa(7).Text = "" Or txtNetuyoryo(7).Text = "" Or txtNetudendo(7).Text = "" Then
								MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
								S = Val("")
								txtSosu.Text = ""
								Exit Sub
							End If
						' Here txtSosu is cleared, but the row boxes and the header fields keep
						' what was typed.
						Case Else
							MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
							txtSosu.Text = ""
							Exit Sub
					End Select
					' Storing happens only after every check above has passed: Remake, then
					' SetData, then the maxrec test, then Remake2. The same sequence ends each
					' validating branch, so a change here should be mirrored in the others.
					Remake()
					SetData()
					If TargetRec > maxrec Then
						maxrec = maxrec + 1
						lblRec.Text = Trim(Str(TargetRec)) & "/" & Trim(Str(maxrec))
					End If
					Remake2()
				Else
					' With no edits detected, the user is asked whether to add a record. Style 20
					' combines the Yes/No buttons with the critical icon, and answering No leaves
					' position, data and label unchanged.
					If (MsgBox("部材データを追加しますか？", 20, "LESCOM") = MsgBoxResult.No) Then Exit Sub
					' Although the shown record matches its stored copy, it is validated and
					' stored again before the new record is opened, using the same checks as the
					' edited case above.
					If txtHekitai.Text = "" Then
						MsgBox("壁体名称を入力してください", MsgBoxStyle.Critical, "LESCOM")
						txtSosu.Text = ""
						Exit Sub
					End If
					If cboType.Text = "" Then
						MsgBox("壁体のタイプを選択してください。", MsgBoxStyle.Critical, "LESCOM")
						txtSosu.Text = ""
						Exit Sub
					End If
					If txtSosu.Text = "" Then
						MsgBox("層数を入力してください。", MsgBoxStyle.Critical, "LESCOM")
						Exit Sub
					End If
					If txtNetudentatu.Text = "" Then
						MsgBox("内側熱伝達率を入力してください。", MsgBoxStyle.Critical, "LESCOM")
						Exit Sub
					End If
					' Same lower bound as above. A "0" in row 6 blocks the add even when the count
					' is 2, because the loop runs over all eight rows.
					For S = 0 To 7
						If txtNetudendo(S).Text <> "" Then
							If Val(txtNetudendo(S).Text) <= 0.0001 Then
								MsgBox("層" & (S + 1) & "の熱伝導率が、０．０００１以下です。" & vbCrLf & "０．０００１より大きい値を入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
								txtNetudendo(S).Text = ""
								Exit Sub
							End If
						End If
					Next S
					' Example: txtSosu "4" with rows 0 to 3 complete and rows 4 to 7 blank passes
					' case 4, and any text in row 4 fails it.
					S = Val(txtSosu.Text)
					Select Case S
						'ここから層数判断
						Case 1
							' Same one-row rule as the edited branch: only row 0 may hold text,
							' and all four of its boxes must.
							If txtSouname(0).Text = "" Or txtAtusa(0).Text = "" Or txtNetuyoryo(0).Text = "" Or txtNetudendo(0).Text = "" Or txtSouname(1).Text <> "" Or txtAtusa(1).Text <> "" Or txtNetuyoryo(1).Text <> "" Or txtNetudendo(1).Text <> "" Or txtSouname(2).Text <> "" Or txtAtusa(2).Text <> "" Or txtNetuyoryo(2).Text <> "" Or txtNetudendo(2).Text <> "" Or txtSouname(3).Text <> "" Or txtAtusa(3).Text <> "" Or txtNetuyoryo(3).Text <> "" Or txtNetudendo(3).Text <> "" Or txtSouname(4).Text <> "" Or txtAtusa(4).Text <> "" Or txtNetuyoryo(4).Text <> "" Or txtNetudendo(4).Text <> "" Or txtSouname(5).Text <> "" Or txtAtusa(5).Text <> "" Or txtNetuyoryo(5).Text <> "" Or txtNetudendo(5).Text <> "" Or txtSouname(6).Text <> "" Or txtAtusa(6).Text <> "" Or txtNetuyoryo(6).Text <> "" Or txtNetudendo(6).Text <> "" Or txtSouname(7).Text <> "" Or txtAtusa(7).Text <> "" Or txtNetuyoryo(7).Text <> "" Or txtNetudendo(7).Text <> "" Then
								MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
								S = Val("")
								txtSosu.Text = ""
								Exit Sub
							End If
						Case 2
							If txtSouname(0).Text = "" Or txtAtusa(0).Text = "" Or txtNetuyoryo(0).Text = "" Or txtNetudendo(0).Text = "" Or txtSouname(1).Text = "" Or txtAtusa(1).Text = "" Or txtNetuyoryo(1).Text = "" Or txtNetudendo(1).Text = "" Or txtSouname(2).Text <> "" Or txtAtusa(2).Text <> "" Or txtNetuyoryo(2).Text <> "" Or txtNetudendo(2).Text <> "" Or txtSouname(3).Text <> "" Or txtAtusa(3).Text <> "" Or txtNetuyoryo(3).Text <> "" Or txtNetudendo(3).Text <> "" Or txtSouname(4).Text <> "" Or txtAtusa(4).Text <> "" Or txtNetuyoryo(4).Text <> "" Or txtNetudendo(4).Text <> "" Or txtSouname(5).Text <> "" Or txtAtusa(5).Text <> "" Or txtNetuyoryo(5).Text <> "" Or txtNetudendo(5).Text <> "" Or txtSouname(6).Text <> "" Or txtAtusa(6).Text <> "" Or txtNetuyoryo(6).Text <> "" Or txtNetudendo(6).Text <> "" Or txtSouname(7).Text <> "" Or txtAtusa(7).Text <> "" Or txtNetuyoryo(7).Text <> "" Or txtNetudendo(7).Text <> "" Then
								MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
								S = Val("")
								txtSosu.Text = ""
								Exit Sub
							End If
						Case 3
							If txtSouname(0).Text = "" Or txtAtusa(0).Text = "" Or txtNetuyoryo(0).Text = "" Or txtNetudendo(0).Text = "" Or txtSouname(1).Text = "" Or txtAtusa(1).Text = "" Or txtNetuyoryo(1).Text = "" Or txtNetudendo(1).Text = "" Or txtSouname(2).Text = "" Or txtAtusa(2).Text = "" Or txtNetuyoryo(2).Text = "" Or txtNetudendo(2).Text = "" Or txtSouname(3).Text <> "" Or txtAtusa(3).Text <> "" Or txtNetuyoryo(3).Text <> "" Or txtNetudendo(3).Text <> "" Or txtSouname(4).Text <> "" Or txtAtusa(4).Text <> "" Or txtNetuyoryo(4).Text <> "" Or txtNetudendo(4).Text <> "" Or txtSouname(5).Text <> "" Or txtAtusa(5).Text <> "" Or txtNetuyoryo(5).Text <> "" Or txtNetudendo(5).Text <> "" Or txtSouname(6).Text <> "" Or txtAtusa(6).Text <> "" Or txtNetuyoryo(6).Text <> "" Or txtNetudendo(6).Text <> "" Or txtSouname(7).Text <> "" Or txtAtusa(7).Text <> "" Or txtNetuyoryo(7).Text <> "" Or txtNetudendo(7).Text <> "" Then
								MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
								S = Val("")
								txtSosu.Text = ""
								Exit Sub
							End If
						Case 4
							If txtSouname(0).Text = "" Or txtAtusa(0).Text = "" Or txtNetuyoryo(0).Text = "" Or txtNetudendo(0).Text = "" Or txtSouname(1).Text = "" Or txtAtusa(1).Text = "" Or txtNetuyoryo(1).Text = "" Or txtNetudendo(1).Text = "" Or txtSouname(2).Text = "" Or txtAtusa(2).Text = "" Or txtNetuyoryo(2).Text = "" Or txtNetudendo(2).Text = "" Or txtSouname(3).Text = "" Or txtAtusa(3).Text = "" Or txtNetuyoryo(3).Text = "" Or txtNetudendo(3).Text = "" Or txtSouname(4).Text <> "" Or txtAtusa(4).Text <> "" Or txtNetuyoryo(4).Text <> "" Or txtNetudendo(4).Text <> "" Or txtSouname(5).Text <> "" Or txtAtusa(5).Text <> "" Or txtNetuyoryo(5).Text <> "" Or txtNetudendo(5).Text <> "" Or txtSouname(6).Text <> "" Or txtAtusa(6).Text <> "" Or txtNetuyoryo(6).Text <> "" Or txtNetudendo(6).Text <> "" Or txtSouname(7).Text <> "" Or txtAtusa(7).Text <> "" Or txtNetuyoryo(7).Text <> "" Or txtNetudendo(7).Text <> "" Then
								MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
								S = Val("")
								txtSosu.Text = ""
								Exit Sub
							End If
						Case 5
							If txtSouname(0).Text = "" Or txtAtusa(0).Text = "" Or txtNetuyoryo(0).Text = "" Or txtNetudendo(0).Text = "" Or txtSouname(1).Text = "" Or txtAtusa(1).Text = "" Or txtNetuyoryo(1).Text = "" Or txtNetudendo(1).Text = "" Or txtSouname(2).Text = "" Or txtAtusa(2).Text = "" Or txtNetuyoryo(2).Text = "" Or txtNetudendo(2).Text = "" Or txtSouname(3).Text = "" Or txtAtusa(3).Text = "" Or txtNetuyoryo(3).Text = "" Or txtNetudendo(3).Text = "" Or txtSouname(4).Text = "" Or txtAtusa(4).Text = "" Or txtNetuyoryo(4).Text = "" Or txtNetudendo(4).Text = "" Or txtSouname(5).Text <> "" Or txtAtusa(5).Text <> "" Or txtNetuyoryo(5).Text <> "" Or txtNetudendo(5).Text <> "" Or txtSouname(6).Text <> "" Or txtAtusa(6).Text <> "" Or txtNetuyoryo(6).Text <> "" Or txtNetudendo(6).Text <> "" Or txtSouname(7).Text <> "" Or txtAtusa(7).Text <> "" Or txtNetuyoryo(7).Text <> "" Or txtNetudendo(7).Text <> "" Then
								MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
								S = Val("")
								txtSosu.Text = ""
								Exit Sub
							End If
						Case 6
							If txtSouname(0).Text = "" Or txtAtusa(0).Text = "" Or txtNetuyoryo(0).Text = "" Or txtNetudendo(0).Text = "" Or txtSouname(1).Text = "" Or txtAtusa(1).Text = "" Or txtNetuyoryo(1).Text = "" Or txtNetudendo(1).Text = "" Or txtSouname(2).Text = "" Or txtAtusa(2).Text = "" Or txtNetuyoryo(2).Text = "" Or txtNetudendo(2).Text = "" Or txtSouname(3).Text = "" Or txtAtusa(3).Text = "" Or txtNetuyoryo(3).Text = "" Or txtNetudendo(3).Text = "" Or txtSouname(4).Text = "" Or txtAtusa(4).Text = "" Or txtNetuyoryo(4).Text = "" Or txtNetudendo(4).Text = "" Or txtSouname(5).Text = "" Or txtAtusa(5).Text = "" Or txtNetuyoryo(5).Text = "" Or txtNetudendo(5).Text = "" Or txtSouname(6).Text <> "" Or txtAtusa(6).Text <> "" Or txtNetuyoryo(6).Text <> "" Or txtNetudendo(6).Text <> "" Or txtSouname(7).Text <> "" Or txtAtusa(7).Text <> "" Or txtNetuyoryo(7).Text <> "" Or txtNetudendo(7).Text <> "" Then
								MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
								S = Val("")
								txtSosu.Text = ""
								Exit Sub
							End If
						Case 7
							If txtSouname(0).Text = "" Or txtAtusa(0).Text = "" Or txtNetuyoryo(0).Text = "" Or txtNetudendo(0).Text = "" Or txtSouname(1).Text = "" Or txtAtusa(1).Text = "" Or txtNetuyoryo(1).Text = "" Or txtNetudendo(1).Text = "" Or txtSouname(2).Text = "" Or txtAtusa(2).Text = "" Or txtNetuyoryo(2).Text = "" Or txtNetudendo(2).Text = "" Or txtSouname(3).Text = "" Or txtAtusa(3).Text = "" Or txtNetuyoryo(3).Text = "" Or txtNetudendo(3).Text = "" Or txtSouname(4).Text = "" Or txtAtusa(4).Text = "" Or txtNetuyoryo(4).Text = "" Or txtNetudendo(4).Text = "" Or txtSouname(5).Text = "" Or txtAtusa(5).Text = "" Or txtNetuyoryo(5).Text = "" Or txtNetudendo(5).Text = "" Or txtSouname(6).Text = "" Or txtAtusa(6).Text = "" Or txtNetuyoryo(6).Text = "" Or txtNetudendo(6).Text = "" Or txtSouname(7).Text <> "" Or txtAtusa(7).Text <> "" Or txtNetuyoryo(7).Text <> "" Or txtNetudendo(7).Text <> "" Then
								MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
								S = Val("")
								txtSosu.Text = ""
								Exit Sub
							End If
						Case 8
							' Every one of the 32 boxes must be filled for a count of 8.
							If txtSouname(0).Text = "" Or txtAtusa(0).Text = "" Or txtNetuyoryo(0).Text = "" Or txtNetudendo(0).Text = "" Or txtSouname(1).Text = "" Or txtAtusa(1).Text = "" Or txtNetuyoryo(1).Text = "" Or txtNetudendo(1).Text = "" Or txtSouname(2).Text = "" Or txtAtusa(2).Text = "" Or txtNetuyoryo(2).Text = "" Or txtNetudendo(2).Text = "" Or txtSouname(3).Text = "" Or txtAtusa(3).Text = "" Or txtNetuyoryo(3).Text = "" Or txtNetudendo(3).Text = "" Or txtSouname(4).Text = "" Or txtAtusa(4).Text = "" Or txtNetuyoryo(4).Text = "" Or txtNetudendo(4).Text = "" Or txtSouname(5).Text = "" Or txtAtusa(5).Text = "" Or txtNetuyoryo(5).Text = "" Or txtNetudendo(5).Text = "" Or txtSouname(6).Text = "" Or txtAtusa(6).Text = "" Or txtNetuyoryo(6).Text = "" Or txtNetudendo(6).Text = "" Or txtSouname(7).Text = "" Or txtAtusa(7).Text = "" Or txtNetuyoryo(7).Text = "" Or txtNetudendo(7).Text = "" Then
								MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
								S = Val("")
								txtSosu.Text = ""
								Exit Sub
							End If
						' A count outside 1 to 8 stops the add before anything is stored or reset.
						Case Else
							MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
							txtSosu.Text = ""
							Exit Sub
					End Select
					' The shown record is stored again before the blank one is prepared, so an add
					' never discards the record that was on screen.
					Remake()
					SetData()
					If TargetRec > maxrec Then
						maxrec = maxrec + 1
						lblRec.Text = Trim(Str(TargetRec)) & "/" & Trim(Str(maxrec))
					End If
					Remake2()
					' After storing, the form is reset with NewData and placed one past the last
					' record. The next click on this button then lands in Case maxrec + 1, which
					' validates and appends what was entered.
					NewData()
					' TargetRec and Record are both set to maxrec + 1. Record is the index later
					' read for lookups such as HTypeIndex when stepping.
					TargetRec = maxrec + 1
					Record = maxrec + 1
					' cmdSansyo is hidden for the blank record; the stepping branches set it again
					' from HTypeIndex.
					cmdSansyo.Visible = False 'ADD 3/3
					' The label shows the new position over the word 新規 instead of a count, e.g.
					' "6/新規" when maxrec is 5.
					lblRec.Text = Trim(Str(TargetRec)) & "/" & "新規"
				End If
			' Case 1 is reached only when maxrec is not 1, since Case maxrec catches that
			' combination first.
			Case 1
				' With no stored records, position 1 is the first record being entered, and it
				' must pass the full gate before it counts.
				If maxrec = 0 Then
					If txtHekitai.Text = "" Then
						MsgBox("壁体名称を入力してください", MsgBoxStyle.Critical, "LESCOM")
						txtSosu.Text = ""
						Exit Sub
					End If
					If cboType.Text = "" Then
						MsgBox("壁体のタイプを選択してください。", MsgBoxStyle.Critical, "LESCOM")
						txtSosu.Text = ""
						Exit Sub
					End If
					If txtSosu.Text = "" Then
						MsgBox("層数を入力してください。", MsgBoxStyle.Critical, "LESCOM")
						Exit Sub
					End If
					If txtNetudentatu.Text = "" Then
						MsgBox("内側熱伝達率を入力してください。", MsgBoxStyle.Critical, "LESCOM")
						Exit Sub
					End If
					' Same txtNetudendo bound as in the other branches, applied to all eight rows
					' before the count.
					For S = 0 To 7
						If txtNetudendo(S).Text <> "" Then
							If Val(txtNetudendo(S).Text) <= 0.0001 Then
								MsgBox("層" & (S + 1) & "の熱伝導率が、０．０００１以下です。" & vbCrLf & "０．０００１より大きい値を入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
								txtNetudendo(S).Text = ""
								Exit Sub
							End If
						End If
					Next S
					' S becomes the layer count here. Counts outside 1 to 8 are rejected.
					S = Val(txtSosu.Text)
					Select Case S
						'ここから層数判断
						Case 1
							' Example for n = 1: a first record with only row 0 complete passes,
							' and anything typed in row 1 rejects it.
							If txtSouname(0).Text = "" Or txtAtusa(0).Text = "" Or txtNetuyoryo(0).Text = "" Or txtNetudendo(0).Text = "" Or txtSouname(1).Text <> "" Or txtAtusa(1).Text <> "" Or txtNetuyoryo(1).Text <> "" Or txtNetudendo(1).Text <> "" Or txtSouname(2).Text <> "" Or txtAtusa(2).Text <> "" Or txtNetuyoryo(2).Text <> "" Or txtNetudendo(2).Text <> "" Or txtSouname(3).Text <> "" Or txtAtusa(3).Text <> "" Or txtNetuyoryo(3).Text <> "" Or txtNetudendo(3).Text <> "" Or txtSouname(4).Text <> "" Or txtAtusa(4).Text <> "" Or txtNetuyoryo(4).Text <> "" Or txtNetudendo(4).Text <> "" Or txtSouname(5).Text <> "" Or txtAtusa(5).Text <> "" Or txtNetuyoryo(5).Text <> "" Or txtNetudendo(5).Text <> "" Or txtSouname(6).Text <> "" Or txtAtusa(6).Text <> "" Or txtNetuyoryo(6).Text <> "" Or txtNetudendo(6).Text <> "" Or txtSouname(7).Text <> "" Or txtAtusa(7).Text <> "" Or txtNetuyoryo(7).Text <> "" Or txtNetudendo(7).Text <> "" Then
								MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
								S = Val("")
								txtSosu.Text = ""
								Exit Sub
							End If
						Case 2
							If txtSouname(0).Text = "" Or txtAtusa(0).Text = "" Or txtNetuyoryo(0).Text = "" Or txtNetudendo(0).Text = "" Or txtSouname(1).Text = "" Or txtAtusa(1).Text = "" Or txtNetuyoryo(1).Text = "" Or txtNetudendo(1).Text = "" Or txtSouname(2).Text <> "" Or txtAtusa(2).Text <> "" Or txtNetuyoryo(2).Text <> "" Or txtNetudendo(2).Text <> "" Or txtSouname(3).Text <> "" Or txtAtusa(3).Text <> "" Or txtNetuyoryo(3).Text <> "" Or txtNetudendo(3).Text <> "" Or txtSouname(4).Text <> "" Or txtAtusa(4).Text <> "" Or txtNetuyoryo(4).Text <> "" Or txtNetudendo(4).Text <> "" Or txtSouname(5).Text <> "" Or txtAtusa(5).Text <> "" Or txtNetuyoryo(5).Text <> "" Or txtNetudendo(5).Text <> "" Or txtSouname(6).Text <> "" Or txtAtusa(6).Text <> "" Or txtNetuyoryo(6).Text <> "" Or txtNetudendo(6).Text <> "" Or txtSouname(7).Text <> "" Or txtAtusa(7).Text <> "" Or txtNetuyoryo(7).Text <> "" Or txtNetudendo(7).Text <> "" Then
								MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
								S = Val("")
								txtSosu.Text = ""
								Exit Sub
							End If
						Case 3
							If txtSouname(0).Text = "" Or txtAtusa(0).Text = "" Or txtNetuyoryo(0).Text = "" Or txtNetudendo(0).Text = "" Or txtSouname(1).Text = "" Or txtAtusa(1).Text = "" Or txtNetuyoryo(1).Text = "" Or txtNetudendo(1).Text = "" Or txtSouname(2).Text = "" Or txtAtusa(2).Text = "" Or txtNetuyoryo(2).Text = "" Or txtNetudendo(2).Text = "" Or txtSouname(3).Text <> "" Or txtAtusa(3).Text <> "" Or txtNetuyoryo(3).Text <> "" Or txtNetudendo(3).Text <> "" Or txtSouname(4).Text <> "" Or txtAtusa(4).Text <> "" Or txtNetuyoryo(4).Text <> "" Or txtNetudendo(4).Text <> "" Or txtSouname(5).Text <> "" Or txtAtusa(5).Text <> "" Or txtNetuyoryo(5).Text <> "" Or txtNetudendo(5).Text <> "" Or txtSouname(6).Text <> "" Or txtAtusa(6).Text <> "" Or txtNetuyoryo(6).Text <> "" Or txtNetudendo(6).Text <> "" Or txtSouname(7).Text <> "" Or txtAtusa(7).Text <> "" Or txtNetuyoryo(7).Text <> "" Or txtNetudendo(7).Text <> "" Then
								MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
								S = Val("")
								txtSosu.Text = ""
								Exit Sub
							End If
						Case 4
							If txtSouname(0).Text = "" Or txtAtusa(0).Text = "" Or txtNetuyoryo(0).Text = "" Or txtNetudendo(0).Text = "" Or txtSouname(1).Text = "" Or txtAtusa(1).Text = "" Or txtNetuyoryo(1).Text = "" Or txtNetudendo(1).Text = "" Or txtSouname(2).Text = "" Or txtAtusa(2).Text = "" Or txtNetuyoryo(2).Text = "" Or txtNetudendo(2).Text = "" Or txtSouname(3).Text = "" Or txtAtusa(3).Text = "" Or txtNetuyoryo(3).Text = "" Or txtNetudendo(3).Text = "" Or txtSouname(4).Text <> "" Or txtAtusa(4).Text <> "" Or txtNetuyoryo(4).Text <> "" Or txtNetudendo(4).Text <> "" Or txtSouname(5).Text <> "" Or txtAtusa(5).Text <> "" Or txtNetuyoryo(5).Text <> "" Or txtNetudendo(5).Text <> "" Or txtSouname(6).Text <> "" Or txtAtusa(6).Text <> "" Or txtNetuyoryo(6).Text <> "" Or txtNetudendo(6).Text <> "" Or txtSouname(7).Text <> "" Or txtAtusa(7).Text <> "" Or txtNetuyoryo(7).Text <> "" Or txtNetudendo(7).Text <> "" Then
								MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
								S = Val("")
								txtSosu.Text = ""
								Exit Sub
							End If
						Case 5
							If txtSouname(0).Text = "" Or txtAtusa(0).Text = "" Or txtNetuyoryo(0).Text = "" Or txtNetudendo(0).Text = "" Or txtSouname(1).Text = "" Or txtAtusa(1).Text = "" Or txtNetuyoryo(1).Text = "" Or txtNetudendo(1).Text = "" Or txtSouname(2).Text = "" Or txtAtusa(2).Text = "" Or txtNetuyoryo(2).Text = "" Or txtNetudendo(2).Text = "" Or txtSouname(3).Text = "" Or txtAtusa(3).Text = "" Or txtNetuyoryo(3).Text = "" Or txtNetudendo(3).Text = "" Or txtSouname(4).Text = "" Or txtAtusa(4).Text = "" Or txtNetuyoryo(4).Text = "" Or txtNetudendo(4).Text = "" Or txtSouname(5).Text <> "" Or txtAtusa(5).Text <> "" Or txtNetuyoryo(5).Text <> "" Or txtNetudendo(5).Text <> "" Or txtSouname(6).Text <> "" Or txtAtusa(6).Text <> "" Or txtNetuyoryo(6).Text <> "" Or txtNetudendo(6).Text <> "" Or txtSouname(7).Text <> "" Or txtAtusa(7).Text <> "" Or txtNetuyoryo(7).Text <> "" Or txtNetudendo(7).Text <> "" Then
								MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
								S = Val("")
								txtSosu.Text = ""
								Exit Sub
							End If
						Case 6
							If txtSouname(0).Text = "" Or txtAtusa(0).Text = "" Or txtNetuyoryo(0).Text = "" Or txtNetudendo(0).Text = "" Or txtSouname(1).Text = "" Or txtAtusa(1).Text = "" Or txtNetuyoryo(1).Text = "" Or txtNetudendo(1).Text = "" Or txtSouname(2).Text = "" Or txtAtusa(2).Text = "" Or txtNetuyoryo(2).Text = "" Or txtNetudendo(2).Text = "" Or txtSouname(3).Text = "" Or txtAtusa(3).Text = "" Or txtNetuyoryo(3).Text = "" Or txtNetudendo(3).Text = "" Or txtSouname(4).Text = "" Or txtAtusa(4).Text = "" Or txtNetuyoryo(4).Text = "" Or txtNetudendo(4).Text = "" Or txtSouname(5).Text = "" Or txtAtusa(5).Text = "" Or txtNetuyoryo(5).Text = "" Or txtNetudendo(5).Text = "" Or txtSouname(6).Text <> "" Or txtAtusa(6).Text <> "" Or txtNetuyoryo(6).Text <> "" Or txtNetudendo(6).Text <> "" Or txtSouname(7).Text <> "" Or txtAtusa(7).Text <> "" Or txtNetuyoryo(7).Text <> "" Or txtNetudendo(7).Text <> "" Then
								MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
								S = Val("")
								txtSosu.Text = ""
								Exit Sub
							End If
						Case 7
							If txtSouname(0).Text = "" Or txtAtusa(0).Text = "" Or txtNetuyoryo(0).Text = "" Or txtNetudendo(0).Text = "" Or txtSouname(1).Text = "" Or txtAtusa(1).Text = "" Or txtNetuyoryo(1).Text = "" Or txtNetudendo(1).Text = "" Or txtSouname(2).Text = "" Or txtAtusa(2).Text = "" Or txtNetuyoryo(2).Text = "" Or txtNetudendo(2).Text = "" Or txtSouname(3).Text = "" Or txtAtusa(3).Text = "" Or txtNetuyoryo(3).Text = "" Or txtNetudendo(3).Text = "" Or txtSouname(4).Text = "" Or txtAtusa(4).Text = "" Or txtNetuyoryo(4).Text = "" Or txtNetudendo(4).Text = "" Or txtSouname(5).Text = "" Or txtAtusa(5).Text = "" Or txtNetuyoryo(5).Text = "" Or txtNetudendo(5).Text = "" Or txtSouname(6).Text = "" Or txtAtusa(6).Text = "" Or txtNetuyoryo(6).Text = "" Or txtNetudendo(6).Text = "" Or txtSouname(7).Text <> "" Or txtAtusa(7).Text <> "" Or txtNetuyoryo(7).Text <> "" Or txtNetudendo(7).Text <> "" Then
								MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
								S = Val("")
								txtSosu.Text = ""
								Exit Sub
							End If
						Case 8
							' The first record may use all eight rows, but then none of the 32
							' boxes may be blank.
							If txtSouname(0).Text = "" Or txtAtusa(0).Text = "" Or txtNetuyoryo(0).Text = "" Or txtNetudendo(0).Text = "" Or txtSouname(1).Text = "" Or txtAtusa(1).Text = "" Or txtNetuyoryo(1).Text = "" Or txtNetudendo(1).Text = "" Or txtSouname(2).Text = "" Or txtAtusa(2).Text = "" Or txtNetuyoryo(2).Text = "" Or txtNetudendo(2).Text = "" Or txtSouname(3).Text = "" Or txtAtusa(3).Text = "" Or txtNetuyoryo(3).Text = "" Or txtNetudendo(3).Text = "" Or txtSouname(4).Text = "" Or txtAtusa(4).Text = "" Or txtNetuyoryo(4).Text = "" Or txtNetudendo(4).Text = "" Or txtSouname(5).Text = "" Or txtAtusa(5).Text = "" Or txtNetuyoryo(5).Text = "" Or txtNetudendo(5).Text = "" Or txtSouname(6).Text = "" Or txtAtusa(6).Text = "" Or txtNetuyoryo(6).Text = "" Or txtNetudendo(6).Text = "" Or txtSouname(7).Text = "" Or txtAtusa(7).Text = "" Or txtNetuyoryo(7).Text = "" Or txtNetudendo(7).Text = "" Then
								MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
								S = Val("")
								txtSosu.Text = ""
								Exit Sub
							End If
						' Counts outside 1 to 8 leave maxrec at 0, so no record exists yet.
						Case Else
							MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
							txtSosu.Text = ""
							Exit Sub
					End Select
					' Reached only with a fully validated first record; an early exit above skips
					' every storing call.
					Remake()
					SetData()
					' Trace for a first record: maxrec 0 and TargetRec 1, so 1 > 0 holds, maxrec
					' becomes 1 and the label reads "1/1".
					If TargetRec > maxrec Then
						maxrec = maxrec + 1
						lblRec.Text = Trim(Str(TargetRec)) & "/" & Trim(Str(maxrec))
					End If
					Remake2()
				Else
					' Here maxrec is neither 0 nor 1, so position 1 is an existing record followed
					' by others. It is stored as shown, without the gate the commit branches
					' apply, and the form moves to record 2.
					SetData()
					' TargetRec and Record advance together. Record is updated before Complete and
					' GetData run and before HTypeIndex is read.
					TargetRec = TargetRec + 1
					Record = TargetRec
					Complete()
					GetData()
					Remake2()
					' cmdSansyo is shown only when HTypeIndex of the new position is 2; any other
					' value hides it.
					If HTypeIndex(Record) = 2 Then cmdSansyo.Visible = True Else cmdSansyo.Visible = False
					' Str puts a leading space before a positive number and Trim removes it, so
					' position 2 of 7 shows as "2/7".
					lblRec.Text = Trim(Str(TargetRec)) & "/" & Trim(Str(maxrec))
				End If
			' Positions below the last record, other than 1, step forward without validation.
			' Example: TargetRec 3 with maxrec 5 stores record 3, moves to 4 and shows "4/5".
			Case Is < maxrec
				' SetData runs before TargetRec changes, so it is called while the position of the
				' record that was on screen is still current.
				SetData()
				TargetRec = TargetRec + 1
				Record = TargetRec
				Complete()
				GetData()
				Remake2()
				' Visibility follows the record now being shown, because Record was advanced
				' before this lookup.
				If HTypeIndex(Record) = 2 Then cmdSansyo.Visible = True Else cmdSansyo.Visible = False
				' The count part stays maxrec, since stepping never adds a record.
				lblRec.Text = Trim(Str(TargetRec)) & "/" & Trim(Str(maxrec))
			' One past the last record is a new entry not yet stored. It is validated and
			' appended, but unlike the add path in Case maxrec, the form stays on it instead of
			' opening another blank record. Example: maxrec 5 and TargetRec 6 give maxrec 6 and
			' the label "6/6", and the next click takes the Case maxrec branch.
			Case maxrec + 1
				' Header checks in the same order as elsewhere; as before, only the name and type
				' failures clear txtSosu.
				If txtHekitai.Text = "" Then
					MsgBox("壁体名称を入力してください", MsgBoxStyle.Critical, "LESCOM")
					txtSosu.Text = ""
					Exit Sub
				End If
				If cboType.Text = "" Then
					MsgBox("壁体のタイプを選択してください。", MsgBoxStyle.Critical, "LESCOM")
					txtSosu.Text = ""
					Exit Sub
				End If
				If txtSosu.Text = "" Then
					MsgBox("層数を入力してください。", MsgBoxStyle.Critical, "LESCOM")
					Exit Sub
				End If
				If txtNetudentatu.Text = "" Then
					MsgBox("内側熱伝達率を入力してください。", MsgBoxStyle.Critical, "LESCOM")
					Exit Sub
				End If
				' All eight txtNetudendo rows are checked against the 0.0001 bound before the
				' layer count.
				For S = 0 To 7
					If txtNetudendo(S).Text <> "" Then
						If Val(txtNetudendo(S).Text) <= 0.0001 Then
							MsgBox("層" & (S + 1) & "の熱伝導率が、０．０００１以下です。" & vbCrLf & "０．０００１より大きい値を入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
							txtNetudendo(S).Text = ""
							Exit Sub
						End If
					End If
				Next S
				' S becomes the layer count here. Counts outside 1 to 8 fall to Case Else and are
				' rejected.
				S = Val(txtSosu.Text)
				' Example: txtSosu "2" with rows 0 and 1 complete passes, and "2" with row 2 also
				' filled is rejected.
				Select Case S
					'ここから層数判断
					Case 1
						' A single-layer record appended past the end needs row 0 complete and
						' nothing in rows 1 to 7.
						If txtSouname(0).Text = "" Or txtAtusa(0).Text = "" Or txtNetuyoryo(0).Text = "" Or txtNetudendo(0).Text = "" Or txtSouname(1).Text <> "" Or txtAtusa(1).Text <> "" Or txtNetuyoryo(1).Text <> "" Or txtNetudendo(1).Text <> "" Or txtSouname(2).Text <> "" Or txtAtusa(2).Text <> "" Or txtNetuyoryo(2).Text <> "" Or txtNetudendo(2).Text <> "" Or txtSouname(3).Text <> "" Or txtAtusa(3).Text <> "" Or txtNetuyoryo(3).Text <> "" Or txtNetudendo(3).Text <> "" Or txtSouname(4).Text <> "" Or txtAtusa(4).Text <> "" Or txtNetuyoryo(4).Text <> "" Or txtNetudendo(4).Text <> "" Or txtSouname(5).Text <> "" Or txtAtusa(5).Text <> "" Or txtNetuyoryo(5).Text <> "" Or txtNetudendo(5).Text <> "" Or txtSouname(6).Text <> "" Or txtAtusa(6).Text <> "" Or txtNetuyoryo(6).Text <> "" Or txtNetudendo(6).Text <> "" Or txtSouname(7).Text <> "" Or txtAtusa(7).Text <> "" Or txtNetuyoryo(7).Text <> "" Or txtNetudendo(7).Text <> "" Then
							MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
							S = Val("")
							txtSosu.Text = ""
							Exit Sub
						End If
					Case 2
						If txtSouname(0).Text = "" Or txtAtusa(0).Text = "" Or txtNetuyoryo(0).Text = "" Or txtNetudendo(0).Text = "" Or txtSouname(1).Text = "" Or txtAtusa(1).Text = "" Or txtNetuyoryo(1).Text = "" Or txtNetudendo(1).Text = "" Or txtSouname(2).Text <> "" Or txtAtusa(2).Text <> "" Or txtNetuyoryo(2).Text <> "" Or txtNetudendo(2).Text <> "" Or txtSouname(3).Text <> "" Or txtAtusa(3).Text <> "" Or txtNetuyoryo(3).Text <> "" Or txtNetudendo(3).Text <> "" Or txtSouname(4).Text <> "" Or txtAtusa(4).Text <> "" Or txtNetuyoryo(4).Text <> "" Or txtNetudendo(4).Text <> "" Or txtSouname(5).Text <> "" Or txtAtusa(5).Text <> "" Or txtNetuyoryo(5).Text <> "" Or txtNetudendo(5).Text <> "" Or txtSouname(6).Text <> "" Or txtAtusa(6).Text <> "" Or txtNetuyoryo(6).Text <> "" Or txtNetudendo(6).Text <> "" Or txtSouname(7).Text <> "" Or txtAtusa(7).Text <> "" Or txtNetuyoryo(7).Text <> "" Or txtNetudendo(7).Text <> "" Then
							MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
							S = Val("")
							txtSosu.Text = ""
							Exit Sub
						End If
					Case 3
						If txtSouname(0).Text = "" Or txtAtusa(0).Text = "" Or txtNetuyoryo(0).Text = "" Or txtNetudendo(0).Text = "" Or txtSouname(1).Text = "" Or txtAtusa(1).Text = "" Or txtNetuyoryo(1).Text = "" Or txtNetudendo(1).Text = "" Or txtSouname(2).Text = "" Or txtAtusa(2).Text = "" Or txtNetuyoryo(2).Text = "" Or txtNetudendo(2).Text = "" Or txtSouname(3).Text <> "" Or txtAtusa(3).Text <> "" Or txtNetuyoryo(3).Text <> "" Or txtNetudendo(3).Text <> "" Or txtSouname(4).Text <> "" Or txtAtusa(4).Text <> "" Or txtNetuyoryo(4).Text <> "" Or txtNetudendo(4).Text <> "" Or txtSouname(5).Text <> "" Or txtAtusa(5).Text <> "" Or txtNetuyoryo(5).Text <> "" Or txtNetudendo(5).Text <> "" Or txtSouname(6).Text <> "" Or txtAtusa(6).Text <> "" Or txtNetuyoryo(6).Text <> "" Or txtNetudendo(6).Text <> "" Or txtSouname(7).Text <> "" Or txtAtusa(7).Text <> "" Or txtNetuyoryo(7).Text <> "" Or txtNetudendo(7).Text <> "" Then
							MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
							S = Val("")
							txtSosu.Text = ""
							Exit Sub
						End If
					Case 4
						If txtSouname(0).Text = "" Or txtAtusa(0).Text = "" Or txtNetuyoryo(0).Text = "" Or txtNetudendo(0).Text = "" Or txtSouname(1).Text = "" Or txtAtusa(1).Text = "" Or txtNetuyoryo(1).Text = "" Or txtNetudendo(1).Text = "" Or txtSouname(2).Text = "" Or txtAtusa(2).Text = "" Or txtNetuyoryo(2).Text = "" Or txtNetudendo(2).Text = "" Or txtSouname(3).Text = "" Or txtAtusa(3).Text = "" Or txtNetuyoryo(3).Text = "" Or txtNetudendo(3).Text = "" Or txtSouname(4).Text <> "" Or txtAtusa(4).Text <> "" Or txtNetuyoryo(4).Text <> "" Or txtNetudendo(4).Text <> "" Or txtSouname(5).Text <> "" Or txtAtusa(5).Text <> "" Or txtNetuyoryo(5).Text <> "" Or txtNetudendo(5).Text <> "" Or txtSouname(6).Text <> "" Or txtAtusa(6).Text <> "" Or txtNetuyoryo(6).Text <> "" Or txtNetudendo(6).Text <> "" Or txtSouname(7).Text <> "" Or txtAtusa(7).Text <> "" Or txtNetuyoryo(7).Text <> "" Or txtNetudendo(7).Text <> "" Then
							MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
							S = Val("")
							txtSosu.Text = ""
							Exit Sub
						End If
					Case 5
						If txtSouname(0).Text = "" Or txtAtusa(0).Text = "" Or txtNetuyoryo(0).Text = "" Or txtNetudendo(0).Text = "" Or txtSouname(1).Text = "" Or txtAtusa(1).Text = "" Or txtNetuyoryo(1).Text = "" Or txtNetudendo(1).Text = "" Or txtSouname(2).Text = "" Or txtAtusa(2).Text = "" Or txtNetuyoryo(2).Text = "" Or txtNetudendo(2).Text = "" Or txtSouname(3).Text = "" Or txtAtusa(3).Text = "" Or txtNetuyoryo(3).Text = "" Or txtNetudendo(3).Text = "" Or txtSouname(4).Text = "" Or txtAtusa(4).Text = "" Or txtNetuyoryo(4).Text = "" Or txtNetudendo(4).Text = "" Or txtSouname(5).Text <> "" Or txtAtusa(5).Text <> "" Or txtNetuyoryo(5).Text <> "" Or txtNetudendo(5).Text <> "" Or txtSouname(6).Text <> "" Or txtAtusa(6).Text <> "" Or txtNetuyoryo(6).Text <> "" Or txtNetudendo(6).Text <> "" Or txtSouname(7).Text <> "" Or txtAtusa(7).Text <> "" Or txtNetuyoryo(7).Text <> "" Or txtNetudendo(7).Text <> "" Then
							MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
							S = Val("")
							txtSosu.Text = ""
							Exit Sub
						End If
					Case 6
						If txtSouname(0).Text = "" Or txtAtusa(0).Text = "" Or txtNetuyoryo(0).Text = "" Or txtNetudendo(0).Text = "" Or txtSouname(1).Text = "" Or txtAtusa(1).Text = "" Or txtNetuyoryo(1).Text = "" Or txtNetudendo(1).Text = "" Or txtSouname(2).Text = "" Or txtAtusa(2).Text = "" Or txtNetuyoryo(2).Text = "" Or txtNetudendo(2).Text = "" Or txtSouname(3).Text = "" Or txtAtusa(3).Text = "" Or txtNetuyoryo(3).Text = "" Or txtNetudendo(3).Text = "" Or txtSouname(4).Text = "" Or txtAtusa(4).Text = "" Or txtNetuyoryo(4).Text = "" Or txtNetudendo(4).Text = "" Or txtSouname(5).Text = "" Or txtAtusa(5).Text = "" Or txtNetuyoryo(5).Text = "" Or txtNetudendo(5).Text = "" Or txtSouname(6).Text <> "" Or txtAtusa(6).Text <> "" Or txtNetuyoryo(6).Text <> "" Or txtNetudendo(6).Text <> "" Or txtSouname(7).Text <> "" Or txtAtusa(7).Text <> "" Or txtNetuyoryo(7).Text <> "" Or txtNetudendo(7).Text <> "" Then
							MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
							S = Val("")
							txtSosu.Text = ""
							Exit Sub
						End If
					Case 7
						If txtSouname(0).Text = "" Or txtAtusa(0).Text = "" Or txtNetuyoryo(0).Text = "" Or txtNetudendo(0).Text = "" Or txtSouname(1).Text = "" Or txtAtusa(1).Text = "" Or txtNetuyoryo(1).Text = "" Or txtNetudendo(1).Text = "" Or txtSouname(2).Text = "" Or txtAtusa(2).Text = "" Or txtNetuyoryo(2).Text = "" Or txtNetudendo(2).Text = "" Or txtSouname(3).Text = "" Or txtAtusa(3).Text = "" Or txtNetuyoryo(3).Text = "" Or txtNetudendo(3).Text = "" Or txtSouname(4).Text = "" Or txtAtusa(4).Text = "" Or txtNetuyoryo(4).Text = "" Or txtNetudendo(4).Text = "" Or txtSouname(5).Text = "" Or txtAtusa(5).Text = "" Or txtNetuyoryo(5).Text = "" Or txtNetudendo(5).Text = "" Or txtSouname(6).Text = "" Or txtAtusa(6).Text = "" Or txtNetuyoryo(6).Text = "" Or txtNetudendo(6).Text = "" Or txtSouname(7).Text <> "" Or txtAtusa(7).Text <> "" Or txtNetuyoryo(7).Text <> "" Or txtNetudendo(7).Text <> "" Then
							MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
							S = Val("")
							txtSosu.Text = ""
							Exit Sub
						End If
					Case 8
						' All rows must be complete for an eight-layer record appended past the
						' end.
						If txtSouname(0).Text = "" Or txtAtusa(0).Text = "" Or txtNetuyoryo(0).Text = "" Or txtNetudendo(0).Text = "" Or txtSouname(1).Text = "" Or txtAtusa(1).Text = "" Or txtNetuyoryo(1).Text = "" Or txtNetudendo(1).Text = "" Or txtSouname(2).Text = "" Or txtAtusa(2).Text = "" Or txtNetuyoryo(2).Text = "" Or txtNetudendo(2).Text = "" Or txtSouname(3).Text = "" Or txtAtusa(3).Text = "" Or txtNetuyoryo(3).Text = "" Or txtNetudendo(3).Text = "" Or txtSouname(4).Text = "" Or txtAtusa(4).Text = "" Or txtNetuyoryo(4).Text = "" Or txtNetudendo(4).Text = "" Or txtSouname(5).Text = "" Or txtAtusa(5).Text = "" Or txtNetuyoryo(5).Text = "" Or txtNetudendo(5).Text = "" Or txtSouname(6).Text = "" Or txtAtusa(6).Text = "" Or txtNetuyoryo(6).Text = "" Or txtNetudendo(6).Text = "" Or txtSouname(7).Text = "" Or txtAtusa(7).Text = "" Or txtNetuyoryo(7).Text = "" Or txtNetudendo(7).Text = "" Then
							MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
							S = Val("")
							txtSosu.Text = ""
							Exit Sub
						End If
					' A count outside 1 to 8 leaves maxrec and the position unchanged, so the
					' entry stays on screen for correction.
					Case Else
						MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
						txtSosu.Text = ""
						Exit Sub
				End Select
				' Any early Exit Sub above skips Remake, SetData and the maxrec update, so a
				' rejected entry is never appended.
				Remake()
				SetData()
				' TargetRec is maxrec + 1 on entry to this branch, so when the test holds maxrec
				' grows by one and the label shows the same number twice, e.g. "6/6".
				If TargetRec > maxrec Then
					maxrec = maxrec + 1
					lblRec.Text = Trim(Str(TargetRec)) & "/" & Trim(Str(maxrec))
				End If
				' Remake2 follows the maxrec update here, the same order as in the other
				' validating branches.
				Remake2()
		End Select
		' Focus returns to txtHekitai after every run that did not exit early, including a
		' TargetRec that matched no case.
		txtHekitai.Focus()
	End Sub
End Class
