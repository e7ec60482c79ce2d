' Edits up to four floor rows for the DataTable record at TargetRec1, each row made of a txt1
' name, a txt2 area, a wall chosen in cboHekitai and a txt5 area, plus a row count typed into
' Text1. Load fills the four combo boxes from PSD(Hekitai.Name, n), numbering the items from 1.
' Command15 reads the count and hands control to Tyui1 to Tyui4, which check that exactly that
' many leading rows are complete and the rest are blank. On success they call SetDomayukaData,
' close the form, show frmKakuData and make lblOK(8) visible; on failure they show a message and
' clear the count. Command1 clears the stored record after a Yes/No prompt, and Command1,
' Command15 and Button1 all finish by applying one fixed picture-box layout to frmKakuData.
Option Strict Off
Option Explicit On
Friend Class frmDomaYuka
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Copies the controls into the TargetRec1 column of DataTable, then derives DomaHeki1 to
	''' DomaHeki4 at index Rec from the stored wall indexes. Only Tyui1 to Tyui4 call it, and only
	''' after their checks pass. It reads the controls, so it must run before Me.Close in those
	''' callers. Rows map to fixed column sets: control index 0 goes to the ...1 columns, index 3 to
	''' the ...4 columns.
	''' </summary>
	Sub SetDomayukaData()
		DataTable(DomaYuk.DYkNM1, TargetRec1) = txt1.Item(0).Text 'データをテーブルへ書き込む
		DataTable(DomaYuk.DYkArea1, TargetRec1) = txt2.Item(0).Text
		' SelectedIndex is stored, not the item text; it is -1 when no wall is chosen, which is
		' also the value Command1 writes when it clears the record.
		DataTable(DomaYuk.DYkHekiNo1, TargetRec1) = cboHekitai.Item(0).SelectedIndex
		DataTable(DomaYuk.DYkHekiMenseki1, TargetRec1) = txt5.Item(0).Text
		DataTable(DomaYuk.DYkNM2, TargetRec1) = txt1.Item(1).Text
		DataTable(DomaYuk.DYkArea2, TargetRec1) = txt2.Item(1).Text
		DataTable(DomaYuk.DYkHekiNo2, TargetRec1) = cboHekitai.Item(1).SelectedIndex
		DataTable(DomaYuk.DYkHekiMenseki2, TargetRec1) = txt5.Item(1).Text
		DataTable(DomaYuk.DYkNM3, TargetRec1) = txt1.Item(2).Text
		DataTable(DomaYuk.DYkArea3, TargetRec1) = txt2.Item(2).Text
		DataTable(DomaYuk.DYkHekiNo3, TargetRec1) = cboHekitai.Item(2).SelectedIndex
		DataTable(DomaYuk.DYkHekiMenseki3, TargetRec1) = txt5.Item(2).Text
		DataTable(DomaYuk.DYkNM4, TargetRec1) = txt1.Item(3).Text
		DataTable(DomaYuk.DYkArea4, TargetRec1) = txt2.Item(3).Text
		DataTable(DomaYuk.DYkHekiNo4, TargetRec1) = cboHekitai.Item(3).SelectedIndex
		DataTable(DomaYuk.DYkHekiMenseki4, TargetRec1) = txt5.Item(3).Text
		' The count text from Text1 is stored as typed, for example "2".
		DataTable(DomaYuk.DYkNMKosu, TargetRec1) = Text1.Text
		' A stored -1 means no wall, so DomaHeki1 gets an empty string. Otherwise, with the third
		' combo item chosen, the stored index is 2 and DomaHeki1 becomes 3, which matches the "3:
		' " prefix Load gives that item.
		If DataTable(DomaYuk.DYkHekiNo1, TargetRec1) = - 1 Then
			DomaHeki1(Rec) = "" '床データより壁体名称を取得する　DomaHeki1  為の前段
		Else
			DomaHeki1(Rec) = DataTable(DomaYuk.DYkHekiNo1, TargetRec1) + 1 '床データ（壁体選択）は０から始まるが壁体データは１から始まる為の補正
		End If
		' The same -1 test and +1 shift is applied to each of rows 2 to 4.
		If DataTable(DomaYuk.DYkHekiNo2, TargetRec1) = - 1 Then
			DomaHeki2(Rec) = ""
		Else
			DomaHeki2(Rec) = DataTable(DomaYuk.DYkHekiNo2, TargetRec1) + 1 '床データ（壁体選択）は０から始まるが壁体データは１から始まる為の補正
		End If 
		If DataTable(DomaYuk.DYkHekiNo3, TargetRec1) = - 1 Then
			DomaHeki3(Rec) = ""
		Else
			DomaHeki3(Rec) = DataTable(DomaYuk.DYkHekiNo3, TargetRec1) + 1 '床データ（壁体選択）は０から始まるが壁体データは１から始まる為の補正
		End If 
		If DataTable(DomaYuk.DYkHekiNo4, TargetRec1) = - 1 Then
			DomaHeki4(Rec) = ""
		Else
			DomaHeki4(Rec) = DataTable(DomaYuk.DYkHekiNo4, TargetRec1) + 1 '床データ（壁体選択）は０から始まるが壁体データは１から始まる為の補正
		End If 
	End Sub
	
	''' <summary>
	''' Validation for a count of 1: row 0 must have a name, a wall and a txt5 area, and rows 1 to 3
	''' must be fully blank. txt2 is not checked here. Messages are tested in field order, so only
	''' the first problem is reported, and focus moves to that field.
	''' </summary>
	Sub Tyui1()
		' The outer test is true when any row-0 field is blank or any field in a later row holds
		' text. VB's Or evaluates every operand here.
		If txt1.Item(0).Text = "" Or cboHekitai.Item(0).Text = "" Or txt5.Item(0).Text = "" Or txt1.Item(1).Text <> "" Or cboHekitai.Item(1).Text <> "" Or txt5.Item(1).Text <> "" Or txt1.Item(2).Text <> "" Or cboHekitai.Item(2).Text <> "" Or txt5.Item(2).Text <> "" Or txt1.Item(3).Text <> "" Or cboHekitai.Item(3).Text <> "" Or txt5.Item(3).Text <> "" Then
			Dim Dum As Object
			If txt1.Item(0).Text = "" Then
				MsgBox("①の土間床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dum = Val("")
				' Every failure clears Text1, so the user must retype the count before Command15
				' will dispatch again. text1_TextChanged returns at once on empty text, so no
				' second message appears.
				Text1.Text = ""
				txt1.Item(0).Focus()
			ElseIf cboHekitai.Item(0).Text = "" Then 
				MsgBox("①の壁体名称が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dum = Val("")
				Text1.Text = ""
				cboHekitai.Item(0).Focus()
			ElseIf txt5.Item(0).Text = "" Then 
				MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dum = Val("")
				Text1.Text = ""
				txt5.Item(0).Focus()
			Else 
				' Reached when row 0 is complete but some field in rows 1 to 3 holds text.
				MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
				Dum = Val("")
				Text1.Text = ""
			End If 
		Else
			' The order matters: the controls are saved first, and only then does the form close
			' and frmKakuData get its lblOK(8) marker.
			SetDomayukaData()
			Me.Close()
			frmKakuData.Show()
			frmKakuData.lblOK.Item(8).Visible = True
		End If
	End Sub
	
	''' <summary>
	''' Validation for a count of 2: rows 0 and 1 must be complete, and rows 2 and 3 must be blank.
	''' The checks run in the same order as in Tyui1, with one extra test placed first.
	''' </summary>
	Sub Tyui2()
		If txt1.Item(0).Text = "" Or cboHekitai.Item(0).Text = "" Or txt5.Item(0).Text = "" Or txt1.Item(1).Text = "" Or cboHekitai.Item(1).Text = "" Or txt5.Item(1).Text = "" Or txt1.Item(2).Text <> "" Or cboHekitai.Item(2).Text <> "" Or txt5.Item(2).Text <> "" Or txt1.Item(3).Text <> "" Or cboHekitai.Item(3).Text <> "" Or txt5.Item(3).Text <> "" Then
			Dim Dum As Object
			' A fully blank row 1 is reported as a likely wrong count before any single field is
			' checked. For example, with count "2", row 0 filled and row 1 empty, only this
			' message appears, even if row 0 is also incomplete.
			If txt1.Item(1).Text = "" And cboHekitai.Item(1).Text = "" And txt5.Item(1).Text = "" Then
				MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation, "LESCOM")
				Dum = Val("")
				Text1.Text = ""
			ElseIf txt1.Item(0).Text = "" Then 
				MsgBox("①の土間床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dum = Val("")
				Text1.Text = ""
				txt1.Item(0).Focus()
			ElseIf cboHekitai.Item(0).Text = "" Then 
				MsgBox("①の壁体名称が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dum = Val("")
				Text1.Text = ""
				cboHekitai.Item(0).Focus()
			ElseIf txt5.Item(0).Text = "" Then 
				MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dum = Val("")
				Text1.Text = ""
				txt5.Item(0).Focus()
			ElseIf txt1.Item(1).Text = "" Then 
				MsgBox("②の土間床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dum = Val("")
				Text1.Text = ""
				txt1.Item(1).Focus()
			ElseIf cboHekitai.Item(1).Text = "" Then 
				MsgBox("②の壁体名称が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dum = Val("")
				Text1.Text = ""
				cboHekitai.Item(1).Focus()
			ElseIf txt5.Item(1).Text = "" Then 
				MsgBox("②の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dum = Val("")
				Text1.Text = ""
				txt5.Item(1).Focus()
			Else 
				MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
				Dum = Val("")
				Text1.Text = ""
			End If 
		Else
			SetDomayukaData()
			Me.Close()
			frmKakuData.Show()
			frmKakuData.lblOK.Item(8).Visible = True
		End If
	End Sub
	
	''' <summary>
	''' Validation for a count of 3 follows the Tyui2 pattern. Rows 0 to 2 must be complete and row
	''' 3 blank, and a fully blank row 2 is reported first as a possible wrong count.
	''' </summary>
	Sub Tyui3()
		If txt1.Item(0).Text = "" Or cboHekitai.Item(0).Text = "" Or txt5.Item(0).Text = "" Or txt1.Item(1).Text = "" Or cboHekitai.Item(1).Text = "" Or txt5.Item(1).Text = "" Or txt1.Item(2).Text = "" Or cboHekitai.Item(2).Text = "" Or txt5.Item(2).Text = "" Or txt1.Item(3).Text <> "" Or cboHekitai.Item(3).Text <> "" Or txt5.Item(3).Text <> "" Then
			Dim Dum As Object
			If txt1.Item(2).Text = "" And cboHekitai.Item(2).Text = "" And txt5.Item(2).Text = "" Then
				MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation, "LESCOM")
				Dum = Val("")
				Text1.Text = ""
			ElseIf txt1.Item(0).Text = "" Then 
				MsgBox("①の土間床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dum = Val("")
				Text1.Text = ""
				txt1.Item(0).Focus()
			ElseIf cboHekitai.Item(0).Text = "" Then 
				MsgBox("①の壁体名称が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dum = Val("")
				Text1.Text = ""
				cboHekitai.Item(0).Focus()
			ElseIf txt5.Item(0).Text = "" Then 
				MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dum = Val("")
				Text1.Text = ""
				txt5.Item(0).Focus()
			ElseIf txt1.Item(1).Text = "" Then 
				MsgBox("②の土間床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dum = Val("")
				Text1.Text = ""
				txt1.Item(1).Focus()
			ElseIf cboHekitai.Item(1).Text = "" Then 
				MsgBox("②の壁体名称が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dum = Val("")
				Text1.Text = ""
				cboHekitai.Item(1).Focus()
			ElseIf txt5.Item(1).Text = "" Then 
				MsgBox("②の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dum = Val("")
				Text1.Text = ""
				txt5.Item(1).Focus()
			ElseIf txt1.Item(2).Text = "" Then 
				MsgBox("③の土間床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dum = Val("")
				Text1.Text = ""
				txt1.Item(2).Focus()
			ElseIf cboHekitai.Item(2).Text = "" Then 
				MsgBox("③の壁体名称が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dum = Val("")
				Text1.Text = ""
				cboHekitai.Item(2).Focus()
			ElseIf txt5.Item(2).Text = "" Then 
				MsgBox("③の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dum = Val("")
				Text1.Text = ""
				txt5.Item(2).Focus()
			Else 
				MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
				Dum = Val("")
				Text1.Text = ""
			End If 
		Else
			SetDomayukaData()
			Me.Close()
			frmKakuData.Show()
			frmKakuData.lblOK.Item(8).Visible = True
		End If
	End Sub
	
	''' <summary>
	''' Validation for a count of 4: every field in all four rows must be filled. A fully blank row
	''' 3 is reported first as a possible wrong count; after that, missing fields are reported in
	''' row order.
	''' </summary>
	Sub Tyui4()
		If txt1.Item(0).Text = "" Or cboHekitai.Item(0).Text = "" Or txt5.Item(0).Text = "" Or txt1.Item(1).Text = "" Or cboHekitai.Item(1).Text = "" Or txt5.Item(1).Text = "" Or txt1.Item(2).Text = "" Or cboHekitai.Item(2).Text = "" Or txt5.Item(2).Text = "" Or txt1.Item(3).Text = "" Or cboHekitai.Item(3).Text = "" Or txt5.Item(3).Text = "" Then
			Dim Dum As Object
			If txt1.Item(3).Text = "" And cboHekitai.Item(3).Text = "" And txt5.Item(3).Text = "" Then
				MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation, "LESCOM")
				Dum = Val("")
				Text1.Text = ""
			ElseIf txt1.Item(0).Text = "" Then 
				MsgBox("①の土間床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dum = Val("")
				Text1.Text = ""
				txt1.Item(0).Focus()
			ElseIf cboHekitai.Item(0).Text = "" Then 
				MsgBox("①の壁体名称が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dum = Val("")
				Text1.Text = ""
				cboHekitai.Item(0).Focus()
			ElseIf txt5.Item(0).Text = "" Then 
				MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dum = Val("")
				Text1.Text = ""
				txt5.Item(0).Focus()
			ElseIf txt1.Item(1).Text = "" Then 
				MsgBox("②の土間床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dum = Val("")
				Text1.Text = ""
				txt1.Item(1).Focus()
			ElseIf cboHekitai.Item(1).Text = "" Then 
				MsgBox("②の壁体名称が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dum = Val("")
				Text1.Text = ""
				cboHekitai.Item(1).Focus()
			ElseIf txt5.Item(1).Text = "" Then 
				MsgBox("②の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dum = Val("")
				Text1.Text = ""
				txt5.Item(1).Focus()
			ElseIf txt1.Item(2).Text = "" Then 
				MsgBox("③の土間床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dum = Val("")
				Text1.Text = ""
				txt1.Item(2).Focus()
			ElseIf cboHekitai.Item(2).Text = "" Then 
				MsgBox("③の壁体名称が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dum = Val("")
				Text1.Text = ""
				cboHekitai.Item(2).Focus()
			ElseIf txt5.Item(2).Text = "" Then 
				MsgBox("③の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dum = Val("")
				Text1.Text = ""
				txt5.Item(2).Focus()
			ElseIf txt1.Item(3).Text = "" Then 
				MsgBox("④の土間床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dum = Val("")
				Text1.Text = ""
				txt1.Item(3).Focus()
			ElseIf cboHekitai.Item(3).Text = "" Then 
				MsgBox("④の壁体名称が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dum = Val("")
				Text1.Text = ""
				cboHekitai.Item(3).Focus()
			ElseIf txt5.Item(3).Text = "" Then 
				MsgBox("④の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				Dum = Val("")
				Text1.Text = ""
				txt5.Item(3).Focus()
			Else 
				MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
				Dum = Val("")
				Text1.Text = ""
			End If 
		Else
			SetDomayukaData()
			Me.Close()
			frmKakuData.Show()
			frmKakuData.lblOK.Item(8).Visible = True
		End If
	End Sub
	
	''' <summary>
	''' Cancel handler. If nothing has been entered, it returns to frmKakuData without touching
	''' DataTable or lblOK(8). Otherwise it asks for confirmation. Yes wipes this record's floor
	''' columns, DomaHeki1 to DomaHeki4 and the controls. No leaves everything and keeps this form
	''' open.
	''' </summary>
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		
		Dim Bar As Short
		
		Dim Dum As Object
		Dum = "今入力中のスペースの土間床データが失われます。よろしいですか？"
		' DefaultButton2 makes No the default, so pressing Enter keeps the data. Critical shows
		' the stop icon.
		Dim Style1 As Object = MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.Critical Or MsgBoxStyle.YesNo
		Dim Ret As Object
		Dim Hdr As Object
		Hdr = "警告"
		
		' Any text in any row, or in the count, sends control to the confirmation at JUMP1.
		For Bar = 0 To 3
			If txt1.Item(Bar).Text <> "" Or cboHekitai.Item(Bar).Text <> "" Or txt5.Item(Bar).Text <> "" Or Text1.Text <> "" Then GoTo JUMP1
		Next Bar
		
		Me.Close()
		frmKakuData.Show()
		' Layout shared by Command1, Command15 and Button1: the first picture-box group is hidden
		' except PBoxMajikiri, the Sumi boxes from Yane through Doma are shown, and the remaining
		' Sumi boxes are hidden. All four copies must be kept in step when the layout changes.
		frmKakuData.PBoxGaiheki.Visible = False
		frmKakuData.PBoxYane.Visible = False
		frmKakuData.PBoxUsuigaiheki.Visible = False
		frmKakuData.PBoxKaikobu.Visible = False
		frmKakuData.PBoxTenjyo.Visible = False
		frmKakuData.PBoxYuka.Visible = False
		frmKakuData.PBoxDoma.Visible = False
		
		frmKakuData.PBoxMajikiri.Visible = True
		frmKakuData.PBoxUsuimajikiri.Visible = False
		frmKakuData.PBoxSukima1.Visible = False
		frmKakuData.PBoxSukima2.Visible = False
		frmKakuData.PBoxShomei.Visible = False
		frmKakuData.PBoxJintai.Visible = False
		frmKakuData.PBoxKiki.Visible = False
		frmKakuData.PBoxGaiki.Visible = False
		
		frmKakuData.PBoxYaneSumi.Visible = True
		frmKakuData.PBoxGaihekiSumi.Visible = True
		frmKakuData.PBoxUsuigaihekiSumi.Visible = True
		frmKakuData.PBoxKaikobuSumi.Visible = True
		frmKakuData.PBoxTenjyoSumi.Visible = True
		frmKakuData.PBoxYukaSumi.Visible = True
		frmKakuData.PBoxDomaSumi.Visible = True
		frmKakuData.PBoxMajikiriSumi.Visible = False
		frmKakuData.PBoxUsuimajikiriSumi.Visible = False
		frmKakuData.PBoxSukima1Sumi.Visible = False
		frmKakuData.PBoxSukima2Sumi.Visible = False
		frmKakuData.PBoxShomeiSumi.Visible = False
		frmKakuData.PBoxJintaiSumi.Visible = False
		frmKakuData.PBoxKikiSumi.Visible = False
		frmKakuData.PBoxGaikiSumi.Visible = False
		
		frmKakuData.PBoxSukima3Sumi.Visible = False
		Exit Sub
JUMP1: 
		
		' Ret is an Object, so under Option Strict Off the comparison with MsgBoxResult.Yes is
		' resolved at run time.
		Ret = MsgBox(Dum, Style1, Hdr)
		If Ret = MsgBoxResult.Yes Then
			DataTable(DomaYuk.DYkNM1, TargetRec1) = ""
			DataTable(DomaYuk.DYkArea1, TargetRec1) = ""
			' -1 is the value SetDomayukaData treats as "no wall", so the cleared record follows
			' the same rule as a saved record with an empty combo.
			DataTable(DomaYuk.DYkHekiNo1, TargetRec1) = - 1
			DataTable(DomaYuk.DYkHekiMenseki1, TargetRec1) = ""
			DataTable(DomaYuk.DYkNM2, TargetRec1) = ""
			DataTable(DomaYuk.DYkArea2, TargetRec1) = ""
			DataTable(DomaYuk.DYkHekiNo2, TargetRec1) = - 1
			DataTable(DomaYuk.DYkHekiMenseki2, TargetRec1) = ""
			DataTable(DomaYuk.DYkNM3, TargetRec1) = ""
			DataTable(DomaYuk.DYkArea3, TargetRec1) = ""
			DataTable(DomaYuk.DYkHekiNo3, TargetRec1) = - 1
			DataTable(DomaYuk.DYkHekiMenseki3, TargetRec1) = ""
			DataTable(DomaYuk.DYkNM4, TargetRec1) = ""
			DataTable(DomaYuk.DYkArea4, TargetRec1) = ""
			DataTable(DomaYuk.DYkHekiNo4, TargetRec1) = - 1
			DataTable(DomaYuk.DYkHekiMenseki4, TargetRec1) = ""
			DataTable(DomaYuk.DYkNMKosu, TargetRec1) = ""
			
			' DomaHeki1 to DomaHeki4 are cleared directly, since SetDomayukaData is not called on
			' this path.
			DomaHeki1(Rec) = ""
			DomaHeki2(Rec) = ""
			DomaHeki3(Rec) = ""
			DomaHeki4(Rec) = ""
			
			For Bar = 0 To 3
				txt1.Item(Bar).Text = ""
				' Setting SelectedIndex to -1 removes the combo selection, so cboHekitai Text
				' becomes empty for later emptiness checks.
				cboHekitai.Item(Bar).SelectedIndex = - 1
				txt5.Item(Bar).Text = ""
			Next Bar
			Text1.Text = ""
			
			Me.Close()
			frmKakuData.Show()
			' This reverses the lblOK(8) marker that Tyui1 to Tyui4 set on a successful save.
			frmKakuData.lblOK.Item(8).Visible = False
            ' The handler keeps running after Me.Close, so this write to the RecNo column still
            ' happens.
            DataTable(Datashori.RecNo, TargetRec1) = "0"
        Else
            ' On No, the method returns before the layout code, so frmKakuData is not changed and
            ' this form stays open with its entries.
            Exit Sub
        End If
		frmKakuData.PBoxGaiheki.Visible = False
		frmKakuData.PBoxYane.Visible = False
		frmKakuData.PBoxUsuigaiheki.Visible = False
		frmKakuData.PBoxKaikobu.Visible = False
		frmKakuData.PBoxTenjyo.Visible = False
		frmKakuData.PBoxYuka.Visible = False
		frmKakuData.PBoxDoma.Visible = False
		
		frmKakuData.PBoxMajikiri.Visible = True
		frmKakuData.PBoxUsuimajikiri.Visible = False
		frmKakuData.PBoxSukima1.Visible = False
		frmKakuData.PBoxSukima2.Visible = False
		frmKakuData.PBoxShomei.Visible = False
		frmKakuData.PBoxJintai.Visible = False
		frmKakuData.PBoxKiki.Visible = False
		frmKakuData.PBoxGaiki.Visible = False
		
		frmKakuData.PBoxYaneSumi.Visible = True
		frmKakuData.PBoxGaihekiSumi.Visible = True
		frmKakuData.PBoxUsuigaihekiSumi.Visible = True
		frmKakuData.PBoxKaikobuSumi.Visible = True
		frmKakuData.PBoxTenjyoSumi.Visible = True
		frmKakuData.PBoxYukaSumi.Visible = True
		frmKakuData.PBoxDomaSumi.Visible = True
		frmKakuData.PBoxMajikiriSumi.Visible = False
		frmKakuData.PBoxUsuimajikiriSumi.Visible = False
		frmKakuData.PBoxSukima1Sumi.Visible = False
		frmKakuData.PBoxSukima2Sumi.Visible = False
		frmKakuData.PBoxShomeiSumi.Visible = False
		frmKakuData.PBoxJintaiSumi.Visible = False
		frmKakuData.PBoxKikiSumi.Visible = False
		frmKakuData.PBoxGaikiSumi.Visible = False
		
		frmKakuData.PBoxSukima3Sumi.Visible = False
	End Sub
	
    ''' <summary>
    ''' OK handler. An empty count is rejected with a message. Otherwise the count selects one of
    ''' Tyui1 to Tyui4, which either saves and closes or reports the first problem.
    ''' </summary>
    Private Sub Command15_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command15.Click

        Dim strDomaNO As String
        Dim Iti As Short
        strDomaNO = Text1.Text
        If strDomaNO = "" Then
            MsgBox("データの数を入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
            Exit Sub
        End If
        ' Val reads the number and CShort rounds half to even: "2.5" gives 2 and "3.5" gives 4. A
        ' value outside the Short range is not converted, so Iti stays 0.
        If Math.Abs(Val(strDomaNO)) < Short.MaxValue Then Iti = CShort(Val(strDomaNO))
        ' Only 1 to 4 select a check. For example, "5" or "0" gives an Iti that matches no Case,
        ' so nothing is saved and no message is shown.
        Select Case Iti
            Case 1
                Tyui1()
            Case 2
                Tyui2()
            Case 3
                Tyui3()
            Case 4
                Tyui4()
        End Select

        ' The layout is applied after the Select whatever happened, including when a check failed
        ' and this form is still open.
        frmKakuData.PBoxGaiheki.Visible = False
        frmKakuData.PBoxYane.Visible = False
        frmKakuData.PBoxUsuigaiheki.Visible = False
        frmKakuData.PBoxKaikobu.Visible = False
        frmKakuData.PBoxTenjyo.Visible = False
        frmKakuData.PBoxYuka.Visible = False
        frmKakuData.PBoxDoma.Visible = False

        frmKakuData.PBoxMajikiri.Visible = True
        frmKakuData.PBoxUsuimajikiri.Visible = False
        frmKakuData.PBoxSukima1.Visible = False
        frmKakuData.PBoxSukima2.Visible = False
        frmKakuData.PBoxShomei.Visible = False
        frmKakuData.PBoxJintai.Visible = False
        frmKakuData.PBoxKiki.Visible = False
        frmKakuData.PBoxGaiki.Visible = False

        frmKakuData.PBoxYaneSumi.Visible = True
        frmKakuData.PBoxGaihekiSumi.Visible = True
        frmKakuData.PBoxUsuigaihekiSumi.Visible = True
        frmKakuData.PBoxKaikobuSumi.Visible = True
        frmKakuData.PBoxTenjyoSumi.Visible = True
        frmKakuData.PBoxYukaSumi.Visible = True
        frmKakuData.PBoxDomaSumi.Visible = True
        frmKakuData.PBoxMajikiriSumi.Visible = False
        frmKakuData.PBoxUsuimajikiriSumi.Visible = False
        frmKakuData.PBoxSukima1Sumi.Visible = False
        frmKakuData.PBoxSukima2Sumi.Visible = False
        frmKakuData.PBoxShomeiSumi.Visible = False
        frmKakuData.PBoxJintaiSumi.Visible = False
        frmKakuData.PBoxKikiSumi.Visible = False
        frmKakuData.PBoxGaikiSumi.Visible = False
        frmKakuData.PBoxSukima3Sumi.Visible = False

    End Sub

    ''' <summary>
    ''' Puts the space name from DataTable(Datashori.SpaceNM1, TargetRec1) into Label1, then loads
    ''' maxrec wall entries into each of the four combo boxes. When maxrec is 0, the combos stay
    ''' empty and no wall can be chosen.
    ''' </summary>
    Private Sub frmDomaYuka_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		Dim Bar As Short
		
		Label1.Text = "スペース名：" & DataTable(Datashori.SpaceNM1, TargetRec1)
		If maxrec = 0 Then Exit Sub
		For Bar = 1 To maxrec
			If maxrec = 0 Then Exit For
			' Entry n is shown as "n:  name" at combo index n-1. For example, with maxrec 3 the
			' items are "1:  …" to "3:  …" at indexes 0 to 2, which is why SetDomayukaData adds 1.
			cboHekitai.Item(0).Items.Add(CStr(Bar) & ":  " & PSD(Hekitai.Name, Bar)) '壁名称を全てcboHekitaiへ書き込む
		Next Bar
		For Bar = 1 To maxrec
			If maxrec = 0 Then Exit For
			cboHekitai.Item(1).Items.Add(CStr(Bar) & ":  " & PSD(Hekitai.Name, Bar)) '壁名称を全てcboHekitaiへ書き込む
		Next Bar
		For Bar = 1 To maxrec
			If maxrec = 0 Then Exit For
			cboHekitai.Item(2).Items.Add(CStr(Bar) & ":  " & PSD(Hekitai.Name, Bar)) '壁名称を全てcboHekitaiへ書き込む
		Next Bar
		For Bar = 1 To maxrec
			If maxrec = 0 Then Exit For
			cboHekitai.Item(3).Items.Add(CStr(Bar) & ":  " & PSD(Hekitai.Name, Bar)) '壁名称を全てcboHekitaiへ書き込む
		Next Bar
	End Sub

    ''' <summary>
    ''' Keeps the count numeric. Empty text is allowed silently, because Tyui1 to Tyui4 and Command1
    ''' clear the box in code. Non-numeric text gets a message and is cleared, which raises this
    ''' event again with empty text, and that call ends at the first check.
    ''' </summary>
    Private Sub text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged

        Dim strDomaNO As String
        Dim Iti As Short
        If IsNumeric(Text1.Text) = False Then
            If Text1.Text = "" Then Exit Sub
            MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
            Text1.Text = ""
            Exit Sub
        Else
            strDomaNO = Text1.Text
            ' A numeric entry outside the Short range, such as "40000", is not converted.
            If Math.Abs(Val(strDomaNO)) < Short.MaxValue Then Iti = CShort(Val(strDomaNO))
        End If
    End Sub

    ''' <summary>
    ''' Blocks the comma key in the count box. The key becomes Chr(0) and is marked handled, so it
    ''' never reaches the text, and frmError1 is shown modally after a beep. Other keys pass
    ''' unchanged.
    ''' </summary>
    Private Sub Text1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text1.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = Asc(",") Then
            KeyAscii = 0
            Beep()
            frmError1.ShowDialog()
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' GetIndex finds which txt5 element raised the event, so one handler serves all four area
    ''' boxes. Empty text is allowed. Non-numeric text is reported and cleared, and clearing raises
    ''' the event again with empty text, which ends at the first check. The txt2 boxes get no such
    ''' check here.
    ''' </summary>
    Private Sub txt5_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txt5.TextChanged
        Dim Index As Short = txt5.GetIndex(eventSender)
        If txt5.Item(Index).Text = "" Then Exit Sub
        If IsNumeric(txt5.Item(Index).Text) = False Then
            MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Exclamation, "LESCOM")
            txt5.Item(Index).Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Applies the same comma blocking as Text1_KeyPress to every txt5 element.
    ''' </summary>
    Private Sub txt5_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txt5.KeyPress
        Dim Index As Short = txt5.GetIndex(eventSender)
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = Asc(",") Then
            KeyAscii = 0
            Beep()
            frmError1.ShowDialog()
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Returns to frmKakuData without saving or asking first. DataTable and lblOK(8) are left as
    ''' they are, and only the shared layout is applied.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
        frmKakuData.Show()
        frmKakuData.PBoxGaiheki.Visible = False
        frmKakuData.PBoxYane.Visible = False
        frmKakuData.PBoxUsuigaiheki.Visible = False
        frmKakuData.PBoxKaikobu.Visible = False
        frmKakuData.PBoxTenjyo.Visible = False
        frmKakuData.PBoxYuka.Visible = False
        frmKakuData.PBoxDoma.Visible = False

        frmKakuData.PBoxMajikiri.Visible = True
        frmKakuData.PBoxUsuimajikiri.Visible = False
        frmKakuData.PBoxSukima1.Visible = False
        frmKakuData.PBoxSukima2.Visible = False
        frmKakuData.PBoxShomei.Visible = False
        frmKakuData.PBoxJintai.Visible = False
        frmKakuData.PBoxKiki.Visible = False
        frmKakuData.PBoxGaiki.Visible = False

        frmKakuData.PBoxYaneSumi.Visible = True
        frmKakuData.PBoxGaihekiSumi.Visible = True
        frmKakuData.PBoxUsuigaihekiSumi.Visible = True
        frmKakuData.PBoxKaikobuSumi.Visible = True
        frmKakuData.PBoxTenjyoSumi.Visible = True
        frmKakuData.PBoxYukaSumi.Visible = True
        frmKakuData.PBoxDomaSumi.Visible = True
        frmKakuData.PBoxMajikiriSumi.Visible = False
        frmKakuData.PBoxUsuimajikiriSumi.Visible = False
        frmKakuData.PBoxSukima1Sumi.Visible = False
        frmKakuData.PBoxSukima2Sumi.Visible = False
        frmKakuData.PBoxShomeiSumi.Visible = False
        frmKakuData.PBoxJintaiSumi.Visible = False
        frmKakuData.PBoxKikiSumi.Visible = False
        frmKakuData.PBoxGaikiSumi.Visible = False
        frmKakuData.PBoxSukima3Sumi.Visible = False
    End Sub

    Private Sub Text1_TextChanged_1(sender As Object, e As EventArgs) Handles Text1.TextChanged

    End Sub

    ''' <summary>
    ''' Every mouse press in _txt1_1 asks, with No as the default, whether to add floor data, even
    ''' if the box already holds text. Yes gives the box focus; No does nothing.
    ''' </summary>
    Private Sub _txt1_1_MouseDown(sender As Object, e As MouseEventArgs) Handles _txt1_1.MouseDown
        Dim DataMsg As Object
        Dim strTitle As Object
        Dim intStyle As Object
        Dim intReturnValue As Object = Nothing

        '==========================================
        ' メッセージの設定
        DataMsg = "土間床データを追加しますか？"
        ' The style flags are distinct bits, so + gives the same result as Or: Information 64 +
        ' DefaultButton2 256 + YesNo 4 = 324.
        intStyle = MsgBoxStyle.Information + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo

        strTitle = "LESCOM"

        ' メッセージの表示
        intReturnValue = MsgBox(DataMsg, intStyle, strTitle)

        ' メッセージでのユーザー応答結果による条件分岐
        If intReturnValue = MsgBoxResult.Yes Then
            _txt1_1.Focus()
        Else
        End If
    End Sub

    Private Sub _txt1_1_TextChanged(sender As Object, e As EventArgs) Handles _txt1_1.TextChanged

    End Sub

    ''' <summary>
    ''' Shows the same add-data prompt as _txt1_1_MouseDown, for _txt1_2.
    ''' </summary>
    Private Sub _txt1_2_MouseDown(sender As Object, e As MouseEventArgs) Handles _txt1_2.MouseDown
        Dim DataMsg As Object
        Dim strTitle As Object
        Dim intStyle As Object
        Dim intReturnValue As Object = Nothing

        '==========================================
        ' メッセージの設定
        DataMsg = "土間床データを追加しますか？"
        intStyle = MsgBoxStyle.Information + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo

        strTitle = "LESCOM"

        intReturnValue = MsgBox(DataMsg, intStyle, strTitle)

        ' メッセージでのユーザー応答結果による条件分岐
        If intReturnValue = MsgBoxResult.Yes Then
            _txt1_2.Focus()
        Else
        End If
    End Sub

    Private Sub _txt1_2_TextChanged(sender As Object, e As EventArgs) Handles _txt1_2.TextChanged

    End Sub

    ''' <summary>
    ''' Shows the same add-data prompt, for _txt1_3.
    ''' </summary>
    Private Sub _txt1_3_MouseDown(sender As Object, e As MouseEventArgs) Handles _txt1_3.MouseDown
        Dim DataMsg As Object
        Dim strTitle As Object
        Dim intStyle As Object
        Dim intReturnValue As Object = Nothing

        '==========================================
        ' メッセージの設定
        DataMsg = "土間床データを追加しますか？"
        intStyle = MsgBoxStyle.Information + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo

        strTitle = "LESCOM"

        intReturnValue = MsgBox(DataMsg, intStyle, strTitle)

        ' メッセージでのユーザー応答結果による条件分岐
        If intReturnValue = MsgBoxResult.Yes Then
            _txt1_3.Focus()
        Else
        End If
    End Sub

    Private Sub _txt1_3_TextChanged(sender As Object, e As EventArgs) Handles _txt1_3.TextChanged

    End Sub

    ''' <summary>
    ''' Shows the same add-data prompt, for TextBox3.
    ''' </summary>
    Private Sub TextBox3_MouseDown(sender As Object, e As MouseEventArgs) Handles TextBox3.MouseDown
        Dim DataMsg As Object
        Dim strTitle As Object
        Dim intStyle As Object
        Dim intReturnValue As Object = Nothing

        '==========================================
        ' メッセージの設定
        DataMsg = "土間床データを追加しますか？"
        intStyle = MsgBoxStyle.Information + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo

        strTitle = "LESCOM"

        intReturnValue = MsgBox(DataMsg, intStyle, strTitle)

        ' メッセージでのユーザー応答結果による条件分岐
        If intReturnValue = MsgBoxResult.Yes Then
            TextBox3.Focus()
        Else
        End If
    End Sub

    Private Sub TextBox3_TextChanged(sender As Object, e As EventArgs) Handles TextBox3.TextChanged

    End Sub

    ''' <summary>
    ''' After a Yes/No prompt with No as the default, clears _txt1_0, the selection of cboHekitai(0)
    ''' and _txt5_0; txt2 is not touched. With no Handles clause, this handler runs only if it is
    ''' attached with AddHandler. DataTable is not changed until a later save.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs)

        Dim DataMsg As Object
        Dim strTitle As Object
        Dim intStyle As Object
        Dim intReturnValue As Object = Nothing

        '==========================================
        ' メッセージの設定
        DataMsg = "1行目のデータを削除します"
        intStyle = MsgBoxStyle.Information + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo

        strTitle = "LESCOM"

        intReturnValue = MsgBox(DataMsg, intStyle, strTitle)

        If intReturnValue = MsgBoxResult.Yes Then
            _txt1_0.Text = ""
            ' cboHekitai(0) uses the control array's default Item property, so it is the same as
            ' cboHekitai.Item(0).
            cboHekitai(0).SelectedIndex = -1
            _txt5_0.Text = ""
        Else
        End If
    End Sub

    ''' <summary>
    ''' Uses the same prompt-and-clear pattern for _txt1_1, cboHekitai(1) and _txt5_1.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs)
        Dim DataMsg As Object
        Dim strTitle As Object
        Dim intStyle As Object
        Dim intReturnValue As Object = Nothing

        '==========================================
        ' メッセージの設定
        DataMsg = "2行目のデータを削除します"
        intStyle = MsgBoxStyle.Information + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo

        strTitle = "LESCOM"

        intReturnValue = MsgBox(DataMsg, intStyle, strTitle)

        If intReturnValue = MsgBoxResult.Yes Then
            _txt1_1.Text = ""
            cboHekitai(1).SelectedIndex = -1
            _txt5_1.Text = ""
        Else
        End If
    End Sub

    ''' <summary>
    ''' Uses the same prompt-and-clear pattern for _txt1_2, cboHekitai(2) and _txt5_2.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs)
        Dim DataMsg As Object
        Dim strTitle As Object
        Dim intStyle As Object
        Dim intReturnValue As Object = Nothing

        '==========================================
        ' メッセージの設定
        DataMsg = "3行目のデータを削除します"
        intStyle = MsgBoxStyle.Information + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo

        strTitle = "LESCOM"

        intReturnValue = MsgBox(DataMsg, intStyle, strTitle)

        If intReturnValue = MsgBoxResult.Yes Then
            _txt1_2.Text = ""
            cboHekitai(2).SelectedIndex = -1
            _txt5_2.Text = ""
        Else
        End If
    End Sub

    ''' <summary>
    ''' Uses the same prompt-and-clear pattern for _txt1_3, cboHekitai(3) and _txt5_3.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs)
        Dim DataMsg As Object
        Dim strTitle As Object
        Dim intStyle As Object
        Dim intReturnValue As Object = Nothing

        '==========================================
        ' メッセージの設定
        DataMsg = "4行目のデータを削除します"
        intStyle = MsgBoxStyle.Information + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo

        strTitle = "LESCOM"

        intReturnValue = MsgBox(DataMsg, intStyle, strTitle)

        If intReturnValue = MsgBoxResult.Yes Then
            _txt1_3.Text = ""
            cboHekitai(3).SelectedIndex = -1
            _txt5_3.Text = ""
        Else
        End If
    End Sub

    ''' <summary>
    ''' Uses the same prompt-and-clear pattern, here for TextBox3 and TextBox1. The combo it resets
    ''' is cboHekitai(0), the same one Button2_Click resets.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs)
        Dim DataMsg As Object
        Dim strTitle As Object
        Dim intStyle As Object
        Dim intReturnValue As Object = Nothing

        '==========================================
        ' メッセージの設定
        DataMsg = "5行目のデータを削除します"
        intStyle = MsgBoxStyle.Information + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo

        strTitle = "LESCOM"

        intReturnValue = MsgBox(DataMsg, intStyle, strTitle)

        If intReturnValue = MsgBoxResult.Yes Then
            TextBox3.Text = ""
            cboHekitai(0).SelectedIndex = -1
            TextBox1.Text = ""
        Else
        End If
    End Sub
End Class
