' Checks a block of up to twelve partition rows before they are saved. Each row has a name (txt1),
' an adjacent space number (txt4), an area (txt5) and a heat transmission coefficient (txt6).
' Tyui2 accepts exactly two filled rows and Tyui3 exactly three. On failure the form shows one
' warning, clears Text1 and focuses the first blank field when there is one. On success it stores
' the data, closes this form and reopens frmKakuData with lblOK(11) shown.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmMajikiri3
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' The condition passes only when every field of rows 0 and 1 is non-empty and every field of
	''' rows 2 through 11 is empty. Any other mix, even a single stray character in row 11, sends
	''' control to the warning branch.
	''' </summary>
	Sub Tyui2()
		Dim FlexSa As Object
		
		If txt1(0).Text = "" Or txt4(0).Text = "" Or txt5(0).Text = "" Or txt6(0).Text = "" Or txt1(1).Text = "" Or txt4(1).Text = "" Or txt5(1).Text = "" Or txt6(1).Text = "" Or txt1(2).Text <> "" Or txt4(2).Text <> "" Or txt5(2).Text <> "" Or txt6(2).Text <> "" Or txt1(3).Text <> "" Or txt4(3).Text <> "" Or txt5(3).Text <> "" Or txt6(3).Text <> "" Or txt1(4).Text <> "" Or txt4(4).Text <> "" Or txt5(4).Text <> "" Or txt6(4).Text <> "" Or txt1(5).Text <> "" Or txt4(5).Text <> "" Or txt5(5).Text <> "" Or txt6(5).Text <> "" Or txt1(6).Text <> "" Or txt4(6).Text <> "" Or txt5(6).Text <> "" Or txt6(6).Text <> "" Or txt1(7).Text <> "" Or txt4(7).Text <> "" Or txt5(7).Text <> "" Or txt6(7).Text <> "" Or txt1(8).Text <> "" Or txt4(8).Text <> "" Or txt5(8).Text <> "" Or txt6(8).Text <> "" Or txt1(9).Text <> "" Or txt4(9).Text <> "" Or txt5(9).Text <> "" Or txt6(9).Text <> "" Or txt1(10).Text <> "" Or txt4(10).Text <> "" Or txt5(10).Text <> "" Or txt6(10).Text <> "" Or txt1(11).Text <> "" Or txt4(11).Text <> "" Or txt5(11).Text <> "" Or txt6(11).Text <> "" Then
			' This test comes first, so a completely empty row 1 gets the count warning even when
			' row 0 also has blanks. For example, filling only row 0 shows "数が間違っている可能性があります"
			' rather than a field-specific message.
			If txt1(1).Text = "" And txt4(1).Text = "" And txt5(1).Text = "" And txt6(1).Text = "" Then
				MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation, "LESCOM")
				FlexSa = Val("")
				Text1.Text = ""
			ElseIf txt1(0).Text = "" Then 
				MsgBox("①の薄い間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				FlexSa = Val("")
				Text1.Text = ""
				txt1(0).Focus()
			ElseIf txt4(0).Text = "" Then 
				MsgBox("①の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				FlexSa = Val("")
				Text1.Text = ""
				txt4(0).Focus()
			ElseIf txt5(0).Text = "" Then 
				MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				FlexSa = Val("")
				Text1.Text = ""
				txt5(0).Focus()
			ElseIf txt6(0).Text = "" Then 
				MsgBox("①の熱貫流率が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				FlexSa = Val("")
				Text1.Text = ""
				txt6(0).Focus()
			ElseIf txt1(1).Text = "" Then 
				MsgBox("②の薄い間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				FlexSa = Val("")
				Text1.Text = ""
				txt1(1).Focus()
			ElseIf txt4(1).Text = "" Then 
				MsgBox("②の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				FlexSa = Val("")
				Text1.Text = ""
				txt4(1).Focus()
			ElseIf txt5(1).Text = "" Then 
				MsgBox("②の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				FlexSa = Val("")
				Text1.Text = ""
				txt5(1).Focus()
			ElseIf txt6(1).Text = "" Then 
				MsgBox("②の熱貫流率が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				FlexSa = Val("")
				Text1.Text = ""
				txt6(1).Focus()
			Else
				' This is reached when rows 0 and 1 are complete but some field in row 2 or later
				' holds text, meaning data lies beyond the entered count.
				MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
				FlexSa = Val("")
				Text1.Text = ""
			End If
		Else
			' SetMajikiri3Data is called before Me.Close, so it runs while this form is still
			' open. The data form is shown and its lblOK(11) label is made visible only on this
			' success path.
			Call SetMajikiri3Data()
			
			Me.Close()
			frmKakuData.Show()
			frmKakuData.lblOK(11).Visible = True
		End If
	End Sub
	''' <summary>
	''' This applies the same rule as Tyui2 for a count of three. Rows 0 to 2 must be fully filled
	''' and rows 3 to 11 fully empty.
	''' </summary>
	Sub Tyui3()
		Dim FlexSa As Object
		
		If txt1(0).Text = "" Or txt4(0).Text = "" Or txt5(0).Text = "" Or txt6(0).Text = "" Or txt1(1).Text = "" Or txt4(1).Text = "" Or txt5(1).Text = "" Or txt6(1).Text = "" Or txt1(2).Text = "" Or txt4(2).Text = "" Or txt5(2).Text = "" Or txt6(2).Text = "" Or txt1(3).Text <> "" Or txt4(3).Text <> "" Or txt5(3).Text <> "" Or txt6(3).Text <> "" Or txt1(4).Text <> "" Or txt4(4).Text <> "" Or txt5(4).Text <> "" Or txt6(4).Text <> "" Or txt1(5).Text <> "" Or txt4(5).Text <> "" Or txt5(5).Text <> "" Or txt6(5).Text <> "" Or txt1(6).Text <> "" Or txt4(6).Text <> "" Or txt5(6).Text <> "" Or txt6(6).Text <> "" Or txt1(7).Text <> "" Or txt4(7).Text <> "" Or txt5(7).Text <> "" Or txt6(7).Text <> "" Or txt1(8).Text <> "" Or txt4(8).Text <> "" Or txt5(8).Text <> "" Or txt6(8).Text <> "" Or txt1(9).Text <> "" Or txt4(9).Text <> "" Or txt5(9).Text <> "" Or txt6(9).Text <> "" Or txt1(10).Text <> "" Or txt4(10).Text <> "" Or txt5(10).Text <> "" Or txt6(10).Text <> "" Or txt1(11).Text <> "" Or txt4(11).Text <> "" Or txt5(11).Text <> "" Or txt6(11).Text <> "" Then
			' A wholly empty row 2 is treated as a count mismatch ahead of any per-field check. If
			' row 2 is only partly filled, the chain below reports its first blank field.
			If txt1(2).Text = "" And txt4(2).Text = "" And txt5(2).Text = "" And txt6(2).Text = "" Then
				MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation, "LESCOM")
				FlexSa = Val("")
				Text1.Text = ""
			ElseIf txt1(0).Text = "" Then 
				MsgBox("①の薄い間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				FlexSa = Val("")
				Text1.Text = ""
				txt1(0).Focus()
			ElseIf txt4(0).Text = "" Then 
				MsgBox("①の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				FlexSa = Val("")
				Text1.Text = ""
				txt4(0).Focus()
			ElseIf txt5(0).Text = "" Then 
				MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				FlexSa = Val("")
				Text1.Text = ""
				txt5(0).Focus()
			ElseIf txt6(0).Text = "" Then 
				MsgBox("①の熱貫流率が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				FlexSa = Val("")
				Text1.Text = ""
				txt6(0).Focus()
			ElseIf txt1(1).Text = "" Then 
				MsgBox("②の薄い間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				FlexSa = Val("")
				Text1.Text = ""
				txt1(1).Focus()
			ElseIf txt4(1).Text = "" Then 
				MsgBox("②の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				FlexSa = Val("")
				Text1.Text = ""
				txt4(1).Focus()
			ElseIf txt5(1).Text = "" Then 
				MsgBox("②の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				FlexSa = Val("")
				Text1.Text = ""
				txt5(1).Focus()
			ElseIf txt6(1).Text = "" Then 
				MsgBox("②の熱貫流率が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				FlexSa = Val("")
				Text1.Text = ""
				txt6(1).Focus()
			ElseIf txt1(2).Text = "" Then 
				MsgBox("③の薄い間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				FlexSa = Val("")
				Text1.Text = ""
				txt1(2).Focus()
			ElseIf txt4(2).Text = "" Then 
				MsgBox("③の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				FlexSa = Val("")
				Text1.Text = ""
				txt4(2).Focus()
			ElseIf txt5(2).Text = "" Then 
				MsgBox("③の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				FlexSa = Val("")
				Text1.Text = ""
				txt5(2).Focus()
			ElseIf txt6(2).Text = "" Then 
				MsgBox("③の熱貫流率が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				FlexSa = Val("")
				Text1.Text = ""
				txt6(2).Focus()
			Else
				' This is reached when rows 0 to 2 are complete but text sits in row 3 or later.
				MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
				FlexSa = Val("")
				Text1.Text = ""
			End If
		Else
			' On success the steps match Tyui2: data is stored first, then the form closes and
			' frmKakuData is reopened with lblOK(11) visible.
			Call SetMajikiri3Data()
			
			Me.Close()
			frmKakuData.Show()
			frmKakuData.lblOK(11).Visible = True
		End If
	End Sub
End Class
