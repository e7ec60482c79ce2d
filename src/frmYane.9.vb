Partial Friend Class frmYane
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Accepts exactly four roofs. Rows 0 to 3 need a name, wall type, area, orientation and tilt,
	''' rows 4 to 11 must be empty in every column, and no absorption rate in rows 0 to 3 may exceed
	''' 1. Every failure shows one message, clears Text1 and saves nothing.
	''' </summary>
	Public Sub Tyui4()

		' Or in Visual Basic does not short-circuit, so every Text in the long test below is read
		' even after an earlier operand is already true. The outcome is the same as with OrElse.
		Dim Rangai As Object
		' This is true when any required field of rows 0 to 3 is empty or when any of those five
		' columns holds text in rows 4 to 11. cboKage and txt8 are left to the later checks.
		If txt1(0).Text = "" Or cboHekitai(0).Text = "" Or txt5(0).Text = "" Or txt6(0).Text = "" Or txt7(0).Text = "" Or txt1(1).Text = "" Or cboHekitai(1).Text = "" Or txt5(1).Text = "" Or txt6(1).Text = "" Or txt7(1).Text = "" Or txt1(2).Text = "" Or cboHekitai(2).Text = "" Or txt5(2).Text = "" Or txt6(2).Text = "" Or txt7(2).Text = "" Or txt1(3).Text = "" Or cboHekitai(3).Text = "" Or txt5(3).Text = "" Or txt6(3).Text = "" Or txt7(3).Text = "" Or txt1(4).Text <> "" Or cboHekitai(4).Text <> "" Or txt5(4).Text <> "" Or txt6(4).Text <> "" Or txt7(4).Text <> "" Or txt1(5).Text <> "" Or cboHekitai(5).Text <> "" Or txt5(5).Text <> "" Or txt6(5).Text <> "" Or txt7(5).Text <> "" Or txt1(6).Text <> "" Or cboHekitai(6).Text <> "" Or txt5(6).Text <> "" Or txt6(6).Text <> "" Or txt7(6).Text <> "" Or txt1(7).Text <> "" Or cboHekitai(7).Text <> "" Or txt5(7).Text <> "" Or txt6(7).Text <> "" Or txt7(7).Text <> "" Or txt1(8).Text <> "" Or cboHekitai(8).Text <> "" Or txt5(8).Text <> "" Or txt6(8).Text <> "" Or txt7(8).Text <> "" Or txt1(9).Text <> "" Or cboHekitai(9).Text <> "" Or txt5(9).Text <> "" Or txt6(9).Text <> "" Or txt7(9).Text <> "" Or txt1(10).Text <> "" Or cboHekitai(10).Text <> "" Or txt5(10).Text <> "" Or txt6(10).Text <> "" Or txt7(10).Text <> "" Or txt1(11).Text <> "" Or cboHekitai(11).Text <> "" Or txt5(11).Text <> "" Or txt6(11).Text <> "" Or txt7(11).Text <> "" Then
			' A fully empty row 3 is tested first, so fewer than four roofs gives the count
			' message even when an earlier row also has a missing field.
			If txt1(3).Text = "" And cboHekitai(3).Text = "" And cboKage(3).Text = "" And txt5(3).Text = "" And txt6(3).Text = "" And txt7(3).Text = "" And txt8(3).Text = "" Then
				' This branch is reached when row 3 is blank in all seven columns, cboKage and
				' txt8 included. No control gets focus because no single field is at fault; one to
				' three roofs filled in all land here.
				MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation, "LESCOM")
				Rangai = Val("")
				' Clearing Text1 is the side effect that every failure branch shares with the
				' message. Nothing else on the form is reset, so the user's entries stay in place
				' for correction.
				Text1.Text = ""
			ElseIf txt1(0).Text = "" Then 
				' Row 0 is checked column by column: name, wall type, area, orientation, then
				' tilt. Only the first missing field is reported, so a row 0 missing both area and
				' tilt reports area and focuses txt5(0).
				MsgBox("①の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Rangai = Val("")
				Text1.Text = ""
				' Focus moves to the field named in the message, so the user can type the missing
				' value straight away.
				txt1(0).Focus()
			ElseIf cboHekitai(0).Text = "" Then 
				MsgBox("①の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Rangai = Val("")
				Text1.Text = ""
				cboHekitai(0).Focus()
			ElseIf txt5(0).Text = "" Then 
				MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Rangai = Val("")
				Text1.Text = ""
				txt5(0).Focus()
			ElseIf txt6(0).Text = "" Then 
				MsgBox("①の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Rangai = Val("")
				Text1.Text = ""
				txt6(0).Focus()
			ElseIf txt7(0).Text = "" Then 
				MsgBox("①の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Rangai = Val("")
				Text1.Text = ""
				txt7(0).Focus()
			ElseIf txt1(0).Text <> "" And cboHekitai(0).Text <> "" And txt5(0).Text <> "" And txt6(0).Text <> "" And txt7(0).Text <> "" And txt1(1).Text = "" And cboHekitai(1).Text = "" And cboKage(1).Text = "" And txt5(1).Text = "" And txt6(1).Text = "" And txt7(1).Text = "" And txt8(1).Text = "" And txt1(2).Text = "" And cboHekitai(2).Text = "" And cboKage(2).Text = "" And txt5(2).Text = "" And txt6(2).Text = "" And txt7(2).Text = "" And txt8(2).Text = "" And txt1(3).Text = "" And cboHekitai(3).Text = "" And cboKage(3).Text = "" And txt5(3).Text = "" And txt6(3).Text = "" And txt7(3).Text = "" And txt8(3).Text = "" Then 
				MsgBox("数が間違っている可能性があります。", MsgBoxStyle.Exclamation, "LESCOM")
				Rangai = Val("")
				Text1.Text = ""
			ElseIf txt1(1).Text = "" Then 
				' Row 1 checks are reached only when row 0 is complete and row 3 holds at least
				' one value. They follow the same column order as row 0.
				MsgBox("②の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Rangai = Val("")
				Text1.Text = ""
				txt1(1).Focus()
			ElseIf cboHekitai(1).Text = "" Then 
				MsgBox("②の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Rangai = Val("")
				Text1.Text = ""
				cboHekitai(1).Focus()
			ElseIf txt5(1).Text = "" Then 
				MsgBox("②の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Rangai = Val("")
				Text1.Text = ""
				txt5(1).Focus()
			ElseIf txt6(1).Text = "" Then 
				MsgBox("②の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Rangai = Val("")
				Text1.Text = ""
				txt6(1).Focus()
			ElseIf txt7(1).Text = "" Then 
				MsgBox("②の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Rangai = Val("")
				Text1.Text = ""
				txt7(1).Focus()
			ElseIf txt1(0).Text <> "" And cboHekitai(0).Text <> "" And txt5(0).Text <> "" And txt6(0).Text <> "" And txt7(0).Text <> "" And txt1(1).Text <> "" And cboHekitai(1).Text <> "" And txt5(1).Text <> "" And txt6(1).Text <> "" And txt7(1).Text <> "" And txt1(2).Text = "" And cboHekitai(2).Text = "" And cboKage(2).Text = "" And txt5(2).Text = "" And txt6(2).Text = "" And txt7(2).Text = "" And txt8(2).Text = "" And txt1(3).Text = "" And cboHekitai(3).Text = "" And cboKage(3).Text = "" And txt5(3).Text = "" And txt6(3).Text = "" And txt7(3).Text = "" And txt8(3).Text = "" Then 
				MsgBox("数が間違っている可能性があります。", MsgBoxStyle.Exclamation, "LESCOM")
				Rangai = Val("")
				Text1.Text = ""
			ElseIf txt1(2).Text = "" Then 
				' Row 2 checks are reached with rows 0 and 1 complete and row 3 not blank.
				MsgBox("③の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Rangai = Val("")
				Text1.Text = ""
				txt1(2).Focus()
			ElseIf cboHekitai(2).Text = "" Then 
				MsgBox("③の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Rangai = Val("")
				Text1.Text = ""
				cboHekitai(2).Focus()
			ElseIf txt5(2).Text = "" Then 
				MsgBox("③の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Rangai = Val("")
				Text1.Text = ""
				txt5(2).Focus()
			ElseIf txt6(2).Text = "" Then 
				MsgBox("③の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Rangai = Val("")
				Text1.Text = ""
				txt6(2).Focus()
			ElseIf txt7(2).Text = "" Then 
				MsgBox("③の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Rangai = Val("")
				Text1.Text = ""
				txt7(2).Focus()
			ElseIf txt1(3).Text = "" Then 
				' Row 3 is reached with rows 0 to 2 complete and at least one value somewhere in
				' row 3, possibly only in cboKage(3) or txt8(3). A row 3 holding only an
				' absorption rate is therefore reported as missing its roof name.
				MsgBox("④の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Rangai = Val("")
				Text1.Text = ""
				txt1(3).Focus()
			ElseIf cboHekitai(3).Text = "" Then 
				MsgBox("④の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Rangai = Val("")
				Text1.Text = ""
				cboHekitai(3).Focus()
			ElseIf txt5(3).Text = "" Then 
				MsgBox("④の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Rangai = Val("")
				Text1.Text = ""
				txt5(3).Focus()
			ElseIf txt6(3).Text = "" Then 
				MsgBox("④の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Rangai = Val("")
				Text1.Text = ""
				txt6(3).Focus()
			ElseIf txt7(3).Text = "" Then 
				MsgBox("④の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Rangai = Val("")
				Text1.Text = ""
				txt7(3).Focus()
			Else
				' This branch is reached when all twenty required fields of rows 0 to 3 are
				' filled, so the outer test held only because a name, wall type, area, orientation
				' or tilt in rows 4 to 11 has text. A name typed into row 4 is one example.
				MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
				Rangai = Val("")
				Text1.Text = ""
			End If
		ElseIf cboKage(4).Text <> "" Or txt8(4).Text <> "" Or cboKage(5).Text <> "" Or txt8(5).Text <> "" Or cboKage(6).Text <> "" Or txt8(6).Text <> "" Or cboKage(7).Text <> "" Or txt8(7).Text <> "" Or cboKage(8).Text <> "" Or txt8(8).Text <> "" Or cboKage(9).Text <> "" Or txt8(9).Text <> "" Or cboKage(10).Text <> "" Or txt8(10).Text <> "" Or cboKage(11).Text <> "" Or txt8(11).Text <> "" Then 
			' The first test never looked at cboKage or txt8 in rows 4 to 11. This check catches
			' rows there that hold only a shading choice or an absorption rate, such as txt8(5) =
			' "0.5" with the rest of row 5 empty.
			MsgBox("入力した数より大きい箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
			Rangai = Val("")
			Text1.Text = ""
		ElseIf Val(txt8(0).Text) > 1 Then 
			' Val reads the leading number of the text, so "1.5" gives 1.5 and is rejected, while
			' exactly "1" passes. Text with no leading number reads as 0 and passes, and so does a
			' negative value. Rows are checked in order 0 to 3, and only the first offending row
			' is reported.
			MsgBox("①の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
			Rangai = Val("")
			Text1.Text = ""
			txt8(0).Focus()
		ElseIf Val(txt8(1).Text) > 1 Then 
			MsgBox("②の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
			Rangai = Val("")
			Text1.Text = ""
			txt8(1).Focus()
		ElseIf Val(txt8(2).Text) > 1 Then 
			MsgBox("③の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
			Rangai = Val("")
			Text1.Text = ""
			txt8(2).Focus()
		ElseIf Val(txt8(3).Text) > 1 Then 
			MsgBox("④の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
			Rangai = Val("")
			Text1.Text = ""
			txt8(3).Focus()
		Else 
			' Saving and moving to frmKakuData happen only after every check above has passed.
			SetYaneData()
			' SetYaneData has already run at this point, while the form's controls still held the
			' entered values.
			Me.Close()
			' frmKakuData is shown only on the success path, so a rejected input keeps the user on
			' this form.
			frmKakuData.Show()
			' The label is set after Show, on the frmKakuData instance that is now displayed.
			frmKakuData.lblOK(0).Visible = True
		End If
	End Sub
End Class
