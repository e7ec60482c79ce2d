' Copies one record's stored values, the row of the shared DataTable array picked by TargetRec1,
' into the input controls of frmGaiheki. That form holds twelve parallel rows of controls, indexed
' 0 to 11. Each row takes eight consecutive DataTable slots in the fixed order txt1, txt2,
' cboHekitai, cboKage, txt5, txt6, txt7, txt8. Rows 0 to 9 start at slot 146 and rows 10 and 11
' start at slot 1144, and every slot number is hard-coded, so moving a field means editing its
' row's block by hand. DataTable and TargetRec1 must already be set, and each of frmGaiheki's
' control arrays must have at least twelve entries, before this runs.
Partial Class frmKakuData
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Runs straight through with no loop: each row's block is written out in full. Row i's first
	''' slot is 146 + 8*i for rows 0 to 9 (row 4 starts at 146 + 32 = 178) and 1144 + 8*(i - 10) for
	''' rows 10 and 11. No value is checked or explicitly converted; each DataTable entry is
	''' assigned as it stands to a Text or SelectedIndex property.
	''' </summary>
	Sub GetGaihekiData()
		
		' Every control reference below goes through the With target, so the controls filled are
		' those of frmGaiheki, not of this frmKakuData form.
		With frmGaiheki
			' Row 0 occupies slots 146 to 153; txt1 and txt2 take the row's first two slots.
			.txt1(0).Text = DataTable(146, TargetRec1)
			.txt2(0).Text = DataTable(147, TargetRec1)
			If DataTable(148, TargetRec1) = -1 Then
				DataTable(148, TargetRec1) = -1
			End If
			' Setting ComboBox.SelectedIndex to -1 clears the selection. A value below -1, or one
			' not less than the combo's item count, throws ArgumentOutOfRangeException, so the
			' slot must hold -1 or a valid index into cboHekitai(0)'s items.
			.cboHekitai(0).SelectedIndex = DataTable(148, TargetRec1)
			If DataTable(149, TargetRec1) = -1 Then
				DataTable(149, TargetRec1) = -1
			End If
			' The same rule applies here: slot 149 must be -1 or a valid item index of cboKage(0),
			' or the assignment throws.
			.cboKage(0).SelectedIndex = DataTable(149, TargetRec1)
			.txt5(0).Text = DataTable(150, TargetRec1)
			.txt6(0).Text = DataTable(151, TargetRec1)
			' A blank value or "90" is written with the box's ForeColor left as it is; any other
			' value first turns the text Black. For example, "85" takes the Else branch and shows
			' in Black, while "90" keeps whatever colour txt7(0) already had. The method never
			' sets any colour other than Black, so a box turned Black by an earlier call stays
			' Black here.
			If DataTable(152, TargetRec1) = "" Or DataTable(152, TargetRec1) = "90" Then
				.txt7(0).Text = DataTable(152, TargetRec1)
			Else
				.txt7(0).ForeColor = System.Drawing.Color.Black
				.txt7(0).Text = DataTable(152, TargetRec1)
			End If
			' txt8 follows the txt7 pattern, with "0.75" as the value that leaves ForeColor alone;
			' "0.8" would take the Else branch and be drawn in Black.
			If DataTable(153, TargetRec1) = "" Or DataTable(153, TargetRec1) = "0.75" Then
				.txt8(0).Text = DataTable(153, TargetRec1)
			Else
				.txt8(0).ForeColor = System.Drawing.Color.Black
				.txt8(0).Text = DataTable(153, TargetRec1)
			End If
			
			' Row 1 repeats row 0's eight-slot pattern starting at 146 + 8 = 154. The rows that
			' follow differ only in control index and slot numbers.
			.txt1(1).Text = DataTable(154, TargetRec1)
			.txt2(1).Text = DataTable(155, TargetRec1)
			If DataTable(156, TargetRec1) = -1 Then
				DataTable(156, TargetRec1) = -1
			End If
			.cboHekitai(1).SelectedIndex = DataTable(156, TargetRec1)
			If DataTable(157, TargetRec1) = -1 Then
				DataTable(157, TargetRec1) = -1
			End If
			.cboKage(1).SelectedIndex = DataTable(157, TargetRec1)
			.txt5(1).Text = DataTable(158, TargetRec1)
			.txt6(1).Text = DataTable(159, TargetRec1)
			If DataTable(160, TargetRec1) = "" Or DataTable(160, TargetRec1) = "90" Then
				.txt7(1).Text = DataTable(160, TargetRec1)
			Else
				.txt7(1).ForeColor = System.Drawing.Color.Black
				.txt7(1).Text = DataTable(160, TargetRec1)
			End If
			If DataTable(161, TargetRec1) = "" Or DataTable(161, TargetRec1) = "0.75" Then
				.txt8(1).Text = DataTable(161, TargetRec1)
			Else
				.txt8(1).ForeColor = System.Drawing.Color.Black
				.txt8(1).Text = DataTable(161, TargetRec1)
			End If

			' Row 2 spans slots 162 to 169; its txt7 default check reads slot 168 and its txt8
			' check reads slot 169.
			.txt1(2).Text = DataTable(162, TargetRec1)
			.txt2(2).Text = DataTable(163, TargetRec1)
			If DataTable(164, TargetRec1) = -1 Then
				DataTable(164, TargetRec1) = -1
			End If
			.cboHekitai(2).SelectedIndex = DataTable(164, TargetRec1)
			If DataTable(165, TargetRec1) = -1 Then
				DataTable(165, TargetRec1) = -1
			End If
			.cboKage(2).SelectedIndex = DataTable(165, TargetRec1)
			.txt5(2).Text = DataTable(166, TargetRec1)
			.txt6(2).Text = DataTable(167, TargetRec1)
			If DataTable(168, TargetRec1) = "" Or DataTable(168, TargetRec1) = "90" Then
				.txt7(2).Text = DataTable(168, TargetRec1)
			Else
				.txt7(2).ForeColor = System.Drawing.Color.Black
				.txt7(2).Text = DataTable(168, TargetRec1)
			End If
			If DataTable(169, TargetRec1) = "" Or DataTable(169, TargetRec1) = "0.75" Then
				.txt8(2).Text = DataTable(169, TargetRec1)
			Else
				.txt8(2).ForeColor = System.Drawing.Color.Black
				.txt8(2).Text = DataTable(169, TargetRec1)
			End If

			.txt1(3).Text = DataTable(170, TargetRec1)
			.txt2(3).Text = DataTable(171, TargetRec1)
			If DataTable(172, TargetRec1) = -1 Then
				DataTable(172, TargetRec1) = -1
			End If
			.cboHekitai(3).SelectedIndex = DataTable(172, TargetRec1)
			If DataTable(173, TargetRec1) = -1 Then
				DataTable(173, TargetRec1) = -1
			End If
			.cboKage(3).SelectedIndex = DataTable(173, TargetRec1)
			.txt5(3).Text = DataTable(174, TargetRec1)
			.txt6(3).Text = DataTable(175, TargetRec1)
			If DataTable(176, TargetRec1) = "" Or DataTable(176, TargetRec1) = "90" Then
				.txt7(3).Text = DataTable(176, TargetRec1)
			Else
				.txt7(3).ForeColor = System.Drawing.Color.Black
				.txt7(3).Text = DataTable(176, TargetRec1)
			End If
			If DataTable(177, TargetRec1) = "" Or DataTable(177, TargetRec1) = "0.75" Then
				.txt8(3).Text = DataTable(177, TargetRec1)
			Else
				.txt8(3).ForeColor = System.Drawing.Color.Black
				.txt8(3).Text = DataTable(177, TargetRec1)
			End If

			' Row 4 spans slots 178 to 185, with its two combo indexes in 180 and 181.
			.txt1(4).Text = DataTable(178, TargetRec1)
			.txt2(4).Text = DataTable(179, TargetRec1)
			If DataTable(180, TargetRec1) = -1 Then
				DataTable(180, TargetRec1) = -1
			End If
			.cboHekitai(4).SelectedIndex = DataTable(180, TargetRec1)
			If DataTable(181, TargetRec1) = -1 Then
				DataTable(181, TargetRec1) = -1
			End If
			.cboKage(4).SelectedIndex = DataTable(181, TargetRec1)
			.txt5(4).Text = DataTable(182, TargetRec1)
			.txt6(4).Text = DataTable(183, TargetRec1)
			If DataTable(184, TargetRec1) = "" Or DataTable(184, TargetRec1) = "90" Then
				.txt7(4).Text = DataTable(184, TargetRec1)
			Else
				.txt7(4).ForeColor = System.Drawing.Color.Black
				.txt7(4).Text = DataTable(184, TargetRec1)
			End If
			If DataTable(185, TargetRec1) = "" Or DataTable(185, TargetRec1) = "0.75" Then
				.txt8(4).Text = DataTable(185, TargetRec1)
			Else
				.txt8(4).ForeColor = System.Drawing.Color.Black
				.txt8(4).Text = DataTable(185, TargetRec1)
			End If

			.txt1(5).Text = DataTable(186, TargetRec1)
			.txt2(5).Text = DataTable(187, TargetRec1)
			If DataTable(188, TargetRec1) = -1 Then
				DataTable(188, TargetRec1) = -1
			End If
			.cboHekitai(5).SelectedIndex = DataTable(188, TargetRec1)
			If DataTable(189, TargetRec1) = -1 Then
				DataTable(189, TargetRec1) = -1
			End If
			.cboKage(5).SelectedIndex = DataTable(189, TargetRec1)
			.txt5(5).Text = DataTable(190, TargetRec1)
			.txt6(5).Text = DataTable(191, TargetRec1)
			If DataTable(192, TargetRec1) = "" Or DataTable(192, TargetRec1) = "90" Then
				.txt7(5).Text = DataTable(192, TargetRec1)
			Else
				.txt7(5).ForeColor = System.Drawing.Color.Black
				.txt7(5).Text = DataTable(192, TargetRec1)
			End If
			If DataTable(193, TargetRec1) = "" Or DataTable(193, TargetRec1) = "0.75" Then
				.txt8(5).Text = DataTable(193, TargetRec1)
			Else
				.txt8(5).ForeColor = System.Drawing.Color.Black
				.txt8(5).Text = DataTable(193, TargetRec1)
			End If
			
			.txt1(6).Text = DataTable(194, TargetRec1)
			.txt2(6).Text = DataTable(195, TargetRec1)
			If DataTable(196, TargetRec1) = -1 Then
				DataTable(196, TargetRec1) = -1
			End If
			.cboHekitai(6).SelectedIndex = DataTable(196, TargetRec1)
			If DataTable(197, TargetRec1) = -1 Then
				DataTable(197, TargetRec1) = -1
			End If
			.cboKage(6).SelectedIndex = DataTable(197, TargetRec1)
			.txt5(6).Text = DataTable(198, TargetRec1)
			.txt6(6).Text = DataTable(199, TargetRec1)
			If DataTable(200, TargetRec1) = "" Or DataTable(200, TargetRec1) = "90" Then
				.txt7(6).Text = DataTable(200, TargetRec1)
			Else
				.txt7(6).ForeColor = System.Drawing.Color.Black
				.txt7(6).Text = DataTable(200, TargetRec1)
			End If
			If DataTable(201, TargetRec1) = "" Or DataTable(201, TargetRec1) = "0.75" Then
				.txt8(6).Text = DataTable(201, TargetRec1)
			Else
				.txt8(6).ForeColor = System.Drawing.Color.Black
				.txt8(6).Text = DataTable(201, TargetRec1)
			End If
			
			' Row 7 starts at 146 + 56 = 202, so its txt7 and txt8 values sit at 208 and 209.
			.txt1(7).Text = DataTable(202, TargetRec1)
			.txt2(7).Text = DataTable(203, TargetRec1)
			If DataTable(204, TargetRec1) = -1 Then
				DataTable(204, TargetRec1) = -1
			End If
			.cboHekitai(7).SelectedIndex = DataTable(204, TargetRec1)
			If DataTable(205, TargetRec1) = -1 Then
				DataTable(205, TargetRec1) = -1
			End If
			.cboKage(7).SelectedIndex = DataTable(205, TargetRec1)
			.txt5(7).Text = DataTable(206, TargetRec1)
			.txt6(7).Text = DataTable(207, TargetRec1)
			If DataTable(208, TargetRec1) = "" Or DataTable(208, TargetRec1) = "90" Then
				.txt7(7).Text = DataTable(208, TargetRec1)
			Else
				.txt7(7).ForeColor = System.Drawing.Color.Black
				.txt7(7).Text = DataTable(208, TargetRec1)
			End If
			If DataTable(209, TargetRec1) = "" Or DataTable(209, TargetRec1) = "0.75" Then
				.txt8(7).Text = DataTable(209, TargetRec1)
			Else
				.txt8(7).ForeColor = System.Drawing.Color.Black
				.txt8(7).Text = DataTable(209, TargetRec1)
			End If
			
			.txt1(8).Text = DataTable(210, TargetRec1)
			.txt2(8).Text = DataTable(211, TargetRec1)
			If DataTable(212, TargetRec1) = -1 Then
				DataTable(212, TargetRec1) = -1
			End If
			.cboHekitai(8).SelectedIndex = DataTable(212, TargetRec1)
			If DataTable(213, TargetRec1) = -1 Then
				DataTable(213, TargetRec1) = -1
			End If
			.cboKage(8).SelectedIndex = DataTable(213, TargetRec1)
			.txt5(8).Text = DataTable(214, TargetRec1)
			.txt6(8).Text = DataTable(215, TargetRec1)
			If DataTable(216, TargetRec1) = "" Or DataTable(216, TargetRec1) = "90" Then
				.txt7(8).Text = DataTable(216, TargetRec1)
			Else
				.txt7(8).ForeColor = System.Drawing.Color.Black
				.txt7(8).Text = DataTable(216, TargetRec1)
			End If
			If DataTable(217, TargetRec1) = "" Or DataTable(217, TargetRec1) = "0.75" Then
				.txt8(8).Text = DataTable(217, TargetRec1)
			Else
				.txt8(8).ForeColor = System.Drawing.Color.Black
				.txt8(8).Text = DataTable(217, TargetRec1)
			End If
			
			' Row 9 is the last row of the first block, ending at slot 225 (146 + 8*10 - 1).
			.txt1(9).Text = DataTable(218, TargetRec1)
			.txt2(9).Text = DataTable(219, TargetRec1)
			If DataTable(220, TargetRec1) = -1 Then
				DataTable(220, TargetRec1) = -1
			End If
			.cboHekitai(9).SelectedIndex = DataTable(220, TargetRec1)
			If DataTable(221, TargetRec1) = -1 Then
				DataTable(221, TargetRec1) = -1
			End If
			.cboKage(9).SelectedIndex = DataTable(221, TargetRec1)
			.txt5(9).Text = DataTable(222, TargetRec1)
			.txt6(9).Text = DataTable(223, TargetRec1)
			If DataTable(224, TargetRec1) = "" Or DataTable(224, TargetRec1) = "90" Then
				.txt7(9).Text = DataTable(224, TargetRec1)
			Else
				.txt7(9).ForeColor = System.Drawing.Color.Black
				.txt7(9).Text = DataTable(224, TargetRec1)
			End If
			If DataTable(225, TargetRec1) = "" Or DataTable(225, TargetRec1) = "0.75" Then
				.txt8(9).Text = DataTable(225, TargetRec1)
			Else
				.txt8(9).ForeColor = System.Drawing.Color.Black
				.txt8(9).Text = DataTable(225, TargetRec1)
			End If
			
			' Rows 10 and 11 come from a second block starting at slot 1144 rather than continuing
			' at 226. The eight-slot layout within each row is unchanged, so row 10's combos read
			' 1146 and 1147.
			.txt1(10).Text = DataTable(1144, TargetRec1)
			.txt2(10).Text = DataTable(1145, TargetRec1)
			If DataTable(1146, TargetRec1) = -1 Then
				DataTable(1146, TargetRec1) = -1
			End If
			.cboHekitai(10).SelectedIndex = DataTable(1146, TargetRec1)
			If DataTable(1147, TargetRec1) = -1 Then
				DataTable(1147, TargetRec1) = -1
			End If
			.cboKage(10).SelectedIndex = DataTable(1147, TargetRec1)
			.txt5(10).Text = DataTable(1148, TargetRec1)
			.txt6(10).Text = DataTable(1149, TargetRec1)
			If DataTable(1150, TargetRec1) = "" Or DataTable(1150, TargetRec1) = "90" Then
				.txt7(10).Text = DataTable(1150, TargetRec1)
			Else
				.txt7(10).ForeColor = System.Drawing.Color.Black
				.txt7(10).Text = DataTable(1150, TargetRec1)
			End If
			If DataTable(1151, TargetRec1) = "" Or DataTable(1151, TargetRec1) = "0.75" Then
				.txt8(10).Text = DataTable(1151, TargetRec1)
			Else
				.txt8(10).ForeColor = System.Drawing.Color.Black
				.txt8(10).Text = DataTable(1151, TargetRec1)
			End If
			
			' Row 11 starts at 1144 + 8 = 1152 and ends at 1159. Its txt7 and txt8 colour checks
			' use slots 1158 and 1159.
			.txt1(11).Text = DataTable(1152, TargetRec1)
			.txt2(11).Text = DataTable(1153, TargetRec1)
			If DataTable(1154, TargetRec1) = -1 Then
				DataTable(1154, TargetRec1) = -1
			End If
			.cboHekitai(11).SelectedIndex = DataTable(1154, TargetRec1)
			If DataTable(1155, TargetRec1) = -1 Then
				DataTable(1155, TargetRec1) = -1
			End If
			.cboKage(11).SelectedIndex = DataTable(1155, TargetRec1)
			.txt5(11).Text = DataTable(1156, TargetRec1)
			.txt6(11).Text = DataTable(1157, TargetRec1)
			If DataTable(1158, TargetRec1) = "" Or DataTable(1158, TargetRec1) = "90" Then
				.txt7(11).Text = DataTable(1158, TargetRec1)
			Else
				.txt7(11).ForeColor = System.Drawing.Color.Black
				.txt7(11).Text = DataTable(1158, TargetRec1)
			End If
			If DataTable(1159, TargetRec1) = "" Or DataTable(1159, TargetRec1) = "0.75" Then
				.txt8(11).Text = DataTable(1159, TargetRec1)
			Else
				.txt8(11).ForeColor = System.Drawing.Color.Black
				.txt8(11).Text = DataTable(1159, TargetRec1)
			End If

			' After the twelve rows, the single Text1 box takes slot 1087, which lies outside both
			' row blocks (146 to 225 and 1144 to 1159).
			.Text1.Text = DataTable(1087, TargetRec1)
			
		End With
		
	End Sub
End Class
