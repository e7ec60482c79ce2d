' Checks a fixed grid of nine roof rows and, only if every check passes, hands the data on and
' switches forms. Rows 0 to 8 must each have name, wall part, area, orientation and tilt filled,
' and rows 9 to 11 must be entirely blank. The cboKage and txt8 columns are optional in rows 0 to
' 8, but a txt8 absorptance above 1 is rejected. Each failure shows an exclamation message box
' titled LESCOM, clears Text1 and, when a single field is at fault, moves focus to it. On success
' it calls SetYaneData, closes this form and shows frmKakuData.
Option Strict Off
Option Explicit On
Partial Friend Class frmYane
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Runs three stages in order: required fields and row count, then leftovers in the optional
	''' columns of rows 9 to 11, then the absorptance range. Each stage stops at the first problem
	''' found, so one call shows at most one message.
	''' </summary>
	Public Sub Tyui9()
		Dim Y As Object
		' Fires if any required field in rows 0 to 8 is empty or any required field in rows 9 to
		' 11 holds text. VB's Or does not short-circuit, so every control's Text is read. Example:
		' nine complete rows plus a name typed into txt1(9) enters here, and so does a form where
		' row 8 was left blank.
		If txt1(0).Text = "" Or cboHekitai(0).Text = "" Or txt5(0).Text = "" Or txt6(0).Text = "" Or txt7(0).Text = "" Or txt1(1).Text = "" Or cboHekitai(1).Text = "" Or txt5(1).Text = "" Or txt6(1).Text = "" Or txt7(1).Text = "" Or txt1(2).Text = "" Or cboHekitai(2).Text = "" Or txt5(2).Text = "" Or txt6(2).Text = "" Or txt7(2).Text = "" Or txt1(3).Text = "" Or cboHekitai(3).Text = "" Or txt5(3).Text = "" Or txt6(3).Text = "" Or txt7(3).Text = "" Or txt1(4).Text = "" Or cboHekitai(4).Text = "" Or txt5(4).Text = "" Or txt6(4).Text = "" Or txt7(4).Text = "" Or txt1(5).Text = "" Or cboHekitai(5).Text = "" Or txt5(5).Text = "" Or txt6(5).Text = "" Or txt7(5).Text = "" Or txt1(6).Text = "" Or cboHekitai(6).Text = "" Or txt5(6).Text = "" Or txt6(6).Text = "" Or txt7(6).Text = "" Or txt1(7).Text = "" Or cboHekitai(7).Text = "" Or txt5(7).Text = "" Or txt6(7).Text = "" Or txt7(7).Text = "" Or txt1(8).Text = "" Or cboHekitai(8).Text = "" Or txt5(8).Text = "" Or txt6(8).Text = "" Or txt7(8).Text = "" Or txt1(9).Text <> "" Or cboHekitai(9).Text <> "" Or txt5(9).Text <> "" Or txt6(9).Text <> "" Or txt7(9).Text <> "" Or txt1(10).Text <> "" Or cboHekitai(10).Text <> "" Or txt5(10).Text <> "" Or txt6(10).Text <> "" Or txt7(10).Text <> "" Or txt1(11).Text <> "" Or cboHekitai(11).Text <> "" Or txt5(11).Text <> "" Or txt6(11).Text <> "" Or txt7(11).Text <> "" Then
			' A row 8 left wholly blank, including its optional cboKage and txt8, is taken to mean
			' fewer than nine rows were entered. A count warning is shown instead of a per-field
			' message, and no control gets focus.
			If txt1(8).Text = "" And cboHekitai(8).Text = "" And cboKage(8).Text = "" And txt5(8).Text = "" And txt6(8).Text = "" And txt7(8).Text = "" And txt8(8).Text = "" Then
				MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation, "LESCOM")
				Y = Val("")
				' Text1 is cleared on every rejecting path in this method, so after any failed
				' call it is empty.
				Text1.Text = ""
			Else
				' Scans row by row and, within a row, in the order name, wall part, area,
				' orientation, tilt. The first empty field gets a message naming its circled row
				' number (① for index 0 up to ⑨ for index 8) and receives focus. Example: if
				' txt5(2) and txt1(4) are both empty, only ③'s area is reported.
				If txt1(0).Text = "" Then
					MsgBox("①の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Y = Val("")
					Text1.Text = ""
					txt1(0).Focus()
				ElseIf cboHekitai(0).Text = "" Then 
					MsgBox("①の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Y = Val("")
					Text1.Text = ""
					cboHekitai(0).Focus()
				ElseIf txt5(0).Text = "" Then 
					MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Y = Val("")
					Text1.Text = ""
					txt5(0).Focus()
				ElseIf txt6(0).Text = "" Then 
					MsgBox("①の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Y = Val("")
					Text1.Text = ""
					txt6(0).Focus()
				ElseIf txt7(0).Text = "" Then 
					MsgBox("①の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Y = Val("")
					Text1.Text = ""
					txt7(0).Focus()
				ElseIf txt1(1).Text = "" Then 
					MsgBox("②の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Y = Val("")
					Text1.Text = ""
					txt1(1).Focus()
				ElseIf cboHekitai(1).Text = "" Then 
					MsgBox("②の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Y = Val("")
					Text1.Text = ""
					cboHekitai(1).Focus()
				ElseIf txt5(1).Text = "" Then 
					MsgBox("②の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Y = Val("")
					Text1.Text = ""
					txt5(1).Focus()
				ElseIf txt6(1).Text = "" Then 
					MsgBox("②の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Y = Val("")
					Text1.Text = ""
					txt6(1).Focus()
				ElseIf txt7(1).Text = "" Then 
					MsgBox("②の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Y = Val("")
					Text1.Text = ""
					txt7(1).Focus()
				ElseIf txt1(2).Text = "" Then 
					MsgBox("③の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Y = Val("")
					Text1.Text = ""
					txt1(2).Focus()
				ElseIf cboHekitai(2).Text = "" Then 
					MsgBox("③の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Y = Val("")
					Text1.Text = ""
					cboHekitai(2).Focus()
				ElseIf txt5(2).Text = "" Then 
					MsgBox("③の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Y = Val("")
					Text1.Text = ""
					txt5(2).Focus()
				ElseIf txt6(2).Text = "" Then 
					MsgBox("③の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Y = Val("")
					Text1.Text = ""
					txt6(2).Focus()
				ElseIf txt7(2).Text = "" Then 
					MsgBox("③の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Y = Val("")
					Text1.Text = ""
					txt7(2).Focus()
				ElseIf txt1(3).Text = "" Then 
					MsgBox("④の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Y = Val("")
					Text1.Text = ""
					txt1(3).Focus()
				ElseIf cboHekitai(3).Text = "" Then 
					MsgBox("④の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Y = Val("")
					Text1.Text = ""
					cboHekitai(3).Focus()
				ElseIf txt5(3).Text = "" Then 
					MsgBox("④の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Y = Val("")
					Text1.Text = ""
					txt5(3).Focus()
				ElseIf txt6(3).Text = "" Then 
					MsgBox("④の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Y = Val("")
					Text1.Text = ""
					txt6(3).Focus()
				ElseIf txt7(3).Text = "" Then 
					MsgBox("④の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Y = Val("")
					Text1.Text = ""
					txt7(3).Focus()
				ElseIf txt1(4).Text = "" Then 
					MsgBox("⑤の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Y = Val("")
					Text1.Text = ""
					txt1(4).Focus()
				ElseIf cboHekitai(4).Text = "" Then 
					MsgBox("⑤の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Y = Val("")
					Text1.Text = ""
					cboHekitai(4).Focus()
				ElseIf txt5(4).Text = "" Then 
					MsgBox("⑤の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Y = Val("")
					Text1.Text = ""
					txt5(4).Focus()
				ElseIf txt6(4).Text = "" Then 
					MsgBox("⑤の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Y = Val("")
					Text1.Text = ""
					txt6(4).Focus()
				ElseIf txt7(4).Text = "" Then 
					MsgBox("⑤の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Y = Val("")
					Text1.Text = ""
					txt7(4).Focus()
				ElseIf txt1(5).Text = "" Then 
					MsgBox("⑥の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Y = Val("")
					Text1.Text = ""
					txt1(5).Focus()
				ElseIf cboHekitai(5).Text = "" Then 
					MsgBox("⑥の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Y = Val("")
					Text1.Text = ""
					cboHekitai(5).Focus()
				ElseIf txt5(5).Text = "" Then 
					MsgBox("⑥の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Y = Val("")
					Text1.Text = ""
					txt5(5).Focus()
				ElseIf txt6(5).Text = "" Then 
					MsgBox("⑥の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Y = Val("")
					Text1.Text = ""
					txt6(5).Focus()
				ElseIf txt7(5).Text = "" Then 
					MsgBox("⑥の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Y = Val("")
					Text1.Text = ""
					txt7(5).Focus()
				ElseIf txt1(6).Text = "" Then 
					MsgBox("⑦の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Y = Val("")
					Text1.Text = ""
					txt1(6).Focus()
				ElseIf cboHekitai(6).Text = "" Then 
					MsgBox("⑦の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Y = Val("")
					Text1.Text = ""
					cboHekitai(6).Focus()
				ElseIf txt5(6).Text = "" Then 
					MsgBox("⑦の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Y = Val("")
					Text1.Text = ""
					txt5(6).Focus()
				ElseIf txt6(6).Text = "" Then 
					MsgBox("⑦の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Y = Val("")
					Text1.Text = ""
					txt6(6).Focus()
				ElseIf txt7(6).Text = "" Then 
					MsgBox("⑦の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Y = Val("")
					Text1.Text = ""
					txt7(6).Focus()
				ElseIf txt1(7).Text = "" Then 
					MsgBox("⑧の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Y = Val("")
					Text1.Text = ""
					txt1(7).Focus()
				ElseIf cboHekitai(7).Text = "" Then 
					MsgBox("⑧の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Y = Val("")
					Text1.Text = ""
					cboHekitai(7).Focus()
				ElseIf txt5(7).Text = "" Then 
					MsgBox("⑧の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Y = Val("")
					Text1.Text = ""
					txt5(7).Focus()
				ElseIf txt6(7).Text = "" Then 
					MsgBox("⑧の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Y = Val("")
					Text1.Text = ""
					txt6(7).Focus()
				ElseIf txt7(7).Text = "" Then 
					MsgBox("⑧の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Y = Val("")
					Text1.Text = ""
					txt7(7).Focus()
				ElseIf txt1(8).Text = "" Then 
					MsgBox("⑨の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Y = Val("")
					Text1.Text = ""
					txt1(8).Focus()
				ElseIf cboHekitai(8).Text = "" Then 
					MsgBox("⑨の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Y = Val("")
					Text1.Text = ""
					cboHekitai(8).Focus()
				ElseIf txt5(8).Text = "" Then 
					MsgBox("⑨の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Y = Val("")
					Text1.Text = ""
					txt5(8).Focus()
				ElseIf txt6(8).Text = "" Then 
					MsgBox("⑨の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Y = Val("")
					Text1.Text = ""
					txt6(8).Focus()
				ElseIf txt7(8).Text = "" Then 
					MsgBox("⑨の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Y = Val("")
					Text1.Text = ""
					txt7(8).Focus()
				Else
					' Reached only when rows 0 to 8 are complete, so the outer guard must have
					' fired because rows 9 to 11 contain text. The fault spans several rows, so no
					' single field is focused.
					MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
					Y = Val("")
					Text1.Text = ""
				End If
			End If
		ElseIf cboKage(9).Text <> "" Or txt8(9).Text <> "" Or cboKage(10).Text <> "" Or txt8(10).Text <> "" Or cboKage(11).Text <> "" Or txt8(11).Text <> "" Then 
			' The first guard never looks at cboKage or txt8 in rows 9 to 11. This branch catches
			' those optional columns, so leftover values there also block saving even when every
			' required field is correct.
			MsgBox("入力した数より大きい箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
			Y = Val("")
			Text1.Text = ""
		Else
			' Val reads only the leading number of the text, so a blank or non-numeric entry
			' counts as 0 and passes. Only values strictly above 1 fail: "0.9" and "1" pass, while
			' "1.05" stops at that row. Negative values are not rejected here. Rows 9 to 11 need
			' no check, because earlier branches already ensured they are blank.
			If Val(txt8(0).Text) > 1 Then
				MsgBox("①の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
				Y = Val("")
				Text1.Text = ""
				txt8(0).Focus()
			ElseIf Val(txt8(1).Text) > 1 Then 
				MsgBox("②の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
				Y = Val("")
				Text1.Text = ""
				txt8(1).Focus()
			ElseIf Val(txt8(2).Text) > 1 Then 
				MsgBox("③の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
				Y = Val("")
				Text1.Text = ""
				txt8(2).Focus()
			ElseIf Val(txt8(3).Text) > 1 Then 
				MsgBox("④の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
				Y = Val("")
				Text1.Text = ""
				txt8(3).Focus()
			ElseIf Val(txt8(4).Text) > 1 Then 
				MsgBox("⑤の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
				Y = Val("")
				Text1.Text = ""
				txt8(4).Focus()
			ElseIf Val(txt8(5).Text) > 1 Then 
				MsgBox("⑥の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
				Y = Val("")
				Text1.Text = ""
				txt8(5).Focus()
			ElseIf Val(txt8(6).Text) > 1 Then 
				MsgBox("⑦の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
				Y = Val("")
				Text1.Text = ""
				txt8(6).Focus()
			ElseIf Val(txt8(7).Text) > 1 Then 
				MsgBox("⑧の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
				Y = Val("")
				Text1.Text = ""
				txt8(7).Focus()
			ElseIf Val(txt8(8).Text) > 1 Then 
				MsgBox("⑨の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
				Y = Val("")
				Text1.Text = ""
				txt8(8).Focus()
			Else
				' Reached only when all nine rows are complete, rows 9 to 11 are empty and every
				' absorptance is at most 1. SetYaneData is called before Me.Close, while this form
				' and its controls are still open.
				SetYaneData()
				Me.Close()
				frmKakuData.Show()
				' The label is made visible after Show on frmKakuData, so it appears on the form
				' just displayed.
				frmKakuData.lblOK(0).Visible = True
			End If
		End If
	End Sub

End Class
