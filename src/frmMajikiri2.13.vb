' Validates a fixed block of eleven partition entries on this form before their data is handed on.
' Each entry is a row of four controls sharing one index: txt1 holds the partition name,
' cboHekitai the wall part, txt4 the adjacent space number and txt5 the area. Tyui11 either
' reports the first problem it finds and stops, or calls SetMajikiri2Data, closes this form and
' opens frmKakuData. Row index 11 must stay empty, so exactly rows 0 to 10 are accepted.
Partial Class frmMajikiri2
    Inherits System.Windows.Forms.Form

	''' <summary>
	''' Input is accepted only when all 44 controls in rows 0 to 10 are non-empty and all four in
	''' row 11 are empty. Any other state leaves this form open and shows a warning under the
	''' "LESCOM" caption.
	''' </summary>
	Public Sub Tyui11()
		
		' Uses Or rather than OrElse, so every control is read each time, but the result is the
		' same. The test is true if any required cell is blank or any row-11 cell is filled. For
		' example, filling rows 0 to 10 and typing only in txt4(11) makes it true.
		If txt1(0).Text = "" Or cboHekitai(0).Text = "" Or txt4(0).Text = "" Or txt5(0).Text = "" Or txt1(1).Text = "" Or cboHekitai(1).Text = "" Or txt4(1).Text = "" Or txt5(1).Text = "" Or txt1(2).Text = "" Or cboHekitai(2).Text = "" _
 Or txt4(2).Text = "" Or txt5(2).Text = "" Or txt1(3).Text = "" Or cboHekitai(3).Text = "" Or txt4(3).Text = "" Or txt5(3).Text = "" Or txt1(4).Text = "" Or cboHekitai(4).Text = "" Or txt4(4).Text = "" _
 Or txt5(4).Text = "" Or txt1(5).Text = "" Or cboHekitai(5).Text = "" Or txt4(5).Text = "" Or txt5(5).Text = "" Or txt1(6).Text = "" Or cboHekitai(6).Text = "" Or txt4(6).Text = "" Or txt5(6).Text = "" _
 Or txt1(7).Text = "" Or cboHekitai(7).Text = "" Or txt4(7).Text = "" Or txt5(7).Text = "" Or txt1(8).Text = "" Or cboHekitai(8).Text = "" Or txt4(8).Text = "" Or txt5(8).Text = "" Or txt1(9).Text = "" _
 Or cboHekitai(9).Text = "" Or txt4(9).Text = "" Or txt5(9).Text = "" Or txt1(10).Text = "" Or cboHekitai(10).Text = "" Or txt4(10).Text = "" Or txt5(10).Text = "" Or txt1(11).Text <> "" Or cboHekitai(11).Text <> "" Or txt4(11).Text <> "" Or txt5(11).Text <> "" Then
			Dim Val0 As Object
			' Handled before the per-field checks, so a fully blank row 10 gives the "wrong count"
			' warning even when earlier rows also have gaps. For example, filling only rows 0 to 9
			' lands here, and focus is not moved.
			If txt1(10).Text = "" And cboHekitai(10).Text = "" And txt4(10).Text = "" And txt5(10).Text = "" Then 
				MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation, "LESCOM")
				Val0 = Val("")
				' Every failure branch clears Text1 the same way, so a rejected attempt never
				' leaves a value there.
				Text1.Text = ""
				
			ElseIf txt1(0).Text = "" Then 
				' From here the branches follow row order and, within a row, name, wall part,
				' adjacent space number, then area. Only the first blank found is reported and
				' focused, so fixing one gap and retrying reveals the next. The circled numeral in
				' each message is the array index plus one, so ① is index 0.
				MsgBox("①の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val0 = Val("")
				Text1.Text = ""
				' Focus goes to the exact control named in the message, so the user can type the
				' missing value at once.
				txt1(0).Focus()
				
			ElseIf cboHekitai(0).Text = "" Then
				' cboHekitai is checked by its Text, so a typed value passes this check as well as
				' a selected list item.
				MsgBox("①の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val0 = Val("")
				Text1.Text = ""
				cboHekitai(0).Focus()
				
			ElseIf txt4(0).Text = "" Then 
				MsgBox("①の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val0 = Val("")
				Text1.Text = ""
				txt4(0).Focus()
				
			ElseIf txt5(0).Text = "" Then 
				MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val0 = Val("")
				Text1.Text = ""
				txt5(0).Focus()
				
			ElseIf txt1(1).Text = "" Then 
				MsgBox("②の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val0 = Val("")
				Text1.Text = ""
				txt1(1).Focus()
				
			ElseIf cboHekitai(1).Text = ""
				' Some ElseIf lines have no Then. VB allows this on a single-line condition, and
				' these branches behave the same as the others.
				MsgBox("②の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val0 = Val("")
				Text1.Text = ""
				cboHekitai(1).Focus()
			ElseIf txt4(1).Text = "" Then 
				MsgBox("②の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val0 = Val("")
				Text1.Text = ""
				txt4(1).Focus()
				
			ElseIf txt5(1).Text = "" Then 
				MsgBox("②の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val0 = Val("")
				Text1.Text = ""
				txt5(1).Focus()
				
			ElseIf txt1(2).Text = "" Then 
				MsgBox("③の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val0 = Val("")
				Text1.Text = ""
				txt1(2).Focus()
				
			ElseIf cboHekitai(2).Text = ""
				MsgBox("③の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val0 = Val("")
				Text1.Text = ""
				cboHekitai(2).Focus()
				
			ElseIf txt4(2).Text = "" Then 
				MsgBox("③の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val0 = Val("")
				Text1.Text = ""
				txt4(2).Focus()
				
			ElseIf txt5(2).Text = "" Then 
				MsgBox("③の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val0 = Val("")
				Text1.Text = ""
				txt5(2).Focus()
				
			ElseIf txt1(3).Text = "" Then 
				MsgBox("④の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val0 = Val("")
				Text1.Text = ""
				txt1(3).Focus()
				ElseIf cboHekitai(3).Text = ""
				MsgBox("④の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val0 = Val("")
				Text1.Text = ""
				cboHekitai(3).Focus()
				
			ElseIf txt4(3).Text = "" Then 
				MsgBox("④の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val0 = Val("")
				Text1.Text = ""
				txt4(3).Focus()
				
			ElseIf txt5(3).Text = "" Then 
				MsgBox("④の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val0 = Val("")
				Text1.Text = ""
				txt5(3).Focus()
				
			ElseIf txt1(4).Text = "" Then 
				MsgBox("⑤の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val0 = Val("")
				Text1.Text = ""
				txt1(4).Focus()
				
			ElseIf cboHekitai(4).Text = ""
				MsgBox("⑤の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val0 = Val("")
				Text1.Text = ""
				cboHekitai(4).Focus()
				
			ElseIf txt4(4).Text = "" Then 
				MsgBox("⑤の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val0 = Val("")
				Text1.Text = ""
				txt4(4).Focus()
				
			ElseIf txt5(4).Text = "" Then 
				MsgBox("⑤の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val0 = Val("")
				Text1.Text = ""
				txt5(4).Focus()
				
			ElseIf txt1(5).Text = "" Then 
				MsgBox("⑥の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val0 = Val("")
				Text1.Text = ""
				txt1(5).Focus()
				
			ElseIf cboHekitai(5).Text = ""
				MsgBox("⑥の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val0 = Val("")
				Text1.Text = ""
				cboHekitai(5).Focus()
				
			ElseIf txt4(5).Text = "" Then 
				MsgBox("⑥の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val0 = Val("")
				Text1.Text = ""
				txt4(5).Focus()
				
			ElseIf txt5(5).Text = "" Then 
				MsgBox("⑥の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val0 = Val("")
				Text1.Text = ""
				txt5(5).Focus()
				
			ElseIf txt1(6).Text = "" Then 
				MsgBox("⑦の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val0 = Val("")
				Text1.Text = ""
				txt1(6).Focus()
				
			ElseIf cboHekitai(6).Text = ""
				MsgBox("⑦の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val0 = Val("")
				Text1.Text = ""
				cboHekitai(6).Focus()
				
			ElseIf txt4(6).Text = "" Then 
				MsgBox("⑦の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val0 = Val("")
				Text1.Text = ""
				txt4(6).Focus()
				
			ElseIf txt5(6).Text = "" Then 
				MsgBox("⑦の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val0 = Val("")
				Text1.Text = ""
				txt5(6).Focus()
				
			ElseIf txt1(7).Text = "" Then 
				MsgBox("⑧の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val0 = Val("")
				Text1.Text = ""
				txt1(7).Focus()
				
			ElseIf cboHekitai(7).Text = ""
				MsgBox("⑧の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val0 = Val("")
				Text1.Text = ""
				cboHekitai(7).Focus()
				
			ElseIf txt4(7).Text = "" Then 
				MsgBox("⑧の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val0 = Val("")
				Text1.Text = ""
				txt4(7).Focus()
				
			ElseIf txt5(7).Text = "" Then 
				MsgBox("⑧の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val0 = Val("")
				Text1.Text = ""
				txt5(7).Focus()
				
			ElseIf txt1(8).Text = "" Then 
				MsgBox("⑨の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val0 = Val("")
				Text1.Text = ""
				txt1(8).Focus()
				
			ElseIf cboHekitai(8).Text = ""
				MsgBox("⑨の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val0 = Val("")
				Text1.Text = ""
				cboHekitai(8).Focus()
				
			ElseIf txt4(8).Text = "" Then 
				MsgBox("⑨の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val0 = Val("")
				Text1.Text = ""
				txt4(8).Focus()
				
			ElseIf txt5(8).Text = "" Then 
				MsgBox("⑨の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val0 = Val("")
				Text1.Text = ""
				txt5(8).Focus()
				
			ElseIf txt1(9).Text = "" Then 
				MsgBox("⑩の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val0 = Val("")
				Text1.Text = ""
				txt1(9).Focus()
				
			ElseIf cboHekitai(9).Text = ""
				MsgBox("⑩の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val0 = Val("")
				Text1.Text = ""
				cboHekitai(9).Focus()
				
			ElseIf txt4(9).Text = "" Then 
				MsgBox("⑩の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val0 = Val("")
				Text1.Text = ""
				txt4(9).Focus()
				
			ElseIf txt5(9).Text = "" Then 
				MsgBox("⑩の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val0 = Val("")
				Text1.Text = ""
				txt5(9).Focus()
				
			ElseIf txt1(10).Text = "" Then 
				' Row 10 can only be partly blank here, because the fully blank case was caught at
				' the top. A row 10 with only its name missing therefore lands on this branch.
				MsgBox("⑪の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val0 = Val("")
				Text1.Text = ""
				txt1(10).Focus()
				
			ElseIf cboHekitai(10).Text = ""
				MsgBox("⑪の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val0 = Val("")
				Text1.Text = ""
				cboHekitai(10).Focus()
				
			ElseIf txt4(10).Text = "" Then 
				MsgBox("⑪の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val0 = Val("")
				Text1.Text = ""
				txt4(10).Focus()
				
			ElseIf txt5(10).Text = "" Then
				' The last required field to check. If txt5(10) is filled too, all 44 required
				' cells are present, and the outer condition can only have been true because of
				' row 11.
				MsgBox("⑪の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val0 = Val("")
				Text1.Text = ""
				txt5(10).Focus()
				
			Else
				
				' Reached only when rows 0 to 10 are complete but some row-11 control holds text.
				' The message says data was entered past the stated count, and no control is
				' focused, so the user has to find and clear the extra row.
				MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
				Val0 = Val("")
				Text1.Text = ""
			End If 
		Else
			' Runs only on fully valid input and is called while this form is still open, before
			' Close.
			Call SetMajikiri2Data()
			
			' Closing comes after the data call, so nothing on this form is read once it has
			' closed.
			Me.Close()
			frmKakuData.Show()
			' Set after Show, on the form instance just displayed, so lblOK(10) is visible there
			' once input is accepted.
			frmKakuData.lblOK(10).Visible = True
		End If 
	End Sub
End Class
