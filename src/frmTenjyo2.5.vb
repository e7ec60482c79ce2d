' Checks that all twelve rows of ceiling entries on this form are filled in, and only then saves
' them and returns to frmKakuData. Row i (0 to 11) is made of txt1(i), cboHekitai(i), txt4(i) and
' txt5(i), read by index from control arrays, and Tyui12 is the single entry point. On a failed
' check the user sees one warning, Text1 is cleared and the form stays open for correction. On
' success SetTenjyo2Data runs, this form closes, frmKakuData is shown and its lblOK(3) flag is
' raised.
Option Strict Off
Option Explicit On
Partial Friend Class frmTenjyo2
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' The 48 fields are checked in a fixed order: first whether row ⑫ is wholly blank, then rows ①
	''' to ⑫, and within a row the name, wall part, adjacent space number and area. Only the first
	''' failure is reported, so Tyui12 has to be called again after each correction.
	''' </summary>
	Public Sub Tyui12()
		' VB's Or does not short-circuit, so all 48 Text properties are read every time. The test
		' is true as soon as any single field is empty, and false only when every field has text.
		' A field holding only spaces counts as filled here.
		If txt1(0).Text = "" Or cboHekitai(0).Text = "" Or txt4(0).Text = "" Or txt5(0).Text = "" Or txt1(1).Text = "" Or cboHekitai(1).Text = "" Or txt4(1).Text = "" Or txt5(1).Text = "" Or txt1(2).Text = "" Or cboHekitai(2).Text = "" Or txt4(2).Text = "" Or txt5(2).Text = "" Or txt1(3).Text = "" Or cboHekitai(3).Text = "" Or txt4(3).Text = "" Or txt5(3).Text = "" Or txt1(4).Text = "" Or cboHekitai(4).Text = "" Or txt4(4).Text = "" Or txt5(4).Text = "" Or txt1(5).Text = "" Or cboHekitai(5).Text = "" Or txt4(5).Text = "" Or txt5(5).Text = "" Or txt1(6).Text = "" Or cboHekitai(6).Text = "" Or txt4(6).Text = "" Or txt5(6).Text = "" Or txt1(7).Text = "" Or cboHekitai(7).Text = "" Or txt4(7).Text = "" Or txt5(7).Text = "" Or txt1(8).Text = "" Or cboHekitai(8).Text = "" Or txt4(8).Text = "" Or txt5(8).Text = "" Or txt1(9).Text = "" Or cboHekitai(9).Text = "" Or txt4(9).Text = "" Or txt5(9).Text = "" Or txt1(10).Text = "" Or cboHekitai(10).Text = "" Or txt4(10).Text = "" Or txt5(10).Text = "" Or txt1(11).Text = "" Or cboHekitai(11).Text = "" Or txt4(11).Text = "" Or txt5(11).Text = "" Then
			Dim a As Object
			' The wholly blank last row is tested before any per-field message, so it wins. For
			' example, if row ① has no name and row ⑫ is empty, the user gets the count warning
			' rather than the ① name message. A row ⑫ with only some fields blank falls through to
			' the per-field checks below.
			If txt1(11).Text = "" And cboHekitai(11).Text = "" And txt4(11).Text = "" And txt5(11).Text = "" Then
				' The message says roughly "the count may be wrong". No control receives focus in
				' this branch, unlike the per-field branches below.
				MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation, "LESCOM")
				a = Val("")
				' Each failure branch clears Text1, so no value in it survives a rejected attempt.
				Text1.Text = ""
			ElseIf txt1(0).Text = "" Then 
				' The circled digit in each message is the one-based row number, so index 0 is
				' shown as ①. This message reports a missing ceiling name.
				MsgBox("①の天井名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				a = Val("")
				Text1.Text = ""
				' Focus moves to the exact blank control so the user can type at once. No failure
				' path closes the form.
				txt1(0).Focus()
			ElseIf cboHekitai(0).Text = "" Then 
				' Only the Text of the combo box is tested. Any non-empty text passes, and no
				' check against its item list is made here.
				MsgBox("①の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				a = Val("")
				Text1.Text = ""
				cboHekitai(0).Focus()
			ElseIf txt4(0).Text = "" Then 
				' The adjacent space number is checked only for presence. Its content is not
				' parsed or range-checked at this point.
				MsgBox("①の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt4(0).Focus()
			ElseIf txt5(0).Text = "" Then 
				' The area is checked only for being non-empty, so a value such as "0" or a
				' non-numeric string passes this test.
				MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt5(0).Focus()
			ElseIf txt1(1).Text = "" Then 
				MsgBox("②の天井名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt1(1).Focus()
			ElseIf cboHekitai(1).Text = "" Then 
				MsgBox("②の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				a = Val("")
				Text1.Text = ""
				cboHekitai(1).Focus()
			ElseIf txt4(1).Text = "" Then 
				MsgBox("②の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt4(1).Focus()
			ElseIf txt5(1).Text = "" Then 
				MsgBox("②の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt5(1).Focus()
			ElseIf txt1(2).Text = "" Then 
				MsgBox("③の天井名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt1(2).Focus()
			ElseIf cboHekitai(2).Text = "" Then 
				MsgBox("③の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				a = Val("")
				Text1.Text = ""
				cboHekitai(2).Focus()
			ElseIf txt4(2).Text = "" Then 
				MsgBox("③の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt4(2).Focus()
			ElseIf txt5(2).Text = "" Then 
				MsgBox("③の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt5(2).Focus()
			ElseIf txt1(3).Text = "" Then 
				MsgBox("④の天井名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt1(3).Focus()
			ElseIf cboHekitai(3).Text = "" Then 
				MsgBox("④の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				a = Val("")
				Text1.Text = ""
				cboHekitai(3).Focus()
			ElseIf txt4(3).Text = "" Then 
				MsgBox("④の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt4(3).Focus()
			ElseIf txt5(3).Text = "" Then 
				MsgBox("④の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt5(3).Focus()
			ElseIf txt1(4).Text = "" Then 
				MsgBox("⑤の天井名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt1(4).Focus()
			ElseIf cboHekitai(4).Text = "" Then 
				MsgBox("⑤の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				a = Val("")
				Text1.Text = ""
				cboHekitai(4).Focus()
			ElseIf txt4(4).Text = "" Then 
				MsgBox("⑤の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt4(4).Focus()
			ElseIf txt5(4).Text = "" Then 
				MsgBox("⑤の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt5(4).Focus()
			ElseIf txt1(5).Text = "" Then 
				MsgBox("⑥の天井名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt1(5).Focus()
			ElseIf cboHekitai(5).Text = "" Then 
				MsgBox("⑥の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				a = Val("")
				Text1.Text = ""
				cboHekitai(5).Focus()
			ElseIf txt4(5).Text = "" Then 
				MsgBox("⑥の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt4(5).Focus()
			ElseIf txt5(5).Text = "" Then 
				MsgBox("⑥の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt5(5).Focus()
			ElseIf txt1(6).Text = "" Then 
				MsgBox("⑦の天井名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt1(6).Focus()
			ElseIf cboHekitai(6).Text = "" Then 
				MsgBox("⑦の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				a = Val("")
				Text1.Text = ""
				cboHekitai(6).Focus()
			ElseIf txt4(6).Text = "" Then 
				MsgBox("⑦の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt4(6).Focus()
			ElseIf txt5(6).Text = "" Then 
				MsgBox("⑦の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt5(6).Focus()
			ElseIf txt1(7).Text = "" Then 
				MsgBox("⑧の天井名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt1(7).Focus()
			ElseIf cboHekitai(7).Text = "" Then 
				MsgBox("⑧の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				a = Val("")
				Text1.Text = ""
				cboHekitai(7).Focus()
			ElseIf txt4(7).Text = "" Then 
				MsgBox("⑧の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt4(7).Focus()
			ElseIf txt5(7).Text = "" Then 
				MsgBox("⑧の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt5(7).Focus()
			ElseIf txt1(8).Text = "" Then 
				MsgBox("⑨の天井名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt1(8).Focus()
			ElseIf cboHekitai(8).Text = "" Then 
				MsgBox("⑨の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				a = Val("")
				Text1.Text = ""
				cboHekitai(8).Focus()
			ElseIf txt4(8).Text = "" Then 
				MsgBox("⑨の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt4(8).Focus()
			ElseIf txt5(8).Text = "" Then 
				MsgBox("⑨の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt5(8).Focus()
			ElseIf txt1(9).Text = "" Then 
				MsgBox("⑩の天井名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt1(9).Focus()
			ElseIf cboHekitai(9).Text = "" Then 
				MsgBox("⑩の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				a = Val("")
				Text1.Text = ""
				cboHekitai(9).Focus()
			ElseIf txt4(9).Text = "" Then 
				MsgBox("⑩の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt4(9).Focus()
			ElseIf txt5(9).Text = "" Then 
				MsgBox("⑩の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt5(9).Focus()
			ElseIf txt1(10).Text = "" Then 
				MsgBox("⑪の天井名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt1(10).Focus()
			ElseIf cboHekitai(10).Text = "" Then 
				MsgBox("⑪の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				a = Val("")
				Text1.Text = ""
				cboHekitai(10).Focus()
			ElseIf txt4(10).Text = "" Then 
				MsgBox("⑪の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt4(10).Focus()
			ElseIf txt5(10).Text = "" Then 
				MsgBox("⑪の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt5(10).Focus()
			ElseIf txt1(11).Text = "" Then 
				' Row ⑫ reaches these branches only if at least one of its four fields has text,
				' because the wholly blank case was caught at the top.
				MsgBox("⑫の天井名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt1(11).Focus()
			ElseIf cboHekitai(11).Text = "" Then 
				' Example: rows ① to ⑪ are complete, and row ⑫ has a name but no wall part. The
				' name check above passes, and focus lands on cboHekitai(11) with the ⑫ wall part
				' message.
				MsgBox("⑫の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				a = Val("")
				Text1.Text = ""
				cboHekitai(11).Focus()
			ElseIf txt4(11).Text = "" Then 
				MsgBox("⑫の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt4(11).Focus()
			ElseIf txt5(11).Text = "" Then 
				MsgBox("⑫の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt5(11).Focus()
			Else 
				MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
				a = Val("")
				Text1.Text = ""
			End If
		Else 
			' This point is reached only when all 48 fields are non-empty. The data is stored
			' while this form and its controls are still open, before Me.Close() below.
			Call SetTenjyo2Data()
			
			' This form is closed before frmKakuData is shown, so the summary form is the one left
			' on screen.
			Me.Close()
			' frmKakuData is used through its default form instance, so the lblOK(3) change below
			' applies to the same instance that was just shown.
			frmKakuData.Show()
			
			' Index 3 of lblOK marks this step as done on frmKakuData. The label is set only after
			' a save, so a failed validation never marks the step done.
			frmKakuData.lblOK(3).Visible = True
			
		End If 
	End Sub
End Class
