' Validates nine rows of exterior-wall input on this form before the data is stored, then hands
' control to frmKakuData. Each row is spread across parallel control arrays at the same index:
' txt1 holds the name, cboHekitai the wall part, txt5 the area, txt6 the azimuth and txt7 the
' tilt, with cboKage and txt8 (solar absorptance) optional. Indices 0–8 must be filled and indices
' 9–11 must stay blank. Tyui9 checks, in order, row completeness, stray data in the optional
' columns of rows 9–11, and the absorptance range. Only when every check passes does it call
' SetGaihekiData, close this form and show frmKakuData.
Option Strict Off
Option Explicit On
Partial Friend Class frmGaiheki
	Inherits System.Windows.Forms.Form
	
	
	''' <summary>
	''' Every rejection path shows a message, blanks Text1 and exits. SetGaihekiData is not called
	''' and this form stays open, so the user can correct the field and retry.
	''' </summary>
	Sub Tyui9()
		
		Dim resetValue As Object
		
		' This is true when any required field in rows 0–8 is blank, or when any of those same
		' five fields in rows 9–11 holds text. cboKage and txt8 are not tested here, so they are
		' optional in rows 0–8 and rows 9–11 get a separate check for them further down. VB's Or
		' evaluates every operand, which here only reads Text properties.
		If txt1(0).Text = "" Or cboHekitai(0).Text = "" Or txt5(0).Text = "" Or txt6(0).Text = "" Or txt7(0).Text = "" Or txt1(1).Text = "" Or cboHekitai(1).Text = "" Or txt5(1).Text = "" Or txt6(1).Text = "" Or txt7(1).Text = "" Or txt1(2).Text = "" Or cboHekitai(2).Text = "" Or txt5(2).Text = "" Or txt6(2).Text = "" Or txt7(2).Text = "" Or txt1(3).Text = "" Or cboHekitai(3).Text = "" Or txt5(3).Text = "" Or txt6(3).Text = "" Or txt7(3).Text = "" Or txt1(4).Text = "" Or cboHekitai(4).Text = "" Or txt5(4).Text = "" Or txt6(4).Text = "" Or txt7(4).Text = "" Or txt1(5).Text = "" Or cboHekitai(5).Text = "" Or txt5(5).Text = "" Or txt6(5).Text = "" Or txt7(5).Text = "" Or txt1(6).Text = "" Or cboHekitai(6).Text = "" Or txt5(6).Text = "" Or txt6(6).Text = "" Or txt7(6).Text = "" Or txt1(7).Text = "" Or cboHekitai(7).Text = "" Or txt5(7).Text = "" Or txt6(7).Text = "" Or txt7(7).Text = "" Or txt1(8).Text = "" Or cboHekitai(8).Text = "" Or txt5(8).Text = "" Or txt6(8).Text = "" Or txt7(8).Text = "" Or txt1(9).Text <> "" Or cboHekitai(9).Text <> "" Or txt5(9).Text <> "" Or txt6(9).Text <> "" Or txt7(9).Text <> "" Or txt1(10).Text <> "" Or cboHekitai(10).Text <> "" Or txt5(10).Text <> "" Or txt6(10).Text <> "" Or txt7(10).Text <> "" Or txt1(11).Text <> "" Or cboHekitai(11).Text <> "" Or txt5(11).Text <> "" Or txt6(11).Text <> "" Or txt7(11).Text <> "" Then
			' When row 8 is wholly blank, including its optional columns, it is reported as a
			' likely wrong count rather than a missing name, because fewer than nine rows seem to
			' have been entered. If only cboKage(8) or txt8(8) has text, this test fails and the
			' row-8 name check below reports instead.
			If txt1(8).Text = "" And cboHekitai(8).Text = "" And cboKage(8).Text = "" And txt5(8).Text = "" And txt6(8).Text = "" And txt7(8).Text = "" And txt8(8).Text = "" Then
				MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				' Text1 is blanked on this path and on every later rejection path.
				Text1.Text = ""
				Exit Sub
			End If
			
			' The chain walks rows 0 to 8 in order, and within each row it checks name, wall part,
			' area, azimuth and tilt. Only the first blank field is reported. For example, if row
			' 2's area and row 0's tilt are both blank, the message is for ① tilt, at index 0.
			If txt1(0).Text = "" Then
				MsgBox("①の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				' Focus puts the cursor in the blank control so the user can type into it straight
				' away. Each branch below focuses the control its message names.
				txt1(0).Focus()
				Exit Sub
			ElseIf cboHekitai(0).Text = "" Then 
				MsgBox("①の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				cboHekitai(0).Focus()
				Exit Sub
			ElseIf txt5(0).Text = "" Then 
				MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt5(0).Focus()
				Exit Sub
			ElseIf txt6(0).Text = "" Then 
				MsgBox("①の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt6(0).Focus()
				Exit Sub
			ElseIf txt7(0).Text = "" Then 
				MsgBox("①の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt7(0).Focus()
				Exit Sub
			ElseIf txt1(1).Text = "" Then 
				MsgBox("②の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt1(1).Focus()
				Exit Sub
			ElseIf cboHekitai(1).Text = "" Then 
				MsgBox("②の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				cboHekitai(1).Focus()
				Exit Sub
			ElseIf txt5(1).Text = "" Then 
				MsgBox("②の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt5(1).Focus()
				Exit Sub
			ElseIf txt6(1).Text = "" Then 
				MsgBox("②の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt6(1).Focus()
				Exit Sub
			ElseIf txt7(1).Text = "" Then 
				MsgBox("②の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt7(1).Focus()
				Exit Sub
			ElseIf txt1(2).Text = "" Then 
				MsgBox("③の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt1(2).Focus()
				Exit Sub
			ElseIf cboHekitai(2).Text = "" Then 
				MsgBox("③の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				cboHekitai(2).Focus()
				Exit Sub
			ElseIf txt5(2).Text = "" Then 
				MsgBox("③の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt5(2).Focus()
				Exit Sub
			ElseIf txt6(2).Text = "" Then 
				MsgBox("③の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt6(2).Focus()
				Exit Sub
			ElseIf txt7(2).Text = "" Then 
				MsgBox("③の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt7(2).Focus()
				Exit Sub
			ElseIf txt1(3).Text = "" Then 
				MsgBox("④の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt1(3).Focus()
				Exit Sub
			ElseIf cboHekitai(3).Text = "" Then 
				MsgBox("④の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				cboHekitai(3).Focus()
				Exit Sub
			ElseIf txt5(3).Text = "" Then 
				MsgBox("④の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt5(3).Focus()
				Exit Sub
			ElseIf txt6(3).Text = "" Then 
				MsgBox("④の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt6(3).Focus()
				Exit Sub
			ElseIf txt7(3).Text = "" Then 
				MsgBox("④の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt7(3).Focus()
				Exit Sub
			ElseIf txt1(4).Text = "" Then 
				MsgBox("⑤の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt1(4).Focus()
				Exit Sub
			ElseIf cboHekitai(4).Text = "" Then 
				MsgBox("⑤の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				cboHekitai(4).Focus()
				Exit Sub
			ElseIf txt5(4).Text = "" Then 
				MsgBox("⑤の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt5(4).Focus()
				Exit Sub
			ElseIf txt6(4).Text = "" Then 
				MsgBox("⑤の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt6(4).Focus()
				Exit Sub
			ElseIf txt7(4).Text = "" Then 
				MsgBox("⑤の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt7(4).Focus()
				Exit Sub
			ElseIf txt1(5).Text = "" Then 
				MsgBox("⑥の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt1(5).Focus()
				Exit Sub
			ElseIf cboHekitai(5).Text = "" Then 
				MsgBox("⑥の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				cboHekitai(5).Focus()
				Exit Sub
			ElseIf txt5(5).Text = "" Then 
				MsgBox("⑥の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt5(5).Focus()
				Exit Sub
			ElseIf txt6(5).Text = "" Then 
				MsgBox("⑥の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt6(5).Focus()
				Exit Sub
			ElseIf txt7(5).Text = "" Then 
				MsgBox("⑥の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt7(5).Focus()
				Exit Sub
			ElseIf txt1(6).Text = "" Then 
				MsgBox("⑦の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt1(6).Focus()
				Exit Sub
			ElseIf cboHekitai(6).Text = "" Then 
				MsgBox("⑦の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				cboHekitai(6).Focus()
				Exit Sub
			ElseIf txt5(6).Text = "" Then 
				MsgBox("⑦の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt5(6).Focus()
				Exit Sub
			ElseIf txt6(6).Text = "" Then 
				MsgBox("⑦の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt6(6).Focus()
				Exit Sub
			ElseIf txt7(6).Text = "" Then 
				MsgBox("⑦の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt7(6).Focus()
				Exit Sub
			ElseIf txt1(7).Text = "" Then 
				MsgBox("⑧の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt1(7).Focus()
				Exit Sub
			ElseIf cboHekitai(7).Text = "" Then 
				MsgBox("⑧の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				cboHekitai(7).Focus()
				Exit Sub
			ElseIf txt5(7).Text = "" Then 
				MsgBox("⑧の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt5(7).Focus()
				Exit Sub
			ElseIf txt6(7).Text = "" Then 
				MsgBox("⑧の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt6(7).Focus()
				Exit Sub
			ElseIf txt7(7).Text = "" Then 
				MsgBox("⑧の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt7(7).Focus()
				Exit Sub
			ElseIf txt1(8).Text = "" Then 
				MsgBox("⑨の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt1(8).Focus()
				Exit Sub
			ElseIf cboHekitai(8).Text = "" Then 
				MsgBox("⑨の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				cboHekitai(8).Focus()
				Exit Sub
			ElseIf txt5(8).Text = "" Then 
				MsgBox("⑨の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt5(8).Focus()
				Exit Sub
			ElseIf txt6(8).Text = "" Then 
				MsgBox("⑨の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt6(8).Focus()
				Exit Sub
			ElseIf txt7(8).Text = "" Then 
				MsgBox("⑨の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt7(8).Focus()
				Exit Sub
			Else
				MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				Exit Sub
			End If
		ElseIf cboKage(9).Text <> "" Or txt8(9).Text <> "" Or cboKage(10).Text <> "" Or txt8(10).Text <> "" Or cboKage(11).Text <> "" Or txt8(11).Text <> "" Then 
			MsgBox("入力した数より大きい箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
			resetValue = Val("")
			Text1.Text = ""
			Exit Sub
		Else
			' Val reads the leading number and gives 0 for blank or non-numeric text, so an empty
			' absorptance passes. Only values above 1 are rejected: "1" passes and "1.2" fails.
			' Rows are checked from 0 to 8, and the first offender is reported and focused.
			If Val(txt8(0).Text) > 1 Then
				'日射吸収率入力規制
				MsgBox("①の日射吸収率が不正な値です", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "LESCOM")
				' Adding OKOnly, which is zero, leaves the style the same as the plain Exclamation
				' used by the earlier messages.
				resetValue = Val("")
				Text1.Text = ""
				txt8(0).Focus()
				Exit Sub
			ElseIf Val(txt8(1).Text) > 1 Then 
				'日射吸収率入力規制
				MsgBox("②の日射吸収率が不正な値です", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt8(1).Focus()
				Exit Sub
			ElseIf Val(txt8(2).Text) > 1 Then 
				'日射吸収率入力規制
				MsgBox("③の日射吸収率が不正な値です", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt8(2).Focus()
				Exit Sub
			ElseIf Val(txt8(3).Text) > 1 Then 
				'日射吸収率入力規制
				MsgBox("④の日射吸収率が不正な値です", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt8(3).Focus()
				Exit Sub
			ElseIf Val(txt8(4).Text) > 1 Then 
				'日射吸収率入力規制
				MsgBox("⑤の日射吸収率が不正な値です", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt8(4).Focus()
				Exit Sub
			ElseIf Val(txt8(5).Text) > 1 Then 
				'日射吸収率入力規制
				MsgBox("⑥の日射吸収率が不正な値です", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt8(5).Focus()
				Exit Sub
			ElseIf Val(txt8(6).Text) > 1 Then 
				'日射吸収率入力規制
				MsgBox("⑦の日射吸収率が不正な値です", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt8(6).Focus()
				Exit Sub
			ElseIf Val(txt8(7).Text) > 1 Then 
				'日射吸収率入力規制
				MsgBox("⑧の日射吸収率が不正な値です", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt8(7).Focus()
				Exit Sub
			ElseIf Val(txt8(8).Text) > 1 Then 
				'日射吸収率入力規制
				MsgBox("⑨の日射吸収率が不正な値です", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "LESCOM")
				resetValue = Val("")
				Text1.Text = ""
				txt8(8).Focus()
				Exit Sub
			End If
			' This call is reached only after every check above passes, so it sees rows 0–8 with
			' all required fields filled, absorptance values no greater than 1, and rows 9–11
			' blank.
			Call SetGaihekiData()
			
			' This form is closed first, and frmKakuData is then shown through its default
			' instance.
			Me.Close()
			frmKakuData.Show()
			' The label is set on the same default instance that Show has just displayed, after it
			' is already on screen.
			frmKakuData.lblOK(1).Visible = True
		End If
	End Sub
End Class
