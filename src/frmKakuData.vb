' Fills the controls on frmDomaYuka from DataTable for record TargetRec1. It reads four rows of
' four values from consecutive indices 564 to 579, then one more from index 1094. Row n fills
' txt1, txt2, cboHekitai and txt5 item n from indices 564+4n to 567+4n.
Partial Friend Class frmKakuData
    Inherits System.Windows.Forms.Form

	Public WithEvents _lblOK_14 As System.Windows.Forms.Label
Public WithEvents Label3 As System.Windows.Forms.Label

    '---------------------------------------------------------------------------------
    'WXL@\t[Ǎ
    '---------------------------------------------------------------------------------
    Sub GetDomaYukaData()
        'ԓƎљH t
        frmDomaYuka.txt1.Item(0).Text = CStr(DataTable(564, TargetRec1))
        frmDomaYuka.txt2.Item(0).Text = CStr(DataTable(565, TargetRec1))
        ' CInt rounds the stored value. A ComboBox throws if SelectedIndex is below -1 or not less
        ' than its item count, so the stored value must fit the list.
        frmDomaYuka.cboHekitai.Item(0).SelectedIndex = CInt(DataTable(566, TargetRec1))
        frmDomaYuka.txt5.Item(0).Text = CStr(DataTable(567, TargetRec1))
        'ԓƎќH t
        frmDomaYuka.txt1.Item(1).Text = CStr(DataTable(568, TargetRec1))
        ' Row 1 starts at 564 + 4 × 1 = 568 and ends at 571.
        frmDomaYuka.txt2.Item(1).Text = CStr(DataTable(569, TargetRec1))
        frmDomaYuka.cboHekitai.Item(1).SelectedIndex = CInt(DataTable(570, TargetRec1))
        frmDomaYuka.txt5.Item(1).Text = CStr(DataTable(571, TargetRec1))
        'ԓƎH t
        frmDomaYuka.txt1.Item(2).Text = CStr(DataTable(572, TargetRec1))
        frmDomaYuka.txt2.Item(2).Text = CStr(DataTable(573, TargetRec1))
        frmDomaYuka.cboHekitai.Item(2).SelectedIndex = CInt(DataTable(574, TargetRec1))
        frmDomaYuka.txt5.Item(2).Text = CStr(DataTable(575, TargetRec1))
        'Xȉԁ@t
        frmDomaYuka.txt1.Item(3).Text = CStr(DataTable(576, TargetRec1))
        frmDomaYuka.txt2.Item(3).Text = CStr(DataTable(577, TargetRec1))
        frmDomaYuka.cboHekitai.Item(3).SelectedIndex = CInt(DataTable(578, TargetRec1))
        frmDomaYuka.txt5.Item(3).Text = CStr(DataTable(579, TargetRec1))
		'̑@t
        frmDomaYuka.Text1.Text = CStr(DataTable(1094, TargetRec1))

    End Sub
End Class
