' Writes the opening records held in Kaikobu to file number 1 as fixed-column text, one block per
' record. HozonKaiko walks records 1 to Kaikobu.Kmaxrec and picks a layout from the type code in
' KPSD(2, i). It right-aligns each needed KPSD value into the matching KPSDCHG slot and prints
' those slots at TAB stops 10 columns apart. The padded strings stay in Kaikobu.KPSDCHG, and the
' Roll1B flag and the SOU2/SOU3 arrays decide one row of types 2 and 3. File number 1 must already
' be open for output before the call, because this code neither opens nor closes it.
Partial Friend Class frmCheckYN
	Inherits System.Windows.Forms.Form
	
	
	''' <summary>
	''' Every layout writes exactly six lines per record, so each block has the same height. A type
	''' with fewer data rows pads with blank lines; type 1, for example, prints a header, a data
	''' row, three blank lines and the closing row. A record whose type code is not "1" to "4"
	''' writes nothing, and one more PrintLine after the loop ends the output.
	''' </summary>
	Sub HozonKaiko()
		
		Dim Spc4 As Object
		Dim Spc2 As Object
		Dim Spc3 As Object
		Dim Spc5 As Object
		Dim Spc6 As Object
		Dim Spc7 As Object
		Dim Spc8 As Object
		Dim Spc9 As Object
		Dim Spc10 As Object
		Dim Spc11 As Object
		Dim Spc1 As Object
		Dim Spc12 As Object
		Dim Spc13 As Object
		Dim Spc14 As Object
		Dim ASD As Object
		Dim ASD2 As Object
		Dim ASD3 As Object
		Dim ASD4 As Object
		Dim ASD5 As Object
		Dim ASD6 As Object
		Dim ASD7 As Object
		Dim ASD8 As Object
		Dim ASD9 As Object
		Dim ASD10 As Object
		Dim ASD11 As Object
		Dim ASD12 As Object
		Dim ASD13 As Object
		Dim ASD14 As Object
		
		Dim VB_Style As String
		' Holds the right-aligned record label for the header row, or the 20-character literal
		' prefix when Roll1B is set in types 2 and 3.
		Dim KaikoSpc As String
		
		Dim ziaoro As Short
		
		' Stops with a critical message box when the record count is not set, before anything is
		' written to file 1. A count below 1 passes this check and skips the loop, so only the
		' final empty line is written.
		If IsNothing(Kaikobu.Kmaxrec) Then
			MsgBox("開口部データが入力されていません！！", MsgBoxStyle.Critical, "RENVETRO")
			Exit Sub
		End If
		
		
		Spc1 = "0123456789"
		Spc1 = RSet(ASD, Len(Spc1))
		Spc2 = "0123456789"
		Spc2 = RSet(ASD2, Len(Spc2))
		Spc3 = "0123456789"
		Spc3 = RSet(ASD3, Len(Spc3))
		Spc4 = "0123456789"
		Spc4 = RSet(ASD4, Len(Spc4))
		Spc5 = "0123456789"
		Spc5 = RSet(ASD5, Len(Spc5))
		Spc6 = "0123456789"
		Spc6 = RSet(ASD6, Len(Spc6))
		Spc7 = "0123456789"
		Spc7 = RSet(ASD7, Len(Spc7))
		Spc8 = "0123456789"
		Spc8 = RSet(ASD8, Len(Spc8))
		Spc9 = "0123456789"
		Spc9 = RSet(ASD9, Len(Spc9))
		Spc10 = "0123456789"
		Spc10 = RSet(ASD10, Len(Spc10))
		Spc11 = "0123456789"
		Spc11 = RSet(ASD11, Len(Spc11))
		Spc12 = "0123456789"
		Spc12 = RSet(ASD12, Len(Spc12))
		Spc13 = "0123456789"
		Spc13 = RSet(ASD13, Len(Spc13))
		Spc14 = "0123456789"
		Spc14 = RSet(ASD14, Len(Spc14))
		
		
		' ziaoro is a Short, so the record index can reach at most 32767. It indexes the second
		' dimension of KPSD and KPSDCHG and the SOU arrays.
		For ziaoro = 1 To Kaikobu.Kmaxrec
			
			
			' This is the record label. For record 7 it is "KAIKOBU7" (8 characters), which RSet
			' below pads to "  KAIKOBU7". Labels longer than 10 characters are cut to their
			' leftmost 10, so record 1000 prints as "KAIKOBU100".
			VB_Style = "KAIKOBU" & ziaoro
			
			
			' The type code selects how many data rows the block holds. Each higher type keeps the
			' previous layout and adds fields and rows to it.
			Select Case Kaikobu.KPSD(2, ziaoro)
				
				Case "1"
					' Each pair of lines here uses one idiom. The digit string is assigned only
					' for its length, and then RSet right-aligns the real value into that many
					' characters. For example, a KPSD(135, i) of "12.5" becomes "      12.5" (6
					' spaces, then 4 characters), and a value longer than 10 is cut to its
					' leftmost 10. To change a column width, change the length of the template
					' string.
					KaikoSpc = "0123456789"
					KaikoSpc = RSet(VB_Style, Len(KaikoSpc))
					Kaikobu.KPSDCHG(135, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(135, ziaoro) = RSet(Kaikobu.KPSD(135, ziaoro), Len(Kaikobu.KPSDCHG(135, ziaoro)))
					Kaikobu.KPSDCHG(136, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(136, ziaoro) = RSet(Kaikobu.KPSD(136, ziaoro), Len(Kaikobu.KPSDCHG(136, ziaoro)))
					Kaikobu.KPSDCHG(107, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(107, ziaoro) = RSet(Kaikobu.KPSD(107, ziaoro), Len(Kaikobu.KPSDCHG(107, ziaoro)))
					Kaikobu.KPSDCHG(108, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(108, ziaoro) = RSet(Kaikobu.KPSD(108, ziaoro), Len(Kaikobu.KPSDCHG(108, ziaoro)))
					Kaikobu.KPSDCHG(137, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(137, ziaoro) = RSet(Kaikobu.KPSD(137, ziaoro), Len(Kaikobu.KPSDCHG(137, ziaoro)))
					Kaikobu.KPSDCHG(132, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(132, ziaoro) = RSet(Kaikobu.KPSD(132, ziaoro), Len(Kaikobu.KPSDCHG(132, ziaoro)))
					
					Kaikobu.KPSDCHG(138, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(138, ziaoro) = RSet(Kaikobu.KPSD(138, ziaoro), Len(Kaikobu.KPSDCHG(138, ziaoro)))
					
					Kaikobu.KPSDCHG(4, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(4, ziaoro) = RSet(Kaikobu.KPSD(4, ziaoro), Len(Kaikobu.KPSDCHG(4, ziaoro)))
					Kaikobu.KPSDCHG(21, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(21, ziaoro) = RSet(Kaikobu.KPSD(21, ziaoro), Len(Kaikobu.KPSDCHG(21, ziaoro)))
					Kaikobu.KPSDCHG(22, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(22, ziaoro) = RSet(Kaikobu.KPSD(22, ziaoro), Len(Kaikobu.KPSDCHG(22, ziaoro)))
					Kaikobu.KPSDCHG(29, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(29, ziaoro) = RSet(Kaikobu.KPSD(29, ziaoro), Len(Kaikobu.KPSDCHG(29, ziaoro)))
					
					' Field 1 is padded to 20 characters, the only double-width slot in these
					' layouts.
					Kaikobu.KPSDCHG(1, ziaoro) = "01234567890123456789"
					Kaikobu.KPSDCHG(1, ziaoro) = RSet(Kaikobu.KPSD(1, ziaoro), Len(Kaikobu.KPSDCHG(1, ziaoro)))
					
					' The header row holds the padded label and fields 135 and 136. TAB(11),
					' TAB(21) and so on line up with the 10-character fields, so each field starts
					' exactly where the previous one ends. A wider value would push the print
					' position past the next stop, and TAB would then continue on the following
					' line, breaking the block.
					PrintLine(1, KaikoSpc, TAB(11), Kaikobu.KPSDCHG(135, ziaoro), TAB(21), Kaikobu.KPSDCHG(136, ziaoro))
					PrintLine(1, Kaikobu.KPSDCHG(107, ziaoro), TAB(11), Kaikobu.KPSDCHG(138, ziaoro), TAB(21), Kaikobu.KPSDCHG(4, ziaoro), TAB(31), Kaikobu.KPSDCHG(21, ziaoro), TAB(41), Kaikobu.KPSDCHG(22, ziaoro), TAB(51), Kaikobu.KPSDCHG(29, ziaoro))
					' These three blank lines take the place of the data rows that types 2 to 4
					' print, so a type 1 block stays six lines tall like the others.
					PrintLine(1, "")
					PrintLine(1, "")
					PrintLine(1, "")
					' This is the closing row of each block: fields 108, 137 and 132 at columns 1,
					' 11 and 21. Every type ends with this same row.
					PrintLine(1, Kaikobu.KPSDCHG(108, ziaoro), TAB(11), Kaikobu.KPSDCHG(137, ziaoro), TAB(21), Kaikobu.KPSDCHG(132, ziaoro))
					
					
				' Type 2 pads the type 1 fields plus field 17 and the third-row fields. It then
				' prints that third row in one of two forms, chosen by Roll1B.
				Case "2"
					KaikoSpc = "0123456789"
					KaikoSpc = RSet(VB_Style, Len(KaikoSpc))
					Kaikobu.KPSDCHG(135, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(135, ziaoro) = RSet(Kaikobu.KPSD(135, ziaoro), Len(Kaikobu.KPSDCHG(135, ziaoro)))
					Kaikobu.KPSDCHG(136, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(136, ziaoro) = RSet(Kaikobu.KPSD(136, ziaoro), Len(Kaikobu.KPSDCHG(136, ziaoro)))
					Kaikobu.KPSDCHG(107, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(107, ziaoro) = RSet(Kaikobu.KPSD(107, ziaoro), Len(Kaikobu.KPSDCHG(107, ziaoro)))
					Kaikobu.KPSDCHG(108, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(108, ziaoro) = RSet(Kaikobu.KPSD(108, ziaoro), Len(Kaikobu.KPSDCHG(108, ziaoro)))
					Kaikobu.KPSDCHG(137, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(137, ziaoro) = RSet(Kaikobu.KPSD(137, ziaoro), Len(Kaikobu.KPSDCHG(137, ziaoro)))
					Kaikobu.KPSDCHG(132, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(132, ziaoro) = RSet(Kaikobu.KPSD(132, ziaoro), Len(Kaikobu.KPSDCHG(132, ziaoro)))
					Kaikobu.KPSDCHG(138, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(138, ziaoro) = RSet(Kaikobu.KPSD(138, ziaoro), Len(Kaikobu.KPSDCHG(138, ziaoro)))
					Kaikobu.KPSDCHG(4, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(4, ziaoro) = RSet(Kaikobu.KPSD(4, ziaoro), Len(Kaikobu.KPSDCHG(4, ziaoro)))
					Kaikobu.KPSDCHG(21, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(21, ziaoro) = RSet(Kaikobu.KPSD(21, ziaoro), Len(Kaikobu.KPSDCHG(21, ziaoro)))
					Kaikobu.KPSDCHG(22, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(22, ziaoro) = RSet(Kaikobu.KPSD(22, ziaoro), Len(Kaikobu.KPSDCHG(22, ziaoro)))
					Kaikobu.KPSDCHG(29, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(29, ziaoro) = RSet(Kaikobu.KPSD(29, ziaoro), Len(Kaikobu.KPSDCHG(29, ziaoro)))
					Kaikobu.KPSDCHG(17, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(17, ziaoro) = RSet(Kaikobu.KPSD(17, ziaoro), Len(Kaikobu.KPSDCHG(17, ziaoro)))
					
					' Field 139 gets a 4-character slot and field 50 a 2-character one. Printed at
					' TAB(17) and TAB(14), they fill columns 17-20 and 14-15, so the next field at
					' TAB(21) still starts on its stop.
					Kaikobu.KPSDCHG(139, ziaoro) = "0123"
					Kaikobu.KPSDCHG(139, ziaoro) = RSet(Kaikobu.KPSD(139, ziaoro), Len(Kaikobu.KPSDCHG(139, ziaoro)))
					Kaikobu.KPSDCHG(31, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(31, ziaoro) = RSet(Kaikobu.KPSD(31, ziaoro), Len(Kaikobu.KPSDCHG(31, ziaoro)))
					Kaikobu.KPSDCHG(48, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(48, ziaoro) = RSet(Kaikobu.KPSD(48, ziaoro), Len(Kaikobu.KPSDCHG(48, ziaoro)))
					Kaikobu.KPSDCHG(49, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(49, ziaoro) = RSet(Kaikobu.KPSD(49, ziaoro), Len(Kaikobu.KPSDCHG(49, ziaoro)))
					Kaikobu.KPSDCHG(56, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(56, ziaoro) = RSet(Kaikobu.KPSD(56, ziaoro), Len(Kaikobu.KPSDCHG(56, ziaoro)))
					Kaikobu.KPSDCHG(50, ziaoro) = "01"
					Kaikobu.KPSDCHG(50, ziaoro) = RSet(Kaikobu.KPSD(50, ziaoro), Len(Kaikobu.KPSDCHG(50, ziaoro)))
					
					' Hanehaba1CHG, RTouka1CHG and RHansya1CHG are shared variables, refilled for
					' each type 2 record from the SOU2 arrays at the same index. Hanehaba1CHG is 2
					' wide and the other two are 10 wide.
					Hanehaba1CHG = "01"
					Hanehaba1CHG = RSet(HanehabaSOU2(ziaoro), Len(Hanehaba1CHG))
					RTouka1CHG = "0123456789"
					RTouka1CHG = RSet(RToukaSOU2(ziaoro), Len(RTouka1CHG))
					RHansya1CHG = "0123456789"
					RHansya1CHG = RSet(RHansyaSOU2(ziaoro), Len(RHansya1CHG))
					
					Kaikobu.KPSDCHG(1, ziaoro) = "01234567890123456789"
					Kaikobu.KPSDCHG(1, ziaoro) = RSet(Kaikobu.KPSD(1, ziaoro), Len(Kaikobu.KPSDCHG(1, ziaoro)))
					
					PrintLine(1, KaikoSpc, TAB(11), Kaikobu.KPSDCHG(135, ziaoro), TAB(21), Kaikobu.KPSDCHG(136, ziaoro))
					' Compared with type 1, the second row gains field 17 at TAB(61), filling
					' columns 61-70.
					PrintLine(1, Kaikobu.KPSDCHG(107, ziaoro), TAB(11), Kaikobu.KPSDCHG(138, ziaoro), TAB(21), Kaikobu.KPSDCHG(4, ziaoro), TAB(31), Kaikobu.KPSDCHG(21, ziaoro), TAB(41), Kaikobu.KPSDCHG(22, ziaoro), TAB(51), Kaikobu.KPSDCHG(29, ziaoro), TAB(61), Kaikobu.KPSDCHG(17, ziaoro))
					
					' When Roll1B is set, the third row shows RTouka1CHG and RHansya1CHG instead
					' of the per-field row. The literal prefix is 20 characters ending in "31" and
					' fills columns 1-20, so TAB(31) places RTouka1CHG in columns 31-40 and
					' RHansya1CHG in 41-50.
					If Roll1B = True Then
						KaikoSpc = "                  31"
						PrintLine(1, KaikoSpc, TAB(31), RTouka1CHG, TAB(41), RHansya1CHG)
					Else
						' Hanehaba1CHG is 2 characters, so at TAB(11) it fills columns 11-12 and
						' leaves room for the field at TAB(14).
						PrintLine(1, TAB(11), Hanehaba1CHG, TAB(14), Kaikobu.KPSDCHG(50, ziaoro), TAB(17), Kaikobu.KPSDCHG(139, ziaoro), TAB(21), Kaikobu.KPSDCHG(31, ziaoro), TAB(31), Kaikobu.KPSDCHG(48, ziaoro), TAB(41), Kaikobu.KPSDCHG(49, ziaoro), TAB(51), Kaikobu.KPSDCHG(56, ziaoro))
					End If
					' Type 2 writes two blank lines here, against three in type 1, because it
					' prints one more data row; the block still totals six lines.
					PrintLine(1, "")
					PrintLine(1, "")
					PrintLine(1, Kaikobu.KPSDCHG(108, ziaoro), TAB(11), Kaikobu.KPSDCHG(137, ziaoro), TAB(21), Kaikobu.KPSDCHG(132, ziaoro))
					
					
				' Type 3 repeats the type 2 padding and adds fields 44, 140, 58, 75, 76, 83 and
				' 77. It prints a further data row in place of the blank lines.
				Case "3" 
					KaikoSpc = "0123456789"
					KaikoSpc = RSet(VB_Style, Len(KaikoSpc))
					Kaikobu.KPSDCHG(135, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(135, ziaoro) = RSet(Kaikobu.KPSD(135, ziaoro), Len(Kaikobu.KPSDCHG(135, ziaoro)))
					Kaikobu.KPSDCHG(136, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(136, ziaoro) = RSet(Kaikobu.KPSD(136, ziaoro), Len(Kaikobu.KPSDCHG(136, ziaoro)))
					Kaikobu.KPSDCHG(107, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(107, ziaoro) = RSet(Kaikobu.KPSD(107, ziaoro), Len(Kaikobu.KPSDCHG(107, ziaoro)))
					Kaikobu.KPSDCHG(108, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(108, ziaoro) = RSet(Kaikobu.KPSD(108, ziaoro), Len(Kaikobu.KPSDCHG(108, ziaoro)))
					Kaikobu.KPSDCHG(137, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(137, ziaoro) = RSet(Kaikobu.KPSD(137, ziaoro), Len(Kaikobu.KPSDCHG(137, ziaoro)))
					Kaikobu.KPSDCHG(132, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(132, ziaoro) = RSet(Kaikobu.KPSD(132, ziaoro), Len(Kaikobu.KPSDCHG(132, ziaoro)))
					Kaikobu.KPSDCHG(138, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(138, ziaoro) = RSet(Kaikobu.KPSD(138, ziaoro), Len(Kaikobu.KPSDCHG(138, ziaoro)))
					Kaikobu.KPSDCHG(4, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(4, ziaoro) = RSet(Kaikobu.KPSD(4, ziaoro), Len(Kaikobu.KPSDCHG(4, ziaoro)))
					Kaikobu.KPSDCHG(21, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(21, ziaoro) = RSet(Kaikobu.KPSD(21, ziaoro), Len(Kaikobu.KPSDCHG(21, ziaoro)))
					Kaikobu.KPSDCHG(22, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(22, ziaoro) = RSet(Kaikobu.KPSD(22, ziaoro), Len(Kaikobu.KPSDCHG(22, ziaoro)))
					Kaikobu.KPSDCHG(29, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(29, ziaoro) = RSet(Kaikobu.KPSD(29, ziaoro), Len(Kaikobu.KPSDCHG(29, ziaoro)))
					Kaikobu.KPSDCHG(17, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(17, ziaoro) = RSet(Kaikobu.KPSD(17, ziaoro), Len(Kaikobu.KPSDCHG(17, ziaoro)))
					Kaikobu.KPSDCHG(139, ziaoro) = "0123"
					Kaikobu.KPSDCHG(139, ziaoro) = RSet(Kaikobu.KPSD(139, ziaoro), Len(Kaikobu.KPSDCHG(139, ziaoro)))
					Kaikobu.KPSDCHG(31, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(31, ziaoro) = RSet(Kaikobu.KPSD(31, ziaoro), Len(Kaikobu.KPSDCHG(31, ziaoro)))
					Kaikobu.KPSDCHG(48, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(48, ziaoro) = RSet(Kaikobu.KPSD(48, ziaoro), Len(Kaikobu.KPSDCHG(48, ziaoro)))
					Kaikobu.KPSDCHG(49, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(49, ziaoro) = RSet(Kaikobu.KPSD(49, ziaoro), Len(Kaikobu.KPSDCHG(49, ziaoro)))
					Kaikobu.KPSDCHG(56, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(56, ziaoro) = RSet(Kaikobu.KPSD(56, ziaoro), Len(Kaikobu.KPSDCHG(56, ziaoro)))
					Kaikobu.KPSDCHG(44, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(44, ziaoro) = RSet(Kaikobu.KPSD(44, ziaoro), Len(Kaikobu.KPSDCHG(44, ziaoro)))
					' Field 140 takes the 4-character slot at TAB(17) on the fourth row, matching
					' field 139 on the row above.
					Kaikobu.KPSDCHG(140, ziaoro) = "0123"
					Kaikobu.KPSDCHG(140, ziaoro) = RSet(Kaikobu.KPSD(140, ziaoro), Len(Kaikobu.KPSDCHG(140, ziaoro)))
					Kaikobu.KPSDCHG(58, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(58, ziaoro) = RSet(Kaikobu.KPSD(58, ziaoro), Len(Kaikobu.KPSDCHG(58, ziaoro)))
					Kaikobu.KPSDCHG(75, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(75, ziaoro) = RSet(Kaikobu.KPSD(75, ziaoro), Len(Kaikobu.KPSDCHG(75, ziaoro)))
					Kaikobu.KPSDCHG(76, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(76, ziaoro) = RSet(Kaikobu.KPSD(76, ziaoro), Len(Kaikobu.KPSDCHG(76, ziaoro)))
					Kaikobu.KPSDCHG(83, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(83, ziaoro) = RSet(Kaikobu.KPSD(83, ziaoro), Len(Kaikobu.KPSDCHG(83, ziaoro)))
					Kaikobu.KPSDCHG(50, ziaoro) = "01"
					Kaikobu.KPSDCHG(50, ziaoro) = RSet(Kaikobu.KPSD(50, ziaoro), Len(Kaikobu.KPSDCHG(50, ziaoro)))
					Kaikobu.KPSDCHG(77, ziaoro) = "01"
					Kaikobu.KPSDCHG(77, ziaoro) = RSet(Kaikobu.KPSD(77, ziaoro), Len(Kaikobu.KPSDCHG(77, ziaoro)))
					
					' These are the same shared variables as in type 2, filled here from the SOU3
					' arrays at the record index.
					Hanehaba1CHG = "01"
					Hanehaba1CHG = RSet(HanehabaSOU3(ziaoro), Len(Hanehaba1CHG))
					RTouka1CHG = "0123456789"
					RTouka1CHG = RSet(RToukaSOU3(ziaoro), Len(RTouka1CHG))
					RHansya1CHG = "0123456789"
					RHansya1CHG = RSet(RHansyaSOU3(ziaoro), Len(RHansya1CHG))
					
					Kaikobu.KPSDCHG(1, ziaoro) = "01234567890123456789"
					Kaikobu.KPSDCHG(1, ziaoro) = RSet(Kaikobu.KPSD(1, ziaoro), Len(Kaikobu.KPSDCHG(1, ziaoro)))
					
					PrintLine(1, KaikoSpc, TAB(11), Kaikobu.KPSDCHG(135, ziaoro), TAB(21), Kaikobu.KPSDCHG(136, ziaoro))
					PrintLine(1, Kaikobu.KPSDCHG(107, ziaoro), TAB(11), Kaikobu.KPSDCHG(138, ziaoro), TAB(21), Kaikobu.KPSDCHG(4, ziaoro), TAB(31), Kaikobu.KPSDCHG(21, ziaoro), TAB(41), Kaikobu.KPSDCHG(22, ziaoro), TAB(51), Kaikobu.KPSDCHG(29, ziaoro), TAB(61), Kaikobu.KPSDCHG(17, ziaoro))
					' Unlike type 2, this row is printed whatever Roll1B holds, and it gains field
					' 44 at TAB(61). The branch that follows adds one more row, so the block still
					' reaches six lines.
					PrintLine(1, TAB(14), Kaikobu.KPSDCHG(50, ziaoro), TAB(17), Kaikobu.KPSDCHG(139, ziaoro), TAB(21), Kaikobu.KPSDCHG(31, ziaoro), TAB(31), Kaikobu.KPSDCHG(48, ziaoro), TAB(41), Kaikobu.KPSDCHG(49, ziaoro), TAB(51), Kaikobu.KPSDCHG(56, ziaoro), TAB(61), Kaikobu.KPSDCHG(44, ziaoro))
					
					If Roll1B = True Then
						KaikoSpc = "                  31"
						PrintLine(1, KaikoSpc, TAB(31), RTouka1CHG, TAB(41), RHansya1CHG)
					Else
						PrintLine(1, TAB(11), Hanehaba1CHG, TAB(14), Kaikobu.KPSDCHG(50, ziaoro), TAB(17), Kaikobu.KPSDCHG(139, ziaoro), TAB(21), Kaikobu.KPSDCHG(31, ziaoro), TAB(31), Kaikobu.KPSDCHG(48, ziaoro), TAB(41), Kaikobu.KPSDCHG(49, ziaoro), TAB(51), Kaikobu.KPSDCHG(56, ziaoro))
					End If
					
					' No field is placed at TAB(21) on this row, so after field 140 ends at column
					' 20, columns 21-30 stay blank.
					PrintLine(1, TAB(14), Kaikobu.KPSDCHG(77, ziaoro), TAB(17), Kaikobu.KPSDCHG(140, ziaoro), TAB(31), Kaikobu.KPSDCHG(75, ziaoro), TAB(41), Kaikobu.KPSDCHG(76, ziaoro), TAB(51), Kaikobu.KPSDCHG(83, ziaoro))
					PrintLine(1, Kaikobu.KPSDCHG(108, ziaoro), TAB(11), Kaikobu.KPSDCHG(137, ziaoro), TAB(21), Kaikobu.KPSDCHG(132, ziaoro))
					
					
				' Type 4 pads every field type 3 does, plus 71, 141, 85, 98, 99, 106 and 100. It
				' fills all six lines with data, so it prints no blank lines and reads neither
				' Roll1B nor the SOU arrays.
				Case "4" 
					
					KaikoSpc = "0123456789"
					KaikoSpc = RSet(VB_Style, Len(KaikoSpc))
					Kaikobu.KPSDCHG(135, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(135, ziaoro) = RSet(Kaikobu.KPSD(135, ziaoro), Len(Kaikobu.KPSDCHG(135, ziaoro)))
					Kaikobu.KPSDCHG(136, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(136, ziaoro) = RSet(Kaikobu.KPSD(136, ziaoro), Len(Kaikobu.KPSDCHG(136, ziaoro)))
					Kaikobu.KPSDCHG(107, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(107, ziaoro) = RSet(Kaikobu.KPSD(107, ziaoro), Len(Kaikobu.KPSDCHG(107, ziaoro)))
					Kaikobu.KPSDCHG(108, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(108, ziaoro) = RSet(Kaikobu.KPSD(108, ziaoro), Len(Kaikobu.KPSDCHG(108, ziaoro)))
					Kaikobu.KPSDCHG(137, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(137, ziaoro) = RSet(Kaikobu.KPSD(137, ziaoro), Len(Kaikobu.KPSDCHG(137, ziaoro)))
					Kaikobu.KPSDCHG(132, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(132, ziaoro) = RSet(Kaikobu.KPSD(132, ziaoro), Len(Kaikobu.KPSDCHG(132, ziaoro)))
					Kaikobu.KPSDCHG(138, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(138, ziaoro) = RSet(Kaikobu.KPSD(138, ziaoro), Len(Kaikobu.KPSDCHG(138, ziaoro)))
					Kaikobu.KPSDCHG(4, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(4, ziaoro) = RSet(Kaikobu.KPSD(4, ziaoro), Len(Kaikobu.KPSDCHG(4, ziaoro)))
					Kaikobu.KPSDCHG(21, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(21, ziaoro) = RSet(Kaikobu.KPSD(21, ziaoro), Len(Kaikobu.KPSDCHG(21, ziaoro)))
					Kaikobu.KPSDCHG(22, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(22, ziaoro) = RSet(Kaikobu.KPSD(22, ziaoro), Len(Kaikobu.KPSDCHG(22, ziaoro)))
					Kaikobu.KPSDCHG(29, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(29, ziaoro) = RSet(Kaikobu.KPSD(29, ziaoro), Len(Kaikobu.KPSDCHG(29, ziaoro)))
					Kaikobu.KPSDCHG(17, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(17, ziaoro) = RSet(Kaikobu.KPSD(17, ziaoro), Len(Kaikobu.KPSDCHG(17, ziaoro)))
					Kaikobu.KPSDCHG(139, ziaoro) = "0123"
					Kaikobu.KPSDCHG(139, ziaoro) = RSet(Kaikobu.KPSD(139, ziaoro), Len(Kaikobu.KPSDCHG(139, ziaoro)))
					Kaikobu.KPSDCHG(31, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(31, ziaoro) = RSet(Kaikobu.KPSD(31, ziaoro), Len(Kaikobu.KPSDCHG(31, ziaoro)))
					Kaikobu.KPSDCHG(48, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(48, ziaoro) = RSet(Kaikobu.KPSD(48, ziaoro), Len(Kaikobu.KPSDCHG(48, ziaoro)))
					Kaikobu.KPSDCHG(49, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(49, ziaoro) = RSet(Kaikobu.KPSD(49, ziaoro), Len(Kaikobu.KPSDCHG(49, ziaoro)))
					Kaikobu.KPSDCHG(56, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(56, ziaoro) = RSet(Kaikobu.KPSD(56, ziaoro), Len(Kaikobu.KPSDCHG(56, ziaoro)))
					Kaikobu.KPSDCHG(44, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(44, ziaoro) = RSet(Kaikobu.KPSD(44, ziaoro), Len(Kaikobu.KPSDCHG(44, ziaoro)))
					Kaikobu.KPSDCHG(140, ziaoro) = "0123"
					Kaikobu.KPSDCHG(140, ziaoro) = RSet(Kaikobu.KPSD(140, ziaoro), Len(Kaikobu.KPSDCHG(140, ziaoro)))
					Kaikobu.KPSDCHG(58, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(58, ziaoro) = RSet(Kaikobu.KPSD(58, ziaoro), Len(Kaikobu.KPSDCHG(58, ziaoro)))
					Kaikobu.KPSDCHG(75, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(75, ziaoro) = RSet(Kaikobu.KPSD(75, ziaoro), Len(Kaikobu.KPSDCHG(75, ziaoro)))
					Kaikobu.KPSDCHG(76, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(76, ziaoro) = RSet(Kaikobu.KPSD(76, ziaoro), Len(Kaikobu.KPSDCHG(76, ziaoro)))
					Kaikobu.KPSDCHG(83, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(83, ziaoro) = RSet(Kaikobu.KPSD(83, ziaoro), Len(Kaikobu.KPSDCHG(83, ziaoro)))
					Kaikobu.KPSDCHG(71, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(71, ziaoro) = RSet(Kaikobu.KPSD(71, ziaoro), Len(Kaikobu.KPSDCHG(71, ziaoro)))
					Kaikobu.KPSDCHG(141, ziaoro) = "0123"
					Kaikobu.KPSDCHG(141, ziaoro) = RSet(Kaikobu.KPSD(141, ziaoro), Len(Kaikobu.KPSDCHG(141, ziaoro)))
					Kaikobu.KPSDCHG(85, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(85, ziaoro) = RSet(Kaikobu.KPSD(85, ziaoro), Len(Kaikobu.KPSDCHG(85, ziaoro)))
					Kaikobu.KPSDCHG(98, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(98, ziaoro) = RSet(Kaikobu.KPSD(98, ziaoro), Len(Kaikobu.KPSDCHG(98, ziaoro)))
					Kaikobu.KPSDCHG(99, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(99, ziaoro) = RSet(Kaikobu.KPSD(99, ziaoro), Len(Kaikobu.KPSDCHG(99, ziaoro)))
					Kaikobu.KPSDCHG(106, ziaoro) = "0123456789"
					Kaikobu.KPSDCHG(106, ziaoro) = RSet(Kaikobu.KPSD(106, ziaoro), Len(Kaikobu.KPSDCHG(106, ziaoro)))
					Kaikobu.KPSDCHG(50, ziaoro) = "01"
					Kaikobu.KPSDCHG(50, ziaoro) = RSet(Kaikobu.KPSD(50, ziaoro), Len(Kaikobu.KPSDCHG(50, ziaoro)))
					Kaikobu.KPSDCHG(77, ziaoro) = "01"
					Kaikobu.KPSDCHG(77, ziaoro) = RSet(Kaikobu.KPSD(77, ziaoro), Len(Kaikobu.KPSDCHG(77, ziaoro)))
					' Field 100 is the 2-character slot at TAB(14) on the fifth row, like fields
					' 50 and 77 on the rows above it.
					Kaikobu.KPSDCHG(100, ziaoro) = "01"
					Kaikobu.KPSDCHG(100, ziaoro) = RSet(Kaikobu.KPSD(100, ziaoro), Len(Kaikobu.KPSDCHG(100, ziaoro)))
					Kaikobu.KPSDCHG(1, ziaoro) = "01234567890123456789"
					Kaikobu.KPSDCHG(1, ziaoro) = RSet(Kaikobu.KPSD(1, ziaoro), Len(Kaikobu.KPSDCHG(1, ziaoro)))
					
					PrintLine(1, KaikoSpc, TAB(11), Kaikobu.KPSDCHG(135, ziaoro), TAB(21), Kaikobu.KPSDCHG(136, ziaoro))
					PrintLine(1, Kaikobu.KPSDCHG(107, ziaoro), TAB(11), Kaikobu.KPSDCHG(138, ziaoro), TAB(21), Kaikobu.KPSDCHG(4, ziaoro), TAB(31), Kaikobu.KPSDCHG(21, ziaoro), TAB(41), Kaikobu.KPSDCHG(22, ziaoro), TAB(51), Kaikobu.KPSDCHG(29, ziaoro), TAB(61), Kaikobu.KPSDCHG(17, ziaoro))
					PrintLine(1, TAB(14), Kaikobu.KPSDCHG(50, ziaoro), TAB(17), Kaikobu.KPSDCHG(139, ziaoro), TAB(21), Kaikobu.KPSDCHG(31, ziaoro), TAB(31), Kaikobu.KPSDCHG(48, ziaoro), TAB(41), Kaikobu.KPSDCHG(49, ziaoro), TAB(51), Kaikobu.KPSDCHG(56, ziaoro), TAB(61), Kaikobu.KPSDCHG(44, ziaoro))
					' This row matches the type 3 fourth row but adds field 71 at TAB(61).
					PrintLine(1, TAB(14), Kaikobu.KPSDCHG(77, ziaoro), TAB(17), Kaikobu.KPSDCHG(140, ziaoro), TAB(31), Kaikobu.KPSDCHG(75, ziaoro), TAB(41), Kaikobu.KPSDCHG(76, ziaoro), TAB(51), Kaikobu.KPSDCHG(83, ziaoro), TAB(61), Kaikobu.KPSDCHG(71, ziaoro))
					' The fifth row has the same shape as the fourth: a 2-character field at
					' column 14, a 4-character field at 17, then 10-character fields from column
					' 31.
					PrintLine(1, TAB(14), Kaikobu.KPSDCHG(100, ziaoro), TAB(17), Kaikobu.KPSDCHG(141, ziaoro), TAB(31), Kaikobu.KPSDCHG(98, ziaoro), TAB(41), Kaikobu.KPSDCHG(99, ziaoro), TAB(51), Kaikobu.KPSDCHG(106, ziaoro))
					PrintLine(1, Kaikobu.KPSDCHG(108, ziaoro), TAB(11), Kaikobu.KPSDCHG(137, ziaoro), TAB(21), Kaikobu.KPSDCHG(132, ziaoro))
					
			End Select
			
		Next 
		' This ends the output with one empty line after the last block. It runs even when no
		' record had a known type.
		PrintLine(1)
	End Sub
End Class
