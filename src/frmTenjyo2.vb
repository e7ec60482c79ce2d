' Copies the values the user entered into twelve rows of controls on this form into one column of
' the shared DataTable array, then derives a 1-based selection number per row into the Ten2Heki1
' to Ten2Heki12 arrays. SetTenjyo2Data does both steps in order, so the derived values always
' reflect what was just stored. Option Strict Off allows the implicit conversions it relies on:
' text and integer indexes go straight into DataTable cells and are compared back to -1 and
' incremented without casts.
Option Strict Off
Option Explicit On
Partial Friend Class frmTenjyo2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each control row i fills five consecutive DataTable slots in column TargetRec1, in the order
    ''' txt1, txt2, cboHekitai index, txt4, txt5. Rows 0 to 7 start at 444 + 5*i, so row 3 starts at
    ''' 459 and ends at 463. The combo stores SelectedIndex, not its text, so -1 is saved when
    ''' nothing is selected.
    ''' </summary>
    Sub SetTenjyo2Data()
        DataTable(444, TargetRec1) = txt1(0).Text
        DataTable(445, TargetRec1) = txt2(0).Text
        DataTable(446, TargetRec1) = cboHekitai(0).SelectedIndex
        DataTable(447, TargetRec1) = txt4(0).Text
        DataTable(448, TargetRec1) = txt5(0).Text

        DataTable(449, TargetRec1) = txt1(1).Text
        DataTable(450, TargetRec1) = txt2(1).Text
        DataTable(451, TargetRec1) = cboHekitai(1).SelectedIndex
        DataTable(452, TargetRec1) = txt4(1).Text
        DataTable(453, TargetRec1) = txt5(1).Text

        DataTable(454, TargetRec1) = txt1(2).Text
        DataTable(455, TargetRec1) = txt2(2).Text
        DataTable(456, TargetRec1) = cboHekitai(2).SelectedIndex
        DataTable(457, TargetRec1) = txt4(2).Text
        DataTable(458, TargetRec1) = txt5(2).Text

        DataTable(459, TargetRec1) = txt1(3).Text
        DataTable(460, TargetRec1) = txt2(3).Text
        DataTable(461, TargetRec1) = cboHekitai(3).SelectedIndex
        DataTable(462, TargetRec1) = txt4(3).Text
        DataTable(463, TargetRec1) = txt5(3).Text

        DataTable(464, TargetRec1) = txt1(4).Text
        DataTable(465, TargetRec1) = txt2(4).Text
        DataTable(466, TargetRec1) = cboHekitai(4).SelectedIndex
        DataTable(467, TargetRec1) = txt4(4).Text
        DataTable(468, TargetRec1) = txt5(4).Text

        DataTable(469, TargetRec1) = txt1(5).Text
        DataTable(470, TargetRec1) = txt2(5).Text
        DataTable(471, TargetRec1) = cboHekitai(5).SelectedIndex
        DataTable(472, TargetRec1) = txt4(5).Text
        DataTable(473, TargetRec1) = txt5(5).Text

        DataTable(474, TargetRec1) = txt1(6).Text
        DataTable(475, TargetRec1) = txt2(6).Text
        DataTable(476, TargetRec1) = cboHekitai(6).SelectedIndex
        DataTable(477, TargetRec1) = txt4(6).Text
        DataTable(478, TargetRec1) = txt5(6).Text

        DataTable(479, TargetRec1) = txt1(7).Text
        DataTable(480, TargetRec1) = txt2(7).Text
        DataTable(481, TargetRec1) = cboHekitai(7).SelectedIndex
        DataTable(482, TargetRec1) = txt4(7).Text
        DataTable(483, TargetRec1) = txt5(7).Text


        ' Rows 8 to 11 do not continue after 483. They use a separate block starting at 1222 +
        ' 5*(i-8), so row 10 fills 1232 to 1236.
        DataTable(1222, TargetRec1) = txt1(8).Text
        DataTable(1223, TargetRec1) = txt2(8).Text
        DataTable(1224, TargetRec1) = cboHekitai(8).SelectedIndex
        DataTable(1225, TargetRec1) = txt4(8).Text
        DataTable(1226, TargetRec1) = txt5(8).Text

        DataTable(1227, TargetRec1) = txt1(9).Text
        DataTable(1228, TargetRec1) = txt2(9).Text
        DataTable(1229, TargetRec1) = cboHekitai(9).SelectedIndex
        DataTable(1230, TargetRec1) = txt4(9).Text
        DataTable(1231, TargetRec1) = txt5(9).Text

        DataTable(1232, TargetRec1) = txt1(10).Text
        DataTable(1233, TargetRec1) = txt2(10).Text
        DataTable(1234, TargetRec1) = cboHekitai(10).SelectedIndex
        DataTable(1235, TargetRec1) = txt4(10).Text
        DataTable(1236, TargetRec1) = txt5(10).Text

        DataTable(1237, TargetRec1) = txt1(11).Text
        DataTable(1238, TargetRec1) = txt2(11).Text
        DataTable(1239, TargetRec1) = cboHekitai(11).SelectedIndex
        DataTable(1240, TargetRec1) = txt4(11).Text
        DataTable(1241, TargetRec1) = txt5(11).Text


        ' Val takes only the leading numeric part of the text. For example, "12abc" gives 12, and
        ' empty or non-numeric text gives 0.
        DataTable(1091, TargetRec1) = Val(Text1.Text)

        ' The combo index is read back from DataTable rather than from the control, so this block
        ' must run after the writes above. A stored -1 (no selection) becomes an empty string. Any
        ' other index becomes 1-based, so SelectedIndex 2 yields 3. The target arrays are indexed
        ' by Rec, not TargetRec1.
        If DataTable(446, TargetRec1) = -1 Then
            Ten2Heki1(Rec) = ""
        Else
            Ten2Heki1(Rec) = DataTable(446, TargetRec1) + 1
        End If
        If DataTable(451, TargetRec1) = -1 Then
            Ten2Heki2(Rec) = ""
        Else
            Ten2Heki2(Rec) = DataTable(451, TargetRec1) + 1
        End If
        If DataTable(456, TargetRec1) = -1 Then
            Ten2Heki3(Rec) = ""
        Else
            Ten2Heki3(Rec) = DataTable(456, TargetRec1) + 1
        End If
        If DataTable(461, TargetRec1) = -1 Then
            Ten2Heki4(Rec) = ""
        Else
            Ten2Heki4(Rec) = DataTable(461, TargetRec1) + 1
        End If
        If DataTable(466, TargetRec1) = -1 Then
            Ten2Heki5(Rec) = ""
        Else
            Ten2Heki5(Rec) = DataTable(466, TargetRec1) + 1
        End If
        If DataTable(471, TargetRec1) = -1 Then
            Ten2Heki6(Rec) = ""
        Else
            Ten2Heki6(Rec) = DataTable(471, TargetRec1) + 1
        End If
        If DataTable(476, TargetRec1) = -1 Then
            Ten2Heki7(Rec) = ""
        Else
            Ten2Heki7(Rec) = DataTable(476, TargetRec1) + 1
        End If
        If DataTable(481, TargetRec1) = -1 Then
            Ten2Heki8(Rec) = ""
        Else
            Ten2Heki8(Rec) = DataTable(481, TargetRec1) + 1
        End If

        ' The same empty-or-plus-one rule applies to rows 8 to 11. These rows read their combo
        ' slots from the second block: 1224, 1229, 1234 and 1239.
        If DataTable(1224, TargetRec1) = -1 Then
            Ten2Heki9(Rec) = ""
        Else
            Ten2Heki9(Rec) = DataTable(1224, TargetRec1) + 1
        End If
        If DataTable(1229, TargetRec1) = -1 Then
            Ten2Heki10(Rec) = ""
        Else
            Ten2Heki10(Rec) = DataTable(1229, TargetRec1) + 1
        End If
        If DataTable(1234, TargetRec1) = -1 Then
            Ten2Heki11(Rec) = ""
        Else
            Ten2Heki11(Rec) = DataTable(1234, TargetRec1) + 1
        End If
        If DataTable(1239, TargetRec1) = -1 Then
            Ten2Heki12(Rec) = ""
        Else
            Ten2Heki12(Rec) = DataTable(1239, TargetRec1) + 1
        End If


    End Sub
End Class
