Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmMajikiri2
	Inherits System.Windows.Forms.Form
	
	'------------------------------------------------------
	'面積が無記入状態ならＯＫボタンを押させない
	'------------------------------------------------------
	Sub Tyui6()
		'何もデータが入力されていないならＯＫボタンを押させない
		If txt1(0).Text = "" Or cboHekitai(0).Text = "" Or txt4(0).Text = "" Or txt5(0).Text = "" Or txt1(1).Text = "" Or cboHekitai(1).Text = "" Or txt4(1).Text = "" Or txt5(1).Text = "" Or txt1(2).Text = "" Or cboHekitai(2).Text = "" Or txt4(2).Text = "" Or txt5(2).Text = "" Or txt1(3).Text = "" Or cboHekitai(3).Text = "" Or txt4(3).Text = "" Or txt5(3).Text = "" Or txt1(4).Text = "" Or cboHekitai(4).Text = "" Or txt4(4).Text = "" Or txt5(4).Text = "" Or txt1(5).Text = "" Or cboHekitai(5).Text = "" Or txt4(5).Text = "" Or txt5(5).Text = "" Or txt1(6).Text <> "" Or cboHekitai(6).Text <> "" Or txt4(6).Text <> "" Or txt5(6).Text <> "" Or txt1(7).Text <> "" Or cboHekitai(7).Text <> "" Or txt4(7).Text <> "" Or txt5(7).Text <> "" Or txt1(8).Text <> "" Or cboHekitai(8).Text <> "" Or txt4(8).Text <> "" Or txt5(8).Text <> "" Or txt1(9).Text <> "" Or cboHekitai(9).Text <> "" Or txt4(9).Text <> "" Or txt5(9).Text <> "" Or txt1(10).Text <> "" Or cboHekitai(10).Text <> "" Or txt4(10).Text <> "" Or txt5(10).Text <> "" Or txt1(11).Text <> "" Or cboHekitai(11).Text <> "" Or txt4(11).Text <> "" Or txt5(11).Text <> "" Then
			' The outer test rejects the input when any of the four fields in indexes 0–5 is empty
			' or any field in indexes 6–11 holds text, so it accepts exactly six complete rows;
			' for example, six full rows plus a value in txt5(7) still land here.
			Dim resetValue As Object
			'数が間違っている時
			If txt1(5).Text = "" And cboHekitai(5).Text = "" And txt4(5).Text = "" And txt5(5).Text = "" Then
				' A fully empty row ⑥ is tested before any single field, so a list that stops
				' short of six rows gets the count warning instead of a field message. For
				' example, with rows ①–⑤ filled and ⑥ blank, this branch runs and no control
				' receives focus.
				MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				' Text1 is cleared on every failure path, including those that move no focus.
				Text1.Text = ""
				
			ElseIf txt1(0).Text = "" Then 
				' The checks run row by row and field by field, so only the first gap is reported
				' and focused. Later gaps show up on the next attempt.
				MsgBox("①の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				' Focus is moved to the empty control so the user can type into it right after
				' closing the message box.
				txt1(0).Focus()
				
			ElseIf cboHekitai(0).Text = "" Then 
				' A combo box's Text is empty when nothing has been chosen or typed into it, so an
				' unselected wall-part entry is caught here.
				MsgBox("①の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				cboHekitai(0).Focus()
				
			ElseIf txt4(0).Text = "" Then 
				MsgBox("①の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt4(0).Focus()
				
			ElseIf txt5(0).Text = "" Then 
				' Only emptiness is checked here, so text such as "0" or non-numeric text passes
				' this test.
				MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt5(0).Focus()
				
			ElseIf txt1(1).Text = "" Then 
				' Row ② is checked in the same field order as row ①: name, wall part, adjacent
				' space number, then area. The same order repeats through row ⑥.
				MsgBox("②の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt1(1).Focus()
				
			ElseIf cboHekitai(1).Text = "" Then 
				MsgBox("②の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				cboHekitai(1).Focus()
				
			ElseIf txt4(1).Text = "" Then 
				MsgBox("②の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt4(1).Focus()
				
			ElseIf txt5(1).Text = "" Then 
				MsgBox("②の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt5(1).Focus()
				
			ElseIf txt1(2).Text = "" Then 
				MsgBox("③の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt1(2).Focus()
				
			ElseIf cboHekitai(2).Text = "" Then 
				MsgBox("③の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				cboHekitai(2).Focus()
				
			ElseIf txt4(2).Text = "" Then 
				MsgBox("③の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt4(2).Focus()
				
			ElseIf txt5(2).Text = "" Then 
				MsgBox("③の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt5(2).Focus()
				
			ElseIf txt1(3).Text = "" Then 
				' Row ④ is reached only after every field in rows ①–③ has passed.
				MsgBox("④の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt1(3).Focus()
				
			ElseIf cboHekitai(3).Text = "" Then 
				MsgBox("④の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				cboHekitai(3).Focus()
				
			ElseIf txt4(3).Text = "" Then 
				MsgBox("④の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt4(3).Focus()
				
			ElseIf txt5(3).Text = "" Then 
				MsgBox("④の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt5(3).Focus()
				
			ElseIf txt1(4).Text = "" Then 
				MsgBox("⑤の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt1(4).Focus()
				
			ElseIf cboHekitai(4).Text = "" Then 
				MsgBox("⑤の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				cboHekitai(4).Focus()
				
			ElseIf txt4(4).Text = "" Then 
				MsgBox("⑤の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt4(4).Focus()
				
			ElseIf txt5(4).Text = "" Then 
				MsgBox("⑤の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt5(4).Focus()
				
			ElseIf txt1(5).Text = "" Then 
				' These row ⑥ checks can only fire when row ⑥ is partly filled, because a fully
				' blank row ⑥ was already caught by the first branch.
				MsgBox("⑥の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt1(5).Focus()
				
			ElseIf cboHekitai(5).Text = "" Then 
				MsgBox("⑥の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				cboHekitai(5).Focus()
				
			ElseIf txt4(5).Text = "" Then 
				MsgBox("⑥の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt4(5).Focus()
				
			ElseIf txt5(5).Text = "" Then 
				' The area of row ⑥ is the last field in this chain that is checked one by one.
				MsgBox("⑥の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt5(5).Focus()
				
			Else
				' Reaching here means rows ①–⑥ are all complete, so the rejection came from data
				' in indexes 6–11.
				MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
				' No focus is set here because this branch does not single out which field in
				' indexes 6–11 holds the extra data.
				resetValue = Val("")
				Text1.Text = ""
			End If
			
		Else
			' This is reached only when the six-row rule above holds, so saving never sees a
			' partial or oversized list.
			Call SetMajikiri2Data()
			' SetMajikiri2Data runs before Me.Close, so it runs while this form's controls still
			' hold the entered values.
			Me.Close()
			' Showing frmKakuData after closing this form takes the user back to that screen,
			' where the lblOK(10) flag is then made visible.
			frmKakuData.Show()
			' This marks the step as done on the main input screen only after the data has been
			' saved.
			frmKakuData.lblOK(10).Visible = True
			
		End If
	End Sub
End Class
