' Populates the frmKaikoubu entry form on load by copying column 1 of the two-dimensional KPSD
' table into the form's text boxes and option buttons, one table row per control, and sets the
' record counters KTargetRec and KRecord to 1. Which path runs depends on the shared Filename
' value and, when that is empty, on whether all of KPSD rows 1 to 141 in column 1 are empty. A
' fully empty table leaves the controls blank apart from two default values shown in red, and
' marks the record as new. Otherwise the same 141-row mapping is loaded, and the label lblRec
' shows the current record against Kmaxrec. Option Strict Off is what lets the code assign Double
' literals to Text and table entries to Checked through implicit conversions.
Option Strict Off
Option Explicit On

Partial Friend Class frmKaikoubu
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Load handler that runs before the form is first shown, so every control reflects KPSD before
	''' the user can edit. It reads the shared Filename, KPSD and Kmaxrec and writes KTargetRec,
	''' KRecord and, in one case, Kmaxrec, so any code that opens this form must have set these
	''' first.
	''' </summary>
	Private Sub frmKaikoubu_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		' An empty Filename splits into two cases below: a completely blank table, treated as a
		' new entry, or a table that already holds data in column 1. A non-empty Filename always
		' loads column 1 and then falls back to defaults for rows 107 and 108.
		If Filename = "" Then
            ' True only when every one of the 141 rows of column 1 is empty; a single filled row,
            ' for example only row 1, sends control to the Else branch. Because the operator is
            ' And rather than AndAlso, every comparison is evaluated even after one fails. Rows 18
            ' to 20, 45 to 47 and 72 to 74 are compared through CStr; they are the rows later
            ' assigned to option buttons' Checked. The row range here must match the 141 rows read
            ' below if the layout changes.
            If Kaikobu.KPSD(1, 1) = "" And Kaikobu.KPSD(2, 1) = "" And Kaikobu.KPSD(3, 1) = "" And Kaikobu.KPSD(4, 1) = "" And Kaikobu.KPSD(5, 1) = "" And Kaikobu.KPSD(6, 1) = "" And Kaikobu.KPSD(7, 1) = "" And Kaikobu.KPSD(8, 1) = "" And Kaikobu.KPSD(9, 1) = "" And Kaikobu.KPSD(10, 1) = "" And Kaikobu.KPSD(11, 1) = "" And Kaikobu.KPSD(12, 1) = "" And Kaikobu.KPSD(13, 1) = "" And Kaikobu.KPSD(14, 1) = "" And Kaikobu.KPSD(15, 1) = "" And Kaikobu.KPSD(16, 1) = "" And Kaikobu.KPSD(17, 1) = "" And CStr(Kaikobu.KPSD(18, 1)) = "" And CStr(Kaikobu.KPSD(19, 1)) = "" And CStr(Kaikobu.KPSD(20, 1)) = "" And Kaikobu.KPSD(21, 1) = "" And Kaikobu.KPSD(22, 1) = "" And Kaikobu.KPSD(23, 1) = "" And Kaikobu.KPSD(24, 1) = "" And Kaikobu.KPSD(25, 1) = "" And Kaikobu.KPSD(26, 1) = "" And Kaikobu.KPSD(27, 1) = "" And Kaikobu.KPSD(28, 1) = "" And Kaikobu.KPSD(29, 1) = "" And Kaikobu.KPSD(30, 1) = "" And Kaikobu.KPSD(31, 1) = "" And Kaikobu.KPSD(32, 1) = "" And Kaikobu.KPSD(33, 1) = "" And Kaikobu.KPSD(34, 1) = "" And Kaikobu.KPSD(35, 1) = "" And Kaikobu.KPSD(36, 1) = "" And Kaikobu.KPSD(37, 1) = "" And Kaikobu.KPSD(38, 1) = "" And Kaikobu.KPSD(39, 1) = "" And Kaikobu.KPSD(40, 1) = "" And Kaikobu.KPSD(41, 1) = "" And Kaikobu.KPSD(42, 1) = "" And Kaikobu.KPSD(43, 1) = "" And Kaikobu.KPSD(44, 1) = "" And CStr(Kaikobu.KPSD(45, 1)) = "" And CStr(Kaikobu.KPSD(46, 1)) = "" And CStr(Kaikobu.KPSD(47, 1)) = "" And Kaikobu.KPSD(48, 1) = "" And Kaikobu.KPSD(49, 1) = "" And Kaikobu.KPSD(50, 1) = "" And Kaikobu.KPSD(51, 1) = "" And Kaikobu.KPSD(52, 1) = "" And Kaikobu.KPSD(53, 1) = "" And Kaikobu.KPSD(54, 1) = "" And Kaikobu.KPSD(55, 1) = "" And Kaikobu.KPSD(56, 1) = "" And Kaikobu.KPSD(57, 1) = "" And Kaikobu.KPSD(58, 1) = "" And Kaikobu.KPSD(59, 1) = "" And Kaikobu.KPSD(60, 1) = "" And Kaikobu.KPSD(61, 1) = "" And Kaikobu.KPSD(62, 1) = "" And Kaikobu.KPSD(63, 1) = "" And Kaikobu.KPSD(64, 1) = "" And Kaikobu.KPSD(65, 1) = "" And Kaikobu.KPSD(66, 1) = "" And Kaikobu.KPSD(67, 1) = "" And Kaikobu.KPSD(68, 1) = "" And Kaikobu.KPSD(69, 1) = "" And Kaikobu.KPSD(70, 1) = "" And Kaikobu.KPSD(71, 1) = "" And CStr(Kaikobu.KPSD(72, 1)) = "" And CStr(Kaikobu.KPSD(73, 1)) = "" And CStr(Kaikobu.KPSD(74, 1)) = "" And Kaikobu.KPSD(75, 1) = "" And Kaikobu.KPSD(76, 1) = "" And Kaikobu.KPSD(77, 1) = "" And Kaikobu.KPSD(78, 1) = "" And Kaikobu.KPSD(79, 1) = "" And Kaikobu.KPSD(80, 1) = "" And Kaikobu.KPSD(81, 1) = "" And Kaikobu.KPSD(82, 1) = "" And Kaikobu.KPSD(83, 1) = "" And Kaikobu.KPSD(84, 1) = "" And Kaikobu.KPSD(85, 1) = "" And Kaikobu.KPSD(86, 1) = "" And Kaikobu.KPSD(87, 1) = "" And Kaikobu.KPSD(88, 1) = "" And Kaikobu.KPSD(89, 1) = "" And Kaikobu.KPSD(90, 1) = "" And Kaikobu.KPSD(91, 1) = "" And Kaikobu.KPSD(92, 1) = "" And Kaikobu.KPSD(93, 1) = "" And Kaikobu.KPSD(94, 1) = "" And Kaikobu.KPSD(95, 1) = "" And Kaikobu.KPSD(96, 1) = "" And Kaikobu.KPSD(97, 1) = "" And Kaikobu.KPSD(98, 1) = "" And Kaikobu.KPSD(99, 1) = "" And Kaikobu.KPSD(100, 1) = "" And Kaikobu.KPSD(101, 1) = "" And Kaikobu.KPSD(102, 1) = "" And Kaikobu.KPSD(103, 1) = "" And Kaikobu.KPSD(104, 1) = "" And Kaikobu.KPSD(105, 1) = "" And Kaikobu.KPSD(106, 1) = "" And Kaikobu.KPSD(107, 1) = "" And Kaikobu.KPSD(108, 1) = "" And Kaikobu.KPSD(109, 1) = "" And Kaikobu.KPSD(110, 1) = "" And Kaikobu.KPSD(111, 1) = "" And Kaikobu.KPSD(112, 1) = "" And Kaikobu.KPSD(113, 1) = "" And Kaikobu.KPSD(114, 1) = "" And Kaikobu.KPSD(115, 1) = "" And Kaikobu.KPSD(116, 1) = "" And Kaikobu.KPSD(117, 1) = "" And Kaikobu.KPSD(118, 1) = "" And Kaikobu.KPSD(119, 1) = "" And Kaikobu.KPSD(120, 1) = "" And Kaikobu.KPSD(121, 1) = "" And Kaikobu.KPSD(122, 1) = "" And Kaikobu.KPSD(123, 1) = "" And Kaikobu.KPSD(124, 1) = "" And Kaikobu.KPSD(125, 1) = "" And Kaikobu.KPSD(126, 1) = "" And Kaikobu.KPSD(127, 1) = "" And Kaikobu.KPSD(128, 1) = "" And Kaikobu.KPSD(129, 1) = "" And Kaikobu.KPSD(130, 1) = "" And Kaikobu.KPSD(131, 1) = "" And Kaikobu.KPSD(132, 1) = "" And Kaikobu.KPSD(133, 1) = "" And Kaikobu.KPSD(134, 1) = "" And Kaikobu.KPSD(135, 1) = "" And Kaikobu.KPSD(136, 1) = "" And Kaikobu.KPSD(137, 1) = "" And Kaikobu.KPSD(138, 1) = "" And Kaikobu.KPSD(139, 1) = "" And Kaikobu.KPSD(140, 1) = "" And Kaikobu.KPSD(141, 1) = "" Then
				

                ' Default shown for a blank table. The Double literal becomes text through an
                ' implicit conversion under Option Strict Off, which uses the current culture, so
                ' the decimal separator follows the machine's settings.
                txtGaiki.Text = 0.052 
				' FromOle(&HFF) gives red, because OLE colours store blue, green and red from the
				' high byte down. The red text marks a value the program supplied rather than one
				' read from KPSD.
				txtGaiki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
				
                ' Second default, converted and coloured the same way as txtGaiki above.
                txtSitunai.Text = 0.112
				txtSitunai.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
				
				' Both counters start at 1 so that reads and any later writes address column 1 of
				' KPSD.
				KTargetRec = 1
				KRecord = 1
				' Kmaxrec 0 means no stored record count; the Filename branch below shows the
				' new-record label for the same value.
				Kmaxrec = 0
				' Shows the current record number, a slash, and the new-record marker instead of a
				' count.
				lblRec.Text = "1/新規"
				
			Else
                
				' At least one row of column 1 holds data, so it is shown as record 1. Kmaxrec is
				' left as it was set elsewhere.
				KTargetRec = 1
				KRecord = 1
				
                ' Rows 1 and 2 feed the two header fields. The rows after them are grouped by the
                ' control array index 0 to 3.
                txtKaikoubu.Text = KPSD(1, KTargetRec)
                txtSosu.Text = KPSD(2, KTargetRec)
                ' Index 0 block, rows 3 to 29. Indexes 0 to 2 each use 27 rows, so a block starts
                ' at row 3 + 27 × index. For example, txtToukakeisu1(2) reads row 3 + 54 + 2 = 59,
                ' which matches the assignment in the index 2 block.
                txtSouname(0).Text = KPSD(3, KTargetRec)
                txtNetuteikouti(0).Text = KPSD(4, KTargetRec)
                txtToukakeisu1(0).Text = KPSD(5, KTargetRec)
                txtToukakeisu2(0).Text = KPSD(6, KTargetRec)
                txtToukakeisu3(0).Text = KPSD(7, KTargetRec)
                txtToukakeisu4(0).Text = KPSD(8, KTargetRec)
                txtToukakeisu5(0).Text = KPSD(9, KTargetRec)
                txtToukakeisu6(0).Text = KPSD(10, KTargetRec)
                txtHansyakeisu1(0).Text = KPSD(11, KTargetRec)
                txtHansyakeisu2(0).Text = KPSD(12, KTargetRec)
                txtHansyakeisu3(0).Text = KPSD(13, KTargetRec)
                txtHansyakeisu4(0).Text = KPSD(14, KTargetRec)
                txtHansyakeisu5(0).Text = KPSD(15, KTargetRec)
                txtHansyakeisu6(0).Text = KPSD(16, KTargetRec)
                txtTyuku(0).Text = KPSD(17, KTargetRec)
                ' Checked receives the table entry through an implicit conversion to Boolean under
                ' Option Strict Off. Rows 18 to 20, 45 to 47 and 72 to 74 must therefore hold a
                ' value that converts, such as True or False; a value that cannot convert raises
                ' an exception and stops the load.
                Option1(0).Checked = KPSD(18, KTargetRec)
                Option2(0).Checked = KPSD(19, KTargetRec)
                Option3(0).Checked = KPSD(20, KTargetRec)
                txt90TokaRitu(0).Text = KPSD(21, KTargetRec)
                txt90HansyaRitu(0).Text = KPSD(22, KTargetRec)
                txtHansyakeisu1A(0).Text = KPSD(23, KTargetRec)
                txtHansyakeisu2A(0).Text = KPSD(24, KTargetRec)
                txtHansyakeisu3A(0).Text = KPSD(25, KTargetRec)
                txtHansyakeisu4A(0).Text = KPSD(26, KTargetRec)
                txtHansyakeisu5A(0).Text = KPSD(27, KTargetRec)
                txtHansyakeisu6A(0).Text = KPSD(28, KTargetRec)
                txt90HansyaRituA(0).Text = KPSD(29, KTargetRec)

                ' Index 1 block, rows 30 to 56, with the same order of 27 fields as index 0.
                txtSouname(1).Text = KPSD(30, KTargetRec)
                txtNetuteikouti(1).Text = KPSD(31, KTargetRec)
                txtToukakeisu1(1).Text = KPSD(32, KTargetRec)
                txtToukakeisu2(1).Text = KPSD(33, KTargetRec)
                txtToukakeisu3(1).Text = KPSD(34, KTargetRec)
                txtToukakeisu4(1).Text = KPSD(35, KTargetRec)
                txtToukakeisu5(1).Text = KPSD(36, KTargetRec)
                txtToukakeisu6(1).Text = KPSD(37, KTargetRec)
                txtHansyakeisu1(1).Text = KPSD(38, KTargetRec)
                txtHansyakeisu2(1).Text = KPSD(39, KTargetRec)
                txtHansyakeisu3(1).Text = KPSD(40, KTargetRec)
                txtHansyakeisu4(1).Text = KPSD(41, KTargetRec)
                txtHansyakeisu5(1).Text = KPSD(42, KTargetRec)
                txtHansyakeisu6(1).Text = KPSD(43, KTargetRec)
                txtTyuku(1).Text = KPSD(44, KTargetRec)
                Option1(1).Checked = KPSD(45, KTargetRec)
                Option2(1).Checked = KPSD(46, KTargetRec)
                Option3(1).Checked = KPSD(47, KTargetRec)
                txt90TokaRitu(1).Text = KPSD(48, KTargetRec)
                txt90HansyaRitu(1).Text = KPSD(49, KTargetRec)
                txtHansyakeisu1A(1).Text = KPSD(50, KTargetRec)
                txtHansyakeisu2A(1).Text = KPSD(51, KTargetRec)
                txtHansyakeisu3A(1).Text = KPSD(52, KTargetRec)
                txtHansyakeisu4A(1).Text = KPSD(53, KTargetRec)
                txtHansyakeisu5A(1).Text = KPSD(54, KTargetRec)
                txtHansyakeisu6A(1).Text = KPSD(55, KTargetRec)
                txt90HansyaRituA(1).Text = KPSD(56, KTargetRec)

                ' Index 2 block, rows 57 to 83, again in the 27-field order.
                txtSouname(2).Text = KPSD(57, KTargetRec)
                txtNetuteikouti(2).Text = KPSD(58, KTargetRec)
                txtToukakeisu1(2).Text = KPSD(59, KTargetRec)
                txtToukakeisu2(2).Text = KPSD(60, KTargetRec)
                txtToukakeisu3(2).Text = KPSD(61, KTargetRec)
                txtToukakeisu4(2).Text = KPSD(62, KTargetRec)
                txtToukakeisu5(2).Text = KPSD(63, KTargetRec)
                txtToukakeisu6(2).Text = KPSD(64, KTargetRec)
                txtHansyakeisu1(2).Text = KPSD(65, KTargetRec)
                txtHansyakeisu2(2).Text = KPSD(66, KTargetRec)
                txtHansyakeisu3(2).Text = KPSD(67, KTargetRec)
                txtHansyakeisu4(2).Text = KPSD(68, KTargetRec)
                txtHansyakeisu5(2).Text = KPSD(69, KTargetRec)
                txtHansyakeisu6(2).Text = KPSD(70, KTargetRec)
                txtTyuku(2).Text = KPSD(71, KTargetRec)
                Option1(2).Checked = KPSD(72, KTargetRec)
                Option2(2).Checked = KPSD(73, KTargetRec)
                Option3(2).Checked = KPSD(74, KTargetRec)
                txt90TokaRitu(2).Text = KPSD(75, KTargetRec)
                txt90HansyaRitu(2).Text = KPSD(76, KTargetRec)
                txtHansyakeisu1A(2).Text = KPSD(77, KTargetRec)
                txtHansyakeisu2A(2).Text = KPSD(78, KTargetRec)
                txtHansyakeisu3A(2).Text = KPSD(79, KTargetRec)
                txtHansyakeisu4A(2).Text = KPSD(80, KTargetRec)
                txtHansyakeisu5A(2).Text = KPSD(81, KTargetRec)
                txtHansyakeisu6A(2).Text = KPSD(82, KTargetRec)
                txt90HansyaRituA(2).Text = KPSD(83, KTargetRec)
				
                ' Index 3 block, rows 84 to 106, has only 23 rows because it has no txtTyuku and
                ' no Option1 to Option3 entries. From txt90TokaRitu onward its offsets therefore
                ' differ from the 27-row pattern: txt90TokaRitu(3) is row 98, not 84 + 18 = 102.
                txtSouname(3).Text = KPSD(84, KTargetRec)
                txtNetuteikouti(3).Text = KPSD(85, KTargetRec)
                txtToukakeisu1(3).Text = KPSD(86, KTargetRec)
                txtToukakeisu2(3).Text = KPSD(87, KTargetRec)
                txtToukakeisu3(3).Text = KPSD(88, KTargetRec)
                txtToukakeisu4(3).Text = KPSD(89, KTargetRec)
                txtToukakeisu5(3).Text = KPSD(90, KTargetRec)
                txtToukakeisu6(3).Text = KPSD(91, KTargetRec)
                txtHansyakeisu1(3).Text = KPSD(92, KTargetRec)
                txtHansyakeisu2(3).Text = KPSD(93, KTargetRec)
                txtHansyakeisu3(3).Text = KPSD(94, KTargetRec)
                txtHansyakeisu4(3).Text = KPSD(95, KTargetRec)
                txtHansyakeisu5(3).Text = KPSD(96, KTargetRec)
                txtHansyakeisu6(3).Text = KPSD(97, KTargetRec)
                txt90TokaRitu(3).Text = KPSD(98, KTargetRec)
                txt90HansyaRitu(3).Text = KPSD(99, KTargetRec)
                txtHansyakeisu1A(3).Text = KPSD(100, KTargetRec)
                txtHansyakeisu2A(3).Text = KPSD(101, KTargetRec)
                txtHansyakeisu3A(3).Text = KPSD(102, KTargetRec)
                txtHansyakeisu4A(3).Text = KPSD(103, KTargetRec)
                txtHansyakeisu5A(3).Text = KPSD(104, KTargetRec)
                txtHansyakeisu6A(3).Text = KPSD(105, KTargetRec)
                txt90HansyaRituA(3).Text = KPSD(106, KTargetRec)
				
                ' Rows 107 and 108 are loaded as stored, with no fallback here. Only the Filename
                ' branch substitutes the red defaults when they are empty.
                txtGaiki.Text = KPSD(107, KTargetRec)
                txtSitunai.Text = KPSD(108, KTargetRec)

                ' Rows 109 to 131 fill 23 single text boxes in a fixed order. Inserting a field
                ' here shifts every later row number in both load paths and in the emptiness test.
                txtSassiName.Text = KPSD(109, KTargetRec)
                txtSassiSozai.Text = KPSD(110, KTargetRec)
                txtA.Text = KPSD(111, KTargetRec)
                txtB.Text = KPSD(112, KTargetRec)
                txtC.Text = KPSD(113, KTargetRec)
                txtD.Text = KPSD(114, KTargetRec)
                txtE.Text = KPSD(115, KTargetRec)
                txtF.Text = KPSD(116, KTargetRec)
                txtG.Text = KPSD(117, KTargetRec)
                txtGA.Text = KPSD(118, KTargetRec)
                txtGB.Text = KPSD(119, KTargetRec)
                txtGC.Text = KPSD(120, KTargetRec)
                txtGD.Text = KPSD(121, KTargetRec)
                txtGE.Text = KPSD(122, KTargetRec)
                txtGF.Text = KPSD(123, KTargetRec)
                txtGG.Text = KPSD(124, KTargetRec)
                txtUA.Text = KPSD(125, KTargetRec)
                txtUB.Text = KPSD(126, KTargetRec)
                txtUC.Text = KPSD(127, KTargetRec)
                txtUD.Text = KPSD(128, KTargetRec)
                txtUE.Text = KPSD(129, KTargetRec)
                txtUF.Text = KPSD(130, KTargetRec)
                txtUG.Text = KPSD(131, KTargetRec)

                ' Row 132 is a single field, followed by rows 133 to 137 for txtW through
                ' txtSassiKanryuritu.
                txtFrameNisyaSyutoku.Text = KPSD(132, KTargetRec)

                txtW.Text = KPSD(133, KTargetRec)
                txtH.Text = KPSD(134, KTargetRec)
                txtGlassMenseki.Text = KPSD(135, KTargetRec)
                txtSassiMenseki.Text = KPSD(136, KTargetRec)
                txtSassiKanryuritu.Text = KPSD(137, KTargetRec)

                ' Rows 138 to 141 fill txtSikibetu(0) to txtSikibetu(3), one per index block. Row
                ' 141 is the last row read and also the last one tested in the blank-table check.
                txtSikibetu(0).Text = KPSD(138, KTargetRec)
                txtSikibetu(1).Text = KPSD(139, KTargetRec)
                txtSikibetu(2).Text = KPSD(140, KTargetRec)
                txtSikibetu(3).Text = KPSD(141, KTargetRec)
				
                ' Str puts a leading space before a non-negative number, and Trim removes it. With
                ' Kmaxrec = 5, Str(1) gives " 1" and the label reads "1/5". This path does not
                ' test for Kmaxrec = 0, so that value shows as "1/0".
                lblRec.Text = Trim(Str(KTargetRec)) & "/" & Trim(Str(Kmaxrec))
				
			End If
			
		Else
			
            ' A file name is set, so column 1 is loaded without the blank-table test.
            KTargetRec = 1
            KRecord = 1

            ' Same 141-row mapping as the Else branch above, so any change to the layout must be
            ' made in both copies and in the emptiness test.
            txtKaikoubu.Text = KPSD(1, KTargetRec)
            txtSosu.Text = KPSD(2, KTargetRec)
            txtSouname(0).Text = KPSD(3, KTargetRec)
            txtNetuteikouti(0).Text = KPSD(4, KTargetRec)
            txtToukakeisu1(0).Text = KPSD(5, KTargetRec)
            txtToukakeisu2(0).Text = KPSD(6, KTargetRec)
            txtToukakeisu3(0).Text = KPSD(7, KTargetRec)
            txtToukakeisu4(0).Text = KPSD(8, KTargetRec)
            txtToukakeisu5(0).Text = KPSD(9, KTargetRec)
            txtToukakeisu6(0).Text = KPSD(10, KTargetRec)
            txtHansyakeisu1(0).Text = KPSD(11, KTargetRec)
            txtHansyakeisu2(0).Text = KPSD(12, KTargetRec)
            txtHansyakeisu3(0).Text = KPSD(13, KTargetRec)
            txtHansyakeisu4(0).Text = KPSD(14, KTargetRec)
            txtHansyakeisu5(0).Text = KPSD(15, KTargetRec)
            txtHansyakeisu6(0).Text = KPSD(16, KTargetRec)
            txtTyuku(0).Text = KPSD(17, KTargetRec)
            ' The same conversion rule for Checked applies here to rows 18 to 20, 45 to 47 and 72
            ' to 74.
            Option1(0).Checked = KPSD(18, KTargetRec)
            Option2(0).Checked = KPSD(19, KTargetRec)
            Option3(0).Checked = KPSD(20, KTargetRec)
            txt90TokaRitu(0).Text = KPSD(21, KTargetRec)
            txt90HansyaRitu(0).Text = KPSD(22, KTargetRec)
            txtHansyakeisu1A(0).Text = KPSD(23, KTargetRec)
            txtHansyakeisu2A(0).Text = KPSD(24, KTargetRec)
            txtHansyakeisu3A(0).Text = KPSD(25, KTargetRec)
            txtHansyakeisu4A(0).Text = KPSD(26, KTargetRec)
            txtHansyakeisu5A(0).Text = KPSD(27, KTargetRec)
            txtHansyakeisu6A(0).Text = KPSD(28, KTargetRec)
            txt90HansyaRituA(0).Text = KPSD(29, KTargetRec)

            txtSouname(1).Text = KPSD(30, KTargetRec)
            txtNetuteikouti(1).Text = KPSD(31, KTargetRec)
            txtToukakeisu1(1).Text = KPSD(32, KTargetRec)
            txtToukakeisu2(1).Text = KPSD(33, KTargetRec)
            txtToukakeisu3(1).Text = KPSD(34, KTargetRec)
            txtToukakeisu4(1).Text = KPSD(35, KTargetRec)
            txtToukakeisu5(1).Text = KPSD(36, KTargetRec)
            txtToukakeisu6(1).Text = KPSD(37, KTargetRec)
            txtHansyakeisu1(1).Text = KPSD(38, KTargetRec)
            txtHansyakeisu2(1).Text = KPSD(39, KTargetRec)
            txtHansyakeisu3(1).Text = KPSD(40, KTargetRec)
            txtHansyakeisu4(1).Text = KPSD(41, KTargetRec)
            txtHansyakeisu5(1).Text = KPSD(42, KTargetRec)
            txtHansyakeisu6(1).Text = KPSD(43, KTargetRec)
            txtTyuku(1).Text = KPSD(44, KTargetRec)
            Option1(1).Checked = KPSD(45, KTargetRec)
            Option2(1).Checked = KPSD(46, KTargetRec)
            Option3(1).Checked = KPSD(47, KTargetRec)
            txt90TokaRitu(1).Text = KPSD(48, KTargetRec)
            txt90HansyaRitu(1).Text = KPSD(49, KTargetRec)
            txtHansyakeisu1A(1).Text = KPSD(50, KTargetRec)
            txtHansyakeisu2A(1).Text = KPSD(51, KTargetRec)
            txtHansyakeisu3A(1).Text = KPSD(52, KTargetRec)
            txtHansyakeisu4A(1).Text = KPSD(53, KTargetRec)
            txtHansyakeisu5A(1).Text = KPSD(54, KTargetRec)
            txtHansyakeisu6A(1).Text = KPSD(55, KTargetRec)
            txt90HansyaRituA(1).Text = KPSD(56, KTargetRec)

            txtSouname(2).Text = KPSD(57, KTargetRec)
            txtNetuteikouti(2).Text = KPSD(58, KTargetRec)
            txtToukakeisu1(2).Text = KPSD(59, KTargetRec)
            txtToukakeisu2(2).Text = KPSD(60, KTargetRec)
            txtToukakeisu3(2).Text = KPSD(61, KTargetRec)
            txtToukakeisu4(2).Text = KPSD(62, KTargetRec)
            txtToukakeisu5(2).Text = KPSD(63, KTargetRec)
            txtToukakeisu6(2).Text = KPSD(64, KTargetRec)
            txtHansyakeisu1(2).Text = KPSD(65, KTargetRec)
            txtHansyakeisu2(2).Text = KPSD(66, KTargetRec)
            txtHansyakeisu3(2).Text = KPSD(67, KTargetRec)
            txtHansyakeisu4(2).Text = KPSD(68, KTargetRec)
            txtHansyakeisu5(2).Text = KPSD(69, KTargetRec)
            txtHansyakeisu6(2).Text = KPSD(70, KTargetRec)
            txtTyuku(2).Text = KPSD(71, KTargetRec)
            Option1(2).Checked = KPSD(72, KTargetRec)
            Option2(2).Checked = KPSD(73, KTargetRec)
            Option3(2).Checked = KPSD(74, KTargetRec)
            txt90TokaRitu(2).Text = KPSD(75, KTargetRec)
            txt90HansyaRitu(2).Text = KPSD(76, KTargetRec)
            txtHansyakeisu1A(2).Text = KPSD(77, KTargetRec)
            txtHansyakeisu2A(2).Text = KPSD(78, KTargetRec)
            txtHansyakeisu3A(2).Text = KPSD(79, KTargetRec)
            txtHansyakeisu4A(2).Text = KPSD(80, KTargetRec)
            txtHansyakeisu5A(2).Text = KPSD(81, KTargetRec)
            txtHansyakeisu6A(2).Text = KPSD(82, KTargetRec)
            txt90HansyaRituA(2).Text = KPSD(83, KTargetRec)

            txtSouname(3).Text = KPSD(84, KTargetRec)
            txtNetuteikouti(3).Text = KPSD(85, KTargetRec)
            txtToukakeisu1(3).Text = KPSD(86, KTargetRec)
            txtToukakeisu2(3).Text = KPSD(87, KTargetRec)
            txtToukakeisu3(3).Text = KPSD(88, KTargetRec)
            txtToukakeisu4(3).Text = KPSD(89, KTargetRec)
            txtToukakeisu5(3).Text = KPSD(90, KTargetRec)
            txtToukakeisu6(3).Text = KPSD(91, KTargetRec)
            txtHansyakeisu1(3).Text = KPSD(92, KTargetRec)
            txtHansyakeisu2(3).Text = KPSD(93, KTargetRec)
            txtHansyakeisu3(3).Text = KPSD(94, KTargetRec)
            txtHansyakeisu4(3).Text = KPSD(95, KTargetRec)
            txtHansyakeisu5(3).Text = KPSD(96, KTargetRec)
            txtHansyakeisu6(3).Text = KPSD(97, KTargetRec)
            txt90TokaRitu(3).Text = KPSD(98, KTargetRec)
            txt90HansyaRitu(3).Text = KPSD(99, KTargetRec)
            txtHansyakeisu1A(3).Text = KPSD(100, KTargetRec)
            txtHansyakeisu2A(3).Text = KPSD(101, KTargetRec)
            txtHansyakeisu3A(3).Text = KPSD(102, KTargetRec)
            txtHansyakeisu4A(3).Text = KPSD(103, KTargetRec)
            txtHansyakeisu5A(3).Text = KPSD(104, KTargetRec)
            txtHansyakeisu6A(3).Text = KPSD(105, KTargetRec)
            txt90HansyaRituA(3).Text = KPSD(106, KTargetRec)

            ' These two boxes are set from the table here and then set again by the checks below,
            ' which choose between the stored value and a default.
            txtGaiki.Text = KPSD(107, KTargetRec)
            txtSitunai.Text = KPSD(108, KTargetRec)
			
            txtSassiName.Text = KPSD(109, KTargetRec)
            txtSassiSozai.Text = KPSD(110, KTargetRec)
            txtA.Text = KPSD(111, KTargetRec)
            txtB.Text = KPSD(112, KTargetRec)
            txtC.Text = KPSD(113, KTargetRec)
            txtD.Text = KPSD(114, KTargetRec)
            txtE.Text = KPSD(115, KTargetRec)
            txtF.Text = KPSD(116, KTargetRec)
            txtG.Text = KPSD(117, KTargetRec)
            txtGA.Text = KPSD(118, KTargetRec)
            txtGB.Text = KPSD(119, KTargetRec)
            txtGC.Text = KPSD(120, KTargetRec)
            txtGD.Text = KPSD(121, KTargetRec)
            txtGE.Text = KPSD(122, KTargetRec)
            txtGF.Text = KPSD(123, KTargetRec)
            txtGG.Text = KPSD(124, KTargetRec)
            txtUA.Text = KPSD(125, KTargetRec)
            txtUB.Text = KPSD(126, KTargetRec)
            txtUC.Text = KPSD(127, KTargetRec)
            txtUD.Text = KPSD(128, KTargetRec)
            txtUE.Text = KPSD(129, KTargetRec)
            txtUF.Text = KPSD(130, KTargetRec)
            txtUG.Text = KPSD(131, KTargetRec)
			
            txtFrameNisyaSyutoku.Text = KPSD(132, KTargetRec)
			
            txtW.Text = KPSD(133, KTargetRec)
            txtH.Text = KPSD(134, KTargetRec)
            txtGlassMenseki.Text = KPSD(135, KTargetRec)
            txtSassiMenseki.Text = KPSD(136, KTargetRec)
            txtSassiKanryuritu.Text = KPSD(137, KTargetRec)
			
            txtSikibetu(0).Text = KPSD(138, KTargetRec)
            txtSikibetu(1).Text = KPSD(139, KTargetRec)
            txtSikibetu(2).Text = KPSD(140, KTargetRec)
            txtSikibetu(3).Text = KPSD(141, KTargetRec)

            ' An empty row 107 is replaced by the same red default used for a blank table. A
            ' non-empty value is written back unchanged, and its colour is not altered.
            If KPSD(107, KTargetRec) = "" Then

                txtGaiki.Text = 0.052
                txtGaiki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
            Else
                txtGaiki.Text = KPSD(107, KTargetRec)
            End If

            ' Same fallback for row 108, using the default 0.112 in red.
            If KPSD(108, KTargetRec) = "" Then

                txtSitunai.Text = 0.112
                txtSitunai.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
            Else
                txtSitunai.Text = KPSD(108, KTargetRec)
            End If

            ' Kmaxrec 0 means no record count, so the label shows the new-record marker, giving
            ' "1/新規" for record 1. Any other value gives the count form; for example, Kmaxrec = 3
            ' yields "1/3".
            If Kmaxrec = 0 Then
                Kmaxrec = 0
                lblRec.Text = Trim(Str(KTargetRec)) & "/新規"
            Else

                If Kmaxrec = 0 Then

                    lblRec.Text = Trim(Str(KTargetRec)) & "/新規"
                Else

                    ' Same Trim(Str()) formatting as the other branch, removing the space Str adds
                    ' before a non-negative number.
                    lblRec.Text = Trim(Str(KTargetRec)) & "/" & Trim(Str(Kmaxrec))
                End If
            End If
			
		End If

	End Sub
End Class
