' Checks the roof-surface entry grid on this form before its data is passed on. Rows 0 to 10 of
' the txt1, cboHekitai, txt5, txt6 and txt7 control arrays must all be filled, and row 11 must be
' empty in every column. Tyui11 first makes a fast pass over all rows. Only if that pass fails
' does it make a second pass, which finds the first offending field in row order, shows a warning
' and moves focus there. When every check passes, including the txt8 upper bound, SetYaneData is
' called, this form closes and frmKakuData is shown. Every failure path exits without calling
' SetYaneData, so the form stays open for correction.
Partial Class frmYane
	Inherits System.Windows.Forms.Form

     	''' <summary>
     	''' Every path ends in an Exit Sub, either at a message label or after the success block.
     	''' Control therefore never falls from one label into the next.
     	''' </summary>
     	Public Sub Tyui11()
		' dummy only receives Val results inside the message handlers and is never read in this
		' method.
		Dim dummy As Object
		'数値の入力値のチェック
		If txt1(0).Text = "" Or cboHekitai(0).Text = "" Or txt5(0).Text = "" Or txt6(0).Text = "" Or txt7(0).Text = "" Then GoTo TYUI11ERR
		If txt1(1).Text = "" Or cboHekitai(1).Text = "" Or txt5(1).Text = "" Or txt6(1).Text = "" Or txt7(1).Text = "" Then GoTo TYUI11ERR
		If txt1(2).Text = "" Or cboHekitai(2).Text = "" Or txt5(2).Text = "" Or txt6(2).Text = "" Or txt7(2).Text = "" Then GoTo TYUI11ERR
		If txt1(3).Text = "" Or cboHekitai(3).Text = "" Or txt5(3).Text = "" Or txt6(3).Text = "" Or txt7(3).Text = "" Then GoTo TYUI11ERR
		If txt1(4).Text = "" Or cboHekitai(4).Text = "" Or txt5(4).Text = "" Or txt6(4).Text = "" Or txt7(4).Text = "" Then GoTo TYUI11ERR
		If txt1(5).Text = "" Or cboHekitai(5).Text = "" Or txt5(5).Text = "" Or txt6(5).Text = "" Or txt7(5).Text = "" Then GoTo TYUI11ERR
		If txt1(6).Text = "" Or cboHekitai(6).Text = "" Or txt5(6).Text = "" Or txt6(6).Text = "" Or txt7(6).Text = "" Then GoTo TYUI11ERR
		If txt1(7).Text = "" Or cboHekitai(7).Text = "" Or txt5(7).Text = "" Or txt6(7).Text = "" Or txt7(7).Text = "" Then GoTo TYUI11ERR
		If txt1(8).Text = "" Or cboHekitai(8).Text = "" Or txt5(8).Text = "" Or txt6(8).Text = "" Or txt7(8).Text = "" Then GoTo TYUI11ERR
		If txt1(9).Text = "" Or cboHekitai(9).Text = "" Or txt5(9).Text = "" Or txt6(9).Text = "" Or txt7(9).Text = "" Then GoTo TYUI11ERR
		If txt1(10).Text = "" Or cboHekitai(10).Text = "" Or txt5(10).Text = "" Or txt6(10).Text = "" Or txt7(10).Text = "" Then GoTo TYUI11ERR

		' Row 11 acts as a sentinel beyond the allowed count, so text in any of its five main
		' fields counts as too many rows. Its cboKage and txt8 cells are checked later, at
		' TYUI11CHK.
		If txt1(11).Text <> "" Or cboHekitai(11).Text <> "" Or txt5(11).Text <> "" Or txt6(11).Text <> "" Or txt7(11).Text <> "" Then GoTo TYUI11ERR
		' All rows passed, so the diagnostic and message labels are skipped.
		GoTo TYUI11CHK

TYUI11ERR:
		'入力内容をテスト
		If txt1(10).Text = "" And cboHekitai(10).Text = "" And cboKage(10).Text = "" And txt5(10).Text = "" And txt6(10).Text = "" And txt7(10).Text = "" And txt8(10).Text = "" Then GoTo TYUI11ERR4
		' Second pass: rows are tested in order, and within a row the order is name, wall part,
		' area, orientation, tilt. Only the first blank field is reported and focused.
		If txt1(0).Text = "" Then GoTo TYUI11ERR1
		If cboHekitai(0).Text = "" Then GoTo TYUI11ERR2
		If txt5(0).Text = "" Then GoTo TYUI11ERR5
		If txt6(0).Text = "" Then GoTo TYUI11ERR6
		If txt7(0).Text = "" Then GoTo TYUI11ERR7

		If txt1(1).Text = "" Then GoTo TYUI11ERR1_1
		If cboHekitai(1).Text = "" Then GoTo TYUI11ERR2_1
		If txt5(1).Text = "" Then GoTo TYUI11ERR5_1
		If txt6(1).Text = "" Then GoTo TYUI11ERR6_1
		If txt7(1).Text = "" Then GoTo TYUI11ERR7_1

		If txt1(2).Text = "" Then GoTo TYUI11ERR1_2
		If cboHekitai(2).Text = "" Then GoTo TYUI11ERR2_2
		If txt5(2).Text = "" Then GoTo TYUI11ERR5_2
		If txt6(2).Text = "" Then GoTo TYUI11ERR6_2
		If txt7(2).Text = "" Then GoTo TYUI11ERR7_2

		If txt1(3).Text = "" Then GoTo TYUI11ERR1_3
		If cboHekitai(3).Text = "" Then GoTo TYUI11ERR2_3
		If txt5(3).Text = "" Then GoTo TYUI11ERR5_3
		If txt6(3).Text = "" Then GoTo TYUI11ERR6_3
		If txt7(3).Text = "" Then GoTo TYUI11ERR7_3

		If txt1(4).Text = "" Then GoTo TYUI11ERR1_4
		If cboHekitai(4).Text = "" Then GoTo TYUI11ERR2_4
		If txt5(4).Text = "" Then GoTo TYUI11ERR5_4
		If txt6(4).Text = "" Then GoTo TYUI11ERR6_4
		If txt7(4).Text = "" Then GoTo TYUI11ERR7_4

		If txt1(5).Text = "" Then GoTo TYUI11ERR1_5
		If cboHekitai(5).Text = "" Then GoTo TYUI11ERR2_5
		If txt5(5).Text = "" Then GoTo TYUI11ERR5_5
		If txt6(5).Text = "" Then GoTo TYUI11ERR6_5
		If txt7(5).Text = "" Then GoTo TYUI11ERR7_5

		If txt1(6).Text = "" Then GoTo TYUI11ERR1_6
		If cboHekitai(6).Text = "" Then GoTo TYUI11ERR2_6
		If txt5(6).Text = "" Then GoTo TYUI11ERR5_6
		If txt6(6).Text = "" Then GoTo TYUI11ERR6_6
		If txt7(6).Text = "" Then GoTo TYUI11ERR7_6

		If txt1(7).Text = "" Then GoTo TYUI11ERR1_7
		If cboHekitai(7).Text = "" Then GoTo TYUI11ERR2_7
		If txt5(7).Text = "" Then GoTo TYUI11ERR5_7
		If txt6(7).Text = "" Then GoTo TYUI11ERR6_7
		If txt7(7).Text = "" Then GoTo TYUI11ERR7_7

		If txt1(8).Text = "" Then GoTo TYUI11ERR1_8
		If cboHekitai(8).Text = "" Then GoTo TYUI11ERR2_8
		If txt5(8).Text = "" Then GoTo TYUI11ERR5_8
		If txt6(8).Text = "" Then GoTo TYUI11ERR6_8
		If txt7(8).Text = "" Then GoTo TYUI11ERR7_8

		If txt1(9).Text = "" Then GoTo TYUI11ERR1_9
		If cboHekitai(9).Text = "" Then GoTo TYUI11ERR2_9
		If txt5(9).Text = "" Then GoTo TYUI11ERR5_9
		If txt6(9).Text = "" Then GoTo TYUI11ERR6_9
		If txt7(9).Text = "" Then GoTo TYUI11ERR7_9

		If txt1(10).Text = "" Then GoTo TYUI11ERR1_10
		If cboHekitai(10).Text = "" Then GoTo TYUI11ERR2_10
		If txt5(10).Text = "" Then GoTo TYUI11ERR5_10
		If txt6(10).Text = "" Then GoTo TYUI11ERR6_10
		If txt7(10).Text = "" Then GoTo TYUI11ERR7_10
		' This is reached only when rows 0 to 10 are all complete, which means the first pass
		' failed because row 11 held data. Example: all eleven rows filled plus a value in
		' txt5(11) ends here.
		GoTo TYUI11ERR3

' Each message label pairs a circled number with the field name: ① stands for index 0 and so on up
' to ⑪ for index 10. It then clears Text1, focuses the blank control and exits without saving.
TYUI11ERR1: MsgBox("①の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt1(0).Focus() : Exit Sub
TYUI11ERR2: MsgBox("①の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : cboHekitai(0).Focus() : Exit Sub
TYUI11ERR5: MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt5(0).Focus() : Exit Sub
TYUI11ERR6: MsgBox("①の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt6(0).Focus() : Exit Sub
TYUI11ERR7: MsgBox("①の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt7(0).Focus() : Exit Sub

' Row index 1 is shown as ②; the index in each Focus call is always one less than the circled
' number in its message.
TYUI11ERR1_1: MsgBox("②の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt1(1).Focus() : Exit Sub
TYUI11ERR2_1: MsgBox("②の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : cboHekitai(1).Focus() : Exit Sub
TYUI11ERR5_1: MsgBox("②の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt5(1).Focus() : Exit Sub
TYUI11ERR6_1: MsgBox("②の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt6(1).Focus() : Exit Sub
TYUI11ERR7_1: MsgBox("②の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt7(1).Focus() : Exit Sub

TYUI11ERR1_2: MsgBox("③の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt1(2).Focus() : Exit Sub
TYUI11ERR2_2: MsgBox("③の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : cboHekitai(2).Focus() : Exit Sub
TYUI11ERR5_2: MsgBox("③の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt5(2).Focus() : Exit Sub
TYUI11ERR6_2: MsgBox("③の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt6(2).Focus() : Exit Sub
TYUI11ERR7_2: MsgBox("③の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt7(2).Focus() : Exit Sub

TYUI11ERR1_3: MsgBox("④の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt1(3).Focus() : Exit Sub
TYUI11ERR2_3: MsgBox("④の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : cboHekitai(3).Focus() : Exit Sub
TYUI11ERR5_3: MsgBox("④の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt5(3).Focus() : Exit Sub
TYUI11ERR6_3: MsgBox("④の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt6(3).Focus() : Exit Sub
TYUI11ERR7_3: MsgBox("④の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt7(3).Focus() : Exit Sub

TYUI11ERR1_4: MsgBox("⑤の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt1(4).Focus() : Exit Sub
TYUI11ERR2_4: MsgBox("⑤の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : cboHekitai(4).Focus() : Exit Sub
TYUI11ERR5_4: MsgBox("⑤の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt5(4).Focus() : Exit Sub
TYUI11ERR6_4: MsgBox("⑤の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt6(4).Focus() : Exit Sub
TYUI11ERR7_4: MsgBox("⑤の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt7(4).Focus() : Exit Sub

TYUI11ERR1_5: MsgBox("⑥の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt1(5).Focus() : Exit Sub
TYUI11ERR2_5: MsgBox("⑥の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : cboHekitai(5).Focus() : Exit Sub
TYUI11ERR5_5: MsgBox("⑥の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt5(5).Focus() : Exit Sub
TYUI11ERR6_5: MsgBox("⑥の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt6(5).Focus() : Exit Sub
TYUI11ERR7_5: MsgBox("⑥の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt7(5).Focus() : Exit Sub

TYUI11ERR1_6: MsgBox("⑦の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt1(6).Focus() : Exit Sub
TYUI11ERR2_6: MsgBox("⑦の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : cboHekitai(6).Focus() : Exit Sub
TYUI11ERR5_6: MsgBox("⑦の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt5(6).Focus() : Exit Sub
TYUI11ERR6_6: MsgBox("⑦の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt6(6).Focus() : Exit Sub
TYUI11ERR7_6: MsgBox("⑦の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt7(6).Focus() : Exit Sub

TYUI11ERR1_7: MsgBox("⑧の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt1(7).Focus() : Exit Sub
TYUI11ERR2_7: MsgBox("⑧の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : cboHekitai(7).Focus() : Exit Sub
TYUI11ERR5_7: MsgBox("⑧の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt5(7).Focus() : Exit Sub
TYUI11ERR6_7: MsgBox("⑧の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt6(7).Focus() : Exit Sub
TYUI11ERR7_7: MsgBox("⑧の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt7(7).Focus() : Exit Sub

TYUI11ERR1_8: MsgBox("⑨の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt1(8).Focus() : Exit Sub
TYUI11ERR2_8: MsgBox("⑨の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : cboHekitai(8).Focus() : Exit Sub
TYUI11ERR5_8: MsgBox("⑨の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt5(8).Focus() : Exit Sub
TYUI11ERR6_8: MsgBox("⑨の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt6(8).Focus() : Exit Sub
TYUI11ERR7_8: MsgBox("⑨の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt7(8).Focus() : Exit Sub

TYUI11ERR1_9: MsgBox("⑩の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt1(9).Focus() : Exit Sub
TYUI11ERR2_9: MsgBox("⑩の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : cboHekitai(9).Focus() : Exit Sub
TYUI11ERR5_9: MsgBox("⑩の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt5(9).Focus() : Exit Sub
TYUI11ERR6_9: MsgBox("⑩の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt6(9).Focus() : Exit Sub
TYUI11ERR7_9: MsgBox("⑩の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt7(9).Focus() : Exit Sub

' Row index 10 is the last required row. Its tests are reached only when row 10 has content in at
' least one of its seven cells, since a fully blank row 10 was diverted to TYUI11ERR4 earlier.
TYUI11ERR1_10: MsgBox("⑪の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt1(10).Focus() : Exit Sub
TYUI11ERR2_10: MsgBox("⑪の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : cboHekitai(10).Focus() : Exit Sub
TYUI11ERR5_10: MsgBox("⑪の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt5(10).Focus() : Exit Sub
TYUI11ERR6_10: MsgBox("⑪の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt6(10).Focus() : Exit Sub
TYUI11ERR7_10: MsgBox("⑪の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt7(10).Focus() : Exit Sub

' No control is focused, because the stray entry is somewhere in row 11 and the first pass does
' not record which column held it.
TYUI11ERR3: MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : Exit Sub
' Like TYUI11ERR3, this leaves focus where it was and calls nothing further.
TYUI11ERR4: MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : Exit Sub

TYUI11CHK:
		' Completes the row 11 sentinel check for the two columns the first pass skipped. A value
		' in either means more rows than allowed.
		If cboKage(11).Text <> "" Or
			txt8(11).Text <> "" Then GoTo TYUI11ERR3_1
		' Only values above 1 are rejected. Val reads the leading number, so text with no leading
		' number gives 0 and passes, and "0.8" passes. "1.2" gives 1.2 and jumps to TYUI11ERR8
		' with focus on txt8(0). Rows are tested in order, so only the first bad row is reported.
		If Val(txt8(0).Text) > 1 Then GoTo TYUI11ERR8
		If Val(txt8(1).Text) > 1 Then GoTo TYUI11ERR8_1
		If Val(txt8(2).Text) > 1 Then GoTo TYUI11ERR8_2
		If Val(txt8(3).Text) > 1 Then GoTo TYUI11ERR8_3
		If Val(txt8(4).Text) > 1 Then GoTo TYUI11ERR8_4
		If Val(txt8(5).Text) > 1 Then GoTo TYUI11ERR8_5
		If Val(txt8(6).Text) > 1 Then GoTo TYUI11ERR8_6
		If Val(txt8(7).Text) > 1 Then GoTo TYUI11ERR8_7
		If Val(txt8(8).Text) > 1 Then GoTo TYUI11ERR8_8
		If Val(txt8(9).Text) > 1 Then GoTo TYUI11ERR8_9
		If Val(txt8(10).Text) > 1 Then GoTo TYUI11ERR8_10

		'入力した屋根面数分データを設定
		Call SetYaneData()

		' This is reached only after every check above has passed and SetYaneData has run. This
		' form closes before frmKakuData is shown.
		Me.Close()

		frmKakuData.Show()
		' lblOK(0) is made visible only on this success path, after the Show call.
		frmKakuData.lblOK(0).Visible = True

		Exit Sub
' No focus is set here because either of the two row 11 controls, cboKage or txt8, could hold the
' extra data.
TYUI11ERR3_1: MsgBox("入力した数より大きい箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : Exit Sub
' The absorption messages follow the same pattern as the field messages. The circled number is the
' index plus one, Text1 is cleared and focus moves to the rejected txt8 cell.
TYUI11ERR8: MsgBox("①の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt8(0).Focus() : Exit Sub
TYUI11ERR8_1: MsgBox("②の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt8(1).Focus() : Exit Sub
TYUI11ERR8_2: MsgBox("③の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt8(2).Focus() : Exit Sub
TYUI11ERR8_3: MsgBox("④の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt8(3).Focus() : Exit Sub
TYUI11ERR8_4: MsgBox("⑤の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt8(4).Focus() : Exit Sub
TYUI11ERR8_5: MsgBox("⑥の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt8(5).Focus() : Exit Sub
TYUI11ERR8_6: MsgBox("⑦の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt8(6).Focus() : Exit Sub
TYUI11ERR8_7: MsgBox("⑧の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt8(7).Focus() : Exit Sub
TYUI11ERR8_8: MsgBox("⑨の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt8(8).Focus() : Exit Sub
TYUI11ERR8_9: MsgBox("⑩の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt8(9).Focus() : Exit Sub
' This is the last row checked. A value above 1 here still stops SetYaneData from being called,
' even though all earlier rows passed.
TYUI11ERR8_10: MsgBox("⑪の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
		dummy = Val("") : Text1.Text = "" : txt8(10).Focus() : Exit Sub
	End Sub
End Class
