Partial Friend Class frmGaiheki
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Checks the wall form for exactly ten rows (indices 0 to 9, shown to the user as ① to ⑩) and
	''' saves only when every check passes. Each failure shows one message, clears Text1 and leaves
	''' this form open.
	''' </summary>
	Public Sub Tyui10()
		
		' Late-bound local that lives only for this call; every rejection branch below gives it a
		' fresh value from Val just before clearing Text1. The Sub returns nothing, so a caller
		' sees the outcome only through the message shown, the cleared Text1, the moved focus, or
		' the switch to frmKakuData.
		Dim kaita As Object
		
		
		' True when any required field in rows 0 to 9 is blank, or any of those same five fields
		' in rows 10 or 11 holds text. VB's Or evaluates every operand, so txt1, cboHekitai, txt5,
		' txt6 and txt7 must each reach index 11.
		If txt1(0).Text = "" Or cboHekitai(0).Text = "" Or txt5(0).Text = "" Or txt6(0).Text = "" Or txt7(0).Text = "" Or txt1(1).Text = "" Or cboHekitai(1).Text = "" Or txt5(1).Text = "" Or txt6(1).Text = "" Or txt7(1).Text = "" Or txt1(2).Text = "" Or cboHekitai(2).Text = "" Or txt5(2).Text = "" Or txt6(2).Text = "" Or txt7(2).Text = "" Or txt1(3).Text = "" Or cboHekitai(3).Text = "" Or txt5(3).Text = "" Or txt6(3).Text = "" Or txt7(3).Text = "" Or txt1(4).Text = "" Or cboHekitai(4).Text = "" Or txt5(4).Text = "" Or txt6(4).Text = "" Or txt7(4).Text = "" Or txt1(5).Text = "" Or cboHekitai(5).Text = "" Or txt5(5).Text = "" Or txt6(5).Text = "" Or txt7(5).Text = "" Or txt1(6).Text = "" Or cboHekitai(6).Text = "" Or txt5(6).Text = "" Or txt6(6).Text = "" Or txt7(6).Text = "" Or txt1(7).Text = "" Or cboHekitai(7).Text = "" Or txt5(7).Text = "" Or txt6(7).Text = "" Or txt7(7).Text = "" Or txt1(8).Text = "" Or cboHekitai(8).Text = "" Or txt5(8).Text = "" Or txt6(8).Text = "" Or txt7(8).Text = "" Or txt1(9).Text = "" Or cboHekitai(9).Text = "" Or txt5(9).Text = "" Or txt6(9).Text = "" Or txt7(9).Text = "" Or txt1(10).Text <> "" Or cboHekitai(10).Text <> "" Or txt5(10).Text <> "" Or txt6(10).Text <> "" Or txt7(10).Text <> "" Or txt1(11).Text <> "" Or cboHekitai(11).Text <> "" Or txt5(11).Text <> "" Or txt6(11).Text <> "" Or txt7(11).Text <> "" Then
			
			' A completely blank tenth row means fewer rows were filled than the count of ten
			' implies. This test runs before the per-field checks, so it wins even if an earlier
			' row also has a gap.
			If txt1(9).Text = "" And cboHekitai(9).Text = "" And cboKage(9).Text = "" And txt5(9).Text = "" And txt6(9).Text = "" And txt7(9).Text = "" And txt8(9).Text = "" Then
				
				' Unlike the per-field branches, this one calls no Focus, because no single
				' control is to blame when the whole row is empty. Example: nine rows filled and
				' row 9 left untouched land here, even if row 10 also holds stray data.
				Call MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation, "LESCOM")
				kaita = Val("")
				' Text1 is emptied on every rejection path in this method, while the saving path
				' further down leaves it as it is.
				Text1.Text = ""
			Else
				
				' Only the first gap is reported. Rows are checked in order, and within a row the
				' order is name, wall part, area, orientation, tilt. cboKage and txt8 are never
				' required in rows 0 to 9.
				If txt1(0).Text = "" Then
					
					' From here the checks walk from row 0 to row 9, and the first blank field
					' wins. Example: if row 3 lacks its orientation (txt6) and row 5 lacks its
					' name, only the ④ orientation message appears and focus goes to txt6(3).
					Call MsgBox("①の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					kaita = Val("")
					Text1.Text = ""
					' MsgBox is modal, so Focus runs only after the user dismisses the dialog,
					' which puts the cursor straight into the blank control.
					txt1(0).Focus()
				ElseIf cboHekitai(0).Text = "" Then 
					
					' For a combo box the Text is empty when nothing is chosen and nothing is
					' typed, so any text, even text that is not one of its items, passes this
					' check.
					Call MsgBox("①の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					kaita = Val("")
					Text1.Text = ""
					cboHekitai(0).Focus()
				ElseIf txt5(0).Text = "" Then 
					
					' Area is tested for presence only. Any text, including non-numeric text,
					' passes here, and no later step in this method checks it again.
					Call MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					kaita = Val("")
					Text1.Text = ""
					txt5(0).Focus()
				ElseIf txt6(0).Text = "" Then 
					
					Call MsgBox("①の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					kaita = Val("")
					Text1.Text = ""
					txt6(0).Focus()
				ElseIf txt7(0).Text = "" Then 
					
					' Tilt, like orientation, is only required to be non-empty. No range is
					' applied to either value in this method.
					Call MsgBox("①の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					kaita = Val("")
					Text1.Text = ""
					txt7(0).Focus()
				ElseIf txt1(1).Text = "" Then 
					
					' Each later row repeats the same five-field pattern, with index n announced
					' as the circled number n+1 in the message. The index in the test, the symbol
					' in the text and the control given focus must stay in step for each branch.
					Call MsgBox("②の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					kaita = Val("")
					Text1.Text = ""
					txt1(1).Focus()
				ElseIf cboHekitai(1).Text = "" Then 
					
					Call MsgBox("②の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					kaita = Val("")
					Text1.Text = ""
					cboHekitai(1).Focus()
				ElseIf txt5(1).Text = "" Then 
					
					Call MsgBox("②の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					kaita = Val("")
					Text1.Text = ""
					txt5(1).Focus()
				ElseIf txt6(1).Text = "" Then 
					
					Call MsgBox("②の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					kaita = Val("")
					Text1.Text = ""
					txt6(1).Focus()
				ElseIf txt7(1).Text = "" Then 
					
					Call MsgBox("②の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					kaita = Val("")
					Text1.Text = ""
					txt7(1).Focus()
				ElseIf txt1(2).Text = "" Then 
					
					Call MsgBox("③の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					kaita = Val("")
					Text1.Text = ""
					txt1(2).Focus()
				ElseIf cboHekitai(2).Text = "" Then 
					
					Call MsgBox("③の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					kaita = Val("")
					Text1.Text = ""
					cboHekitai(2).Focus()
				ElseIf txt5(2).Text = "" Then 
					
					Call MsgBox("③の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					kaita = Val("")
					Text1.Text = ""
					txt5(2).Focus()
				ElseIf txt6(2).Text = "" Then 
					
					Call MsgBox("③の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					kaita = Val("")
					Text1.Text = ""
					txt6(2).Focus()
				ElseIf txt7(2).Text = "" Then 
					
					Call MsgBox("③の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					kaita = Val("")
					Text1.Text = ""
					txt7(2).Focus()
				ElseIf txt1(3).Text = "" Then 
					
					Call MsgBox("④の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					kaita = Val("")
					Text1.Text = ""
					txt1(3).Focus()
				ElseIf cboHekitai(3).Text = "" Then 
					
					Call MsgBox("④の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					kaita = Val("")
					Text1.Text = ""
					cboHekitai(3).Focus()
				ElseIf txt5(3).Text = "" Then 
					
					Call MsgBox("④の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					kaita = Val("")
					Text1.Text = ""
					txt5(3).Focus()
				ElseIf txt6(3).Text = "" Then 
					
					Call MsgBox("④の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					kaita = Val("")
					Text1.Text = ""
					txt6(3).Focus()
				ElseIf txt7(3).Text = "" Then 
					
					Call MsgBox("④の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					kaita = Val("")
					Text1.Text = ""
					txt7(3).Focus()
				ElseIf txt1(4).Text = "" Then 
					
					Call MsgBox("⑤の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					kaita = Val("")
					Text1.Text = ""
					txt1(4).Focus()
				ElseIf cboHekitai(4).Text = "" Then 
					
					Call MsgBox("⑤の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					kaita = Val("")
					Text1.Text = ""
					cboHekitai(4).Focus()
				ElseIf txt5(4).Text = "" Then 
					
					Call MsgBox("⑤の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					kaita = Val("")
					Text1.Text = ""
					txt5(4).Focus()
				ElseIf txt6(4).Text = "" Then 
					
					Call MsgBox("⑤の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					kaita = Val("")
					Text1.Text = ""
					txt6(4).Focus()
				ElseIf txt7(4).Text = "" Then 
					
					Call MsgBox("⑤の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					kaita = Val("")
					Text1.Text = ""
					txt7(4).Focus()
				ElseIf txt1(5).Text = "" Then 
					
					Call MsgBox("⑥の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					kaita = Val("")
					Text1.Text = ""
					txt1(5).Focus()
				ElseIf cboHekitai(5).Text = "" Then 
					
					Call MsgBox("⑥の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					kaita = Val("")
					Text1.Text = ""
					cboHekitai(5).Focus()
				ElseIf txt5(5).Text = "" Then 
					
					Call MsgBox("⑥の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					kaita = Val("")
					Text1.Text = ""
					txt5(5).Focus()
				ElseIf txt6(5).Text = "" Then 
					
					Call MsgBox("⑥の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					kaita = Val("")
					Text1.Text = ""
					txt6(5).Focus()
				ElseIf txt7(5).Text = "" Then 
					
					Call MsgBox("⑥の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					kaita = Val("")
					Text1.Text = ""
					txt7(5).Focus()
				ElseIf txt1(6).Text = "" Then 
					
					Call MsgBox("⑦の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					kaita = Val("")
					Text1.Text = ""
					txt1(6).Focus()
				ElseIf cboHekitai(6).Text = "" Then 
					
					Call MsgBox("⑦の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					kaita = Val("")
					Text1.Text = ""
					cboHekitai(6).Focus()
				ElseIf txt5(6).Text = "" Then 
					
					Call MsgBox("⑦の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					kaita = Val("")
					Text1.Text = ""
					txt5(6).Focus()
				ElseIf txt6(6).Text = "" Then 
					
					Call MsgBox("⑦の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					kaita = Val("")
					Text1.Text = ""
					txt6(6).Focus()
				ElseIf txt7(6).Text = "" Then 
					
					Call MsgBox("⑦の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					kaita = Val("")
					Text1.Text = ""
					txt7(6).Focus()
				ElseIf txt1(7).Text = "" Then 
					
					Call MsgBox("⑧の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					kaita = Val("")
					Text1.Text = ""
					txt1(7).Focus()
				ElseIf cboHekitai(7).Text = "" Then 
					
					Call MsgBox("⑧の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					kaita = Val("")
					Text1.Text = ""
					cboHekitai(7).Focus()
				ElseIf txt5(7).Text = "" Then 
					
					Call MsgBox("⑧の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					kaita = Val("")
					Text1.Text = ""
					txt5(7).Focus()
				ElseIf txt6(7).Text = "" Then 
					
					Call MsgBox("⑧の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					kaita = Val("")
					Text1.Text = ""
					txt6(7).Focus()
				ElseIf txt7(7).Text = "" Then 
					
					Call MsgBox("⑧の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					kaita = Val("")
					Text1.Text = ""
					txt7(7).Focus()
				ElseIf txt1(8).Text = "" Then 
					
					Call MsgBox("⑨の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					kaita = Val("")
					Text1.Text = ""
					txt1(8).Focus()
				ElseIf cboHekitai(8).Text = "" Then 
					
					Call MsgBox("⑨の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					kaita = Val("")
					Text1.Text = ""
					cboHekitai(8).Focus()
				ElseIf txt5(8).Text = "" Then 
					
					Call MsgBox("⑨の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					kaita = Val("")
					Text1.Text = ""
					txt5(8).Focus()
				ElseIf txt6(8).Text = "" Then 
					
					Call MsgBox("⑨の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					kaita = Val("")
					Text1.Text = ""
					txt6(8).Focus()
				ElseIf txt7(8).Text = "" Then 
					
					Call MsgBox("⑨の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					kaita = Val("")
					Text1.Text = ""
					txt7(8).Focus()
				ElseIf txt1(9).Text = "" Then 
					
					' Row 9 can reach this branch only when it is partly filled, since a row with
					' all seven fields empty was caught earlier. Example: row 9 with only txt8
					' filled skips the whole-row message, because txt8 is part of that test, and
					' stops here on the missing name once rows 0 to 8 pass.
					Call MsgBox("⑩の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					kaita = Val("")
					Text1.Text = ""
					txt1(9).Focus()
				ElseIf cboHekitai(9).Text = "" Then 
					
					Call MsgBox("⑩の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					kaita = Val("")
					Text1.Text = ""
					cboHekitai(9).Focus()
				ElseIf txt5(9).Text = "" Then 
					
					Call MsgBox("⑩の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					kaita = Val("")
					Text1.Text = ""
					txt5(9).Focus()
				ElseIf txt6(9).Text = "" Then 
					
					Call MsgBox("⑩の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					kaita = Val("")
					Text1.Text = ""
					txt6(9).Focus()
				ElseIf txt7(9).Text = "" Then 
					
					Call MsgBox("⑩の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					kaita = Val("")
					Text1.Text = ""
					txt7(9).Focus()
				Else
					
					' Reached only when rows 0 to 9 are complete, so the outer test fired because
					' row 10 or 11 has data in one of its first five fields.
					Call MsgBox("数が間違っているか" & vbCr & vbLf & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
					' No Focus here either, since the outer test does not record which of the ten
					' stray fields in rows 10 and 11 set it off. Example: rows 0 to 9 complete and
					' txt5(11) holding an area arrive at this message.
					kaita = Val("")
					Text1.Text = ""
				End If
			End If
		ElseIf cboKage(10).Text <> "" Or txt8(10).Text <> "" Or cboKage(11).Text <> "" Or txt8(11).Text <> "" Then 
			
			' Reached only when rows 0 to 9 have all five required fields and rows 10 and 11 are
			' empty in those same five. The outer test left cboKage and txt8 out, so this branch
			' catches, for example, a cboKage choice made in row 10 while that row's other fields
			' are blank. Like the other count messages, it moves no focus.
			Call MsgBox("入力した数より大きい箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
			kaita = Val("")
			Text1.Text = ""
		Else
			
			' Only values above 1 are rejected. Val reads a leading number, so "1" passes, "1.2"
			' fails, and empty text counts as 0 and passes. Rows 10 and 11 are not checked here
			' because the branch above already requires their txt8 to be empty.
			If Val(txt8(0).Text) > 1 Then
				
				' vbExclamation is the same value as MsgBoxStyle.Exclamation, so these messages
				' look like the earlier ones. Cases traced through Val: "0.85" gives 0.85 and
				' passes, "1.5" gives 1.5 and fails, "-0.3" passes because only the upper limit is
				' tested, and "abc" reads as 0 and passes.
				Call MsgBox("①の日射吸収率が不正な値です", vbExclamation, "LESCOM")
				kaita = Val("")
				Text1.Text = ""
				txt8(0).Focus()
			ElseIf Val(txt8(1).Text) > 1 Then 
				
				' Each row's txt8 is tested in turn with the same limit. Only the first row over 1
				' is reported, so a second bad row surfaces on the next attempt.
				Call MsgBox("②の日射吸収率が不正な値です", vbExclamation, "LESCOM")
				kaita = Val("")
				Text1.Text = ""
				txt8(1).Focus()
			ElseIf Val(txt8(2).Text) > 1 Then 
				
				Call MsgBox("③の日射吸収率が不正な値です", vbExclamation, "LESCOM")
				kaita = Val("")
				Text1.Text = ""
				txt8(2).Focus()
			ElseIf Val(txt8(3).Text) > 1 Then 
				
				Call MsgBox("④の日射吸収率が不正な値です", vbExclamation, "LESCOM")
				kaita = Val("")
				Text1.Text = ""
				txt8(3).Focus()
			ElseIf Val(txt8(4).Text) > 1 Then 
				
				Call MsgBox("⑤の日射吸収率が不正な値です", vbExclamation, "LESCOM")
				kaita = Val("")
				Text1.Text = ""
				txt8(4).Focus()
			ElseIf Val(txt8(5).Text) > 1 Then 
				
				Call MsgBox("⑥の日射吸収率が不正な値です", vbExclamation, "LESCOM")
				kaita = Val("")
				Text1.Text = ""
				txt8(5).Focus()
			ElseIf Val(txt8(6).Text) > 1 Then 
				
				Call MsgBox("⑦の日射吸収率が不正な値です", vbExclamation, "LESCOM")
				kaita = Val("")
				Text1.Text = ""
				txt8(6).Focus()
			ElseIf Val(txt8(7).Text) > 1 Then 
				
				Call MsgBox("⑧の日射吸収率が不正な値です", vbExclamation, "LESCOM")
				kaita = Val("")
				Text1.Text = ""
				txt8(7).Focus()
			ElseIf Val(txt8(8).Text) > 1 Then 
				
				Call MsgBox("⑨の日射吸収率が不正な値です", vbExclamation, "LESCOM")
				kaita = Val("")
				Text1.Text = ""
				txt8(8).Focus()
			ElseIf Val(txt8(9).Text) > 1 Then 
				
				' Last absorption check. Once txt8(9) reads as 1 or less, every check in the
				' method has passed and the save path runs.
				Call MsgBox("⑩の日射吸収率が不正な値です", vbExclamation, "LESCOM")
				kaita = Val("")
				Text1.Text = ""
				txt8(9).Focus()
			Else
				
				' Reached only after every check above passes. The data is saved before this form
				' closes.
				Call SetGaihekiData()
				' Close comes after SetGaihekiData, so the save call runs while this form and its
				' controls are still open. Close does not end this method, so the two statements
				' after it still execute.
				Me.Close()
				' Nothing here waits on frmKakuData, so Tyui10 returns right after the next line
				' sets its label.
				frmKakuData.Show()
				' lblOK(1) is made visible only on this path, after frmKakuData is shown.
				frmKakuData.lblOK(1).Visible = True
			End If
		End If
	End Sub
End Class
