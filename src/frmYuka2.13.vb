' Checks that a ten-row grid of entries on this form is filled in exactly: each of rows 0 to 9
' must have all four fields non-empty, and rows 10 and 11 must be wholly blank. When the check
' passes, the entries go to SetYuka2Data, this form closes and frmKakuData is shown with one of
' its OK labels made visible. When it fails, a warning describes the likely problem and Text1 is
' cleared. Where a single empty field can be singled out, focus also moves there so the user can
' correct it.
Partial Friend Class frmYuka2
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナによって生成されたコード "
#End Region
	''' <summary>
	''' Tyui10 keeps no state of its own. Every decision reads the current Text of the txt1,
	''' cboHekitai, txt4 and txt5 control arrays, so repeated calls on unchanged input give the same
	''' result.
	''' </summary>
	Public Sub Tyui10()
	
		' The guard is true when anything breaks the rule, so the Else at the bottom is the only
		' path that saves. For example, rows 0 to 9 complete but txt4(10) holding "3" makes the
		' condition true through the row-10 test alone, and saving is refused. VB Or does not
		' short-circuit, so all 48 Text values are read every time, and each control array needs
		' at least twelve elements.
		If txt1(0).Text = "" Or cboHekitai(0).Text = "" Or txt4(0).Text = "" Or txt5(0).Text = "" Or txt1(1).Text = "" Or cboHekitai(1).Text = "" Or txt4(1).Text = "" Or txt5(1).Text = "" Or txt1(2).Text = "" Or cboHekitai(2).Text = "" Or txt4(2).Text = "" Or txt5(2).Text = "" Or txt1(3).Text = "" Or cboHekitai(3).Text = "" Or txt4(3).Text = "" Or txt5(3).Text = "" Or txt1(4).Text = "" Or cboHekitai(4).Text = "" Or txt4(4).Text = "" Or txt5(4).Text = "" Or txt1(5).Text = "" Or cboHekitai(5).Text = "" Or txt4(5).Text = "" Or txt5(5).Text = "" Or txt1(6).Text = "" Or cboHekitai(6).Text = "" Or txt4(6).Text = "" Or txt5(6).Text = "" Or txt1(7).Text = "" Or cboHekitai(7).Text = "" Or txt4(7).Text = "" Or txt5(7).Text = "" Or txt1(8).Text = "" Or cboHekitai(8).Text = "" Or txt4(8).Text = "" Or txt5(8).Text = "" Or txt1(9).Text = "" Or cboHekitai(9).Text = "" Or txt4(9).Text = "" Or txt5(9).Text = "" Or txt1(10).Text <> "" Or cboHekitai(10).Text <> "" Or txt4(10).Text <> "" Or txt5(10).Text <> "" Or txt1(11).Text <> "" Or cboHekitai(11).Text <> "" Or txt4(11).Text <> "" Or txt5(11).Text <> "" Then
			' A wholly blank row 9 means fewer than ten rows were entered, so a general count
			' warning is shown instead of pointing at one field. This holds even if an earlier row
			' also has a gap. If row 9 is only partly blank, the walk below finds the first empty
			' field.
			If txt1(9).Text = "" And cboHekitai(9).Text = "" And txt4(9).Text = "" And txt5(9).Text = "" Then
				MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation, "LESCOM")
				Val("")
				
				' Every failure branch clears Text1 the same way, so whatever it held is discarded
				' on each rejected attempt.
				Text1.Text = ""
			Else
				
				' Rows are scanned in order 0 to 9. Within a row the order is floor name, wall
				' member, adjacent space number, then area. Only the first blank field is
				' reported, so the user fixes one field per attempt. The messages number rows from
				' ① for index 0 up to ⑩ for index 9.
				If txt1(0).Text = "" Then
					MsgBox("①の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Val("")
					
					Text1.Text = ""
					' Focus moves to the control the message names, so the next keystroke goes
					' into that field.
					txt1(0).Focus()
				ElseIf cboHekitai(0).Text = "" Then 
					MsgBox("①の壁体部材が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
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
					MsgBox("②の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Val("")
					
					Text1.Text = ""
					txt1(1).Focus()
				ElseIf cboHekitai(1).Text = "" Then 
					MsgBox("②の壁体部材が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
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
					MsgBox("③の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Val("")
					
					Text1.Text = ""
					txt1(2).Focus()
				ElseIf cboHekitai(2).Text = "" Then 
					MsgBox("③の壁体部材が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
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
					MsgBox("④の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Val("")
					
					Text1.Text = ""
					txt1(3).Focus()
				ElseIf cboHekitai(3).Text = "" Then 
					MsgBox("④の壁体部材が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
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
					MsgBox("⑤の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Val("")
					
					Text1.Text = ""
					txt1(4).Focus()
				ElseIf cboHekitai(4).Text = "" Then 
					MsgBox("⑤の壁体部材が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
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
				ElseIf txt1(5).Text = "" Then 
					MsgBox("⑥の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Val("")
					
					Text1.Text = ""
					txt1(5).Focus()
				ElseIf cboHekitai(5).Text = "" Then 
					MsgBox("⑥の壁体部材が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Val("")
					
					Text1.Text = ""
					cboHekitai(5).Focus()
				ElseIf txt4(5).Text = "" Then 
					MsgBox("⑥の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Val("")
					
					Text1.Text = ""
					txt4(5).Focus()
				ElseIf txt5(5).Text = "" Then 
					MsgBox("⑥の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Val("")
					
					Text1.Text = ""
					txt5(5).Focus()
				ElseIf txt1(6).Text = "" Then 
					MsgBox("⑦の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Val("")
					
					Text1.Text = ""
					txt1(6).Focus()
				ElseIf cboHekitai(6).Text = "" Then 
					MsgBox("⑦の壁体部材が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Val("")
					
					Text1.Text = ""
					cboHekitai(6).Focus()
				ElseIf txt4(6).Text = "" Then 
					MsgBox("⑦の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Val("")
					
					Text1.Text = ""
					txt4(6).Focus()
				ElseIf txt5(6).Text = "" Then 
					MsgBox("⑦の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Val("")
					
					Text1.Text = ""
					txt5(6).Focus()
				ElseIf txt1(7).Text = "" Then 
					MsgBox("⑧の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Val("")
					
					Text1.Text = ""
					txt1(7).Focus()
				ElseIf cboHekitai(7).Text = "" Then 
					MsgBox("⑧の壁体部材が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Val("")
					
					Text1.Text = ""
					cboHekitai(7).Focus()
				ElseIf txt4(7).Text = "" Then 
					MsgBox("⑧の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Val("")
					
					Text1.Text = ""
					txt4(7).Focus()
				ElseIf txt5(7).Text = "" Then 
					MsgBox("⑧の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Val("")
					
					Text1.Text = ""
					txt5(7).Focus()
				ElseIf txt1(8).Text = "" Then 
					MsgBox("⑨の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Val("")
					
					Text1.Text = ""
					txt1(8).Focus()
				ElseIf cboHekitai(8).Text = "" Then 
					MsgBox("⑨の壁体部材が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Val("")
					
					Text1.Text = ""
					cboHekitai(8).Focus()
				ElseIf txt4(8).Text = "" Then 
					MsgBox("⑨の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Val("")
					
					Text1.Text = ""
					txt4(8).Focus()
				ElseIf txt5(8).Text = "" Then 
					MsgBox("⑨の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Val("")
					
					Text1.Text = ""
					txt5(8).Focus()
				ElseIf txt1(9).Text = "" Then 
					MsgBox("⑩の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Val("")
					
					Text1.Text = ""
					txt1(9).Focus()
				ElseIf cboHekitai(9).Text = "" Then 
					MsgBox("⑩の壁体部材が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Val("")
					
					Text1.Text = ""
					cboHekitai(9).Focus()
				ElseIf txt4(9).Text = "" Then 
					MsgBox("⑩の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Val("")
					
					Text1.Text = ""
					txt4(9).Focus()
				ElseIf txt5(9).Text = "" Then 
					MsgBox("⑩の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					Val("")
					
					Text1.Text = ""
					txt5(9).Focus()
					
				Else
					' Reaching here means every field of rows 0 to 9 is filled. The guard can then
					' only have fired because row 10 or row 11 holds data, which is why the
					' message speaks of data beyond the entered count. No control is focused
					' because several fields may be at fault.
					MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
					Val("")
					
					Text1.Text = ""
				End If
			End If
		Else
			' SetYuka2Data runs while this form is still open, and only after rows 0 to 9 are
			' complete and rows 10 and 11 are blank.
			Call SetYuka2Data()
			
			Me.Close()
			' The same frmKakuData reference that is shown here is the one whose label is changed
			' next.
			frmKakuData.Show()
			
			' lblOK(7) is made visible only on this success path, so on frmKakuData it appears
			' only after this form's data passed the check.
			frmKakuData.lblOK(7).Visible = True
			
		End If
		
	End Sub
End Class
