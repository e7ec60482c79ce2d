' Validates the outer-wall input grid for the case where exactly five rows are in use, and on
' success stores the data and hands control to frmKakuData. The rows are indexed 0 to 11 across
' the parallel control arrays txt1, cboHekitai, cboKage, txt5, txt6, txt7 and txt8. The checks run
' in a fixed order, so only the first problem found is reported. Each rejection shows a warning,
' clears Text1 and leaves the form open, and it moves focus when one field is at fault. Only when
' every check passes does it call SetGaihekiData, close this form and show the next one.
Option Strict Off
Option Explicit On
Partial Friend Class frmGaiheki
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Rows 0 to 4 must each have a name, wall part, area, azimuth and tilt. The five matching
	''' fields in rows 5 to 11 must be blank. cboKage is never required, and txt8 is only
	''' range-checked in rows 0 to 4.
	''' </summary>
	Sub Tyui5()
		Dim a As Object
		' This is true when any of the 25 required fields in rows 0 to 4 is empty, or when any of
		' those five fields holds text in rows 5 to 11. cboKage and txt8 are left out here and are
		' checked in the Else branch. VB's Or does not short-circuit, so every control is read.
		If txt1(0).Text = "" Or cboHekitai(0).Text = "" Or txt5(0).Text = "" Or txt6(0).Text = "" Or txt7(0).Text = "" Or txt1(1).Text = "" Or cboHekitai(1).Text = "" Or txt5(1).Text = "" Or txt6(1).Text = "" Or txt7(1).Text = "" Or txt1(2).Text = "" Or cboHekitai(2).Text = "" Or txt5(2).Text = "" Or txt6(2).Text = "" Or txt7(2).Text = "" Or txt1(3).Text = "" Or cboHekitai(3).Text = "" Or txt5(3).Text = "" Or txt6(3).Text = "" Or txt7(3).Text = "" Or txt1(4).Text = "" Or cboHekitai(4).Text = "" Or txt5(4).Text = "" Or txt6(4).Text = "" Or txt7(4).Text = "" Or txt1(5).Text <> "" Or cboHekitai(5).Text <> "" Or txt5(5).Text <> "" Or txt6(5).Text <> "" Or txt7(5).Text <> "" Or txt1(6).Text <> "" Or cboHekitai(6).Text <> "" Or txt5(6).Text <> "" Or txt6(6).Text <> "" Or txt7(6).Text <> "" Or txt1(7).Text <> "" Or cboHekitai(7).Text <> "" Or txt5(7).Text <> "" Or txt6(7).Text <> "" Or txt7(7).Text <> "" Or txt1(8).Text <> "" Or cboHekitai(8).Text <> "" Or txt5(8).Text <> "" Or txt6(8).Text <> "" Or txt7(8).Text <> "" Or txt1(9).Text <> "" Or cboHekitai(9).Text <> "" Or txt5(9).Text <> "" Or txt6(9).Text <> "" Or txt7(9).Text <> "" Or txt1(10).Text <> "" Or cboHekitai(10).Text <> "" Or txt5(10).Text <> "" Or txt6(10).Text <> "" Or txt7(10).Text <> "" Or txt1(11).Text <> "" Or cboHekitai(11).Text <> "" Or txt5(11).Text <> "" Or txt6(11).Text <> "" Or txt7(11).Text <> "" Then
			' A fifth row that is completely empty, including cboKage and txt8, is reported as a
			' likely wrong row count rather than by pointing at its first blank field.
			If txt1(4).Text = "" And cboHekitai(4).Text = "" And cboKage(4).Text = "" And txt5(4).Text = "" And txt6(4).Text = "" And txt7(4).Text = "" And txt8(4).Text = "" Then
				MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "LESCOM")
				' Val("") yields 0. Text1 is cleared on every rejection path in this method.
				a = Val("")
				Text1.Text = ""
				Exit Sub
			End If
			
			' Required fields are checked row by row, in the order name, wall part, area, azimuth,
			' tilt. For example, with row 0 complete and txt5(1) empty, the checks pass all of row
			' 0, then txt1(1) and cboHekitai(1), and stop at txt5(1) with its message and focus.
			If txt1(0).Text = "" Then
				MsgBox("①の外壁名称が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt1(0).Focus()
				Exit Sub
			End If
			
			If cboHekitai(0).Text = "" Then
				MsgBox("①の壁体部位が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "LESCOM")
				a = Val("")
				Text1.Text = ""
				cboHekitai(0).Focus()
				Exit Sub
			End If
			
			If txt5(0).Text = "" Then
				MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt5(0).Focus()
				Exit Sub
			End If
			
			If txt6(0).Text = "" Then
				MsgBox("①の方位が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt6(0).Focus()
				Exit Sub
			End If
			
			If txt7(0).Text = "" Then
				MsgBox("①の傾斜角が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt7(0).Focus()
				Exit Sub
			End If
			
			If txt1(1).Text = "" Then
				MsgBox("②の外壁名称が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt1(1).Focus()
				Exit Sub
			End If
			
			If cboHekitai(1).Text = "" Then
				MsgBox("②の壁体部位が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "LESCOM")
				a = Val("")
				Text1.Text = ""
				cboHekitai(1).Focus()
				Exit Sub
			End If
			
			If txt5(1).Text = "" Then
				MsgBox("②の面積が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt5(1).Focus()
				Exit Sub
			End If
			
			If txt6(1).Text = "" Then
				MsgBox("②の方位が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt6(1).Focus()
				Exit Sub
			End If
			
			If txt7(1).Text = "" Then
				MsgBox("②の傾斜角が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt7(1).Focus()
				Exit Sub
			End If
			
			If txt1(2).Text = "" Then
				MsgBox("③の外壁名称が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt1(2).Focus()
				Exit Sub
			End If
			
			If cboHekitai(2).Text = "" Then
				MsgBox("③の壁体部位が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "LESCOM")
				a = Val("")
				Text1.Text = ""
				cboHekitai(2).Focus()
				Exit Sub
			End If
			
			If txt5(2).Text = "" Then
				MsgBox("③の面積が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt5(2).Focus()
				Exit Sub
			End If
			
			If txt6(2).Text = "" Then
				MsgBox("③の方位が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt6(2).Focus()
				Exit Sub
			End If
			
			If txt7(2).Text = "" Then
				MsgBox("③の傾斜角が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt7(2).Focus()
				Exit Sub
			End If
			
			If txt1(3).Text = "" Then
				MsgBox("④の外壁名称が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt1(3).Focus()
				Exit Sub
			End If
			
			If cboHekitai(3).Text = "" Then
				MsgBox("④の壁体部位が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "LESCOM")
				a = Val("")
				Text1.Text = ""
				cboHekitai(3).Focus()
				Exit Sub
			End If
			
			If txt5(3).Text = "" Then
				MsgBox("④の面積が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt5(3).Focus()
				Exit Sub
			End If
			
			If txt6(3).Text = "" Then
				MsgBox("④の方位が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt6(3).Focus()
				Exit Sub
			End If
			
			If txt7(3).Text = "" Then
				MsgBox("④の傾斜角が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt7(3).Focus()
				Exit Sub
			End If
			
			If txt1(4).Text = "" Then
				MsgBox("⑤の外壁名称が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt1(4).Focus()
				Exit Sub
			End If
			
			If cboHekitai(4).Text = "" Then
				MsgBox("⑤の壁体部位が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "LESCOM")
				a = Val("")
				Text1.Text = ""
				cboHekitai(4).Focus()
				Exit Sub
			End If
			
			If txt5(4).Text = "" Then
				MsgBox("⑤の面積が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt5(4).Focus()
				Exit Sub
			End If
			
			If txt6(4).Text = "" Then
				MsgBox("⑤の方位が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt6(4).Focus()
				Exit Sub
			End If
			
			If txt7(4).Text = "" Then
				MsgBox("⑤の傾斜角が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "LESCOM")
				a = Val("")
				Text1.Text = ""
				txt7(4).Focus()
				Exit Sub
			Else
				' This is reached only when all 25 required fields in rows 0 to 4 are filled. That
				' means the outer condition was true because some row from 5 to 11 holds data, so
				' no single field is focused.
				MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "LESCOM")
				a = Val("")
				Text1.Text = ""
				Exit Sub
			End If
			
		Else 
			' Here rows 0 to 4 are complete and rows 5 to 11 have no required fields. Stray
			' cboKage or txt8 entries in those extra rows are still rejected.
			If cboKage(5).Text <> "" Or txt8(5).Text <> "" Or cboKage(6).Text <> "" Or txt8(6).Text <> "" Or cboKage(7).Text <> "" Or txt8(7).Text <> "" Or cboKage(8).Text <> "" Or txt8(8).Text <> "" Or cboKage(9).Text <> "" Or txt8(9).Text <> "" Or cboKage(10).Text <> "" Or txt8(10).Text <> "" Or cboKage(11).Text <> "" Or txt8(11).Text <> "" Then
				MsgBox("入力した数より大きい箇所にデータが入力されています。", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "LESCOM")
				a = Val("")
				Text1.Text = ""
				Exit Sub
			End If
		End If
		
		' An absorptance above 1 is rejected; "1" itself passes because the test is strictly
		' greater. Val reads only the leading number and gives 0 for empty or non-numeric text, so
		' a blank passes and "1.2abc" is read as 1.2 and rejected.
		If Val(txt8(0).Text) > 1 Then
			MsgBox("①の日射吸収率が不正な値です", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "LESCOM")
			a = Val("")
			Text1.Text = ""
			txt8(0).Focus()
			Exit Sub
		End If
		
		If Val(txt8(1).Text) > 1 Then
			MsgBox("②の日射吸収率が不正な値です", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "LESCOM")
			a = Val("")
			Text1.Text = ""
			txt8(1).Focus()
			Exit Sub
		End If
		
		If Val(txt8(2).Text) > 1 Then
			MsgBox("③の日射吸収率が不正な値です", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "LESCOM")
			a = Val("")
			Text1.Text = ""
			txt8(2).Focus()
			Exit Sub
		End If
		
		If Val(txt8(3).Text) > 1 Then
			MsgBox("④の日射吸収率が不正な値です", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "LESCOM")
			a = Val("")
			Text1.Text = ""
			txt8(3).Focus()
			Exit Sub
		End If
		
		' This is the last per-row range check. Rows 5 to 11 need none, because their txt8 must
		' already be empty to get this far.
		If Val(txt8(4).Text) > 1 Then
			MsgBox("⑤の日射吸収率が不正な値です", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "LESCOM")
			a = Val("")
			Text1.Text = ""
			txt8(4).Focus()
			Exit Sub
		End If
		
		' This runs only after every check above has passed. It is called before Close, while this
		' form's controls still hold the entered values.
		Call SetGaihekiData()
		Me.Close()
		frmKakuData.Show()
		' lblOK(1) is made visible on the default frmKakuData instance after it has been shown.
		frmKakuData.lblOK(1).Visible = True
	End Sub
	
End Class
