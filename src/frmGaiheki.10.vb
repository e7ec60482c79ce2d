' Checks the exterior-wall input grid for a declared count of seven walls before this form is
' closed. Tyui7 reads the control arrays txt1, cboHekitai, cboKage, txt5, txt6, txt7 and txt8 at
' indices 0 to 11. Indices 0 to 6 are wall entries ① to ⑦, and indices 7 to 11 must stay blank.
' The checks run in a fixed order: row completeness and stray data past row ⑦ first, then the
' solar absorptance bound. The first failure shows a LESCOM warning, clears Text1 and, for a
' field-level error, focuses the control at fault; only when nothing fails does it save through
' SetGaihekiData and hand over to frmKakuData.
Option Strict Off
Option Explicit On
Partial Friend Class frmGaiheki
	Inherits System.Windows.Forms.Form
	
	'＜追加＞
	Public Sub Tyui7()
		' RTN is an untyped variable, which Option Strict Off permits; each rejection branch
		' assigns it the result of Val.
		Dim RTN
		
		' This test is true when any of five fields is blank in rows 0 to 6, or holds text in rows
		' 7 to 11. The five fields are name (txt1), wall part (cboHekitai), area (txt5), azimuth
		' (txt6) and tilt (txt7). cboKage and txt8 are not part of this test. Their rows 7 to 11
		' are checked by the next ElseIf, and their rows 0 to 6 are never required to be filled.
		If txt1.Item(0).Text = "" Or cboHekitai.Item(0).Text = "" Or txt5.Item(0).Text = "" Or txt6.Item(0).Text = "" Or txt7.Item(0).Text = "" Or txt1.Item(1).Text = "" Or cboHekitai.Item(1).Text = "" Or txt5.Item(1).Text = "" Or txt6.Item(1).Text = "" Or txt7.Item(1).Text = "" Or txt1.Item(2).Text = "" Or cboHekitai.Item(2).Text = "" Or txt5.Item(2).Text = "" Or txt6.Item(2).Text = "" Or txt7.Item(2).Text = "" Or txt1.Item(3).Text = "" Or cboHekitai.Item(3).Text = "" Or txt5.Item(3).Text = "" Or txt6.Item(3).Text = "" Or txt7.Item(3).Text = "" Or txt1.Item(4).Text = "" Or cboHekitai.Item(4).Text = "" Or txt5.Item(4).Text = "" Or txt6.Item(4).Text = "" Or txt7.Item(4).Text = "" Or txt1.Item(5).Text = "" Or cboHekitai.Item(5).Text = "" Or txt5.Item(5).Text = "" Or txt6.Item(5).Text = "" Or txt7.Item(5).Text = "" Or txt1.Item(6).Text = "" Or cboHekitai.Item(6).Text = "" Or txt5.Item(6).Text = "" Or txt6.Item(6).Text = "" Or txt7.Item(6).Text = "" Or txt1.Item(7).Text <> "" Or cboHekitai.Item(7).Text <> "" Or txt5.Item(7).Text <> "" Or txt6.Item(7).Text <> "" Or txt7.Item(7).Text <> "" Or txt1.Item(8).Text <> "" Or cboHekitai.Item(8).Text <> "" Or txt5.Item(8).Text <> "" Or txt6.Item(8).Text <> "" Or txt7.Item(8).Text <> "" Or txt1.Item(9).Text <> "" Or cboHekitai.Item(9).Text <> "" Or txt5.Item(9).Text <> "" Or txt6.Item(9).Text <> "" Or txt7.Item(9).Text <> "" Or txt1.Item(10).Text <> "" Or cboHekitai.Item(10).Text <> "" Or txt5.Item(10).Text <> "" Or txt6.Item(10).Text <> "" Or txt7.Item(10).Text <> "" Or txt1.Item(11).Text <> "" Or cboHekitai.Item(11).Text <> "" Or txt5.Item(11).Text <> "" Or txt6.Item(11).Text <> "" Or txt7.Item(11).Text <> "" Then
			
			' This is tested before the per-field branches. If row 6 (⑦) is blank in all seven of
			' its fields, including cboKage and txt8, fewer walls than seven were likely entered.
			' In that case a general count warning replaces pointing at the first blank field, and
			' no control gets focus.
			If txt1.Item(6).Text = "" And cboHekitai.Item(6).Text = "" And cboKage.Item(6).Text = "" And txt5.Item(6).Text = "" And txt6.Item(6).Text = "" And txt7.Item(6).Text = "" And txt8.Item(6).Text = "" Then 
				' Warns that the number of walls may be wrong.
				MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation, "LESCOM")
				'UPGRADE_WARNING: オブジェクト Val() の新しい動作についてクリックしてください。 詳細については、「ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="9B7D5ADD-D8FE-4819-A36D-6DD2F5670D5F"」をクリックしてください。
				RTN = Val("")
				' Every rejection path clears Text1 in the same way, so a change to this cleanup
				' has to be repeated in each branch of the method.
				Text1.Text = ""
			ElseIf txt1.Item(0).Text = "" Then 
				' From here the branches walk rows 0 to 6 in order, and within a row the fields
				' name, part, area, azimuth, tilt; only the first blank one is reported. Example:
				' rows 0 to 2 are complete and row 3 has a blank area. The ④ area branch fires and
				' focus goes to txt5 index 3, even if later rows also have blanks.
				MsgBox("①の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				'UPGRADE_WARNING: オブジェクト Val() の新しい動作についてクリックしてください。 詳細については、「ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="9B7D5ADD-D8FE-4819-A36D-6DD2F5670D5F"」をクリックしてください。
				RTN = Val("")
				Text1.Text = ""
				' Focus moves to the same control the message names, so the user can fill it in
				' directly.
				txt1.Item(0).Focus()
			ElseIf cboHekitai.Item(0).Text = "" Then 
				MsgBox("①の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				'UPGRADE_WARNING: オブジェクト Val() の新しい動作についてクリックしてください。 詳細については、「ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="9B7D5ADD-D8FE-4819-A36D-6DD2F5670D5F"」をクリックしてください。
				RTN = Val("")
				Text1.Text = ""
				cboHekitai.Item(0).Focus()
			ElseIf txt5.Item(0).Text = "" Then 
				' Only emptiness is tested for the area; any text, numeric or not, passes this
				' stage of validation.
				MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				'UPGRADE_WARNING: オブジェクト Val() の新しい動作についてクリックしてください。 詳細については、「ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="9B7D5ADD-D8FE-4819-A36D-6DD2F5670D5F"」をクリックしてください。
				RTN = Val("")
				Text1.Text = ""
				txt5.Item(0).Focus()
			ElseIf txt6.Item(0).Text = "" Then 
				' Azimuth, like area and tilt, is only checked for being non-blank here; no range
				' is enforced for it anywhere in this method.
				MsgBox("①の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				'UPGRADE_WARNING: オブジェクト Val() の新しい動作についてクリックしてください。 詳細については、「ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="9B7D5ADD-D8FE-4819-A36D-6DD2F5670D5F"」をクリックしてください。
				RTN = Val("")
				Text1.Text = ""
				txt6.Item(0).Focus()
			ElseIf txt7.Item(0).Text = "" Then 
				MsgBox("①の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				'UPGRADE_WARNING: オブジェクト Val() の新しい動作についてクリックしてください。 詳細については、「ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="9B7D5ADD-D8FE-4819-A36D-6DD2F5670D5F"」をクリックしてください。
				RTN = Val("")
				Text1.Text = ""
				txt7.Item(0).Focus()
				
			ElseIf txt1.Item(1).Text = "" Then 
				' Row ② is index 1; in each message the circled number is the array index plus
				' one.
				MsgBox("②の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				'UPGRADE_WARNING: オブジェクト Val() の新しい動作についてクリックしてください。 詳細については、「ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="9B7D5ADD-D8FE-4819-A36D-6DD2F5670D5F"」をクリックしてください。
				RTN = Val("")
				Text1.Text = ""
				txt1.Item(1).Focus()
			ElseIf cboHekitai.Item(1).Text = "" Then 
				MsgBox("②の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				'UPGRADE_WARNING: オブジェクト Val() の新しい動作についてクリックしてください。 詳細については、「ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="9B7D5ADD-D8FE-4819-A36D-6DD2F5670D5F"」をクリックしてください。
				RTN = Val("")
				Text1.Text = ""
				cboHekitai.Item(1).Focus()
			ElseIf txt5.Item(1).Text = "" Then 
				MsgBox("②の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				'UPGRADE_WARNING: オブジェクト Val() の新しい動作についてクリックしてください。 詳細については、「ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="9B7D5ADD-D8FE-4819-A36D-6DD2F5670D5F"」をクリックしてください。
				RTN = Val("")
				Text1.Text = ""
				txt5.Item(1).Focus()
			ElseIf txt6.Item(1).Text = "" Then 
				MsgBox("②の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				'UPGRADE_WARNING: オブジェクト Val() の新しい動作についてクリックしてください。 詳細については、「ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="9B7D5ADD-D8FE-4819-A36D-6DD2F5670D5F"」をクリックしてください。
				RTN = Val("")
				Text1.Text = ""
				txt6.Item(1).Focus()
			ElseIf txt7.Item(1).Text = "" Then 
				MsgBox("②の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				'UPGRADE_WARNING: オブジェクト Val() の新しい動作についてクリックしてください。 詳細については、「ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="9B7D5ADD-D8FE-4819-A36D-6DD2F5670D5F"」をクリックしてください。
				RTN = Val("")
				Text1.Text = ""
				txt7.Item(1).Focus()
				
			ElseIf txt1.Item(2).Text = "" Then 
				MsgBox("③の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				'UPGRADE_WARNING: オブジェクト Val() の新しい動作についてクリックしてください。 詳細については、「ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="9B7D5ADD-D8FE-4819-A36D-6DD2F5670D5F"」をクリックしてください。
				RTN = Val("")
				Text1.Text = ""
				txt1.Item(2).Focus()
			ElseIf cboHekitai.Item(2).Text = "" Then 
				MsgBox("③の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				'UPGRADE_WARNING: オブジェクト Val() の新しい動作についてクリックしてください。 詳細については、「ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="9B7D5ADD-D8FE-4819-A36D-6DD2F5670D5F"」をクリックしてください。
				RTN = Val("")
				Text1.Text = ""
				cboHekitai.Item(2).Focus()
			ElseIf txt5.Item(2).Text = "" Then 
				MsgBox("③の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				'UPGRADE_WARNING: オブジェクト Val() の新しい動作についてクリックしてください。 詳細については、「ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="9B7D5ADD-D8FE-4819-A36D-6DD2F5670D5F"」をクリックしてください。
				RTN = Val("")
				Text1.Text = ""
				txt5.Item(2).Focus()
			ElseIf txt6.Item(2).Text = "" Then 
				MsgBox("③の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				'UPGRADE_WARNING: オブジェクト Val() の新しい動作についてクリックしてください。 詳細については、「ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="9B7D5ADD-D8FE-4819-A36D-6DD2F5670D5F"」をクリックしてください。
				RTN = Val("")
				Text1.Text = ""
				txt6.Item(2).Focus()
			ElseIf txt7.Item(2).Text = "" Then 
				MsgBox("③の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				'UPGRADE_WARNING: オブジェクト Val() の新しい動作についてクリックしてください。 詳細については、「ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="9B7D5ADD-D8FE-4819-A36D-6DD2F5670D5F"」をクリックしてください。
				RTN = Val("")
				Text1.Text = ""
				txt7.Item(2).Focus()
				
			ElseIf txt1.Item(3).Text = "" Then 
				MsgBox("④の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				'UPGRADE_WARNING: オブジェクト Val() の新しい動作についてクリックしてください。 詳細については、「ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="9B7D5ADD-D8FE-4819-A36D-6DD2F5670D5F"」をクリックしてください。
				RTN = Val("")
				Text1.Text = ""
				txt1.Item(3).Focus()
			ElseIf cboHekitai.Item(3).Text = "" Then 
				MsgBox("④の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				'UPGRADE_WARNING: オブジェクト Val() の新しい動作についてクリックしてください。 詳細については、「ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="9B7D5ADD-D8FE-4819-A36D-6DD2F5670D5F"」をクリックしてください。
				RTN = Val("")
				Text1.Text = ""
				cboHekitai.Item(3).Focus()
			ElseIf txt5.Item(3).Text = "" Then 
				MsgBox("④の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				'UPGRADE_WARNING: オブジェクト Val() の新しい動作についてクリックしてください。 詳細については、「ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="9B7D5ADD-D8FE-4819-A36D-6DD2F5670D5F"」をクリックしてください。
				RTN = Val("")
				Text1.Text = ""
				txt5.Item(3).Focus()
			ElseIf txt6.Item(3).Text = "" Then 
				MsgBox("④の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				'UPGRADE_WARNING: オブジェクト Val() の新しい動作についてクリックしてください。 詳細については、「ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="9B7D5ADD-D8FE-4819-A36D-6DD2F5670D5F"」をクリックしてください。
				RTN = Val("")
				Text1.Text = ""
				txt6.Item(3).Focus()
			ElseIf txt7.Item(3).Text = "" Then 
				MsgBox("④の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				'UPGRADE_WARNING: オブジェクト Val() の新しい動作についてクリックしてください。 詳細については、「ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="9B7D5ADD-D8FE-4819-A36D-6DD2F5670D5F"」をクリックしてください。
				RTN = Val("")
				Text1.Text = ""
				txt7.Item(3).Focus()
				
			ElseIf txt1.Item(4).Text = "" Then 
				MsgBox("⑤の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				'UPGRADE_WARNING: オブジェクト Val() の新しい動作についてクリックしてください。 詳細については、「ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="9B7D5ADD-D8FE-4819-A36D-6DD2F5670D5F"」をクリックしてください。
				RTN = Val("")
				Text1.Text = ""
				txt1.Item(4).Focus()
			ElseIf cboHekitai.Item(4).Text = "" Then 
				MsgBox("⑤の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				'UPGRADE_WARNING: オブジェクト Val() の新しい動作についてクリックしてください。 詳細については、「ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="9B7D5ADD-D8FE-4819-A36D-6DD2F5670D5F"」をクリックしてください。
				RTN = Val("")
				Text1.Text = ""
				cboHekitai.Item(4).Focus()
			ElseIf txt5.Item(4).Text = "" Then 
				MsgBox("⑤の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				'UPGRADE_WARNING: オブジェクト Val() の新しい動作についてクリックしてください。 詳細については、「ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="9B7D5ADD-D8FE-4819-A36D-6DD2F5670D5F"」をクリックしてください。
				RTN = Val("")
				Text1.Text = ""
				txt5.Item(4).Focus()
			ElseIf txt6.Item(4).Text = "" Then 
				MsgBox("⑤の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				'UPGRADE_WARNING: オブジェクト Val() の新しい動作についてクリックしてください。 詳細については、「ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="9B7D5ADD-D8FE-4819-A36D-6DD2F5670D5F"」をクリックしてください。
				RTN = Val("")
				Text1.Text = ""
				txt6.Item(4).Focus()
			ElseIf txt7.Item(4).Text = "" Then 
				MsgBox("⑤の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				'UPGRADE_WARNING: オブジェクト Val() の新しい動作についてクリックしてください。 詳細については、「ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="9B7D5ADD-D8FE-4819-A36D-6DD2F5670D5F"」をクリックしてください。
				RTN = Val("")
				Text1.Text = ""
				txt7.Item(4).Focus()
				
			ElseIf txt1.Item(5).Text = "" Then 
				MsgBox("⑥の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				'UPGRADE_WARNING: オブジェクト Val() の新しい動作についてクリックしてください。 詳細については、「ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="9B7D5ADD-D8FE-4819-A36D-6DD2F5670D5F"」をクリックしてください。
				RTN = Val("")
				Text1.Text = ""
				txt1.Item(5).Focus()
			ElseIf cboHekitai.Item(5).Text = "" Then 
				MsgBox("⑥の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				'UPGRADE_WARNING: オブジェクト Val() の新しい動作についてクリックしてください。 詳細については、「ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="9B7D5ADD-D8FE-4819-A36D-6DD2F5670D5F"」をクリックしてください。
				RTN = Val("")
				Text1.Text = ""
				cboHekitai.Item(5).Focus()
			ElseIf txt5.Item(5).Text = "" Then 
				MsgBox("⑥の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				'UPGRADE_WARNING: オブジェクト Val() の新しい動作についてクリックしてください。 詳細については、「ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="9B7D5ADD-D8FE-4819-A36D-6DD2F5670D5F"」をクリックしてください。
				RTN = Val("")
				Text1.Text = ""
				txt5.Item(5).Focus()
			ElseIf txt6.Item(5).Text = "" Then 
				MsgBox("⑥の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				'UPGRADE_WARNING: オブジェクト Val() の新しい動作についてクリックしてください。 詳細については、「ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="9B7D5ADD-D8FE-4819-A36D-6DD2F5670D5F"」をクリックしてください。
				RTN = Val("")
				Text1.Text = ""
				txt6.Item(5).Focus()
			ElseIf txt7.Item(5).Text = "" Then 
				MsgBox("⑥の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				'UPGRADE_WARNING: オブジェクト Val() の新しい動作についてクリックしてください。 詳細については、「ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="9B7D5ADD-D8FE-4819-A36D-6DD2F5670D5F"」をクリックしてください。
				RTN = Val("")
				Text1.Text = ""
				txt7.Item(5).Focus()
				
			ElseIf txt1.Item(6).Text = "" Then 
				' Row ⑦ can only reach this point when row 6 is partly filled, because a
				' completely blank row 6 was already caught by the first inner test.
				MsgBox("⑦の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				'UPGRADE_WARNING: オブジェクト Val() の新しい動作についてクリックしてください。 詳細については、「ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="9B7D5ADD-D8FE-4819-A36D-6DD2F5670D5F"」をクリックしてください。
				RTN = Val("")
				Text1.Text = ""
				txt1.Item(6).Focus()
			ElseIf cboHekitai.Item(6).Text = "" Then 
				MsgBox("⑦の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				'UPGRADE_WARNING: オブジェクト Val() の新しい動作についてクリックしてください。 詳細については、「ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="9B7D5ADD-D8FE-4819-A36D-6DD2F5670D5F"」をクリックしてください。
				RTN = Val("")
				Text1.Text = ""
				cboHekitai.Item(6).Focus()
			ElseIf txt5.Item(6).Text = "" Then 
				MsgBox("⑦の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				'UPGRADE_WARNING: オブジェクト Val() の新しい動作についてクリックしてください。 詳細については、「ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="9B7D5ADD-D8FE-4819-A36D-6DD2F5670D5F"」をクリックしてください。
				RTN = Val("")
				Text1.Text = ""
				txt5.Item(6).Focus()
			ElseIf txt6.Item(6).Text = "" Then 
				MsgBox("⑦の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				'UPGRADE_WARNING: オブジェクト Val() の新しい動作についてクリックしてください。 詳細については、「ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="9B7D5ADD-D8FE-4819-A36D-6DD2F5670D5F"」をクリックしてください。
				RTN = Val("")
				Text1.Text = ""
				txt6.Item(6).Focus()
			ElseIf txt7.Item(6).Text = "" Then 
				MsgBox("⑦の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				'UPGRADE_WARNING: オブジェクト Val() の新しい動作についてクリックしてください。 詳細については、「ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="9B7D5ADD-D8FE-4819-A36D-6DD2F5670D5F"」をクリックしてください。
				RTN = Val("")
				Text1.Text = ""
				txt7.Item(6).Focus()
				
			Else 
				' Reached when rows 0 to 6 have all five required fields filled, so the outer test
				' fired because a required field in rows 7 to 11 holds text. The message says the
				' count is wrong or data sits past the entered count. No focus is set, since the
				' offending row is not worked out.
				MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
				'UPGRADE_WARNING: オブジェクト Val() の新しい動作についてクリックしてください。 詳細については、「ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="9B7D5ADD-D8FE-4819-A36D-6DD2F5670D5F"」をクリックしてください。
				RTN = Val("")
				' Text1 is cleared here too, matching every other rejection path.
				Text1.Text = ""
			End If 
		ElseIf cboKage.Item(7).Text <> "" Or txt8.Item(7).Text <> "" Or cboKage.Item(8).Text <> "" Or txt8.Item(8).Text <> "" Or cboKage.Item(9).Text <> "" Or txt8.Item(9).Text <> "" Or cboKage.Item(10).Text <> "" Or txt8.Item(10).Text <> "" Or cboKage.Item(11).Text <> "" Or txt8.Item(11).Text <> "" Then 
			' Catches cboKage or txt8 entries left in rows 7 to 11, which the first test does not
			' inspect; without this branch such values would not stop the save path below. The
			' message says data is entered in a position beyond the entered count.
			MsgBox("入力した数より大きい箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
			'UPGRADE_WARNING: オブジェクト Val() の新しい動作についてクリックしてください。 詳細については、「ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="9B7D5ADD-D8FE-4819-A36D-6DD2F5670D5F"」をクリックしてください。
			RTN = Val("")
			' This message names no row and sets no focus, unlike the field-level branches.
			Text1.Text = ""
			
		Else 
			
			' Reached only when rows 0 to 6 are complete and rows 7 to 11 are blank in every
			' checked field. Each row's absorptance in txt8 is parsed with Val, which reads the
			' leading numeric part of the text, and only values greater than 1 are rejected.
			' Example: "1.05" gives 1.05 and is rejected, "0.9" passes, and "0.7x" is read as 0.7
			' and passes.
			If Val(txt8.Item(0).Text) > 1 Then 
				' Reports that the absorptance of ① is invalid and then returns focus to txt8
				' index 0.
				MsgBox("①の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
				'UPGRADE_WARNING: オブジェクト Val() の新しい動作についてクリックしてください。 詳細については、「ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="9B7D5ADD-D8FE-4819-A36D-6DD2F5670D5F"」をクリックしてください。
				RTN = Val("")
				Text1.Text = ""
				txt8.Item(0).Focus()
				
			ElseIf Val(txt8.Item(1).Text) > 1 Then 
				' Rows are checked in order 0 to 6, so when several absorptances exceed 1 only the
				' lowest row is reported on each call; the user fixes them one at a time.
				MsgBox("②の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
				'UPGRADE_WARNING: オブジェクト Val() の新しい動作についてクリックしてください。 詳細については、「ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="9B7D5ADD-D8FE-4819-A36D-6DD2F5670D5F"」をクリックしてください。
				RTN = Val("")
				Text1.Text = ""
				txt8.Item(1).Focus()
				
			ElseIf Val(txt8.Item(2).Text) > 1 Then 
				MsgBox("③の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
				'UPGRADE_WARNING: オブジェクト Val() の新しい動作についてクリックしてください。 詳細については、「ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="9B7D5ADD-D8FE-4819-A36D-6DD2F5670D5F"」をクリックしてください。
				RTN = Val("")
				Text1.Text = ""
				txt8.Item(2).Focus()
				
			ElseIf Val(txt8.Item(3).Text) > 1 Then 
				MsgBox("④の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
				'UPGRADE_WARNING: オブジェクト Val() の新しい動作についてクリックしてください。 詳細については、「ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="9B7D5ADD-D8FE-4819-A36D-6DD2F5670D5F"」をクリックしてください。
				RTN = Val("")
				Text1.Text = ""
				txt8.Item(3).Focus()
				
			ElseIf Val(txt8.Item(4).Text) > 1 Then 
				MsgBox("⑤の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
				'UPGRADE_WARNING: オブジェクト Val() の新しい動作についてクリックしてください。 詳細については、「ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="9B7D5ADD-D8FE-4819-A36D-6DD2F5670D5F"」をクリックしてください。
				RTN = Val("")
				Text1.Text = ""
				txt8.Item(4).Focus()
				
				
			ElseIf Val(txt8.Item(5).Text) > 1 Then 
				MsgBox("⑥の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
				'UPGRADE_WARNING: オブジェクト Val() の新しい動作についてクリックしてください。 詳細については、「ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="9B7D5ADD-D8FE-4819-A36D-6DD2F5670D5F"」をクリックしてください。
				RTN = Val("")
				Text1.Text = ""
				txt8.Item(5).Focus()
				
				
			ElseIf Val(txt8.Item(6).Text) > 1 Then 
				' Row ⑦ is the last absorptance check; once it passes, every validation in this
				' method has succeeded.
				MsgBox("⑦の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
				'UPGRADE_WARNING: オブジェクト Val() の新しい動作についてクリックしてください。 詳細については、「ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="9B7D5ADD-D8FE-4819-A36D-6DD2F5670D5F"」をクリックしてください。
				RTN = Val("")
				Text1.Text = ""
				txt8.Item(6).Focus()
				
			Else 
				' All checks have passed, so the entered wall data is saved through SetGaihekiData
				' before this form is closed.
				Call SetGaihekiData()
				' Closing happens only after saving, so a save that throws leaves this form open
				' with the user's entries intact.
				Me.Close()
				' frmKakuData is reached through its default form instance, so the instance shown
				' here is the one whose label is changed on the next line.
				frmKakuData.Show()
				' Making lblOK index 1 visible on frmKakuData is the only signal this method sends
				' to that form after a successful save.
				frmKakuData.lblOK.Item(1).Visible = True
			End If 
		End If 
		
	End Sub
	
End Class
