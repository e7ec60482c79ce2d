Option Strict Off
Option Explicit On
Partial Friend Class frmGaiheki
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Passes only when exactly the first eight wall rows are filled and every absorptance is at
	''' most 1. Any failure shows one warning and stops.
	''' </summary>
	Public Sub Tyui8()
		' Rows 0 to 7 must have name, wall part, area, direction and tilt, and rows 8 to 11 must
		' have none of them. VB Or does not short-circuit, so every field is read even after one
		' fails.
		If txt1(0).Text = "" Or cboHekitai(0).Text = "" Or txt5(0).Text = "" Or txt6(0).Text = "" Or txt7(0).Text = "" Or txt1(1).Text = "" Or cboHekitai(1).Text = "" Or txt5(1).Text = "" Or txt6(1).Text = "" Or txt7(1).Text = "" Or txt1(2).Text = "" Or cboHekitai(2).Text = "" Or txt5(2).Text = "" Or txt6(2).Text = "" Or txt7(2).Text = "" Or txt1(3).Text = "" Or cboHekitai(3).Text = "" Or txt5(3).Text = "" Or txt6(3).Text = "" Or txt7(3).Text = "" Or txt1(4).Text = "" Or cboHekitai(4).Text = "" Or txt5(4).Text = "" Or txt6(4).Text = "" Or txt7(4).Text = "" Or txt1(5).Text = "" Or cboHekitai(5).Text = "" Or txt5(5).Text = "" Or txt6(5).Text = "" Or txt7(5).Text = "" Or txt1(6).Text = "" Or cboHekitai(6).Text = "" Or txt5(6).Text = "" Or txt6(6).Text = "" Or txt7(6).Text = "" Or txt1(7).Text = "" Or cboHekitai(7).Text = "" Or txt5(7).Text = "" Or txt6(7).Text = "" Or txt7(7).Text = "" Or txt1(8).Text <> "" Or cboHekitai(8).Text <> "" Or txt5(8).Text <> "" Or txt6(8).Text <> "" Or txt7(8).Text <> "" Or txt1(9).Text <> "" Or cboHekitai(9).Text <> "" Or txt5(9).Text <> "" Or txt6(9).Text <> "" Or txt7(9).Text <> "" Or txt1(10).Text <> "" Or cboHekitai(10).Text <> "" Or txt5(10).Text <> "" Or txt6(10).Text <> "" Or txt7(10).Text <> "" Or txt1(11).Text <> "" Or cboHekitai(11).Text <> "" Or txt5(11).Text <> "" Or txt6(11).Text <> "" Or txt7(11).Text <> "" Then
			' A wholly empty eighth row, including its shade and absorptance fields, is read as
			' too few rows being entered. This is tested before the per-field checks, so it shows
			' the count warning even when an earlier row has gaps, and it sets no focus.
			If txt1(7).Text = "" And cboHekitai(7).Text = "" And cboKage(7).Text = "" And txt5(7).Text = "" And txt6(7).Text = "" And txt7(7).Text = "" And txt8(7).Text = "" Then 
				' Example: rows 0 to 7 are complete except row 7, whose seven fields, including
				' cboKage(7) and txt8(7), are all blank. The outer test is true through txt1(7)
				' and this branch is taken, so the user gets one warning about the count instead
				' of being sent to a single field. If any of those seven fields holds text, this
				' branch is skipped and the per-field chain below runs instead.
				MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation, "LESCOM")
				Dim a As Object = val("")
				' Every warning path clears Text1. Only the success path leaves it as it is.
				Text1.Text = ""
			ElseIf txt1(0).Text = "" Then 
				' From here the checks go row by row, and within a row in the order txt1,
				' cboHekitai, txt5, txt6, txt7, the same order as the outer test. The first blank
				' found decides the message, so each call shows one warning even when several
				' fields are empty. cboKage and txt8 are not required in rows 0 to 7.
				MsgBox("①の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dim a As Object = val("")
				Text1.Text = ""
				' Focus moves only after the message box is dismissed, which leaves the cursor in
				' the blank field so the user can type straight into it. The per-field branches
				' below use the same order of message, clear and focus.
				txt1(0).Focus()
			ElseIf cboHekitai(0).Text = "" Then 
				MsgBox("①の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dim a As Object = val("")
				Text1.Text = ""
				' The tests compare Text with "" and do not trim it, so a combo box or text box
				' holding only spaces counts as filled and passes.
				cboHekitai(0).Focus()
			ElseIf txt5(0).Text = "" Then 
				' txt5 is tested here only for being empty. Text such as "abc" passes this method
				' because it makes no numeric check on txt5, unlike txt8 further down.
				MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dim a As Object = val("")
				Text1.Text = ""
				txt5(0).Focus()
			ElseIf txt6(0).Text = "" Then 
				MsgBox("①の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dim a As Object = val("")
				Text1.Text = ""
				txt6(0).Focus()
			ElseIf txt7(0).Text = "" Then 
				' txt7 is the last required field of each row. After it the chain moves to the
				' next row, so a row missing only its tilt is reported before anything in later
				' rows.
				MsgBox("①の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dim a As Object = val("")
				Text1.Text = ""
				txt7(0).Focus()
				
			ElseIf txt1(1).Text = "" Then 
				' Row 1 repeats the pattern of row 0. The circled numeral in each message is the
				' array index plus one, so index 1 shows as ②. Keep this mapping if rows are added
				' or renumbered.
				MsgBox("②の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dim a As Object = val("")
				Text1.Text = ""
				txt1(1).Focus()
			ElseIf cboHekitai(1).Text = "" Then 
				MsgBox("②の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dim a As Object = val("")
				Text1.Text = ""
				cboHekitai(1).Focus()
			ElseIf txt5(1).Text = "" Then 
				MsgBox("②の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dim a As Object = val("")
				Text1.Text = ""
				txt5(1).Focus()
			ElseIf txt6(1).Text = "" Then 
				MsgBox("②の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dim a As Object = val("")
				Text1.Text = ""
				txt6(1).Focus()
			ElseIf txt7(1).Text = "" Then 
				MsgBox("②の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dim a As Object = val("")
				Text1.Text = ""
				txt7(1).Focus()
				
			ElseIf txt1(2).Text = "" Then 
				MsgBox("③の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dim a As Object = val("")
				Text1.Text = ""
				txt1(2).Focus()
			ElseIf cboHekitai(2).Text = "" Then 
				MsgBox("③の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dim a As Object = val("")
				Text1.Text = ""
				cboHekitai(2).Focus()
			ElseIf txt5(2).Text = "" Then 
				MsgBox("③の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dim a As Object = val("")
				Text1.Text = ""
				txt5(2).Focus()
			ElseIf txt6(2).Text = "" Then 
				MsgBox("③の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dim a As Object = val("")
				Text1.Text = ""
				txt6(2).Focus()
			ElseIf txt7(2).Text = "" Then 
				MsgBox("③の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dim a As Object = val("")
				Text1.Text = ""
				txt7(2).Focus()
				
			ElseIf txt1(3).Text = "" Then 
				MsgBox("④の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dim a As Object = val("")
				Text1.Text = ""
				txt1(3).Focus()
			ElseIf cboHekitai(3).Text = "" Then 
				MsgBox("④の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dim a As Object = val("")
				Text1.Text = ""
				cboHekitai(3).Focus()
			ElseIf txt5(3).Text = "" Then 
				MsgBox("④の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dim a As Object = val("")
				Text1.Text = ""
				txt5(3).Focus()
			ElseIf txt6(3).Text = "" Then 
				MsgBox("④の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dim a As Object = val("")
				Text1.Text = ""
				txt6(3).Focus()
			ElseIf txt7(3).Text = "" Then 
				MsgBox("④の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dim a As Object = val("")
				Text1.Text = ""
				txt7(3).Focus()
				
			ElseIf txt1(4).Text = "" Then 
				MsgBox("⑤の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dim a As Object = val("")
				Text1.Text = ""
				txt1(4).Focus()
			ElseIf cboHekitai(4).Text = "" Then 
				MsgBox("⑤の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dim a As Object = val("")
				Text1.Text = ""
				cboHekitai(4).Focus()
			ElseIf txt5(4).Text = "" Then 
				MsgBox("⑤の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dim a As Object = val("")
				Text1.Text = ""
				txt5(4).Focus()
			ElseIf txt6(4).Text = "" Then 
				MsgBox("⑤の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dim a As Object = val("")
				Text1.Text = ""
				txt6(4).Focus()
			ElseIf txt7(4).Text = "" Then 
				MsgBox("⑤の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dim a As Object = val("")
				Text1.Text = ""
				txt7(4).Focus()
				
			ElseIf txt1(5).Text = "" Then 
				MsgBox("⑥の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dim a As Object = val("")
				Text1.Text = ""
				txt1(5).Focus()
			ElseIf cboHekitai(5).Text = "" Then 
				MsgBox("⑥の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dim a As Object = val("")
				Text1.Text = ""
				cboHekitai(5).Focus()
			ElseIf txt5(5).Text = "" Then 
				MsgBox("⑥の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dim a As Object = val("")
				Text1.Text = ""
				txt5(5).Focus()
			ElseIf txt6(5).Text = "" Then 
				MsgBox("⑥の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dim a As Object = val("")
				Text1.Text = ""
				txt6(5).Focus()
			ElseIf txt7(5).Text = "" Then 
				MsgBox("⑥の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dim a As Object = val("")
				Text1.Text = ""
				txt7(5).Focus()
				
			ElseIf txt1(6).Text = "" Then 
				MsgBox("⑦の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dim a As Object = val("")
				Text1.Text = ""
				txt1(6).Focus()
			ElseIf cboHekitai(6).Text = "" Then 
				MsgBox("⑦の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dim a As Object = val("")
				Text1.Text = ""
				cboHekitai(6).Focus()
			ElseIf txt5(6).Text = "" Then 
				MsgBox("⑦の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dim a As Object = val("")
				Text1.Text = ""
				txt5(6).Focus()
			ElseIf txt6(6).Text = "" Then 
				MsgBox("⑦の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dim a As Object = val("")
				Text1.Text = ""
				txt6(6).Focus()
			ElseIf txt7(6).Text = "" Then 
				MsgBox("⑦の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dim a As Object = val("")
				Text1.Text = ""
				txt7(6).Focus()
				
			ElseIf txt1(7).Text = "" Then 
				' Row 7 reaches its per-field checks only when at least one of its seven fields
				' has text, because the fully blank case was caught first. A partly filled last
				' row is therefore reported field by field.
				MsgBox("⑧の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dim a As Object = val("")
				Text1.Text = ""
				txt1(7).Focus()
			ElseIf cboHekitai(7).Text = "" Then 
				MsgBox("⑧の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dim a As Object = val("")
				Text1.Text = ""
				cboHekitai(7).Focus()
			ElseIf txt5(7).Text = "" Then 
				MsgBox("⑧の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dim a As Object = val("")
				Text1.Text = ""
				txt5(7).Focus()
			ElseIf txt6(7).Text = "" Then 
				MsgBox("⑧の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dim a As Object = val("")
				Text1.Text = ""
				txt6(7).Focus()
			ElseIf txt7(7).Text = "" Then 
				MsgBox("⑧の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dim a As Object = val("")
				Text1.Text = ""
				txt7(7).Focus()
				
			Else 
				' Reaching here means rows 0 to 7 are complete, so the failure came from data in
				' rows 8 to 11. The offending field is not located, so no focus is set.
				MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
				' Example: rows 0 to 7 are complete and txt5(9) holds "12". The outer test is
				' true, every ElseIf above is false, and this message is the one shown.
				Dim a As Object = val("")
				Text1.Text = ""
			End If
		ElseIf cboKage(8).Text <> "" Or txt8(8).Text <> "" Or cboKage(9).Text <> "" Or txt8(9).Text <> "" Or cboKage(10).Text <> "" Or txt8(10).Text <> "" Or cboKage(11).Text <> "" Or txt8(11).Text <> "" Then 
			' This test runs only when the outer one was false, so the five required fields of
			' rows 8 to 11 are already known to be blank. cboKage and txt8 are the two fields the
			' outer test did not cover, and either one holding text in those rows is refused here.
			MsgBox("入力した数より大きい箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
			Dim a As Object = val("")
			Text1.Text = ""
			
		Else 
			' Val reads only the leading number, so "0.7" and "0.7m" both give 0.7. Empty or
			' non-numeric text gives 0 and passes. Only values above 1 are refused, so 1 itself
			' passes and negatives are not refused here.
			If Val(txt8(0).Text) > 1 Then 
				' Example: txt8(0) holding "1.2" gives 1.2, which is above 1, so this branch
				' fires, while "1" or "0.95" go on to row 1. Only rows 0 to 7 are checked, because
				' the branch above already required txt8 in rows 8 to 11 to be empty.
				MsgBox("①の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
				Dim a As Object = val("")
				Text1.Text = ""
				' As with the empty-field checks, only the first bad absorptance is reported. A
				' later row is tested only once every earlier row passes, so row 1 holding "3" is
				' not reported while row 0 holds "2".
				txt8(0).Focus()
			ElseIf Val(txt8(1).Text) > 1 Then 
				MsgBox("②の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
				Dim a As Object = val("")
				Text1.Text = ""
				txt8(1).Focus()
			ElseIf Val(txt8(2).Text) > 1 Then 
				MsgBox("③の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
				Dim a As Object = val("")
				Text1.Text = ""
				txt8(2).Focus()
			ElseIf Val(txt8(3).Text) > 1 Then 
				MsgBox("④の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
				Dim a As Object = val("")
				Text1.Text = ""
				txt8(3).Focus()
			ElseIf Val(txt8(4).Text) > 1 Then 
				MsgBox("⑤の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
				Dim a As Object = val("")
				Text1.Text = ""
				txt8(4).Focus()
			ElseIf Val(txt8(5).Text) > 1 Then 
				MsgBox("⑥の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
				Dim a As Object = val("")
				Text1.Text = ""
				txt8(5).Focus()
			ElseIf Val(txt8(6).Text) > 1 Then 
				MsgBox("⑦の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
				Dim a As Object = val("")
				Text1.Text = ""
				txt8(6).Focus()
			ElseIf Val(txt8(7).Text) > 1 Then 
				MsgBox("⑧の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
				Dim a As Object = val("")
				Text1.Text = ""
				txt8(7).Focus()
			Else 
				' Reached only when all checks pass. The wall data is saved before this form
				' closes and the next one opens.
				Call SetGaihekiData()
				' Closing the form does not end this method, so the two lines below still run
				' after the close has begun.
				Me.Close()
				' Show opens the form modelessly and returns at once, so the label below is
				' changed while frmKakuData is already on screen.
				frmKakuData.Show()
				' lblOK(1) is set visible only here, after frmKakuData has been shown.
				frmKakuData.lblOK(1).Visible = True
				
			End If
		End If
		
	End Sub
End Class
