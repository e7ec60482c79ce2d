' Fills the second partition-entry form for the current record by copying fields of DataTable at
' column TargetRec1 into its arrays of controls. Each of twelve rows takes five consecutive
' fields, and the single control Text1 takes one field of its own. The combo-box field of each row
' is normalised in the stored table before use, so calling this alters the record as well as the
' form. Option Strict Off lets the table values be assigned to Text and SelectedIndex through
' implicit conversion.
Option Strict Off
Option Explicit On
Partial Friend Class frmKakuData
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナによって生成されたコード "
#End Region 
	
	
	''' <summary>
	''' Row n of the form's control arrays (txt1, txt2, cboHekitai, txt4, txt5) takes fields base to
	''' base+4, in that order. Rows 0 to 3 use base = 600 + 5n, so row 2 reads 610 to 614. Rows 4 to
	''' 11 use base = 1104 + 5(n - 4), so row 7 reads 1119 to 1123. Adding a row means extending
	''' both the control arrays and this field mapping.
	''' </summary>
	Public Sub GetMajikiri2Data()
		
        ' The text boxes receive the stored value as it is. A row is left unvalidated here, so
        ' whatever the record holds is what the user sees.
        frmMajikiri2.txt1(0).Text = DataTable(600, TargetRec1)
        frmMajikiri2.txt2(0).Text = DataTable(601, TargetRec1)
        ' A blank combo field is rewritten to -1 in DataTable itself, not just for display. An
        ' empty string cannot be converted to an index, and -1 is the value SelectedIndex accepts
        ' for "nothing selected". After this runs, the record holds -1 where it held blank.
        If CStr(DataTable(602, TargetRec1)) = "" Then DataTable(602, TargetRec1) = -1
        ' Any index outside -1 to Items.Count - 1 makes the combo box throw. Setting the index can
        ' also raise the combo's selection-change handling before the remaining fields of this row
        ' are loaded.
        frmMajikiri2.cboHekitai(0).SelectedIndex = DataTable(602, TargetRec1)
        frmMajikiri2.txt4(0).Text = DataTable(603, TargetRec1)
        frmMajikiri2.txt5(0).Text = DataTable(604, TargetRec1)
		
        frmMajikiri2.txt1(1).Text = DataTable(605, TargetRec1)
        frmMajikiri2.txt2(1).Text = DataTable(606, TargetRec1)
        If CStr(DataTable(607, TargetRec1)) = "" Then DataTable(607, TargetRec1) = -1
        frmMajikiri2.cboHekitai(1).SelectedIndex = DataTable(607, TargetRec1)
        frmMajikiri2.txt4(1).Text = DataTable(608, TargetRec1)
        frmMajikiri2.txt5(1).Text = DataTable(609, TargetRec1)
		
        frmMajikiri2.txt1(2).Text = DataTable(610, TargetRec1)
        frmMajikiri2.txt2(2).Text = DataTable(611, TargetRec1)
        If CStr(DataTable(612, TargetRec1)) = "" Then DataTable(612, TargetRec1) = -1
        frmMajikiri2.cboHekitai(2).SelectedIndex = DataTable(612, TargetRec1)
        frmMajikiri2.txt4(2).Text = DataTable(613, TargetRec1)
        frmMajikiri2.txt5(2).Text = DataTable(614, TargetRec1)
		
        frmMajikiri2.txt1(3).Text = DataTable(615, TargetRec1)
        frmMajikiri2.txt2(3).Text = DataTable(616, TargetRec1)
        If CStr(DataTable(617, TargetRec1)) = "" Then DataTable(617, TargetRec1) = -1
        frmMajikiri2.cboHekitai(3).SelectedIndex = DataTable(617, TargetRec1)
        frmMajikiri2.txt4(3).Text = DataTable(618, TargetRec1)
        frmMajikiri2.txt5(3).Text = DataTable(619, TargetRec1)
		
        ' The field numbers jump here from 619 to 1104. The second block of rows keeps the same
        ' five-field layout, so the per-row order above still holds.
        frmMajikiri2.txt1(4).Text = DataTable(1104, TargetRec1)
        frmMajikiri2.txt2(4).Text = DataTable(1105, TargetRec1)
        If CStr(DataTable(1106, TargetRec1)) = "" Then DataTable(1106, TargetRec1) = -1
        frmMajikiri2.cboHekitai(4).SelectedIndex = DataTable(1106, TargetRec1)
        frmMajikiri2.txt4(4).Text = DataTable(1107, TargetRec1)
        frmMajikiri2.txt5(4).Text = DataTable(1108, TargetRec1)
		
        frmMajikiri2.txt1(5).Text = DataTable(1109, TargetRec1)
        frmMajikiri2.txt2(5).Text = DataTable(1110, TargetRec1)
        If CStr(DataTable(1111, TargetRec1)) = "" Then DataTable(1111, TargetRec1) = -1
        frmMajikiri2.cboHekitai(5).SelectedIndex = DataTable(1111, TargetRec1)
        frmMajikiri2.txt4(5).Text = DataTable(1112, TargetRec1)
        frmMajikiri2.txt5(5).Text = DataTable(1113, TargetRec1)
		
        frmMajikiri2.txt1(6).Text = DataTable(1114, TargetRec1)
        frmMajikiri2.txt2(6).Text = DataTable(1115, TargetRec1)
        If CStr(DataTable(1116, TargetRec1)) = "" Then DataTable(1116, TargetRec1) = -1
        frmMajikiri2.cboHekitai(6).SelectedIndex = DataTable(1116, TargetRec1)
        frmMajikiri2.txt4(6).Text = DataTable(1117, TargetRec1)
        frmMajikiri2.txt5(6).Text = DataTable(1118, TargetRec1)
		
        frmMajikiri2.txt1(7).Text = DataTable(1119, TargetRec1)
        frmMajikiri2.txt2(7).Text = DataTable(1120, TargetRec1)
        If CStr(DataTable(1121, TargetRec1)) = "" Then DataTable(1121, TargetRec1) = -1
        frmMajikiri2.cboHekitai(7).SelectedIndex = DataTable(1121, TargetRec1)
        frmMajikiri2.txt4(7).Text = DataTable(1122, TargetRec1)
        frmMajikiri2.txt5(7).Text = DataTable(1123, TargetRec1)
		
        frmMajikiri2.txt1(8).Text = DataTable(1124, TargetRec1)
        frmMajikiri2.txt2(8).Text = DataTable(1125, TargetRec1)
        If CStr(DataTable(1126, TargetRec1)) = "" Then DataTable(1126, TargetRec1) = -1
        frmMajikiri2.cboHekitai(8).SelectedIndex = DataTable(1126, TargetRec1)
        frmMajikiri2.txt4(8).Text = DataTable(1127, TargetRec1)
        frmMajikiri2.txt5(8).Text = DataTable(1128, TargetRec1)
		
        frmMajikiri2.txt1(9).Text = DataTable(1129, TargetRec1)
        frmMajikiri2.txt2(9).Text = DataTable(1130, TargetRec1)
        If CStr(DataTable(1131, TargetRec1)) = "" Then DataTable(1131, TargetRec1) = -1
        frmMajikiri2.cboHekitai(9).SelectedIndex = DataTable(1131, TargetRec1)
        frmMajikiri2.txt4(9).Text = DataTable(1132, TargetRec1)
        frmMajikiri2.txt5(9).Text = DataTable(1133, TargetRec1)
		
        frmMajikiri2.txt1(10).Text = DataTable(1134, TargetRec1)
        frmMajikiri2.txt2(10).Text = DataTable(1135, TargetRec1)
        If CStr(DataTable(1136, TargetRec1)) = "" Then DataTable(1136, TargetRec1) = -1
        frmMajikiri2.cboHekitai(10).SelectedIndex = DataTable(1136, TargetRec1)
        frmMajikiri2.txt4(10).Text = DataTable(1137, TargetRec1)
        frmMajikiri2.txt5(10).Text = DataTable(1138, TargetRec1)
		
        frmMajikiri2.txt1(11).Text = DataTable(1139, TargetRec1)
        frmMajikiri2.txt2(11).Text = DataTable(1140, TargetRec1)
        If CStr(DataTable(1141, TargetRec1)) = "" Then DataTable(1141, TargetRec1) = -1
        frmMajikiri2.cboHekitai(11).SelectedIndex = DataTable(1141, TargetRec1)
        frmMajikiri2.txt4(11).Text = DataTable(1142, TargetRec1)
        frmMajikiri2.txt5(11).Text = DataTable(1143, TargetRec1)
		
        ' Field 1096 lies outside both row blocks and is copied alone into Text1, after all the
        ' rows.
        frmMajikiri2.Text1.Text = DataTable(1096, TargetRec1) 'エヤ?
	End Sub
End Class
