' Checks the wall entry grid and, only when every check passes, hands over to frmKakuData. The
' grid is a set of parallel control arrays indexed 0 to 11: txt1, cboHekitai, txt5, txt6 and txt7
' (name, wall part, area, orientation, tilt angle by the messages), plus cboKage and txt8 (solar
' absorptance). Rows 0 to 5 must be filled in and rows 6 to 11 must stay empty. Tyui6 applies
' these rules in a fixed order and stops at the first failure with a message box, clearing Text1
' and usually focusing the offending control.
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.FileIO
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic.Compatibility

Partial Friend Class frmGaiheki
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
#End Region 
	
	
	''' <summary>
	''' Three stages run in order: a required-field and extra-row test on the main columns, then an
	''' extra-row test on cboKage and txt8, then a range check on txt8 for rows 0 to 5. A later
	''' stage is reached only when every earlier one found nothing.
	''' </summary>
	Public Sub Tyui6()
		Dim Vbval As Object
		' True when any of the five main fields in rows 0 to 5 is empty, or any of them in rows 6
		' to 11 holds text. cboKage and txt8 are not part of this test, so stray text in those two
		' columns of rows 6 to 11 is caught later, at the ElseIf branch. Example: rows 0 to 5 are
		' complete but txt5(7) is "12", so this is true and control ends at the final Else below.
		If (txt1(0).Text = "" Or cboHekitai(0).Text = "" Or txt5(0).Text = "" Or txt6(0).Text = "" Or txt7(0).Text = "") Or (txt1(1).Text = "" Or cboHekitai(1).Text = "" Or txt5(1).Text = "" Or txt6(1).Text = "" Or txt7(1).Text = "") Or (txt1(2).Text = "" Or cboHekitai(2).Text = "" Or txt5(2).Text = "" Or txt6(2).Text = "" Or txt7(2).Text = "") Or (txt1(3).Text = "" Or cboHekitai(3).Text = "" Or txt5(3).Text = "" Or txt6(3).Text = "" Or txt7(3).Text = "") Or (txt1(4).Text = "" Or cboHekitai(4).Text = "" Or txt5(4).Text = "" Or txt6(4).Text = "" Or txt7(4).Text = "") Or (txt1(5).Text = "" Or cboHekitai(5).Text = "" Or txt5(5).Text = "" Or txt6(5).Text = "" Or txt7(5).Text = "") Or (txt1(6).Text <> "" Or cboHekitai(6).Text <> "" Or txt5(6).Text <> "" Or txt6(6).Text <> "" Or txt7(6).Text <> "") Or (txt1(7).Text <> "" Or cboHekitai(7).Text <> "" Or txt5(7).Text <> "" Or txt6(7).Text <> "" Or txt7(7).Text <> "") Or (txt1(8).Text <> "" Or cboHekitai(8).Text <> "" Or txt5(8).Text <> "" Or txt6(8).Text <> "" Or txt7(8).Text <> "") Or (txt1(9).Text <> "" Or cboHekitai(9).Text <> "" Or txt5(9).Text <> "" Or txt6(9).Text <> "" Or txt7(9).Text <> "") Or (txt1(10).Text <> "" Or cboHekitai(10).Text <> "" Or txt5(10).Text <> "" Or txt6(10).Text <> "" Or txt7(10).Text <> "") Or (txt1(11).Text <> "" Or cboHekitai(11).Text <> "" Or txt5(11).Text <> "" Or txt6(11).Text <> "" Or txt7(11).Text <> "") Then
			' A completely blank row 5, including cboKage(5) and txt8(5), is treated as the user
			' having entered fewer rows than expected. Only a general warning is shown here, with
			' no field focused. If even one of those seven controls has text, the per-field checks
			' run instead.
			If (txt1(5).Text = "" And cboHekitai(5).Text = "" And cboKage(5).Text = "" And txt5(5).Text = "" And txt6(5).Text = "" And txt7(5).Text = "" And txt8(5).Text = "") Then
				
				MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation, "LESCOM")
				Vbval = Val("")
				
				' Every failure path clears Text1 before leaving, so Text1 never keeps an old
				' value after a rejected attempt.
				Text1.Text = ""
			Else
				' Fields are checked row by row and, within a row, in the order name, wall part,
				' area, orientation, tilt. Only the first empty one is reported and focused.
				' Example: if row 2's area and row 4's name are both empty, only the ③ area
				' message appears.
				If txt1(0).Text = "" Then
					MsgBox("①の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Vbval = Val("")
					
					Text1.Text = ""
					txt1(0).Focus()
					Exit Sub
				ElseIf cboHekitai(0).Text = "" Then 
					MsgBox("①の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Vbval = Val("")
					
					Text1.Text = ""
					cboHekitai(0).Focus()
					Exit Sub
				ElseIf txt5(0).Text = "" Then 
					MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Vbval = Val("")
					
					Text1.Text = ""
					txt5(0).Focus()
					Exit Sub
				ElseIf txt6(0).Text = "" Then 
					MsgBox("①の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Vbval = Val("")
					
					Text1.Text = ""
					txt6(0).Focus()
					Exit Sub
				ElseIf txt7(0).Text = "" Then 
					MsgBox("①の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Vbval = Val("")
					
					Text1.Text = ""
					txt7(0).Focus()
					Exit Sub
				ElseIf txt1(1).Text = "" Then 
					MsgBox("②の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Vbval = Val("")
					
					Text1.Text = ""
					txt1(1).Focus()
					Exit Sub
				ElseIf cboHekitai(1).Text = "" Then 
					MsgBox("②の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Vbval = Val("")
					
					Text1.Text = ""
					cboHekitai(1).Focus()
					Exit Sub
				ElseIf txt5(1).Text = "" Then 
					MsgBox("②の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Vbval = Val("")
					
					Text1.Text = ""
					txt5(1).Focus()
					Exit Sub
				ElseIf txt6(1).Text = "" Then 
					MsgBox("②の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Vbval = Val("")
					
					Text1.Text = ""
					txt6(1).Focus()
					Exit Sub
				ElseIf txt7(1).Text = "" Then 
					MsgBox("②の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Vbval = Val("")
					
					Text1.Text = ""
					txt7(1).Focus()
					Exit Sub
				ElseIf txt1(2).Text = "" Then 
					MsgBox("③の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Vbval = Val("")
					
					Text1.Text = ""
					txt1(2).Focus()
					Exit Sub
				ElseIf cboHekitai(2).Text = "" Then 
					MsgBox("③の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Vbval = Val("")
					
					Text1.Text = ""
					cboHekitai(2).Focus()
					Exit Sub
				ElseIf txt5(2).Text = "" Then 
					MsgBox("③の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Vbval = Val("")
					
					Text1.Text = ""
					txt5(2).Focus()
					Exit Sub
				ElseIf txt6(2).Text = "" Then 
					MsgBox("③の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Vbval = Val("")
					
					Text1.Text = ""
					txt6(2).Focus()
					Exit Sub
				ElseIf txt7(2).Text = "" Then 
					MsgBox("③の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Vbval = Val("")
					
					Text1.Text = ""
					txt7(2).Focus()
					Exit Sub
				ElseIf txt1(3).Text = "" Then 
					MsgBox("④の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Vbval = Val("")
					
					Text1.Text = ""
					txt1(3).Focus()
					Exit Sub
				ElseIf cboHekitai(3).Text = "" Then 
					MsgBox("④の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Vbval = Val("")
					
					Text1.Text = ""
					cboHekitai(3).Focus()
					Exit Sub
				ElseIf txt5(3).Text = "" Then 
					MsgBox("④の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Vbval = Val("")
					
					Text1.Text = ""
					txt5(3).Focus()
					Exit Sub
				ElseIf txt6(3).Text = "" Then 
					MsgBox("④の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Vbval = Val("")
					
					Text1.Text = ""
					txt6(3).Focus()
					Exit Sub
				ElseIf txt7(3).Text = "" Then 
					MsgBox("④の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Vbval = Val("")
					
					Text1.Text = ""
					txt7(3).Focus()
					Exit Sub
				ElseIf txt1(4).Text = "" Then 
					MsgBox("⑤の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Vbval = Val("")
					
					Text1.Text = ""
					txt1(4).Focus()
					Exit Sub
				ElseIf cboHekitai(4).Text = "" Then 
					MsgBox("⑤の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Vbval = Val("")
					
					Text1.Text = ""
					cboHekitai(4).Focus()
					Exit Sub
				ElseIf txt5(4).Text = "" Then 
					MsgBox("⑤の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Vbval = Val("")
					
					Text1.Text = ""
					txt5(4).Focus()
					Exit Sub
				ElseIf txt6(4).Text = "" Then 
					MsgBox("⑤の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Vbval = Val("")
					
					Text1.Text = ""
					txt6(4).Focus()
					Exit Sub
				ElseIf txt7(4).Text = "" Then 
					MsgBox("⑤の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Vbval = Val("")
					
					Text1.Text = ""
					txt7(4).Focus()
					Exit Sub
				ElseIf txt1(5).Text = "" Then 
					MsgBox("⑥の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Vbval = Val("")
					
					Text1.Text = ""
					txt1(5).Focus()
					Exit Sub
				ElseIf cboHekitai(5).Text = "" Then 
					MsgBox("⑥の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Vbval = Val("")
					
					Text1.Text = ""
					cboHekitai(5).Focus()
					Exit Sub
				ElseIf txt5(5).Text = "" Then 
					MsgBox("⑥の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Vbval = Val("")
					
					Text1.Text = ""
					txt5(5).Focus()
					Exit Sub
				ElseIf txt6(5).Text = "" Then 
					MsgBox("⑥の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Vbval = Val("")
					
					Text1.Text = ""
					txt6(5).Focus()
					Exit Sub
				ElseIf txt7(5).Text = "" Then 
					MsgBox("⑥の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Vbval = Val("")
					
					Text1.Text = ""
					txt7(5).Focus()
					Exit Sub
					
				Else
					' Reached when rows 0 to 5 are all complete. The outer condition must then
					' have been true only because a main field in rows 6 to 11 holds text. No
					' control is focused, since the offending row is not identified.
					MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
					Vbval = Val("")
					
					Text1.Text = ""
				End If
			End If
		ElseIf (cboKage(6).Text <> "" Or txt8(6).Text <> "") Or (cboKage(7).Text <> "" Or txt8(7).Text <> "") Or (cboKage(8).Text <> "" Or txt8(8).Text <> "") Or (cboKage(9).Text <> "" Or txt8(9).Text <> "") Or (cboKage(10).Text <> "" Or txt8(10).Text <> "") Or (cboKage(11).Text <> "" Or txt8(11).Text <> "") Then 
			MsgBox("入力した数より大きい箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
			Vbval = Val("")
			
			Text1.Text = ""
		Else
			' Val reads the leading number of the text. Empty or non-numeric text gives 0 and
			' passes, and "1" passes because the test is strictly greater than 1. "1.2" fails and
			' focuses that row's txt8. Rows are checked from 0 upward, and the first bad one is
			' reported.
			If Val(txt8(0).Text) > 1 Then
				MsgBox("①の日射吸収率が不正な値です", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
				Vbval = Val("")
				
				Text1.Text = ""
				txt8(0).Focus()
				Exit Sub
			ElseIf Val(txt8(1).Text) > 1 Then 
				MsgBox("②の日射吸収率が不正な値です", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
				Vbval = Val("")
				
				Text1.Text = ""
				txt8(1).Focus()
				Exit Sub
			ElseIf Val(txt8(2).Text) > 1 Then 
				MsgBox("③の日射吸収率が不正な値です", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
				Vbval = Val("")
				
				Text1.Text = ""
				txt8(2).Focus()
				Exit Sub
			ElseIf Val(txt8(3).Text) > 1 Then 
				MsgBox("④の日射吸収率が不正な値です", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
				Vbval = Val("")
				
				Text1.Text = ""
				txt8(3).Focus()
				Exit Sub
			ElseIf Val(txt8(4).Text) > 1 Then 
				MsgBox("⑤の日射吸収率が不正な値です", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
				Vbval = Val("")
				
				Text1.Text = ""
				txt8(4).Focus()
				Exit Sub
			ElseIf Val(txt8(5).Text) > 1 Then 
				MsgBox("⑥の日射吸収率が不正な値です", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
				Vbval = Val("")
				
				Text1.Text = ""
				txt8(5).Focus()
				Exit Sub
				
			Else
				' SetGaihekiData is called before Me.Close, so it runs while this form and its
				' controls are still open.
				SetGaihekiData()
				Me.Close()
				
				frmKakuData.Show()
				
				' The flag is set on frmKakuData after Show, on the same default instance that was
				' just displayed.
				frmKakuData.lblOK(1).Visible = True
			End If
		End If
	End Sub
End Class
