' Copies the twelve-row input grid of this form, plus one extra text box, into column TargetRec1
' of the shared DataTable array. It then derives a 1-based list selection for each row into the
' Maji2Heki1 to Maji2Heki12 arrays at index Rec. Option Strict Off lets the code mix control text,
' combo indexes and empty strings in the same stores without explicit conversions.
Option Strict Off
Option Explicit On

Partial Friend Class frmMajikiri2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes five values per row: txt1, txt2, the cboHekitai SelectedIndex, txt4 and txt5 for
    ''' control index n. The per-row results are built from the DataTable copies just written, so
    ''' the slot assignments must run before the If blocks at the end.
    ''' </summary>
    Public Sub SetMajikiri2Data()

        ' Rows 0 to 3 occupy slots 600 to 619, with each row at 600 + 5·n. For example, row 2's
        ' combo index goes to 600 + 10 + 2 = 612.
        DataTable(600, TargetRec1) = txt1.Item(0).Text
        DataTable(601, TargetRec1) = txt2.Item(0).Text
        DataTable(602, TargetRec1) = cboHekitai.Item(0).SelectedIndex
        DataTable(603, TargetRec1) = txt4.Item(0).Text
        DataTable(604, TargetRec1) = txt5.Item(0).Text

        DataTable(605, TargetRec1) = txt1.Item(1).Text
        DataTable(606, TargetRec1) = txt2.Item(1).Text
        DataTable(607, TargetRec1) = cboHekitai.Item(1).SelectedIndex
        DataTable(608, TargetRec1) = txt4.Item(1).Text
        DataTable(609, TargetRec1) = txt5.Item(1).Text

        DataTable(610, TargetRec1) = txt1.Item(2).Text
        DataTable(611, TargetRec1) = txt2.Item(2).Text
        DataTable(612, TargetRec1) = cboHekitai.Item(2).SelectedIndex
        DataTable(613, TargetRec1) = txt4.Item(2).Text
        DataTable(614, TargetRec1) = txt5.Item(2).Text

        DataTable(615, TargetRec1) = txt1.Item(3).Text
        DataTable(616, TargetRec1) = txt2.Item(3).Text
        DataTable(617, TargetRec1) = cboHekitai.Item(3).SelectedIndex
        DataTable(618, TargetRec1) = txt4.Item(3).Text
        DataTable(619, TargetRec1) = txt5.Item(3).Text

        ' Rows 4 to 11 occupy a second block, with each row at 1104 + 5·(n − 4). For example, row
        ' 5's combo index goes to 1104 + 5 + 2 = 1111.
        DataTable(1104, TargetRec1) = txt1.Item(4).Text
        DataTable(1105, TargetRec1) = txt2.Item(4).Text
        DataTable(1106, TargetRec1) = cboHekitai.Item(4).SelectedIndex
        DataTable(1107, TargetRec1) = txt4.Item(4).Text
        DataTable(1108, TargetRec1) = txt5.Item(4).Text

        DataTable(1109, TargetRec1) = txt1.Item(5).Text
        DataTable(1110, TargetRec1) = txt2.Item(5).Text
        DataTable(1111, TargetRec1) = cboHekitai.Item(5).SelectedIndex
        DataTable(1112, TargetRec1) = txt4.Item(5).Text
        DataTable(1113, TargetRec1) = txt5.Item(5).Text

        DataTable(1114, TargetRec1) = txt1.Item(6).Text
        DataTable(1115, TargetRec1) = txt2.Item(6).Text
        DataTable(1116, TargetRec1) = cboHekitai.Item(6).SelectedIndex
        DataTable(1117, TargetRec1) = txt4.Item(6).Text
        DataTable(1118, TargetRec1) = txt5.Item(6).Text

        DataTable(1119, TargetRec1) = txt1.Item(7).Text
        DataTable(1120, TargetRec1) = txt2.Item(7).Text
        DataTable(1121, TargetRec1) = cboHekitai.Item(7).SelectedIndex
        DataTable(1122, TargetRec1) = txt4.Item(7).Text
        DataTable(1123, TargetRec1) = txt5.Item(7).Text

        DataTable(1124, TargetRec1) = txt1.Item(8).Text
        DataTable(1125, TargetRec1) = txt2.Item(8).Text
        DataTable(1126, TargetRec1) = cboHekitai.Item(8).SelectedIndex
        DataTable(1127, TargetRec1) = txt4.Item(8).Text
        DataTable(1128, TargetRec1) = txt5.Item(8).Text

        DataTable(1129, TargetRec1) = txt1.Item(9).Text
        DataTable(1130, TargetRec1) = txt2.Item(9).Text
        DataTable(1131, TargetRec1) = cboHekitai.Item(9).SelectedIndex
        DataTable(1132, TargetRec1) = txt4.Item(9).Text
        DataTable(1133, TargetRec1) = txt5.Item(9).Text

        DataTable(1134, TargetRec1) = txt1.Item(10).Text
        DataTable(1135, TargetRec1) = txt2.Item(10).Text
        DataTable(1136, TargetRec1) = cboHekitai.Item(10).SelectedIndex
        DataTable(1137, TargetRec1) = txt4.Item(10).Text
        DataTable(1138, TargetRec1) = txt5.Item(10).Text

        DataTable(1139, TargetRec1) = txt1.Item(11).Text
        DataTable(1140, TargetRec1) = txt2.Item(11).Text
        DataTable(1141, TargetRec1) = cboHekitai.Item(11).SelectedIndex
        DataTable(1142, TargetRec1) = txt4.Item(11).Text
        DataTable(1143, TargetRec1) = txt5.Item(11).Text

        ' Text1 is a single value, not part of the grid, and is stored in slot 1096, just before
        ' the second block.
        DataTable(1096, TargetRec1) = Text1.Text

        ' A SelectedIndex of -1 means nothing is chosen in the combo box, and it becomes an empty
        ' string. Any other index is shifted to 1-based, so index 2 is stored as 3. The row index
        ' comes from TargetRec1, but the destination index is Rec, so the two can refer to
        ' different positions.
        If DataTable(602, TargetRec1) = -1 Then
            Maji2Heki1(Rec) = ""
        Else
            Maji2Heki1(Rec) = DataTable(602, TargetRec1) + 1
        End If

        If DataTable(607, TargetRec1) = -1 Then
            Maji2Heki2(Rec) = ""
        Else
            Maji2Heki2(Rec) = DataTable(607, TargetRec1) + 1
        End If
        If DataTable(612, TargetRec1) = -1 Then
            Maji2Heki3(Rec) = ""
        Else
            Maji2Heki3(Rec) = DataTable(612, TargetRec1) + 1
        End If
        If DataTable(617, TargetRec1) = -1 Then
            Maji2Heki4(Rec) = ""
        Else
            Maji2Heki4(Rec) = DataTable(617, TargetRec1) + 1
        End If

        ' From row 5 on, each source slot is the combo slot of the second block, at 1106 + 5·(k −
        ' 5) for Maji2Heki k. For example, Maji2Heki8 reads 1106 + 15 = 1121.
        If DataTable(1106, TargetRec1) = -1 Then
            Maji2Heki5(Rec) = ""
        Else
            Maji2Heki5(Rec) = DataTable(1106, TargetRec1) + 1
        End If
        If DataTable(1111, TargetRec1) = -1 Then
            Maji2Heki6(Rec) = ""
        Else
            Maji2Heki6(Rec) = DataTable(1111, TargetRec1) + 1
        End If
        If DataTable(1116, TargetRec1) = -1 Then
            Maji2Heki7(Rec) = ""
        Else
            Maji2Heki7(Rec) = DataTable(1116, TargetRec1) + 1
        End If
        If DataTable(1121, TargetRec1) = -1 Then
            Maji2Heki8(Rec) = ""
        Else
            Maji2Heki8(Rec) = DataTable(1121, TargetRec1) + 1
        End If

        If DataTable(1126, TargetRec1) = -1 Then
            Maji2Heki9(Rec) = ""
        Else
            Maji2Heki9(Rec) = DataTable(1126, TargetRec1) + 1
        End If
        If DataTable(1131, TargetRec1) = -1 Then
            Maji2Heki10(Rec) = ""
        Else
            Maji2Heki10(Rec) = DataTable(1131, TargetRec1) + 1
        End If
        If DataTable(1136, TargetRec1) = -1 Then
            Maji2Heki11(Rec) = ""
        Else
            Maji2Heki11(Rec) = DataTable(1136, TargetRec1) + 1
        End If
        ' The last row, control index 11, maps slot 1141 to Maji2Heki12, which closes the set of
        ' twelve.
        If DataTable(1141, TargetRec1) = -1 Then
            Maji2Heki12(Rec) = ""
        Else
            Maji2Heki12(Rec) = DataTable(1141, TargetRec1) + 1
        End If


    End Sub

End Class
