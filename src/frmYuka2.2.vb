' Checks the floor input grid, where only row 0 may hold data and it must be complete, then saves
' the data and returns control to frmKakuData.
Partial Friend Class frmYuka2
	Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナで生成されたコード "
#End Region
	
	'//-----------------------------------------------------------------------
	'// 項目名 : 床入力

	'//-----------------------------------------------------------------------
	Public Sub Tyui1()
		
		' Validation passes only when all four fields of row 0 are filled and every field in rows
		' 1 through 11 is blank. Any blank in row 0, or any filled cell in a later row, goes to
		' the error branch.
		If txt1(0).Text = "" Or cboHekitai(0).Text = "" Or txt4(0).Text = "" Or txt5(0).Text = "" Or txt1(1).Text <> "" Or cboHekitai(1).Text <> "" Or txt4(1).Text <> "" Or txt5(1).Text <> "" Or txt1(2).Text <> "" Or cboHekitai(2).Text <> "" Or txt4(2).Text <> "" Or txt5(2).Text <> "" Or txt1(3).Text <> "" Or cboHekitai(3).Text <> "" Or txt4(3).Text <> "" Or txt5(3).Text <> "" Or txt1(4).Text <> "" Or cboHekitai(4).Text <> "" Or txt4(4).Text <> "" Or txt5(4).Text <> "" Or txt1(5).Text <> "" Or cboHekitai(5).Text <> "" Or txt4(5).Text <> "" Or txt5(5).Text <> "" Or txt1(6).Text <> "" Or cboHekitai(6).Text <> "" Or txt4(6).Text <> "" Or txt5(6).Text <> "" Or txt1(7).Text <> "" Or cboHekitai(7).Text <> "" Or txt4(7).Text <> "" Or txt5(7).Text <> "" Or txt1(8).Text <> "" Or cboHekitai(8).Text <> "" Or txt4(8).Text <> "" Or txt5(8).Text <> "" Or txt1(9).Text <> "" Or cboHekitai(9).Text <> "" Or txt4(9).Text <> "" Or txt5(9).Text <> "" Or txt1(10).Text <> "" Or cboHekitai(10).Text <> "" Or txt4(10).Text <> "" Or txt5(10).Text <> "" Or txt1(11).Text <> "" Or cboHekitai(11).Text <> "" Or txt4(11).Text <> "" Or txt5(11).Text <> "" Then 
			Dim result As Object
			
			' Gaps in row 0 are reported one at a time in field order, and focus moves to the
			' first empty control.
			If txt1(0).Text = "" Then 
				MsgBox("①の床名称が入力されていません。", 48, "LESCOM")
				result = Val("")
				Text1.Text = ""
				txt1(0).Focus()
			ElseIf cboHekitai(0).Text = "" Then 
				MsgBox("①の壁体部材が選択されていません。", 48, "LESCOM")
				result = Val("")
				Text1.Text = ""
				cboHekitai(0).Focus()
			ElseIf txt4(0).Text = "" Then 
				MsgBox("①の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
				result = Val("")
				Text1.Text = ""
				txt4(0).Focus()
			ElseIf txt5(0).Text = "" Then 
				MsgBox("①の面積が入力されていません。", 48, "LESCOM")
				result = Val("")
				Text1.Text = ""
				txt5(0).Focus()
			Else
				' This branch is reached only when row 0 is complete, so the fault lies in rows 1
				' to 11. No control gets focus here.
				MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", 48, "LESCOM")
				result = Val("")
				Text1.Text = ""
			End If
		Else
			
			' SetYuka2Data runs only after validation, so it always sees a full row 0 and empty
			' rows 1 to 11.
			SetYuka2Data()
			
			Close()
			frmKakuData.Show()
			' lblOK(7) on frmKakuData is made visible only on this successful path.
			frmKakuData.lblOK(7).Visible = True
		End If
	End Sub
End Class
