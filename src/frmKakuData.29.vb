' Copies one record from DataTable into the frmYane input form, then sets Text1 from row 1086.
' GetYaneData reads column TargetRec1 and walks twelve blocks of eight rows, starting at row 50.
' It fills index k of each frmYane control array from rows 50+8k through 57+8k. DataTable,
' TargetRec1 and frmYane's control arrays must already be set up, with indexes 0 to 11 present.
' The method also writes 0 back into DataTable for any combo cell that is Nothing, so it changes
' the record as well as the form.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmKakuData
	Inherits System.Windows.Forms.Form
#Region "側溝データ"
	''' <summary>
	''' Each block k (0 to 11) has base b = 50 + 8k and maps b to txt1(k), b+1 to txt2(k), b+2 to
	''' cboHekitai(k), b+3 to cboKage(k), b+4 to txt5(k), b+5 to txt6(k), b+6 to txt7(k) and b+7 to
	''' txt8(k). For example, block 5 has base 90, so row 96 feeds txt7(5) and row 97 feeds txt8(5).
	''' If a block is added or moved, the stride of eight must be kept, or rows land in the wrong
	''' controls.
	''' </summary>
	Public  Sub GetYaneData()
		
		''柵渠（左）
		frmYane.txt1(0).Text = DataTable(50, TargetRec1) '柵渠　終点右
		frmYane.txt2(0).Text = DataTable(51, TargetRec1) '柵渠　終点左
		' A Nothing combo cell is overwritten with 0 in the table itself before it is used. The
		' combo then selects its first item, and any later reader of this record sees 0 instead of
		' Nothing.
		If DataTable(52, TargetRec1) = Nothing Then
			DataTable(52, TargetRec1) = 0
		End If
		' SelectedIndex accepts only -1 or a value below the combo's item count. A stored index
		' outside that range makes this assignment throw, and so does a cell that cannot convert
		' to Integer.
		frmYane.cboHekitai(0).SelectedIndex = DataTable(52, TargetRec1) '柵渠　工種
		If DataTable(53, TargetRec1) = Nothing Then
			DataTable(53, TargetRec1) = 0
		End If
		frmYane.cboKage(0).SelectedIndex = DataTable(53, TargetRec1) '柵渠　種別
		frmYane.txt5(0).Text = DataTable(54, TargetRec1) '柵渠　延長
		frmYane.txt6(0).Text = DataTable(55, TargetRec1) '柵渠　施工数量
		' Or does not short-circuit, so both comparisons always run. If the cell is Nothing or
		' matches "0", only the text is set and txt7(0) keeps whatever ForeColor it already had.
		' Any other value turns the box black first. A string cell is compared as text, so "0.0"
		' counts as a non-default value.
		If DataTable(56, TargetRec1) = Nothing Or DataTable(56, TargetRec1) = "0" Then
			frmYane.txt7(0).Text = DataTable(56, TargetRec1) '柵渠　総延長
		Else
			' ForeColor is only ever set to black here and never reset. A box turned black by one
			' record stays black when a later record loads the default value.
			frmYane.txt7(0).ForeColor = System.Drawing.Color.Black
			frmYane.txt7(0).Text = DataTable(56, TargetRec1) '柵渠　総延長
		End If
		' The height box follows the same rule, with "0.75" as the default text. A cell of "0.75"
		' leaves the color alone, while "0.8" turns txt8(0) black before it is shown.
		If DataTable(57, TargetRec1) = Nothing Or DataTable(57, TargetRec1) = "0.75" Then
			frmYane.txt8(0).Text = DataTable(57, TargetRec1) '柵渠　設置高
		Else
			frmYane.txt8(0).ForeColor = System.Drawing.Color.Black
			frmYane.txt8(0).Text = DataTable(57, TargetRec1) '柵渠　設置高
		End If
		
		
		''側溝（左）
		
		
		frmYane.txt1(1).Text = DataTable(58, TargetRec1) '側溝　終点右
		frmYane.txt2(1).Text = DataTable(59, TargetRec1) '側溝　終点左
		' Block 1 uses base 58 and repeats block 0's pattern at index 1. Rows 60 and 61 get the
		' Nothing-to-0 write-back.
		If DataTable(60, TargetRec1) = Nothing Then
			DataTable(60, TargetRec1) = 0
		End If
		frmYane.cboHekitai(1).SelectedIndex = DataTable(60, TargetRec1) '側溝　工種
		If DataTable(61, TargetRec1) = Nothing Then
			DataTable(61, TargetRec1) = 0
		End If
		frmYane.cboKage(1).SelectedIndex = DataTable(61, TargetRec1) '側溝　種別
		frmYane.txt5(1).Text = DataTable(62, TargetRec1) '側溝　延長
		frmYane.txt6(1).Text = DataTable(63, TargetRec1) '側溝　施工数量
		' The default check for block 1 uses row 64 ("0") and row 65 ("0.75"), exactly eight past
		' rows 56 and 57.
		If DataTable(64, TargetRec1) = Nothing Or DataTable(64, TargetRec1) = "0" Then
			frmYane.txt7(1).Text = DataTable(64, TargetRec1) '側溝　総延長
		Else
			frmYane.txt7(1).ForeColor = System.Drawing.Color.Black
			frmYane.txt7(1).Text = DataTable(64, TargetRec1) '側溝　総延長
		End If
		If DataTable(65, TargetRec1) = Nothing Or DataTable(65, TargetRec1) = "0.75" Then
			frmYane.txt8(1).Text = DataTable(65, TargetRec1) '側溝　設置高
		Else
			frmYane.txt8(1).ForeColor = System.Drawing.Color.Black
			frmYane.txt8(1).Text = DataTable(65, TargetRec1) '側溝　設置高
		End If
		
		''上段建設
		
		
		frmYane.txt1(2).Text = DataTable(66, TargetRec1) '上段擁壁　終点右
		frmYane.txt2(2).Text = DataTable(67, TargetRec1) '上段擁壁　終点左
		' Block 2 uses base 66, so the combo rows are 68 and 69 and the default-checked rows are
		' 72 and 73.
		If DataTable(68, TargetRec1) = Nothing Then
			DataTable(68, TargetRec1) = 0
		End If
		frmYane.cboHekitai(2).SelectedIndex = DataTable(68, TargetRec1) '上段擁壁　工種
		If DataTable(69, TargetRec1) = Nothing Then
			DataTable(69, TargetRec1) = 0
		End If
		frmYane.cboKage(2).SelectedIndex = DataTable(69, TargetRec1) '上段擁壁　種別
		frmYane.txt5(2).Text = DataTable(70, TargetRec1) '上段擁壁　延長
		frmYane.txt6(2).Text = DataTable(71, TargetRec1) '上段擁壁　施工数量
		If DataTable(72, TargetRec1) = Nothing Or DataTable(72, TargetRec1) = "0" Then
			frmYane.txt7(2).Text = DataTable(72, TargetRec1) '上段擁壁　総延長
		Else
			frmYane.txt7(2).ForeColor = System.Drawing.Color.Black
			frmYane.txt7(2).Text = DataTable(72, TargetRec1) '上段擁壁　総延長
		End If
		If DataTable(73, TargetRec1) = Nothing Or DataTable(73, TargetRec1) = "0.75" Then
			frmYane.txt8(2).Text = DataTable(73, TargetRec1) '上段擁壁　設置高
		Else
			frmYane.txt8(2).ForeColor = System.Drawing.Color.Black
			frmYane.txt8(2).Text = DataTable(73, TargetRec1) '上段擁壁　設置高
		End If
		
		''下段建設
		
		
		frmYane.txt1(3).Text = DataTable(74, TargetRec1) '下段擁壁　終点右
		frmYane.txt2(3).Text = DataTable(75, TargetRec1) '下段擁壁　終点左
		' Block 3 uses base 74, so the combo rows are 76 and 77 and the default-checked rows are
		' 80 and 81.
		If DataTable(76, TargetRec1) = Nothing Then
			DataTable(76, TargetRec1) = 0
		End If
		frmYane.cboHekitai(3).SelectedIndex = DataTable(76, TargetRec1) '下段擁壁　工種
		If DataTable(77, TargetRec1) = Nothing Then
			DataTable(77, TargetRec1) = 0
		End If
		frmYane.cboKage(3).SelectedIndex = DataTable(77, TargetRec1) '下段擁壁　種別
		frmYane.txt5(3).Text = DataTable(78, TargetRec1) '下段擁壁　延長
		frmYane.txt6(3).Text = DataTable(79, TargetRec1) '下段擁壁　施工数量
		If DataTable(80, TargetRec1) = Nothing Or DataTable(80, TargetRec1) = "0" Then
			frmYane.txt7(3).Text = DataTable(80, TargetRec1) '下段擁壁　総延長
		Else
			frmYane.txt7(3).ForeColor = System.Drawing.Color.Black
			frmYane.txt7(3).Text = DataTable(80, TargetRec1) '下段擁壁　総延長
		End If
		If DataTable(81, TargetRec1) = Nothing Or DataTable(81, TargetRec1) = "0.75" Then
			frmYane.txt8(3).Text = DataTable(81, TargetRec1) '下段擁壁　設置高
		Else
			frmYane.txt8(3).ForeColor = System.Drawing.Color.Black
			frmYane.txt8(3).Text = DataTable(81, TargetRec1) '下段擁壁　設置高
		End If
		''柵渠（右）
		
		
		frmYane.txt1(4).Text = DataTable(82, TargetRec1) '柵渠　終点左
		' Block 4 uses base 82. Row 82 goes to txt1(4) and row 83 to txt2(4), the same positional
		' mapping as every other block, whatever the trailing labels say.
		frmYane.txt2(4).Text = DataTable(83, TargetRec1) '柵渠　終点右
		If DataTable(84, TargetRec1) = Nothing Then
			DataTable(84, TargetRec1) = 0
		End If
		frmYane.cboHekitai(4).SelectedIndex = DataTable(84, TargetRec1) '柵渠　工種
		If DataTable(85, TargetRec1) = Nothing Then
			DataTable(85, TargetRec1) = 0
		End If
		frmYane.cboKage(4).SelectedIndex = DataTable(85, TargetRec1) '柵渠　種別
		frmYane.txt5(4).Text = DataTable(86, TargetRec1) '柵渠　延長
		frmYane.txt6(4).Text = DataTable(87, TargetRec1) '柵渠　施工数量
		If DataTable(88, TargetRec1) = Nothing Or DataTable(88, TargetRec1) = "0" Then
			frmYane.txt7(4).Text = DataTable(88, TargetRec1) '柵渠　総延長
		Else
			frmYane.txt7(4).ForeColor = System.Drawing.Color.Black
			frmYane.txt7(4).Text = DataTable(88, TargetRec1) '柵渠　総延長
		End If
		If DataTable(89, TargetRec1) = Nothing Or DataTable(89, TargetRec1) = "0.75" Then
			frmYane.txt8(4).Text = DataTable(89, TargetRec1) '柵渠　設置高
		Else
			frmYane.txt8(4).ForeColor = System.Drawing.Color.Black
			frmYane.txt8(4).Text = DataTable(89, TargetRec1) '柵渠　設置高
		End If
		
		
		''側溝（横断）
		
		
		frmYane.txt1(5).Text = DataTable(90, TargetRec1) '側溝　終点右
		frmYane.txt2(5).Text = DataTable(91, TargetRec1) '側溝　終点左
		' Block 5 uses base 90, so the write-back touches rows 92 and 93 and the default checks
		' read rows 96 and 97.
		If DataTable(92, TargetRec1) = Nothing Then
			DataTable(92, TargetRec1) = 0
		End If
		frmYane.cboHekitai(5).SelectedIndex = DataTable(92, TargetRec1) '側溝　工種
		If DataTable(93, TargetRec1) = Nothing Then
			DataTable(93, TargetRec1) = 0
		End If
		frmYane.cboKage(5).SelectedIndex = DataTable(93, TargetRec1) '側溝　種別
		frmYane.txt5(5).Text = DataTable(94, TargetRec1) '側溝　延長
		frmYane.txt6(5).Text = DataTable(95, TargetRec1) '側溝　施工数量
		If DataTable(96, TargetRec1) = Nothing Or DataTable(96, TargetRec1) = "0" Then
			frmYane.txt7(5).Text = DataTable(96, TargetRec1) '側溝　総延長
		Else
			frmYane.txt7(5).ForeColor = System.Drawing.Color.Black
			frmYane.txt7(5).Text = DataTable(96, TargetRec1) '側溝　総延長
		End If
		If DataTable(97, TargetRec1) = Nothing Or DataTable(97, TargetRec1) = "0.75" Then
			frmYane.txt8(5).Text = DataTable(97, TargetRec1) '側溝　設置高
		Else
			frmYane.txt8(5).ForeColor = System.Drawing.Color.Black
			frmYane.txt8(5).Text = DataTable(97, TargetRec1) '側溝　設置高
		End If
		
		
		''上段建設
		
		
		frmYane.txt1(6).Text = DataTable(98, TargetRec1) '上段擁壁　終点右
		frmYane.txt2(6).Text = DataTable(99, TargetRec1) '上段擁壁　終点左
		' Block 6 uses base 98, so the write-back touches rows 100 and 101 and the default checks
		' read rows 104 and 105.
		If DataTable(100, TargetRec1) = Nothing Then
			DataTable(100, TargetRec1) = 0
		End If
		frmYane.cboHekitai(6).SelectedIndex = DataTable(100, TargetRec1) '上段擁壁　工種
		If DataTable(101, TargetRec1) = Nothing Then
			DataTable(101, TargetRec1) = 0
		End If
		frmYane.cboKage(6).SelectedIndex = DataTable(101, TargetRec1) '上段擁壁　種別
		frmYane.txt5(6).Text = DataTable(102, TargetRec1) '上段擁壁　延長
		frmYane.txt6(6).Text = DataTable(103, TargetRec1) '上段擁壁　施工数量
		If DataTable(104, TargetRec1) = Nothing Or DataTable(104, TargetRec1) = "0" Then
			frmYane.txt7(6).Text = DataTable(104, TargetRec1) '上段擁壁　総延長
		Else
			frmYane.txt7(6).ForeColor = System.Drawing.Color.Black
			frmYane.txt7(6).Text = DataTable(104, TargetRec1) '上段擁壁　総延長
		End If
		If DataTable(105, TargetRec1) = Nothing Or DataTable(105, TargetRec1) = "0.75" Then
			frmYane.txt8(6).Text = DataTable(105, TargetRec1) '上段擁壁　設置高
		Else
			frmYane.txt8(6).ForeColor = System.Drawing.Color.Black
			frmYane.txt8(6).Text = DataTable(105, TargetRec1) '上段擁壁　設置高
		End If
		
		''下段建設
		
		
		frmYane.txt1(7).Text = DataTable(106, TargetRec1) '下段擁壁　終点右
		frmYane.txt2(7).Text = DataTable(107, TargetRec1) '下段擁壁　終点左
		' Block 7 uses base 106, so the write-back touches rows 108 and 109 and the default checks
		' read rows 112 and 113.
		If DataTable(108, TargetRec1) = Nothing Then
			DataTable(108, TargetRec1) = 0
		End If
		frmYane.cboHekitai(7).SelectedIndex = DataTable(108, TargetRec1) '下段擁壁　工種
		If DataTable(109, TargetRec1) = Nothing Then
			DataTable(109, TargetRec1) = 0
		End If
		frmYane.cboKage(7).SelectedIndex = DataTable(109, TargetRec1) '下段擁壁　種別
		frmYane.txt5(7).Text = DataTable(110, TargetRec1) '下段擁壁　延長
		frmYane.txt6(7).Text = DataTable(111, TargetRec1) '下段擁壁　施工数量
		If DataTable(112, TargetRec1) = Nothing Or DataTable(112, TargetRec1) = "0" Then
			frmYane.txt7(7).Text = DataTable(112, TargetRec1) '下段擁壁　総延長
		Else
			frmYane.txt7(7).ForeColor = System.Drawing.Color.Black
			frmYane.txt7(7).Text = DataTable(112, TargetRec1) '下段擁壁　総延長
		End If
		If DataTable(113, TargetRec1) = Nothing Or DataTable(113, TargetRec1) = "0.75" Then
			frmYane.txt8(7).Text = DataTable(113, TargetRec1) '下段擁壁　設置高
		Else
			frmYane.txt8(7).ForeColor = System.Drawing.Color.Black
			frmYane.txt8(7).Text = DataTable(113, TargetRec1) '下段擁壁　設置高
		End If
		
		''上段建設
		
		
		frmYane.txt1(8).Text = DataTable(114, TargetRec1) '上段擁壁　終点右
		frmYane.txt2(8).Text = DataTable(115, TargetRec1) '上段擁壁　終点左
		' Block 8 uses base 114, so the write-back touches rows 116 and 117 and the default checks
		' read rows 120 and 121.
		If DataTable(116, TargetRec1) = Nothing Then
			DataTable(116, TargetRec1) = 0
		End If
		frmYane.cboHekitai(8).SelectedIndex = DataTable(116, TargetRec1) '上段擁壁　工種
		If DataTable(117, TargetRec1) = Nothing Then
			DataTable(117, TargetRec1) = 0
		End If
		frmYane.cboKage(8).SelectedIndex = DataTable(117, TargetRec1) '上段擁壁　種別
		frmYane.txt5(8).Text = DataTable(118, TargetRec1) '上段擁壁　延長
		frmYane.txt6(8).Text = DataTable(119, TargetRec1) '上段擁壁　施工数量
		If DataTable(120, TargetRec1) = Nothing Or DataTable(120, TargetRec1) = "0" Then
			frmYane.txt7(8).Text = DataTable(120, TargetRec1) '上段擁壁　総延長
		Else
			frmYane.txt7(8).ForeColor = System.Drawing.Color.Black
			frmYane.txt7(8).Text = DataTable(120, TargetRec1) '上段擁壁　総延長
		End If
		If DataTable(121, TargetRec1) = Nothing Or DataTable(121, TargetRec1) = "0.75" Then
			frmYane.txt8(8).Text = DataTable(121, TargetRec1) '上段擁壁　設置高
		Else
			frmYane.txt8(8).ForeColor = System.Drawing.Color.Black
			frmYane.txt8(8).Text = DataTable(121, TargetRec1) '上段擁壁　設置高
		End If
		
		''下段建設
		
		
		frmYane.txt1(9).Text = DataTable(122, TargetRec1) '下段擁壁　終点右
		frmYane.txt2(9).Text = DataTable(123, TargetRec1) '下段擁壁　終点左
		' Block 9 uses base 122, so the write-back touches rows 124 and 125 and the default checks
		' read rows 128 and 129.
		If DataTable(124, TargetRec1) = Nothing Then
			DataTable(124, TargetRec1) = 0
		End If
		frmYane.cboHekitai(9).SelectedIndex = DataTable(124, TargetRec1) '下段擁壁　工種
		If DataTable(125, TargetRec1) = Nothing Then
			DataTable(125, TargetRec1) = 0
		End If
		frmYane.cboKage(9).SelectedIndex = DataTable(125, TargetRec1) '下段擁壁　種別
		frmYane.txt5(9).Text = DataTable(126, TargetRec1) '下段擁壁　延長
		frmYane.txt6(9).Text = DataTable(127, TargetRec1) '下段擁壁　施工数量
		If DataTable(128, TargetRec1) = Nothing Or DataTable(128, TargetRec1) = "0" Then
			frmYane.txt7(9).Text = DataTable(128, TargetRec1) '下段擁壁　総延長
		Else
			frmYane.txt7(9).ForeColor = System.Drawing.Color.Black
			frmYane.txt7(9).Text = DataTable(128, TargetRec1) '下段擁壁　総延長
		End If
		If DataTable(129, TargetRec1) = Nothing Or DataTable(129, TargetRec1) = "0.75" Then
			frmYane.txt8(9).Text = DataTable(129, TargetRec1) '下段擁壁　設置高
		Else
			frmYane.txt8(9).ForeColor = System.Drawing.Color.Black
			frmYane.txt8(9).Text = DataTable(129, TargetRec1) '下段擁壁　設置高
		End If
		
		
		''側溝（左・中標）
		
		
		frmYane.txt1(10).Text = DataTable(130, TargetRec1) '側溝　終点右
		frmYane.txt2(10).Text = DataTable(131, TargetRec1) '側溝　終点左
		' Block 10 uses base 130, so the write-back touches rows 132 and 133 and the default
		' checks read rows 136 and 137.
		If DataTable(132, TargetRec1) = Nothing Then
			DataTable(132, TargetRec1) = 0
		End If
		frmYane.cboHekitai(10).SelectedIndex = DataTable(132, TargetRec1) '側溝　工種
		If DataTable(133, TargetRec1) = Nothing Then
			DataTable(133, TargetRec1) = 0
		End If
		frmYane.cboKage(10).SelectedIndex = DataTable(133, TargetRec1) '側溝　種別
		frmYane.txt5(10).Text = DataTable(134, TargetRec1) '側溝　延長
		frmYane.txt6(10).Text = DataTable(135, TargetRec1) '側溝　施工数量
		If DataTable(136, TargetRec1) = Nothing Or DataTable(136, TargetRec1) = "0" Then
			frmYane.txt7(10).Text = DataTable(136, TargetRec1) '側溝　総延長
		Else
			frmYane.txt7(10).ForeColor = System.Drawing.Color.Black
			frmYane.txt7(10).Text = DataTable(136, TargetRec1) '側溝　総延長
		End If
		If DataTable(137, TargetRec1) = Nothing Or DataTable(137, TargetRec1) = "0.75" Then
			frmYane.txt8(10).Text = DataTable(137, TargetRec1) '側溝　設置高
		Else
			frmYane.txt8(10).ForeColor = System.Drawing.Color.Black
			frmYane.txt8(10).Text = DataTable(137, TargetRec1) '側溝　設置高
		End If
		
		
		' Block 11 uses base 138 and is the last of the twelve. Its rows run through 145, which
		' closes the contiguous range that started at row 50.
		frmYane.txt1(11).Text = DataTable(138, TargetRec1) '側溝　終点右
		frmYane.txt2(11).Text = DataTable(139, TargetRec1) '側溝　終点左
		' The write-back here, like every block's, happens before the combo assignment. Reordering
		' the two steps would hand Nothing to SelectedIndex.
		If DataTable(140, TargetRec1) = Nothing Then
			DataTable(140, TargetRec1) = 0
		End If
		frmYane.cboHekitai(11).SelectedIndex = DataTable(140, TargetRec1) '側溝　工種
		If DataTable(141, TargetRec1) = Nothing Then
			DataTable(141, TargetRec1) = 0
		End If
		frmYane.cboKage(11).SelectedIndex = DataTable(141, TargetRec1) '側溝　種別
		frmYane.txt5(11).Text = DataTable(142, TargetRec1) '側溝　延長
		frmYane.txt6(11).Text = DataTable(143, TargetRec1) '側溝　施工数量
		' If the cell in row 144 is the number 0 rather than a string, the late-bound comparison
		' with "0" is numeric. It then still counts as the default and leaves the color unchanged.
		If DataTable(144, TargetRec1) = Nothing Or DataTable(144, TargetRec1) = "0" Then
			frmYane.txt7(11).Text = DataTable(144, TargetRec1) '側溝　総延長
		Else
			frmYane.txt7(11).ForeColor = System.Drawing.Color.Black
			frmYane.txt7(11).Text = DataTable(144, TargetRec1) '側溝　総延長
		End If
		' This is the final height check. After it, row 1086 is copied into Text1 with no Nothing
		' or default handling, so that cell goes straight to the text box.
		If DataTable(145, TargetRec1) = Nothing Or DataTable(145, TargetRec1) = "0.75" Then
			frmYane.txt8(11).Text = DataTable(145, TargetRec1) '側溝　設置高
		Else
			frmYane.txt8(11).ForeColor = System.Drawing.Color.Black
			frmYane.txt8(11).Text = DataTable(145, TargetRec1) '側溝　設置高
		End If
		
		'主断面寸法
		frmYane.Text1.Text = DataTable(1086, TargetRec1)
		
	End Sub
#End Region
End Class
