' Accepts the entries only when each of the eleven rows held in the control arrays txt1,
' cboHekitai, txt4 and txt5 (indices 0 to 10) is filled and row 11 is entirely blank. On any other
' state it shows one exclamation-style MsgBox about the first problem it finds, clears Text1,
' moves focus to the empty control when there is one, and returns. Only when the check passes does
' it call SetTenjyo2Data, close this form and show frmKakuData.
Option Strict Off
Option Explicit On
Partial Friend Class frmTenjyo2
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' The row count of eleven is built into the indices here, so changing it means editing both
	''' the guard and the branch chain below.
	''' </summary>
	Public Sub Tyui11()
		
		' VB's Or does not short-circuit, so every operand is evaluated and all four arrays need
		' at least twelve elements (index 11). The guard is true when any field in rows 0–10 is
		' empty or any field in row 11 holds text. For example, rows 0–10 filled with row 11 blank
		' skips the whole block and reaches the save path.
		If (txt1(0).Text = "" Or cboHekitai(0).Text = "" Or txt4(0).Text = "" Or txt5(0).Text = "") Or (txt1(1).Text = "" Or cboHekitai(1).Text = "" Or txt4(1).Text = "" Or txt5(1).Text = "") Or (txt1(2).Text = "" Or cboHekitai(2).Text = "" Or txt4(2).Text = "" Or txt5(2).Text = "") Or (txt1(3).Text = "" Or cboHekitai(3).Text = "" Or txt4(3).Text = "" Or txt5(3).Text = "") Or (txt1(4).Text = "" Or cboHekitai(4).Text = "" Or txt4(4).Text = "" Or txt5(4).Text = "") Or (txt1(5).Text = "" Or cboHekitai(5).Text = "" Or txt4(5).Text = "" Or txt5(5).Text = "") Or (txt1(6).Text = "" Or cboHekitai(6).Text = "" Or txt4(6).Text = "" Or txt5(6).Text = "") Or (txt1(7).Text = "" Or cboHekitai(7).Text = "" Or txt4(7).Text = "" Or txt5(7).Text = "") Or (txt1(8).Text = "" Or cboHekitai(8).Text = "" Or txt4(8).Text = "" Or txt5(8).Text = "") Or (txt1(9).Text = "" Or cboHekitai(9).Text = "" Or txt4(9).Text = "" Or txt5(9).Text = "") Or (txt1(10).Text = "" Or cboHekitai(10).Text = "" Or txt4(10).Text = "" Or txt5(10).Text = "") Or (txt1(11).Text <> "" Or cboHekitai(11).Text <> "" Or txt4(11).Text <> "" Or txt5(11).Text <> "") Then
			Dim resetValue As Object

			' This test comes first, so a fully blank row 10 produces the general count warning
			' even when earlier rows also have gaps. For example, rows 0–9 filled and row 10 blank
			' means ten rows were entered where eleven are expected. No control gets focus in this
			' case.
			If (txt1(10).Text = "" And cboHekitai(10).Text = "" And txt4(10).Text = "" And txt5(10).Text = "") Then
				MsgBox("数が間違っている可能性があります！！", 48, "LESCOM")
				resetValue = Val("")
				' Every failure branch clears Text1 the same way before returning, so Text1 is
				' empty after any rejected attempt.
				Text1.Text = ""

			ElseIf (txt1(0).Text = "") Then
				' From here the rows are scanned from 0 to 10 and, within a row, in the order
				' txt1, cboHekitai, txt4, txt5. Only the first empty field is reported, and the
				' circled number in the message is the row index plus one.
				MsgBox("①の天井名称が入力されていません。", 48, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				' MsgBox is modal, so focus moves to the empty field only after the user dismisses
				' the message.
				txt1(0).Focus()
			ElseIf (cboHekitai(0).Text = "") Then 
				MsgBox("①の壁体部位が選択されていません。", 48, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				cboHekitai(0).Focus()
			ElseIf (txt4(0).Text = "") Then 
				MsgBox("①の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt4(0).Focus()
			ElseIf (txt5(0).Text = "") Then 
				MsgBox("①の面積が入力されていません。", 48, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt5(0).Focus()

			ElseIf (txt1(1).Text = "") Then 
				MsgBox("②の天井名称が入力されていません。", 48, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt1(1).Focus()
			ElseIf (cboHekitai(1).Text = "") Then 
				MsgBox("②の壁体部位が選択されていません。", 48, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				cboHekitai(1).Focus()
			ElseIf (txt4(1).Text = "") Then 
				MsgBox("②の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt4(1).Focus()
			ElseIf (txt5(1).Text = "") Then 
				MsgBox("②の面積が入力されていません。", 48, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt5(1).Focus()

			ElseIf (txt1(2).Text = "") Then 
				MsgBox("③の天井名称が入力されていません。", 48, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt1(2).Focus()
			ElseIf (cboHekitai(2).Text = "") Then 
				MsgBox("③の壁体部位が選択されていません。", 48, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				cboHekitai(2).Focus()
			ElseIf (txt4(2).Text = "") Then 
				MsgBox("③の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt4(2).Focus()
			ElseIf (txt5(2).Text = "") Then 
				MsgBox("③の面積が入力されていません。", 48, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt5(2).Focus()

			ElseIf (txt1(3).Text = "") Then 
				MsgBox("④の天井名称が入力されていません。", 48, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt1(3).Focus()
			ElseIf (cboHekitai(3).Text = "") Then 
				MsgBox("④の壁体部位が選択されていません。", 48, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				cboHekitai(3).Focus()
			ElseIf (txt4(3).Text = "") Then 
				MsgBox("④の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt4(3).Focus()
			ElseIf (txt5(3).Text = "") Then 
				MsgBox("④の面積が入力されていません。", 48, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt5(3).Focus()

			ElseIf (txt1(4).Text = "") Then 
				MsgBox("⑤の天井名称が入力されていません。", 48, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt1(4).Focus()
			ElseIf (cboHekitai(4).Text = "") Then 
				MsgBox("⑤の壁体部位が選択されていません。", 48, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				cboHekitai(4).Focus()
			ElseIf (txt4(4).Text = "") Then 
				MsgBox("⑤の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt4(4).Focus()
			ElseIf (txt5(4).Text = "") Then 
				MsgBox("⑤の面積が入力されていません。", 48, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt5(4).Focus()

			ElseIf (txt1(5).Text = "") Then 
				MsgBox("⑥の天井名称が入力されていません。", 48, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt1(5).Focus()
			ElseIf (cboHekitai(5).Text = "") Then 
				MsgBox("⑥の壁体部位が選択されていません。", 48, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				cboHekitai(5).Focus()
			ElseIf (txt4(5).Text = "") Then 
				MsgBox("⑥の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt4(5).Focus()
			ElseIf (txt5(5).Text = "") Then 
				MsgBox("⑥の面積が入力されていません。", 48, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt5(5).Focus()

			ElseIf (txt1(6).Text = "") Then 
				MsgBox("⑦の天井名称が入力されていません。", 48, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt1(6).Focus()
			ElseIf (cboHekitai(6).Text = "") Then 
				MsgBox("⑦の壁体部位が選択されていません。", 48, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				cboHekitai(6).Focus()
			ElseIf (txt4(6).Text = "") Then 
				MsgBox("⑦の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt4(6).Focus()
			ElseIf (txt5(6).Text = "") Then 
				MsgBox("⑦の面積が入力されていません。", 48, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt5(6).Focus()

			ElseIf (txt1(7).Text = "") Then 
				MsgBox("⑧の天井名称が入力されていません。", 48, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt1(7).Focus()
			ElseIf (cboHekitai(7).Text = "") Then 
				MsgBox("⑧の壁体部位が選択されていません。", 48, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				cboHekitai(7).Focus()
			ElseIf (txt4(7).Text = "") Then 
				MsgBox("⑧の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt4(7).Focus()
			ElseIf (txt5(7).Text = "") Then 
				MsgBox("⑧の面積が入力されていません。", 48, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt5(7).Focus()

			ElseIf (txt1(8).Text = "") Then 
				MsgBox("⑨の天井名称が入力されていません。", 48, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt1(8).Focus()
			ElseIf (cboHekitai(8).Text = "") Then 
				MsgBox("⑨の壁体部位が選択されていません。", 48, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				cboHekitai(8).Focus()
			ElseIf (txt4(8).Text = "") Then 
				MsgBox("⑨の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt4(8).Focus()
			ElseIf (txt5(8).Text = "") Then 
				MsgBox("⑨の面積が入力されていません。", 48, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt5(8).Focus()

			ElseIf (txt1(9).Text = "") Then 
				MsgBox("⑩の天井名称が入力されていません。", 48, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt1(9).Focus()
			ElseIf (cboHekitai(9).Text = "") Then 
				MsgBox("⑩の壁体部位が選択されていません。", 48, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				cboHekitai(9).Focus()
			ElseIf (txt4(9).Text = "") Then 
				MsgBox("⑩の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt4(9).Focus()
			ElseIf (txt5(9).Text = "") Then 
				MsgBox("⑩の面積が入力されていません。", 48, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt5(9).Focus()

			ElseIf (txt1(10).Text = "") Then 
				' Row 10 (⑪) can only reach these branches when it is partly filled, because a
				' completely blank row 10 was already caught by the first test.
				MsgBox("⑪の天井名称が入力されていません。", 48, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt1(10).Focus()
			ElseIf (cboHekitai(10).Text = "") Then 
				MsgBox("⑪の壁体部位が選択されていません。", 48, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				cboHekitai(10).Focus()
			ElseIf (txt4(10).Text = "") Then 
				MsgBox("⑪の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt4(10).Focus()
			ElseIf (txt5(10).Text = "") Then 
				MsgBox("⑪の面積が入力されていません。", 48, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt5(10).Focus()

			Else
				' This branch is reached only when rows 0–10 are all complete, so the guard must
				' have fired on row 11, where some field holds data beyond the expected eleven
				' rows. No focus is set because the specific row 11 field is not identified.
				MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", 48, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
			End If
			' Exit Sub keeps every failure path away from SetTenjyo2Data, so the form stays open
			' for correction.
			Exit Sub
		End If
		' SetTenjyo2Data is called while this form is still open, before Me.Close, and only after
		' all eleven rows have passed the checks above.
		SetTenjyo2Data()
		Me.Close()
		' lblOK(3) is made visible only on this success path, after the data has been saved.
		frmKakuData.Show()
		' frmKakuData is used through its default instance, and lblOK(3) is set after Show, so the
		' change applies to the instance now on screen.
		frmKakuData.lblOK(3).Visible = True
		
	End Sub
End Class
