Option Strict Off
Option Explicit On
Partial Friend Class frmTenjyo2
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Accepts exactly four ceiling rows: indexes 0 to 3 must each have name, wall part, adjacent
	''' space number and area, and rows 4 to 11 must be completely blank. Any other state shows one
	''' warning and leaves the form open.
	''' </summary>
	Public Sub Tyui4()
		' Because VB's Or does not short-circuit, every one of the 48 Text reads runs on each
		' call. The test is true when any field in rows 0 to 3 is exactly empty or any field in
		' rows 4 to 11 holds anything; a lone space counts as filled. For example, rows 0 to 3
		' full and only txt4(6) set to "2" makes it true, and the call ends at the final Else.
		If txt1(0).Text = "" Or cboHekitai(0).Text = "" Or txt4(0).Text = "" Or txt5(0).Text = "" Or txt1(1).Text = "" Or cboHekitai(1).Text = "" Or txt4(1).Text = "" Or txt5(1).Text = "" Or txt1(2).Text = "" Or cboHekitai(2).Text = "" Or txt4(2).Text = "" Or txt5(2).Text = "" Or txt1(3).Text = "" Or cboHekitai(3).Text = "" Or txt4(3).Text = "" Or txt5(3).Text = "" Or txt1(4).Text <> "" Or cboHekitai(4).Text <> "" Or txt4(4).Text <> "" Or txt5(4).Text <> "" Or txt1(5).Text <> "" Or cboHekitai(5).Text <> "" Or txt4(5).Text <> "" Or txt5(5).Text <> "" Or txt1(6).Text <> "" Or cboHekitai(6).Text <> "" Or txt4(6).Text <> "" Or txt5(6).Text <> "" Or txt1(7).Text <> "" Or cboHekitai(7).Text <> "" Or txt4(7).Text <> "" Or txt5(7).Text <> "" Or txt1(8).Text <> "" Or cboHekitai(8).Text <> "" Or txt4(8).Text <> "" Or txt5(8).Text <> "" Or txt1(9).Text <> "" Or cboHekitai(9).Text <> "" Or txt4(9).Text <> "" Or txt5(9).Text <> "" Or txt1(10).Text <> "" Or cboHekitai(10).Text <> "" Or txt4(10).Text <> "" Or txt5(10).Text <> "" Or txt1(11).Text <> "" Or cboHekitai(11).Text <> "" Or txt4(11).Text <> "" Or txt5(11).Text <> "" Then
			
			' This runs before the per-field checks, so a wholly blank fourth row gets the "count
			' may be wrong" warning instead of focus on its name box. It assumes the user entered
			' fewer rows than the chosen count.
			If txt1(3).Text = "" And cboHekitai(3).Text = "" And txt4(3).Text = "" And txt5(3).Text = "" Then
				MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation, "LESCOM")
				Val("")
				' Each warning branch clears Text1 the same way, so it is empty whenever a check
				' fails. The blank-fourth-row message appears even when earlier rows also have
				' gaps, and it moves focus nowhere.
				Text1.Text = ""
			ElseIf txt1(0).Text = "" Then 
				' The per-field branches walk the rows in order and, within a row, check name,
				' wall part, adjacent space number, then area. The first empty field wins and
				' receives focus. With row 1's name and row 0's area both empty, only the row 0
				' area message appears.
				MsgBox("①の天井名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val("")
				Text1.Text = ""
				txt1(0).Focus()
			ElseIf cboHekitai(0).Text = "" Then 
				MsgBox("①の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val("")
				Text1.Text = ""
				' Only the combo box's Text is read, so any non-empty Text passes, whether or not
				' it matches a list item.
				cboHekitai(0).Focus()
			ElseIf txt4(0).Text = "" Then 
				MsgBox("①の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val("")
				Text1.Text = ""
				txt4(0).Focus()
			ElseIf txt5(0).Text = "" Then 
				MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val("")
				Text1.Text = ""
				' Any non-empty area text is accepted here, because this method does no numeric
				' conversion of it.
				txt5(0).Focus()
			ElseIf txt1(1).Text = "" Then 
				MsgBox("②の天井名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val("")
				Text1.Text = ""
				txt1(1).Focus()
			ElseIf cboHekitai(1).Text = "" Then 
				MsgBox("②の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val("")
				Text1.Text = ""
				cboHekitai(1).Focus()
			ElseIf txt4(1).Text = "" Then 
				MsgBox("②の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val("")
				Text1.Text = ""
				txt4(1).Focus()
			ElseIf txt5(1).Text = "" Then 
				MsgBox("②の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val("")
				Text1.Text = ""
				txt5(1).Focus()
			ElseIf txt1(2).Text = "" Then 
				MsgBox("③の天井名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val("")
				Text1.Text = ""
				txt1(2).Focus()
			ElseIf cboHekitai(2).Text = "" Then 
				MsgBox("③の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val("")
				Text1.Text = ""
				cboHekitai(2).Focus()
			ElseIf txt4(2).Text = "" Then 
				MsgBox("③の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val("")
				Text1.Text = ""
				txt4(2).Focus()
			ElseIf txt5(2).Text = "" Then 
				MsgBox("③の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val("")
				Text1.Text = ""
				txt5(2).Focus()
			ElseIf txt1(3).Text = "" Then 
				' A partly filled fourth row reaches these branches, because the blank-row test
				' above needs all four of its fields empty.
				MsgBox("④の天井名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val("")
				Text1.Text = ""
				txt1(3).Focus()
			ElseIf cboHekitai(3).Text = "" Then 
				MsgBox("④の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val("")
				Text1.Text = ""
				cboHekitai(3).Focus()
			ElseIf txt4(3).Text = "" Then 
				MsgBox("④の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val("")
				Text1.Text = ""
				txt4(3).Focus()
			ElseIf txt5(3).Text = "" Then 
				MsgBox("④の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val("")
				Text1.Text = ""
				txt5(3).Focus()
			Else 
				' This branch is reachable only when rows 0 to 3 are all complete, so the outer
				' test failed because of some text in rows 4 to 11. Focus is not moved because the
				' offending row is not identified.
				MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
				Val("")
				Text1.Text = ""
			End If
		Else 
			' Reached only when the four-row rule holds. The save comes before the form closes and
			' before the overview shows this section as done.
			Call SetTenjyo2Data()
			' Me.Close does not leave this method, so the lines after it still run once this form
			' is closed.
			Me.Close()
			frmKakuData.Show()
			' Index 3 of lblOK is the completion mark for this section on the overview.
			frmKakuData.lblOK(3).Visible = True
		End If
	End Sub
	
	''' <summary>
	''' Same rule as Tyui4, but for five rows: indexes 0 to 4 must be complete and rows 5 to 11 must
	''' be blank.
	''' </summary>
	Public Sub Tyui5()
		' This is the same non-short-circuit test as in Tyui4, shifted by one row: row 4 becomes
		' required and only rows 5 to 11 must be empty. Rows 0 to 4 full plus any text in txt1(11)
		' makes it true, and the call ends at the final Else.
		If txt1(0).Text = "" Or cboHekitai(0).Text = "" Or txt4(0).Text = "" Or txt5(0).Text = "" Or txt1(1).Text = "" Or cboHekitai(1).Text = "" Or txt4(1).Text = "" Or txt5(1).Text = "" Or txt1(2).Text = "" Or cboHekitai(2).Text = "" Or txt4(2).Text = "" Or txt5(2).Text = "" Or txt1(3).Text = "" Or cboHekitai(3).Text = "" Or txt4(3).Text = "" Or txt5(3).Text = "" Or txt1(4).Text = "" Or cboHekitai(4).Text = "" Or txt4(4).Text = "" Or txt5(4).Text = "" Or txt1(5).Text <> "" Or cboHekitai(5).Text <> "" Or txt4(5).Text <> "" Or txt5(5).Text <> "" Or txt1(6).Text <> "" Or cboHekitai(6).Text <> "" Or txt4(6).Text <> "" Or txt5(6).Text <> "" Or txt1(7).Text <> "" Or cboHekitai(7).Text <> "" Or txt4(7).Text <> "" Or txt5(7).Text <> "" Or txt1(8).Text <> "" Or cboHekitai(8).Text <> "" Or txt4(8).Text <> "" Or txt5(8).Text <> "" Or txt1(9).Text <> "" Or cboHekitai(9).Text <> "" Or txt4(9).Text <> "" Or txt5(9).Text <> "" Or txt1(10).Text <> "" Or cboHekitai(10).Text <> "" Or txt4(10).Text <> "" Or txt5(10).Text <> "" Or txt1(11).Text <> "" Or cboHekitai(11).Text <> "" Or txt4(11).Text <> "" Or txt5(11).Text <> "" Then
			
			' A wholly blank fifth row is treated as a wrong count before any field-level message,
			' matching the fourth-row check in Tyui4.
			If txt1(4).Text = "" And cboHekitai(4).Text = "" And txt4(4).Text = "" And txt5(4).Text = "" Then
				MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation, "LESCOM")
				Val("")
				' As in Tyui4, this branch shows its message without moving focus, even when rows
				' 0 to 3 also have empty fields.
				Text1.Text = ""
			ElseIf txt1(0).Text = "" Then 
				MsgBox("①の天井名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val("")
				Text1.Text = ""
				txt1(0).Focus()
			ElseIf cboHekitai(0).Text = "" Then 
				MsgBox("①の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val("")
				Text1.Text = ""
				cboHekitai(0).Focus()
			ElseIf txt4(0).Text = "" Then 
				MsgBox("①の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val("")
				Text1.Text = ""
				txt4(0).Focus()
			ElseIf txt5(0).Text = "" Then 
				MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val("")
				Text1.Text = ""
				txt5(0).Focus()
			ElseIf txt1(1).Text = "" Then 
				MsgBox("②の天井名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val("")
				Text1.Text = ""
				txt1(1).Focus()
			ElseIf cboHekitai(1).Text = "" Then 
				MsgBox("②の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val("")
				Text1.Text = ""
				cboHekitai(1).Focus()
			ElseIf txt4(1).Text = "" Then 
				MsgBox("②の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val("")
				Text1.Text = ""
				txt4(1).Focus()
			ElseIf txt5(1).Text = "" Then 
				MsgBox("②の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val("")
				Text1.Text = ""
				txt5(1).Focus()
			ElseIf txt1(2).Text = "" Then 
				MsgBox("③の天井名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val("")
				Text1.Text = ""
				txt1(2).Focus()
			ElseIf cboHekitai(2).Text = "" Then 
				MsgBox("③の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val("")
				Text1.Text = ""
				cboHekitai(2).Focus()
			ElseIf txt4(2).Text = "" Then 
				MsgBox("③の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val("")
				Text1.Text = ""
				txt4(2).Focus()
			ElseIf txt5(2).Text = "" Then 
				MsgBox("③の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val("")
				Text1.Text = ""
				txt5(2).Focus()
			ElseIf txt1(3).Text = "" Then 
				MsgBox("④の天井名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val("")
				Text1.Text = ""
				txt1(3).Focus()
			ElseIf cboHekitai(3).Text = "" Then 
				MsgBox("④の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val("")
				Text1.Text = ""
				cboHekitai(3).Focus()
			ElseIf txt4(3).Text = "" Then 
				MsgBox("④の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val("")
				Text1.Text = ""
				txt4(3).Focus()
			ElseIf txt5(3).Text = "" Then 
				MsgBox("④の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val("")
				Text1.Text = ""
				txt5(3).Focus()
			ElseIf txt1(4).Text = "" Then 
				MsgBox("⑤の天井名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val("")
				Text1.Text = ""
				txt1(4).Focus()
			ElseIf cboHekitai(4).Text = "" Then 
				MsgBox("⑤の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val("")
				Text1.Text = ""
				cboHekitai(4).Focus()
			ElseIf txt4(4).Text = "" Then 
				MsgBox("⑤の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val("")
				Text1.Text = ""
				txt4(4).Focus()
			ElseIf txt5(4).Text = "" Then 
				MsgBox("⑤の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Val("")
				Text1.Text = ""
				txt5(4).Focus()
			Else 
				' This branch is reached when rows 0 to 4 are complete and something in rows 5 to
				' 11 is not empty.
				MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
				Val("")
				Text1.Text = ""
			End If
		Else 
			' Same save, close and mark sequence as Tyui4, reached only when the five-row rule
			' holds.
			Call SetTenjyo2Data()
			' The form closes only on this path. Every warning path leaves it open, with the
			' entered values unchanged apart from Text1.
			Me.Close()
			frmKakuData.Show()
			' Both methods mark index 3, so the overview shows the same completion mark whether
			' four or five rows were saved.
			frmKakuData.lblOK(3).Visible = True
		End If
	End Sub
End Class
