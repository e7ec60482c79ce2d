' Copies fixed-column fields of the current input line Bui, plus BuiNumber, into column
' SpaceDataKazu of DataTable, one numbered slot of eight rows per call. Sukima1 fills up to five
' slots in rows 640 to 679 and Sukima2 up to six slots in rows 680 to 727, so the two methods
' never write the same field rows. Each method keeps its own per-column counter, which picks the
' slot on every call; the counter is mirrored into DataTable (rows 1098 and 1099), and a flag row
' (1078 and 1079) is set to "1". Bui, BuiNumber and SpaceDataKazu must be set before either call.
' Sukima2 also turns four fields of each slot into numbers in the SK...Index arrays for that
' column.
Partial Friend Class frmTiiki2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each call fills the next of five slots, starting at row 640 + 8 × (count − 1); for example,
    ''' the third call for a column writes rows 656 to 663. Once the count passes 5, only the
    ''' counter and flag rows change and no field rows are written.
    ''' </summary>
    Public Sub Sukima1()
        ' Nothing in this method resets the counter, so it grows by one on every call for the same
        ' column.
        Sukima1Kazu(SpaceDataKazu) = Sukima1Kazu(SpaceDataKazu) + 1
        ' Row 1098 holds the same count as Sukima1Kazu, so DataTable alone shows how many slots
        ' were used.
        DataTable(1098, SpaceDataKazu) = Sukima1Kazu(SpaceDataKazu)
        ' The flag is set on every call, including calls past the fifth.
        DataTable(1078, SpaceDataKazu) = "1"
        If Sukima1Kazu(SpaceDataKazu) = 1 Then
            ' Columns 1 to 10 of Bui are read, but columns 11 to 17 are not, and the slot's second
            ' row takes BuiNumber instead.
            DataTable(640, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(641, SpaceDataKazu) = BuiNumber
            ' The remaining six fields are 9 characters wide and sit back to back at columns
            ' 18–26, 27–35, 36–44, 45–53, 54–62 and 63–71. On a shorter Bui, Mid returns whatever
            ' is left, or an empty string, rather than failing.
            DataTable(642, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(643, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(644, SpaceDataKazu) = Mid(Bui, 36, 9)
            DataTable(645, SpaceDataKazu) = Mid(Bui, 45, 9) 'ﾗｲﾝﾅﾝﾊﾞｰ
            DataTable(646, SpaceDataKazu) = Mid(Bui, 54, 9) 'ﾗｲﾝﾅﾝﾊﾞｰ
            DataTable(647, SpaceDataKazu) = Mid(Bui, 63, 9) 'ﾗｲﾝﾅﾝﾊﾞｰ

        ElseIf Sukima1Kazu(SpaceDataKazu) = 2 Then
            ' This is the same layout as slot 1, shifted down by 8 rows.
            DataTable(648, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(649, SpaceDataKazu) = BuiNumber
            DataTable(650, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(651, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(652, SpaceDataKazu) = Mid(Bui, 36, 9)
            DataTable(653, SpaceDataKazu) = Mid(Bui, 45, 9) 'ﾗｲﾝﾅﾝﾊﾞｰ
            DataTable(654, SpaceDataKazu) = Mid(Bui, 54, 9) 'ﾗｲﾝﾅﾝﾊﾞｰ
            DataTable(655, SpaceDataKazu) = Mid(Bui, 63, 9) 'ﾗｲﾝﾅﾝﾊﾞｰ
        ElseIf Sukima1Kazu(SpaceDataKazu) = 3 Then
            DataTable(656, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(657, SpaceDataKazu) = BuiNumber
            DataTable(658, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(659, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(660, SpaceDataKazu) = Mid(Bui, 36, 9)
            DataTable(661, SpaceDataKazu) = Mid(Bui, 45, 9) 'ﾗｲﾝﾅﾝﾊﾞｰ
            DataTable(662, SpaceDataKazu) = Mid(Bui, 54, 9) 'ﾗｲﾝﾅﾝﾊﾞｰ
            DataTable(663, SpaceDataKazu) = Mid(Bui, 63, 9) 'ﾗｲﾝﾅﾝﾊﾞｰ
        ElseIf Sukima1Kazu(SpaceDataKazu) = 4 Then
            DataTable(664, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(665, SpaceDataKazu) = BuiNumber
            DataTable(666, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(667, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(668, SpaceDataKazu) = Mid(Bui, 36, 9)
            DataTable(669, SpaceDataKazu) = Mid(Bui, 45, 9) 'ﾗｲﾝﾅﾝﾊﾞｰ
            DataTable(670, SpaceDataKazu) = Mid(Bui, 54, 9) 'ﾗｲﾝﾅﾝﾊﾞｰ
            DataTable(671, SpaceDataKazu) = Mid(Bui, 63, 9) 'ﾗｲﾝﾅﾝﾊﾞｰ
        ElseIf Sukima1Kazu(SpaceDataKazu) = 5 Then
            ' This is the fifth and last slot, ending at row 679, just below row 680 where Sukima2
            ' begins.
            DataTable(672, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(673, SpaceDataKazu) = BuiNumber
            DataTable(674, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(675, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(676, SpaceDataKazu) = Mid(Bui, 36, 9)
            DataTable(677, SpaceDataKazu) = Mid(Bui, 45, 9) 'ﾗｲﾝﾅﾝﾊﾞｰ
            DataTable(678, SpaceDataKazu) = Mid(Bui, 54, 9) 'ﾗｲﾝﾅﾝﾊﾞｰ
            DataTable(679, SpaceDataKazu) = Mid(Bui, 63, 9) 'ﾗｲﾝﾅﾝﾊﾞｰ
        End If
    End Sub

    ''' <summary>
    ''' Works like Sukima1 but has six slots of eight rows starting at row 680, so slot n begins at
    ''' row 680 + 8 × (n − 1) and the sixth call writes rows 720 to 727. A seventh or later call
    ''' only updates the counter and flag rows. No slot reads columns 36 to 44, and the last field
    ''' comes from columns 72 to 80.
    ''' </summary>
    Public Sub Sukima2()
        Sukima2Kazu(SpaceDataKazu) = Sukima2Kazu(SpaceDataKazu) + 1
        ' Row 1099 keeps the running count for this method, separate from Sukima1's count in row
        ' 1098.
        DataTable(1099, SpaceDataKazu) = Sukima2Kazu(SpaceDataKazu)

        ' Row 1079 is set to "1" on every call, even after the sixth.
        DataTable(1079, SpaceDataKazu) = "1"
        If Sukima2Kazu(SpaceDataKazu) = 1 Then
            DataTable(680, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(681, SpaceDataKazu) = BuiNumber
            DataTable(682, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(683, SpaceDataKazu) = Mid(Bui, 27, 9) 'ｻﾌﾞﾀｲﾄﾙ2
            ' The slot's fifth row comes from columns 45 to 53, skipping the 36–44 field that
            ' Sukima1 reads.
            DataTable(684, SpaceDataKazu) = Mid(Bui, 45, 9) 'ﾗｲﾝﾘｽﾄID
            ' A field of spaces only, or one cut short or missing because Bui ends early, counts
            ' as blank.
            If Trim(DataTable(684, SpaceDataKazu)) = "" Then
                SKDSTIndex1(SpaceDataKazu) = -1
            Else
                ' A field that is not blank is read with Val and raised by one, so "      12 "
                ' gives 13 and "0" gives 1. Val skips leading spaces and stops at the first
                ' character it cannot read as part of a number, so a field with no leading number
                ' reads as 0 and gives 1.
                SKDSTIndex1(SpaceDataKazu) = Val(DataTable(684, SpaceDataKazu)) + 1
            End If
            ' Columns 54 to 62 fill SKDETIndex1 by the same rule: -1 when blank, otherwise the
            ' value plus one.
            DataTable(685, SpaceDataKazu) = Mid(Bui, 54, 9)
            If Trim(DataTable(685, SpaceDataKazu)) = "" Then
                SKDETIndex1(SpaceDataKazu) = -1
            Else
                SKDETIndex1(SpaceDataKazu) = Val(DataTable(685, SpaceDataKazu)) + 1
            End If
            ' Columns 63 to 71 fill SKESTIndex1 by the same rule.
            DataTable(686, SpaceDataKazu) = Mid(Bui, 63, 9) 'ﾗｲﾝﾘｽﾄID2
            If Trim(DataTable(686, SpaceDataKazu)) = "" Then
                SKESTIndex1(SpaceDataKazu) = -1
            Else
                SKESTIndex1(SpaceDataKazu) = Val(DataTable(686, SpaceDataKazu)) + 1
            End If
            ' Columns 72 to 80 are the last field read; on a line shorter than 80 characters this
            ' field comes back short, and if nothing but spaces is left it is read as blank.
            DataTable(687, SpaceDataKazu) = Mid(Bui, 72, 9) 'ﾗｲﾝﾘｽﾄID2
            If Trim(DataTable(687, SpaceDataKazu)) = "" Then
                SKEETIndex1(SpaceDataKazu) = -1
            Else
                SKEETIndex1(SpaceDataKazu) = Val(DataTable(687, SpaceDataKazu)) + 1
            End If
        ElseIf Sukima2Kazu(SpaceDataKazu) = 2 Then
            ' Slot 2 repeats slot 1's layout in rows 688 to 695. Each slot n writes only to the
            ' four arrays whose names end in n, at the same SpaceDataKazu index.
            DataTable(688, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(689, SpaceDataKazu) = BuiNumber
            DataTable(690, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(691, SpaceDataKazu) = Mid(Bui, 27, 9)
            ' For example, if columns 45 to 53 hold "        7", SKDSTIndex2 becomes 8; if they
            ' hold only spaces, it becomes -1.
            DataTable(692, SpaceDataKazu) = Mid(Bui, 45, 9)
            If Trim(DataTable(692, SpaceDataKazu)) = "" Then
                SKDSTIndex2(SpaceDataKazu) = -1
            Else
                SKDSTIndex2(SpaceDataKazu) = Val(DataTable(692, SpaceDataKazu)) + 1
            End If
            DataTable(693, SpaceDataKazu) = Mid(Bui, 54, 9)
            If Trim(DataTable(693, SpaceDataKazu)) = "" Then
                SKDETIndex2(SpaceDataKazu) = -1
            Else
                SKDETIndex2(SpaceDataKazu) = Val(DataTable(693, SpaceDataKazu)) + 1
            End If
            DataTable(694, SpaceDataKazu) = Mid(Bui, 63, 9) 'ﾗｲﾝﾘｽﾄID2
            If Trim(DataTable(694, SpaceDataKazu)) = "" Then
                SKESTIndex2(SpaceDataKazu) = -1
            Else
                SKESTIndex2(SpaceDataKazu) = Val(DataTable(694, SpaceDataKazu)) + 1
            End If
            DataTable(695, SpaceDataKazu) = Mid(Bui, 72, 9) 'ﾗｲﾝﾘｽﾄID2
            If Trim(DataTable(695, SpaceDataKazu)) = "" Then
                SKEETIndex2(SpaceDataKazu) = -1
            Else
                SKEETIndex2(SpaceDataKazu) = Val(DataTable(695, SpaceDataKazu)) + 1
            End If
        ElseIf Sukima2Kazu(SpaceDataKazu) = 3 Then
            ' Slot 3 uses rows 696 to 703 and fills the arrays ending in 3.
            DataTable(696, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(697, SpaceDataKazu) = BuiNumber
            DataTable(698, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(699, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(700, SpaceDataKazu) = Mid(Bui, 45, 9)
            If Trim(DataTable(700, SpaceDataKazu)) = "" Then
                SKDSTIndex3(SpaceDataKazu) = -1
            Else
                SKDSTIndex3(SpaceDataKazu) = Val(DataTable(700, SpaceDataKazu)) + 1
            End If
            DataTable(701, SpaceDataKazu) = Mid(Bui, 54, 9)
            If Trim(DataTable(701, SpaceDataKazu)) = "" Then
                SKDETIndex3(SpaceDataKazu) = -1
            Else
                SKDETIndex3(SpaceDataKazu) = Val(DataTable(701, SpaceDataKazu)) + 1
            End If
            DataTable(702, SpaceDataKazu) = Mid(Bui, 63, 9) 'ﾗｲﾝﾘｽﾄID2
            If Trim(DataTable(702, SpaceDataKazu)) = "" Then
                SKESTIndex3(SpaceDataKazu) = -1
            Else
                SKESTIndex3(SpaceDataKazu) = Val(DataTable(702, SpaceDataKazu)) + 1
            End If
            DataTable(703, SpaceDataKazu) = Mid(Bui, 72, 9) 'ﾗｲﾝﾘｽﾄID2
            If Trim(DataTable(703, SpaceDataKazu)) = "" Then
                SKEETIndex3(SpaceDataKazu) = -1
            Else
                SKEETIndex3(SpaceDataKazu) = Val(DataTable(703, SpaceDataKazu)) + 1
            End If
        ElseIf Sukima2Kazu(SpaceDataKazu) = 4 Then
            ' Slot 4 uses rows 704 to 711 and fills the arrays ending in 4.
            DataTable(704, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(705, SpaceDataKazu) = BuiNumber
            DataTable(706, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(707, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(708, SpaceDataKazu) = Mid(Bui, 45, 9)
            If Trim(DataTable(708, SpaceDataKazu)) = "" Then
                SKDSTIndex4(SpaceDataKazu) = -1
            Else
                SKDSTIndex4(SpaceDataKazu) = Val(DataTable(708, SpaceDataKazu)) + 1
            End If
            DataTable(709, SpaceDataKazu) = Mid(Bui, 54, 9)
            If Trim(DataTable(709, SpaceDataKazu)) = "" Then
                SKDETIndex4(SpaceDataKazu) = -1
            Else
                SKDETIndex4(SpaceDataKazu) = Val(DataTable(709, SpaceDataKazu)) + 1
            End If
            DataTable(710, SpaceDataKazu) = Mid(Bui, 63, 9) 'ﾗｲﾝﾘｽﾄID2
            If Trim(DataTable(710, SpaceDataKazu)) = "" Then
                SKESTIndex4(SpaceDataKazu) = -1
            Else
                SKESTIndex4(SpaceDataKazu) = Val(DataTable(710, SpaceDataKazu)) + 1
            End If
            DataTable(711, SpaceDataKazu) = Mid(Bui, 72, 9) 'ﾗｲﾝﾘｽﾄID2
            If Trim(DataTable(711, SpaceDataKazu)) = "" Then
                SKEETIndex4(SpaceDataKazu) = -1
            Else
                SKEETIndex4(SpaceDataKazu) = Val(DataTable(711, SpaceDataKazu)) + 1
            End If
        ElseIf Sukima2Kazu(SpaceDataKazu) = 5 Then
            ' Slot 5 uses rows 712 to 719 and fills the arrays ending in 5.
            DataTable(712, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(713, SpaceDataKazu) = BuiNumber
            DataTable(714, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(715, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(716, SpaceDataKazu) = Mid(Bui, 45, 9)
            If Trim(DataTable(716, SpaceDataKazu)) = "" Then
                SKDSTIndex5(SpaceDataKazu) = -1
            Else
                SKDSTIndex5(SpaceDataKazu) = Val(DataTable(716, SpaceDataKazu)) + 1
            End If
            DataTable(717, SpaceDataKazu) = Mid(Bui, 54, 9)
            If Trim(DataTable(717, SpaceDataKazu)) = "" Then
                SKDETIndex5(SpaceDataKazu) = -1
            Else
                SKDETIndex5(SpaceDataKazu) = Val(DataTable(717, SpaceDataKazu)) + 1
            End If
            DataTable(718, SpaceDataKazu) = Mid(Bui, 63, 9) 'ﾗｲﾝﾘｽﾄID2
            If Trim(DataTable(718, SpaceDataKazu)) = "" Then
                SKESTIndex5(SpaceDataKazu) = -1
            Else
                SKESTIndex5(SpaceDataKazu) = Val(DataTable(718, SpaceDataKazu)) + 1
            End If
            DataTable(719, SpaceDataKazu) = Mid(Bui, 72, 9) 'ﾗｲﾝﾘｽﾄID2
            If Trim(DataTable(719, SpaceDataKazu)) = "" Then
                SKEETIndex5(SpaceDataKazu) = -1
            Else
                SKEETIndex5(SpaceDataKazu) = Val(DataTable(719, SpaceDataKazu)) + 1
            End If
        ElseIf Sukima2Kazu(SpaceDataKazu) = 6 Then
            ' The sixth and last slot Sukima2 writes uses rows 720 to 727 and fills the arrays
            ' ending in 6.
            DataTable(720, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(721, SpaceDataKazu) = BuiNumber
            DataTable(722, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(723, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(724, SpaceDataKazu) = Mid(Bui, 45, 9)
            If Trim(DataTable(724, SpaceDataKazu)) = "" Then
                SKDSTIndex6(SpaceDataKazu) = -1
            Else
                SKDSTIndex6(SpaceDataKazu) = Val(DataTable(724, SpaceDataKazu)) + 1
            End If
            DataTable(725, SpaceDataKazu) = Mid(Bui, 54, 9)
            If Trim(DataTable(725, SpaceDataKazu)) = "" Then
                SKDETIndex6(SpaceDataKazu) = -1
            Else
                SKDETIndex6(SpaceDataKazu) = Val(DataTable(725, SpaceDataKazu)) + 1
            End If
            DataTable(726, SpaceDataKazu) = Mid(Bui, 63, 9) 'ﾗｲﾝﾘｽﾄID2
            If Trim(DataTable(726, SpaceDataKazu)) = "" Then
                SKESTIndex6(SpaceDataKazu) = -1
            Else
                SKESTIndex6(SpaceDataKazu) = Val(DataTable(726, SpaceDataKazu)) + 1
            End If
            ' If Bui is shorter than 72 characters, Mid returns an empty string here and
            ' SKEETIndex6 is set to -1.
            DataTable(727, SpaceDataKazu) = Mid(Bui, 72, 9) 'ﾗｲﾝﾘｽﾄID2
            If Trim(DataTable(727, SpaceDataKazu)) = "" Then
                SKEETIndex6(SpaceDataKazu) = -1
            Else
                SKEETIndex6(SpaceDataKazu) = Val(DataTable(727, SpaceDataKazu)) + 1
            End If
        End If
    End Sub
End Class
