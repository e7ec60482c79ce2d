' Validates the wall-construction entry when the add button is clicked, then passes the entered
' layers on to the form's own Remake, SetData and Remake2 routines. Checks run in a fixed order:
' wall name, wall type, layer count, inner heat-transfer coefficient, per-layer conductivity, and
' finally whether exactly the first N of the eight layer rows are complete and the rest blank. A
' failure shows a message box and leaves the handler before Remake or SetData runs. After SetData,
' the record counter maxrec grows only when TargetRec lies past it, and the record label is
' rebuilt from TargetRec and maxrec.
Option Strict Off
Option Explicit On
Partial Friend Class Form4
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Each failing check returns at once, so only the first problem found is reported per click.
	''' </summary>
	Private Sub cmdAdd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAdd.Click
		Dim i As Short
		'壁体名称が入力されてない場合には処理を中断して注意メッセージを表示する
		If txtHekitai.Text = "" Then
			MsgBox("壁体名称を入力してください", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "LESCOM")
			' The name and type failures also clear the layer count, so it must be typed again.
			' The heat-transfer and conductivity failures below leave the count in place.
			txtSosu.Text = ""
			Exit Sub
		End If
		
		'壁体のタイプが指定されてない場合には処理を中断して注意メッセージを表示する
		If cboType.Text = "" Then
			MsgBox("壁体のタイプを選択してください。", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "LESCOM")
			txtSosu.Text = ""
			Exit Sub
		End If
		
		'層数が入力されてない場合には処理を中断して注意メッセージを表示する
		If txtSosu.Text = "" Then
			MsgBox("層数を入力してください。", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "LESCOM")
			Exit Sub
		End If
		
		'内側熱伝達率が入力されてない場合には処理を中断して注意メッセージを表示する
		If txtNetudentatu.Text = "" Then
			' A count of 0, 9 or more, or non-numeric text matches no numbered case below
			' and is rejected by the Case Else branch.
			MsgBox("内側熱伝達率を入力してください。", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "LESCOM")
			Exit Sub
		End If
		'層の熱伝導率が 0.0001 以下の場合には注意メッセージを表示する。
		For i = 0 To 7
			' Blank conductivity boxes are skipped here. Whether a blank is allowed depends on the
			' layer count and is decided by the row check below.
			If txtNetudendo(i).Text <> "" Then
				' Val reads the leading number and yields 0 for text that starts with no digits,
				' so "abc" and "0" fail here just as "0.00005" does, while "0.0002" passes. The
				' comparison is inclusive, so exactly 0.0001 is rejected.
				If Val(txtNetudendo(i).Text) <= 0.0001 Then
					MsgBox("層" & (i + 1) & "の熱伝導率が、０．０００１以下です。" & vbCrLf & "０．０００１より大きい値を入力してください。", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "LESCOM")
					' Only the offending box is cleared. The loop stops at the first bad layer, so
					' a second bad layer is reported only on a later click.
					txtNetudendo(i).Text = ""
					Exit Sub
				End If
			End If
		Next 
		
		'層数が間違っている場合、入力漏れがある場合には注意メッセージを表示する。
		Dim intSosu As Short = CShort(Val(txtSosu.Text))
		' Val followed by CShort rounds to the nearest whole number with ties going to the even
		' one, so "3.6" becomes 4 and "2.5" becomes 2. Text such as "40000" exceeds the Short
		' range, and CShort throws an OverflowException before any case is chosen.
		Select Case intSosu
			Case 1
				' For a count N, rows 0 to N-1 must have all four fields filled and rows N to 7
				' must have all four empty. With N = 1, a name typed in row 2 alone fails, as does
				' a missing thickness in row 0. Or does not short-circuit, so every box is read.
				If txtSouname(0).Text = "" Or txtAtusa(0).Text = "" _
					Or txtNetuyoryo(0).Text = "" Or txtNetudendo(0).Text = "" _
					Or txtSouname(1).Text <> "" Or txtAtusa(1).Text <> "" _
					Or txtNetuyoryo(1).Text <> "" Or txtNetudendo(1).Text <> "" _
					Or txtSouname(2).Text <> "" Or txtAtusa(2).Text <> "" _
					Or txtNetuyoryo(2).Text <> "" Or txtNetudendo(2).Text <> "" _
					Or txtSouname(3).Text <> "" Or txtAtusa(3).Text <> "" _
					Or txtNetuyoryo(3).Text <> "" Or txtNetudendo(3).Text <> "" _
					Or txtSouname(4).Text <> "" Or txtAtusa(4).Text <> "" _
					Or txtNetuyoryo(4).Text <> "" Or txtNetudendo(4).Text <> "" _
					Or txtSouname(5).Text <> "" Or txtAtusa(5).Text <> "" _
					Or txtNetuyoryo(5).Text <> "" Or txtNetudendo(5).Text <> "" _
					Or txtSouname(6).Text <> "" Or txtAtusa(6).Text <> "" _
					Or txtNetuyoryo(6).Text <> "" Or txtNetudendo(6).Text <> "" _
					Or txtSouname(7).Text <> "" Or txtAtusa(7).Text <> "" _
					Or txtNetuyoryo(7).Text <> "" Or txtNetudendo(7).Text <> "" Then
					
					MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "LESCOM")
					intSosu = CShort(Val(""))
					txtSosu.Text = ""
					Exit Sub
				End If
			' Two rows: rows 0 and 1 must be complete and rows 2 to 7 blank.
			Case 2
				If txtSouname(0).Text = "" Or txtAtusa(0).Text = "" _
					Or txtNetuyoryo(0).Text = "" Or txtNetudendo(0).Text = "" _
					Or txtSouname(1).Text = "" Or txtAtusa(1).Text = "" _
					Or txtNetuyoryo(1).Text = "" Or txtNetudendo(1).Text = "" _
					Or txtSouname(2).Text <> "" Or txtAtusa(2).Text <> "" _
					Or txtNetuyoryo(2).Text <> "" Or txtNetudendo(2).Text <> "" _
					Or txtSouname(3).Text <> "" Or txtAtusa(3).Text <> "" _
					Or txtNetuyoryo(3).Text <> "" Or txtNetudendo(3).Text <> "" _
					Or txtSouname(4).Text <> "" Or txtAtusa(4).Text <> "" _
					Or txtNetuyoryo(4).Text <> "" Or txtNetudendo(4).Text <> "" _
					Or txtSouname(5).Text <> "" Or txtAtusa(5).Text <> "" _
					Or txtNetuyoryo(5).Text <> "" Or txtNetudendo(5).Text <> "" _
					Or txtSouname(6).Text <> "" Or txtAtusa(6).Text <> "" _
					Or txtNetuyoryo(6).Text <> "" Or txtNetudendo(6).Text <> "" _
					Or txtSouname(7).Text <> "" Or txtAtusa(7).Text <> "" _
					Or txtNetuyoryo(7).Text <> "" Or txtNetudendo(7).Text <> "" Then
					
					MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "LESCOM")
					intSosu = CShort(Val(""))
					txtSosu.Text = ""
					Exit Sub
				End If
			Case 3
				If txtSouname(0).Text = "" Or txtAtusa(0).Text = "" _
					Or txtNetuyoryo(0).Text = "" Or txtNetudendo(0).Text = "" _
					Or txtSouname(1).Text = "" Or txtAtusa(1).Text = "" _
					Or txtNetuyoryo(1).Text = "" Or txtNetudendo(1).Text = "" _
					Or txtSouname(2).Text = "" Or txtAtusa(2).Text = "" _
					Or txtNetuyoryo(2).Text = "" Or txtNetudendo(2).Text = "" _
					Or txtSouname(3).Text <> "" Or txtAtusa(3).Text <> "" _
					Or txtNetuyoryo(3).Text <> "" Or txtNetudendo(3).Text <> "" _
					Or txtSouname(4).Text <> "" Or txtAtusa(4).Text <> "" _
					Or txtNetuyoryo(4).Text <> "" Or txtNetudendo(4).Text <> "" _
					Or txtSouname(5).Text <> "" Or txtAtusa(5).Text <> "" _
					Or txtNetuyoryo(5).Text <> "" Or txtNetudendo(5).Text <> "" _
					Or txtSouname(6).Text <> "" Or txtAtusa(6).Text <> "" _
					Or txtNetuyoryo(6).Text <> "" Or txtNetudendo(6).Text <> "" _
					Or txtSouname(7).Text <> "" Or txtAtusa(7).Text <> "" _
					Or txtNetuyoryo(7).Text <> "" Or txtNetudendo(7).Text <> "" Then
					
					MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "LESCOM")
					intSosu = CShort(Val(""))
					txtSosu.Text = ""
					Exit Sub
				End If
			' Each case repeats the pattern, moving the boundary between required rows and blank
			' rows one row further down.
			Case 4
				If txtSouname(0).Text = "" Or txtAtusa(0).Text = "" _
					Or txtNetuyoryo(0).Text = "" Or txtNetudendo(0).Text = "" _
					Or txtSouname(1).Text = "" Or txtAtusa(1).Text = "" _
					Or txtNetuyoryo(1).Text = "" Or txtNetudendo(1).Text = "" _
					Or txtSouname(2).Text = "" Or txtAtusa(2).Text = "" _
					Or txtNetuyoryo(2).Text = "" Or txtNetudendo(2).Text = "" _
					Or txtSouname(3).Text = "" Or txtAtusa(3).Text = "" _
					Or txtNetuyoryo(3).Text = "" Or txtNetudendo(3).Text = "" _
					Or txtSouname(4).Text <> "" Or txtAtusa(4).Text <> "" _
					Or txtNetuyoryo(4).Text <> "" Or txtNetudendo(4).Text <> "" _
					Or txtSouname(5).Text <> "" Or txtAtusa(5).Text <> "" _
					Or txtNetuyoryo(5).Text <> "" Or txtNetudendo(5).Text <> "" _
					Or txtSouname(6).Text <> "" Or txtAtusa(6).Text <> "" _
					Or txtNetuyoryo(6).Text <> "" Or txtNetudendo(6).Text <> "" _
					Or txtSouname(7).Text <> "" Or txtAtusa(7).Text <> "" _
					Or txtNetuyoryo(7).Text <> "" Or txtNetudendo(7).Text <> "" Then
					
					MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "LESCOM")
					intSosu = CShort(Val(""))
					txtSosu.Text = ""
					Exit Sub
				End If
			Case 5
				If txtSouname(0).Text = "" Or txtAtusa(0).Text = "" _
					Or txtNetuyoryo(0).Text = "" Or txtNetudendo(0).Text = "" _
					Or txtSouname(1).Text = "" Or txtAtusa(1).Text = "" _
					Or txtNetuyoryo(1).Text = "" Or txtNetudendo(1).Text = "" _
					Or txtSouname(2).Text = "" Or txtAtusa(2).Text = "" _
					Or txtNetuyoryo(2).Text = "" Or txtNetudendo(2).Text = "" _
					Or txtSouname(3).Text = "" Or txtAtusa(3).Text = "" _
					Or txtNetuyoryo(3).Text = "" Or txtNetudendo(3).Text = "" _
					Or txtSouname(4).Text = "" Or txtAtusa(4).Text = "" _
					Or txtNetuyoryo(4).Text = "" Or txtNetudendo(4).Text = "" _
					Or txtSouname(5).Text <> "" Or txtAtusa(5).Text <> "" _
					Or txtNetuyoryo(5).Text <> "" Or txtNetudendo(5).Text <> "" _
					Or txtSouname(6).Text <> "" Or txtAtusa(6).Text <> "" _
					Or txtNetuyoryo(6).Text <> "" Or txtNetudendo(6).Text <> "" _
					Or txtSouname(7).Text <> "" Or txtAtusa(7).Text <> "" _
					Or txtNetuyoryo(7).Text <> "" Or txtNetudendo(7).Text <> "" Then
					
					MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "LESCOM")
					intSosu = CShort(Val(""))
					txtSosu.Text = ""
					Exit Sub
				End If
			Case 6
				If txtSouname(0).Text = "" Or txtAtusa(0).Text = "" _
					Or txtNetuyoryo(0).Text = "" Or txtNetudendo(0).Text = "" _
					Or txtSouname(1).Text = "" Or txtAtusa(1).Text = "" _
					Or txtNetuyoryo(1).Text = "" Or txtNetudendo(1).Text = "" _
					Or txtSouname(2).Text = "" Or txtAtusa(2).Text = "" _
					Or txtNetuyoryo(2).Text = "" Or txtNetudendo(2).Text = "" _
					Or txtSouname(3).Text = "" Or txtAtusa(3).Text = "" _
					Or txtNetuyoryo(3).Text = "" Or txtNetudendo(3).Text = "" _
					Or txtSouname(4).Text = "" Or txtAtusa(4).Text = "" _
					Or txtNetuyoryo(4).Text = "" Or txtNetudendo(4).Text = "" _
					Or txtSouname(5).Text = "" Or txtAtusa(5).Text = "" _
					Or txtNetuyoryo(5).Text = "" Or txtNetudendo(5).Text = "" _
					Or txtSouname(6).Text <> "" Or txtAtusa(6).Text <> "" _
					Or txtNetuyoryo(6).Text <> "" Or txtNetudendo(6).Text <> "" _
					Or txtSouname(7).Text <> "" Or txtAtusa(7).Text <> "" _
					Or txtNetuyoryo(7).Text <> "" Or txtNetudendo(7).Text <> "" Then
					
					MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "LESCOM")
					intSosu = CShort(Val(""))
					txtSosu.Text = ""
					Exit Sub
				End If
			Case 7
				If txtSouname(0).Text = "" Or txtAtusa(0).Text = "" _
					Or txtNetuyoryo(0).Text = "" Or txtNetudendo(0).Text = "" _
					Or txtSouname(1).Text = "" Or txtAtusa(1).Text = "" _
					Or txtNetuyoryo(1).Text = "" Or txtNetudendo(1).Text = "" _
					Or txtSouname(2).Text = "" Or txtAtusa(2).Text = "" _
					Or txtNetuyoryo(2).Text = "" Or txtNetudendo(2).Text = "" _
					Or txtSouname(3).Text = "" Or txtAtusa(3).Text = "" _
					Or txtNetuyoryo(3).Text = "" Or txtNetudendo(3).Text = "" _
					Or txtSouname(4).Text = "" Or txtAtusa(4).Text = "" _
					Or txtNetuyoryo(4).Text = "" Or txtNetudendo(4).Text = "" _
					Or txtSouname(5).Text = "" Or txtAtusa(5).Text = "" _
					Or txtNetuyoryo(5).Text = "" Or txtNetudendo(5).Text = "" _
					Or txtSouname(6).Text = "" Or txtAtusa(6).Text = "" _
					Or txtNetuyoryo(6).Text = "" Or txtNetudendo(6).Text = "" _
					Or txtSouname(7).Text <> "" Or txtAtusa(7).Text <> "" _
					Or txtNetuyoryo(7).Text <> "" Or txtNetudendo(7).Text <> "" Then
					
					MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "LESCOM")
					intSosu = CShort(Val(""))
					txtSosu.Text = ""
					Exit Sub
				End If
			' With eight layers every row is required and none has to be blank, so only a missing
			' field can fail here.
			Case 8
				If txtSouname(0).Text = "" Or txtAtusa(0).Text = "" _
					Or txtNetuyoryo(0).Text = "" Or txtNetudendo(0).Text = "" _
					Or txtSouname(1).Text = "" Or txtAtusa(1).Text = "" _
					Or txtNetuyoryo(1).Text = "" Or txtNetudendo(1).Text = "" _
					Or txtSouname(2).Text = "" Or txtAtusa(2).Text = "" _
					Or txtNetuyoryo(2).Text = "" Or txtNetudendo(2).Text = "" _
					Or txtSouname(3).Text = "" Or txtAtusa(3).Text = "" _
					Or txtNetuyoryo(3).Text = "" Or txtNetudendo(3).Text = "" _
					Or txtSouname(4).Text = "" Or txtAtusa(4).Text = "" _
					Or txtNetuyoryo(4).Text = "" Or txtNetudendo(4).Text = "" _
					Or txtSouname(5).Text = "" Or txtAtusa(5).Text = "" _
					Or txtNetuyoryo(5).Text = "" Or txtNetudendo(5).Text = "" _
					Or txtSouname(6).Text = "" Or txtAtusa(6).Text = "" _
					Or txtNetuyoryo(6).Text = "" Or txtNetudendo(6).Text = "" _
					Or txtSouname(7).Text = "" Or txtAtusa(7).Text = "" _
					Or txtNetuyoryo(7).Text = "" Or txtNetudendo(7).Text = "" Then
					MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "LESCOM")
					intSosu = CShort(Val(""))
					txtSosu.Text = ""
					Exit Sub
				End If
			Case Else
				MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "LESCOM")
				txtSosu.Text = ""
				Exit Sub
		End Select
		'壁体構成データを追加
		Remake()
		' SetData is called while maxrec still holds its value from before this click; the
		' increment below follows it.
		SetData()
		' TargetRec above maxrec marks a record past the current last one. When TargetRec points
		' at an existing record, maxrec and the label are left as they are. For example, TargetRec
		' 6 with maxrec 5 sets maxrec to 6.
		If TargetRec > maxrec Then '追加ボタンの場合のみ
			maxrec = maxrec + 1
			' Str puts a leading space before a non-negative number, and Trim removes it, so the
			' label reads "6/6" rather than " 6/ 6".
			lblRec.Text = Trim(Str(TargetRec)) & "/" & Trim(Str(maxrec))
		End If
		' Remake2 runs whether or not the counter moved, after the label is already current.
		Remake2()
	End Sub
End Class
