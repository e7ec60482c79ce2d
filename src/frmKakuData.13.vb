' Copies one record's values from DataTable into the text boxes of frmSukima1, converting each
' value to text with CStr. Five numbered groups of text boxes take a contiguous block of rows, and
' one further row fills a single box.
Partial Friend Class frmKakuData
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The second DataTable index is always TargetRec1, so TargetRec1 must already point at the
    ''' wanted record. Rows 640 through 679 fill the five groups, and row 1098 fills Text1.
    ''' </summary>
    Public Sub GetSukima1Data()

        ' Group i (0 to 4) reads eight consecutive rows starting at 640 + 8*i, in the order txt1,
        ' txt2, txt5, txt6, txt7, txt8, txt9, txt10. No txt3 or txt4 is filled.
        frmSukima1.txt1(0).Text = CStr(DataTable(640, TargetRec1))
        frmSukima1.txt2(0).Text = CStr(DataTable(641, TargetRec1))
        frmSukima1.txt5(0).Text = CStr(DataTable(642, TargetRec1))
        frmSukima1.txt6(0).Text = CStr(DataTable(643, TargetRec1))
        frmSukima1.txt7(0).Text = CStr(DataTable(644, TargetRec1))
        frmSukima1.txt8(0).Text = CStr(DataTable(645, TargetRec1))
        frmSukima1.txt9(0).Text = CStr(DataTable(646, TargetRec1))
        frmSukima1.txt10(0).Text = CStr(DataTable(647, TargetRec1))

        ' Group 1 starts at 640 + 8*1 = 648 and ends at 655.
        frmSukima1.txt1(1).Text = CStr(DataTable(648, TargetRec1))
        frmSukima1.txt2(1).Text = CStr(DataTable(649, TargetRec1))
        frmSukima1.txt5(1).Text = CStr(DataTable(650, TargetRec1))
        frmSukima1.txt6(1).Text = CStr(DataTable(651, TargetRec1))
        frmSukima1.txt7(1).Text = CStr(DataTable(652, TargetRec1))
        frmSukima1.txt8(1).Text = CStr(DataTable(653, TargetRec1))
        frmSukima1.txt9(1).Text = CStr(DataTable(654, TargetRec1))
        frmSukima1.txt10(1).Text = CStr(DataTable(655, TargetRec1))

        ' Group 2 starts at 656, directly after group 1's last row.
        frmSukima1.txt1(2).Text = CStr(DataTable(656, TargetRec1))
        frmSukima1.txt2(2).Text = CStr(DataTable(657, TargetRec1))
        frmSukima1.txt5(2).Text = CStr(DataTable(658, TargetRec1))
        frmSukima1.txt6(2).Text = CStr(DataTable(659, TargetRec1))
        frmSukima1.txt7(2).Text = CStr(DataTable(660, TargetRec1))
        frmSukima1.txt8(2).Text = CStr(DataTable(661, TargetRec1))
        frmSukima1.txt9(2).Text = CStr(DataTable(662, TargetRec1))
        frmSukima1.txt10(2).Text = CStr(DataTable(663, TargetRec1))

        ' Group 3 covers rows 664 to 671.
        frmSukima1.txt1(3).Text = CStr(DataTable(664, TargetRec1))
        frmSukima1.txt2(3).Text = CStr(DataTable(665, TargetRec1))
        frmSukima1.txt5(3).Text = CStr(DataTable(666, TargetRec1))
        frmSukima1.txt6(3).Text = CStr(DataTable(667, TargetRec1))
        frmSukima1.txt7(3).Text = CStr(DataTable(668, TargetRec1))
        frmSukima1.txt8(3).Text = CStr(DataTable(669, TargetRec1))
        frmSukima1.txt9(3).Text = CStr(DataTable(670, TargetRec1))
        frmSukima1.txt10(3).Text = CStr(DataTable(671, TargetRec1))

        ' Group 4 is the last one and ends at row 679, so the five groups use 40 rows with no
        ' gaps.
        frmSukima1.txt1(4).Text = CStr(DataTable(672, TargetRec1))
        frmSukima1.txt2(4).Text = CStr(DataTable(673, TargetRec1))
        frmSukima1.txt5(4).Text = CStr(DataTable(674, TargetRec1))
        frmSukima1.txt6(4).Text = CStr(DataTable(675, TargetRec1))
        frmSukima1.txt7(4).Text = CStr(DataTable(676, TargetRec1))
        frmSukima1.txt8(4).Text = CStr(DataTable(677, TargetRec1))
        frmSukima1.txt9(4).Text = CStr(DataTable(678, TargetRec1))
        frmSukima1.txt10(4).Text = CStr(DataTable(679, TargetRec1))

        'C値
        frmSukima1.Text1.Text = CStr(DataTable(1098, TargetRec1))

    End Sub
End Class
