' Loads one record's values from the shared DataTable into frmTenjyo2's controls, so the form
' shows what is stored for the record selected by TargetRec1. DataTable is indexed as (field
' number, record), and the method reads a fixed set of field numbers from that one record column.
' Twelve rows of the control arrays txt1, txt2, cboHekitai, txt4 and txt5 are filled, five fields
' per row, and one more value goes into Text1. TargetRec1 must already point at a valid record,
' and each control array needs at least twelve elements.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility

Partial Friend Class frmKakuData
	Inherits System.Windows.Forms.Form
#Disable Warning BC42105 ' 関数は、すべての off の場合を考慮していません
#Disable Warning BC42106 ' 関数は、値をすべて返すことはありません
#Disable Warning BC42105 ' 関数は、すべての off の場合を考慮していません
#Disable Warning BC42106 ' 関数は、値をすべて返すことはありません
#Disable Warning BC42105 ' 関数は、すべての off の場合を考慮していません
#Disable Warning BC42106 ' 関数は、値をすべて返すことはありません
#Disable Warning BC42105 ' 関数は、すべての off の場合を考慮していません
#Disable Warning BC42106 ' 関数は、値をすべて返すことはありません
	''' <summary>
	''' Uses straight-line assignments with no loop; each row index r takes five consecutive field
	''' numbers, in the order txt1, txt2, cboHekitai, txt4, txt5.
	''' </summary>
	Public Sub GetTenjyo2Data()
		
		' Rows 0 to 7 use field numbers starting at 444 + 5*r, so row 0 reads 444 to 448 and row 7
		' reads 479 to 483.
		frmTenjyo2.txt1(0).Text = CStr(DataTable(444, TargetRec1))
		frmTenjyo2.txt2(0).Text = CStr(DataTable(445, TargetRec1))
		
		If DataTable(446, TargetRec1) = - 1 Then DataTable(446, TargetRec1) = - 1
		' The stored value becomes the combo's selected item position; -1 leaves no item selected,
		' and a value below -1 or at or beyond the item count makes the WinForms ComboBox throw,
		' so the field must hold a usable index.
		frmTenjyo2.cboHekitai(0).SelectedIndex = DataTable(446, TargetRec1)
		frmTenjyo2.txt4(0).Text = CStr(DataTable(447, TargetRec1))
		frmTenjyo2.txt5(0).Text = CStr(DataTable(448, TargetRec1))
		
		' Row 1 has the same layout as row 0, shifted by five fields, so it reads 449 to 453.
		frmTenjyo2.txt1(1).Text = CStr(DataTable(449, TargetRec1))
		frmTenjyo2.txt2(1).Text = CStr(DataTable(450, TargetRec1))
		
		If DataTable(451, TargetRec1) = - 1 Then DataTable(451, TargetRec1) = - 1
		frmTenjyo2.cboHekitai(1).SelectedIndex = DataTable(451, TargetRec1)
		frmTenjyo2.txt4(1).Text = CStr(DataTable(452, TargetRec1))
		frmTenjyo2.txt5(1).Text = CStr(DataTable(453, TargetRec1))
		
		frmTenjyo2.txt1(2).Text = CStr(DataTable(454, TargetRec1))
		frmTenjyo2.txt2(2).Text = CStr(DataTable(455, TargetRec1))
		
		If DataTable(456, TargetRec1) = - 1 Then DataTable(456, TargetRec1) = - 1
		frmTenjyo2.cboHekitai(2).SelectedIndex = DataTable(456, TargetRec1)
		frmTenjyo2.txt4(2).Text = CStr(DataTable(457, TargetRec1))
		frmTenjyo2.txt5(2).Text = CStr(DataTable(458, TargetRec1))
		
		frmTenjyo2.txt1(3).Text = CStr(DataTable(459, TargetRec1))
		frmTenjyo2.txt2(3).Text = CStr(DataTable(460, TargetRec1))
		
		If DataTable(461, TargetRec1) = - 1 Then DataTable(461, TargetRec1) = - 1
		frmTenjyo2.cboHekitai(3).SelectedIndex = DataTable(461, TargetRec1)
		frmTenjyo2.txt4(3).Text = CStr(DataTable(462, TargetRec1))
		frmTenjyo2.txt5(3).Text = CStr(DataTable(463, TargetRec1))
		
		frmTenjyo2.txt1(4).Text = CStr(DataTable(464, TargetRec1))
		frmTenjyo2.txt2(4).Text = CStr(DataTable(465, TargetRec1))
		
		If DataTable(466, TargetRec1) = - 1 Then DataTable(466, TargetRec1) = - 1
		frmTenjyo2.cboHekitai(4).SelectedIndex = DataTable(466, TargetRec1)
		frmTenjyo2.txt4(4).Text = CStr(DataTable(467, TargetRec1))
		frmTenjyo2.txt5(4).Text = CStr(DataTable(468, TargetRec1))
		
		frmTenjyo2.txt1(5).Text = CStr(DataTable(469, TargetRec1))
		frmTenjyo2.txt2(5).Text = CStr(DataTable(470, TargetRec1))
		
		If DataTable(471, TargetRec1) = - 1 Then DataTable(471, TargetRec1) = - 1
		frmTenjyo2.cboHekitai(5).SelectedIndex = DataTable(471, TargetRec1)
		frmTenjyo2.txt4(5).Text = CStr(DataTable(472, TargetRec1))
		frmTenjyo2.txt5(5).Text = CStr(DataTable(473, TargetRec1))
		
		frmTenjyo2.txt1(6).Text = CStr(DataTable(474, TargetRec1))
		frmTenjyo2.txt2(6).Text = CStr(DataTable(475, TargetRec1))
		
		If DataTable(476, TargetRec1) = - 1 Then DataTable(476, TargetRec1) = - 1
		frmTenjyo2.cboHekitai(6).SelectedIndex = DataTable(476, TargetRec1)
		frmTenjyo2.txt4(6).Text = CStr(DataTable(477, TargetRec1))
		frmTenjyo2.txt5(6).Text = CStr(DataTable(478, TargetRec1))
		
		frmTenjyo2.txt1(7).Text = CStr(DataTable(479, TargetRec1))
		frmTenjyo2.txt2(7).Text = CStr(DataTable(480, TargetRec1))
		
		If DataTable(481, TargetRec1) = - 1 Then DataTable(481, TargetRec1) = - 1
		frmTenjyo2.cboHekitai(7).SelectedIndex = DataTable(481, TargetRec1)
		frmTenjyo2.txt4(7).Text = CStr(DataTable(482, TargetRec1))
		frmTenjyo2.txt5(7).Text = CStr(DataTable(483, TargetRec1))
		
		' Rows 8 to 11 read from a second block that starts at 1222, using 1222 + 5*(r - 8); for
		' example, row 10 begins at 1232 and ends at 1236.
		frmTenjyo2.txt1(8).Text = CStr(DataTable(1222, TargetRec1))
		frmTenjyo2.txt2(8).Text = CStr(DataTable(1223, TargetRec1))
		
		If DataTable(1224, TargetRec1) = - 1 Then DataTable(1224, TargetRec1) = - 1
		frmTenjyo2.cboHekitai(8).SelectedIndex = DataTable(1224, TargetRec1)
		frmTenjyo2.txt4(8).Text = CStr(DataTable(1225, TargetRec1))
		frmTenjyo2.txt5(8).Text = CStr(DataTable(1226, TargetRec1))
		
		frmTenjyo2.txt1(9).Text = CStr(DataTable(1227, TargetRec1))
		frmTenjyo2.txt2(9).Text = CStr(DataTable(1228, TargetRec1))
		
		If DataTable(1229, TargetRec1) = - 1 Then DataTable(1229, TargetRec1) = - 1
		frmTenjyo2.cboHekitai(9).SelectedIndex = DataTable(1229, TargetRec1)
		frmTenjyo2.txt4(9).Text = CStr(DataTable(1230, TargetRec1))
		frmTenjyo2.txt5(9).Text = CStr(DataTable(1231, TargetRec1))
		
		frmTenjyo2.txt1(10).Text = CStr(DataTable(1232, TargetRec1))
		frmTenjyo2.txt2(10).Text = CStr(DataTable(1233, TargetRec1))
		
		If DataTable(1234, TargetRec1) = - 1 Then DataTable(1234, TargetRec1) = - 1
		frmTenjyo2.cboHekitai(10).SelectedIndex = DataTable(1234, TargetRec1)
		frmTenjyo2.txt4(10).Text = CStr(DataTable(1235, TargetRec1))
		frmTenjyo2.txt5(10).Text = CStr(DataTable(1236, TargetRec1))
		
		frmTenjyo2.txt1(11).Text = CStr(DataTable(1237, TargetRec1))
		frmTenjyo2.txt2(11).Text = CStr(DataTable(1238, TargetRec1))
		
		If DataTable(1239, TargetRec1) = - 1 Then DataTable(1239, TargetRec1) = - 1
		frmTenjyo2.cboHekitai(11).SelectedIndex = DataTable(1239, TargetRec1)
		frmTenjyo2.txt4(11).Text = CStr(DataTable(1240, TargetRec1))
		frmTenjyo2.txt5(11).Text = CStr(DataTable(1241, TargetRec1))
		
		' Val keeps only the leading numeric part of the stored value, and CStr then turns it back
		' into text, so a stored "12abc" shows as "12" and text with no leading digits shows as
		' "0".
		frmTenjyo2.Text1.Text = CStr(Val(DataTable(1091, TargetRec1)))
	End Sub
	
End Class
