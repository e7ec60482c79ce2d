Option Strict Off
Option Explicit On
Partial Module Module1
	
    ''' <summary>
    ''' Formats and writes one block of ten rows, but only when DataTable(1099, BCHG) is "10". Each
    ''' value is read from DataTable and right-aligned to a fixed width. The result is stored in
    ''' DataTableCHG at the same index in column BCHG, and each row is then written to file number
    ''' 1. The DataTableCHG entries stay changed after the call returns. Each even hour slot of a
    ''' pair then holds the nine-wide "hh:mm" text, not the hour alone. Row k (1 to 10) reads base b
    ''' = 680 + 8(k - 1) for rows 1 to 6 and b = 1302 + 8(k - 7) for rows 7 to 10. It uses b, b+1,
    ''' b+2 and b+3 as plain fields, and b+4 to b+7 as two hour/minute pairs. Its third field is
    ''' 1334 + (k - 1). It also has four more pairs at 4042 + 8(k - 1) through 4042 + 8(k - 1) + 7.
    ''' For example, row 2 uses base 688, third field 1335 and pairs 4050 to 4057.
    ''' </summary>
    Public Sub TypeSukima2Hozon15D()
        Dim WorkString1 As String
        ' The test is against the text "10". Any other value, including an empty one, skips the
        ' whole block. In that case nothing is written to the file and no DataTableCHG entry is
        ' touched.
        If DataTable(1099, BCHG) = "10" Then
            ' The literal only fixes the field width. RSet on the next line takes Len of it, here
            ' 10, and the literal is then replaced entirely. To change a width, change the length
            ' of this string. The widths used in this routine are 10 for the first field, 2 for
            ' the second and third fields and for every hour and minute, and 9 for everything
            ' else.
            DataTableCHG(680, BCHG) = "0123456789"
            ' RSet pads on the left with spaces up to the width. For example, "ABC" at width 10
            ' becomes seven spaces followed by "ABC", and an empty value becomes ten spaces. A
            ' value longer than the width keeps its leftmost characters, so "12345678901" becomes
            ' "1234567890". The trailing characters are dropped rather than pushing later columns
            ' to the right.
            DataTableCHG(680, BCHG) = RSet(DataTable(680, BCHG), Len(DataTableCHG(680, BCHG)))
            ' Slot 681 is the row's second field. Its width-2 text is not changed again in this
            ' call, so this is what PrintLine writes at TAB(11). For example, "4" becomes " 4" in
            ' columns 11 to 12, and "123" is cut to "12". The first field is always exactly ten
            ' characters, so the print position is already column 11 and TAB(11) adds no spaces.
            DataTableCHG(681, BCHG) = "01"
            ' Each step that pads a single value reads DataTable and not the earlier DataTableCHG
            ' text. Text left in DataTableCHG by a previous call is therefore replaced, not padded
            ' a second time. Calling the routine twice with an unchanged DataTable sets the same
            ' slot values both times, although the ten lines are then written to the file twice.
            DataTableCHG(681, BCHG) = RSet(DataTable(681, BCHG), Len(DataTableCHG(681, BCHG)))
            ' Slots 682 and 683 are printed at TAB(18) and TAB(27). Nine characters starting at
            ' column 27 end at column 35, and the next field starts at column 82.
            DataTableCHG(682, BCHG) = "012345678"
            ' Slot 682 is the fourth field of row 1, and no later step changes it, so its
            ' nine-wide text is final here. A ten-character value such as "ABCDEFGHIJ" prints as
            ' "ABCDEFGHI" in columns 18 to 26. The print position then stays at column 27, so
            ' TAB(27) is reached on the same line.
            DataTableCHG(682, BCHG) = RSet(DataTable(682, BCHG), Len(DataTableCHG(682, BCHG)))
            DataTableCHG(683, BCHG) = "012345678"
            ' RSet returns exactly nine characters here, so after slot 683 is printed the print
            ' position is column 36. TAB(82) then fills columns 36 to 81 with 46 spaces before the
            ' first time field.
            DataTableCHG(683, BCHG) = RSet(DataTable(683, BCHG), Len(DataTableCHG(683, BCHG)))
            ' The width that reaches the output for 684 to 687 comes from the hour/minute steps
            ' further down. Those steps format these slots again from DataTable at width 2 and
            ' then rebuild 684 and 686 at width 9.
            DataTableCHG(684, BCHG) = "012345678"
            DataTableCHG(684, BCHG) = RSet(DataTable(684, BCHG), Len(DataTableCHG(684, BCHG)))
            DataTableCHG(685, BCHG) = "012345678"
            DataTableCHG(685, BCHG) = RSet(DataTable(685, BCHG), Len(DataTableCHG(685, BCHG)))
            DataTableCHG(686, BCHG) = "012345678"
            DataTableCHG(686, BCHG) = RSet(DataTable(686, BCHG), Len(DataTableCHG(686, BCHG)))
            DataTableCHG(687, BCHG) = "012345678"
            DataTableCHG(687, BCHG) = RSet(DataTable(687, BCHG), Len(DataTableCHG(687, BCHG)))
            ' Third-column values come from 1334 to 1343, one per row, each at width 2 and printed
            ' at TAB(16). Each row block formats every slot from 1334 up to its own row. By the
            ' time the rows are printed, all ten have been formatted from DataTable.
            DataTableCHG(1334, BCHG) = "01"
            ' Slot 1334 is row 1's third field. For example, DataTable(1334) = "3" gives " 3" in
            ' columns 16 to 17, and TAB(16) fills columns 13 to 15 with spaces after the
            ' two-character second field. Later blocks pad this slot again from the same DataTable
            ' entry, so the printed text does not change.
            DataTableCHG(1334, BCHG) = RSet(DataTable(1334, BCHG), Len(DataTableCHG(1334, BCHG)))
            ' Slots 684 and 685 are formatted again at width 2 from DataTable, so the hour and
            ' minute each take exactly two characters before they are joined.
            DataTableCHG(684, BCHG) = "01"
            ' The hour is padded from DataTable(684), not from the nine-wide text written just
            ' above. If it were taken from DataTableCHG instead, a raw "7" would already be "
            ' 7". Its leftmost two characters are spaces, so the hour would vanish from the joined
            ' field.
            DataTableCHG(684, BCHG) = RSet(DataTable(684, BCHG), Len(DataTableCHG(684, BCHG)))
            DataTableCHG(685, BCHG) = "01"
            ' After this step slot 685 keeps its two-character minute for the rest of the call,
            ' because nothing later in the routine writes to it again. For example, "30" stays
            ' "30" and "5" becomes " 5".
            DataTableCHG(685, BCHG) = RSet(DataTable(685, BCHG), Len(DataTableCHG(685, BCHG)))
            ' Both halves are already two characters wide, so the joined text is always five
            ' characters. For example, hour "9" and minute "5" give " 9: 5". Minutes are padded
            ' with spaces, not zeros. An overlong part keeps only its leftmost two characters, so
            ' an hour of "123" becomes "12".
            WorkString1 = DataTableCHG(684, BCHG) & ":" & DataTableCHG(685, BCHG)
            ' The joined text is saved in WorkString1 before this line because the width template
            ' overwrites DataTableCHG(684, BCHG). After this line the slot no longer holds the
            ' padded hour, so the join has to happen first. Only slot 684 goes to the output. Slot
            ' 685 keeps its two-character minute and is never printed. Every hour and minute pair
            ' below follows this same order.
            DataTableCHG(684, BCHG) = "012345678"
            ' The five-character "hh:mm" is right-aligned in nine columns, giving four leading
            ' spaces. For example, " 9: 5" becomes "     9: 5". If both the hour and the minute
            ' are empty, the field is still "      :  ", so the colon is printed with no digits
            ' around it.
            DataTableCHG(684, BCHG) = RSet(WorkString1, Len(DataTableCHG(684, BCHG)))
            ' The second pair of row 1 takes its hour afresh from DataTable(686), so the nine-wide
            ' text made earlier for 686 has no effect on it. For example, an hour of "18" stays
            ' "18" and an hour of "6" becomes " 6".
            DataTableCHG(686, BCHG) = "01"
            DataTableCHG(686, BCHG) = RSet(DataTable(686, BCHG), Len(DataTableCHG(686, BCHG)))
            DataTableCHG(687, BCHG) = "01"
            ' Slot 687 is padded from DataTable(687) in the same way as 685 and keeps its
            ' two-character minute after the call. The printed row reads only the even slot of
            ' each pair.
            DataTableCHG(687, BCHG) = RSet(DataTable(687, BCHG), Len(DataTableCHG(687, BCHG)))
            ' Second time pair of row 1. The same order as 684/685 applies: join first, then set
            ' the width template, then right-align into slot 686.
            WorkString1 = DataTableCHG(686, BCHG) & ":" & DataTableCHG(687, BCHG)
            ' Worked example: hour "18" and minute "45" join to "18:45". The RSet on the next line
            ' turns this into four spaces followed by "18:45".
            DataTableCHG(686, BCHG) = "012345678"
            ' This nine-wide field fills columns 91 to 99 of row 1, so the print position ends
            ' exactly at column 100, where TAB(100) places the first extra pair with no padding.
            DataTableCHG(686, BCHG) = RSet(WorkString1, Len(DataTableCHG(686, BCHG)))
            ' Each row has four more hour/minute pairs after the two in its base range. Row 1 uses
            ' 4042 to 4049. The joined "hh:mm" goes to the even index of each pair, and those
            ' indexes are printed at TAB(100), TAB(109), TAB(118) and TAB(127). The odd index
            ' keeps only its two-character minute.
            DataTableCHG(4042, BCHG) = "01"
            ' Unlike 684 to 687, the extra-pair slots get no nine-wide pass of their raw value
            ' first. The width-2 step here is the first write to them in the call.
            DataTableCHG(4042, BCHG) = RSet(DataTable(4042, BCHG), Len(DataTableCHG(4042, BCHG)))
            DataTableCHG(4043, BCHG) = "01"
            DataTableCHG(4043, BCHG) = RSet(DataTable(4043, BCHG), Len(DataTableCHG(4043, BCHG)))
            ' Worked example for 4042 and 4043: an hour of "8" and a minute of "0" become " 8" and
            ' " 0" and join as " 8: 0". The minute keeps a leading space, not a zero.
            WorkString1 = DataTableCHG(4042, BCHG) & ":" & DataTableCHG(4043, BCHG)
            DataTableCHG(4042, BCHG) = "012345678"
            ' The result fills columns 100 to 108 of row 1. The colon is always the seventh
            ' character of a nine-wide field, so here it sits in column 106 whatever the hour and
            ' minute are.
            DataTableCHG(4042, BCHG) = RSet(WorkString1, Len(DataTableCHG(4042, BCHG)))
            ' Second extra pair of row 1. The hour comes from 4044 and the minute from 4045, and
            ' only the even slot 4044 receives the joined text.
            DataTableCHG(4044, BCHG) = "01"
            DataTableCHG(4044, BCHG) = RSet(DataTable(4044, BCHG), Len(DataTableCHG(4044, BCHG)))
            DataTableCHG(4045, BCHG) = "01"
            DataTableCHG(4045, BCHG) = RSet(DataTable(4045, BCHG), Len(DataTableCHG(4045, BCHG)))
            WorkString1 = DataTableCHG(4044, BCHG) & ":" & DataTableCHG(4045, BCHG)
            DataTableCHG(4044, BCHG) = "012345678"
            ' This field is printed at TAB(109) and covers columns 109 to 117. With hour "23" and
            ' minute "59" it reads four spaces and then "23:59", and the colon lands in column
            ' 115.
            DataTableCHG(4044, BCHG) = RSet(WorkString1, Len(DataTableCHG(4044, BCHG)))
            ' Third extra pair of row 1: hour 4046 and minute 4047. The joined text is printed at
            ' TAB(118) and covers columns 118 to 126.
            DataTableCHG(4046, BCHG) = "01"
            DataTableCHG(4046, BCHG) = RSet(DataTable(4046, BCHG), Len(DataTableCHG(4046, BCHG)))
            DataTableCHG(4047, BCHG) = "01"
            DataTableCHG(4047, BCHG) = RSet(DataTable(4047, BCHG), Len(DataTableCHG(4047, BCHG)))
            WorkString1 = DataTableCHG(4046, BCHG) & ":" & DataTableCHG(4047, BCHG)
            DataTableCHG(4046, BCHG) = "012345678"
            DataTableCHG(4046, BCHG) = RSet(WorkString1, Len(DataTableCHG(4046, BCHG)))
            ' Fourth and last extra pair of row 1: hour 4048 and minute 4049. Its field at
            ' TAB(127) covers columns 127 to 135, the end of the printed line.
            DataTableCHG(4048, BCHG) = "01"
            DataTableCHG(4048, BCHG) = RSet(DataTable(4048, BCHG), Len(DataTableCHG(4048, BCHG)))
            DataTableCHG(4049, BCHG) = "01"
            DataTableCHG(4049, BCHG) = RSet(DataTable(4049, BCHG), Len(DataTableCHG(4049, BCHG)))
            WorkString1 = DataTableCHG(4048, BCHG) & ":" & DataTableCHG(4049, BCHG)
            DataTableCHG(4048, BCHG) = "012345678"
            ' Row 1's printed slots now hold their final text: 680 to 683, 684, 686 and the four
            ' even extras 4042 to 4048. Slot 1334 is padded again by later blocks, but always from
            ' the same DataTable entry.
            DataTableCHG(4048, BCHG) = RSet(WorkString1, Len(DataTableCHG(4048, BCHG)))
            ' Row 2 block: the same steps as row 1, using base 688, third-field slot 1335 and
            ' extra pairs 4050 to 4057.
            DataTableCHG(688, BCHG) = "0123456789"
            ' Row 2's first field comes from 688, which is 680 + 8, the start of the next run of
            ' eight slots. Like row 1, it is always ten characters wide and takes columns 1 to 10
            ' of the second printed line.
            DataTableCHG(688, BCHG) = RSet(DataTable(688, BCHG), Len(DataTableCHG(688, BCHG)))
            DataTableCHG(689, BCHG) = "01"
            ' Slot 689 is row 2's second field, padded to two characters and printed at TAB(11),
            ' columns 11 to 12.
            DataTableCHG(689, BCHG) = RSet(DataTable(689, BCHG), Len(DataTableCHG(689, BCHG)))
            DataTableCHG(690, BCHG) = "012345678"
            ' Slots 690 and 691 are row 2's two nine-wide plain fields, printed at TAB(18) and
            ' TAB(27). No later step changes them.
            DataTableCHG(690, BCHG) = RSet(DataTable(690, BCHG), Len(DataTableCHG(690, BCHG)))
            DataTableCHG(691, BCHG) = "012345678"
            DataTableCHG(691, BCHG) = RSet(DataTable(691, BCHG), Len(DataTableCHG(691, BCHG)))
            DataTableCHG(692, BCHG) = "012345678"
            DataTableCHG(692, BCHG) = RSet(DataTable(692, BCHG), Len(DataTableCHG(692, BCHG)))
            DataTableCHG(693, BCHG) = "012345678"
            DataTableCHG(693, BCHG) = RSet(DataTable(693, BCHG), Len(DataTableCHG(693, BCHG)))
            DataTableCHG(694, BCHG) = "012345678"
            DataTableCHG(694, BCHG) = RSet(DataTable(694, BCHG), Len(DataTableCHG(694, BCHG)))
            DataTableCHG(695, BCHG) = "012345678"
            DataTableCHG(695, BCHG) = RSet(DataTable(695, BCHG), Len(DataTableCHG(695, BCHG)))
            ' Row 2 pads 1334 again before its own slot. The padding always starts from
            ' DataTable(1334), so the text in 1334 after this step is the same as what row 1's
            ' block produced.
            DataTableCHG(1334, BCHG) = "01"
            DataTableCHG(1334, BCHG) = RSet(DataTable(1334, BCHG), Len(DataTableCHG(1334, BCHG)))
            ' Slot 1335 is row 2's own third field and is printed at TAB(16) on the second line.
            ' Later blocks pad it again, always from DataTable(1335).
            DataTableCHG(1335, BCHG) = "01"
            DataTableCHG(1335, BCHG) = RSet(DataTable(1335, BCHG), Len(DataTableCHG(1335, BCHG)))
            ' First time pair of row 2: hour 692 and minute 693. These width-2 steps replace the
            ' nine-wide text that the plain-field steps above had placed in these slots.
            DataTableCHG(692, BCHG) = "01"
            DataTableCHG(692, BCHG) = RSet(DataTable(692, BCHG), Len(DataTableCHG(692, BCHG)))
            DataTableCHG(693, BCHG) = "01"
            DataTableCHG(693, BCHG) = RSet(DataTable(693, BCHG), Len(DataTableCHG(693, BCHG)))
            ' Row 2's first join. As in row 1, the result ends up in the even slot 692, and 693
            ' keeps only its minute.
            WorkString1 = DataTableCHG(692, BCHG) & ":" & DataTableCHG(693, BCHG)
            DataTableCHG(692, BCHG) = "012345678"
            ' Slot 692 is printed at TAB(82) on row 2, columns 82 to 90.
            DataTableCHG(692, BCHG) = RSet(WorkString1, Len(DataTableCHG(692, BCHG)))
            ' Second time pair of row 2: hour 694 and minute 695. The result goes to 694 and is
            ' printed at TAB(91).
            DataTableCHG(694, BCHG) = "01"
            DataTableCHG(694, BCHG) = RSet(DataTable(694, BCHG), Len(DataTableCHG(694, BCHG)))
            DataTableCHG(695, BCHG) = "01"
            DataTableCHG(695, BCHG) = RSet(DataTable(695, BCHG), Len(DataTableCHG(695, BCHG)))
            WorkString1 = DataTableCHG(694, BCHG) & ":" & DataTableCHG(695, BCHG)
            DataTableCHG(694, BCHG) = "012345678"
            DataTableCHG(694, BCHG) = RSet(WorkString1, Len(DataTableCHG(694, BCHG)))
            ' Row 2's extras start at 4050, eight above row 1's 4042. They map to TAB(100),
            ' TAB(109), TAB(118) and TAB(127) in the order 4050, 4052, 4054 and 4056.
            DataTableCHG(4050, BCHG) = "01"
            DataTableCHG(4050, BCHG) = RSet(DataTable(4050, BCHG), Len(DataTableCHG(4050, BCHG)))
            DataTableCHG(4051, BCHG) = "01"
            DataTableCHG(4051, BCHG) = RSet(DataTable(4051, BCHG), Len(DataTableCHG(4051, BCHG)))
            ' Worked example: hour "12" and minute "00" join to "12:00", and slot 4050 then holds
            ' four spaces followed by "12:00".
            WorkString1 = DataTableCHG(4050, BCHG) & ":" & DataTableCHG(4051, BCHG)
            DataTableCHG(4050, BCHG) = "012345678"
            DataTableCHG(4050, BCHG) = RSet(WorkString1, Len(DataTableCHG(4050, BCHG)))
            DataTableCHG(4052, BCHG) = "01"
            DataTableCHG(4052, BCHG) = RSet(DataTable(4052, BCHG), Len(DataTableCHG(4052, BCHG)))
            DataTableCHG(4053, BCHG) = "01"
            DataTableCHG(4053, BCHG) = RSet(DataTable(4053, BCHG), Len(DataTableCHG(4053, BCHG)))
            WorkString1 = DataTableCHG(4052, BCHG) & ":" & DataTableCHG(4053, BCHG)
            DataTableCHG(4052, BCHG) = "012345678"
            DataTableCHG(4052, BCHG) = RSet(WorkString1, Len(DataTableCHG(4052, BCHG)))
            DataTableCHG(4054, BCHG) = "01"
            DataTableCHG(4054, BCHG) = RSet(DataTable(4054, BCHG), Len(DataTableCHG(4054, BCHG)))
            DataTableCHG(4055, BCHG) = "01"
            DataTableCHG(4055, BCHG) = RSet(DataTable(4055, BCHG), Len(DataTableCHG(4055, BCHG)))
            WorkString1 = DataTableCHG(4054, BCHG) & ":" & DataTableCHG(4055, BCHG)
            DataTableCHG(4054, BCHG) = "012345678"
            DataTableCHG(4054, BCHG) = RSet(WorkString1, Len(DataTableCHG(4054, BCHG)))
            DataTableCHG(4056, BCHG) = "01"
            DataTableCHG(4056, BCHG) = RSet(DataTable(4056, BCHG), Len(DataTableCHG(4056, BCHG)))
            DataTableCHG(4057, BCHG) = "01"
            DataTableCHG(4057, BCHG) = RSet(DataTable(4057, BCHG), Len(DataTableCHG(4057, BCHG)))
            WorkString1 = DataTableCHG(4056, BCHG) & ":" & DataTableCHG(4057, BCHG)
            DataTableCHG(4056, BCHG) = "012345678"
            ' This is the last step of row 2's block. Every slot row 2 prints now holds its final
            ' text.
            DataTableCHG(4056, BCHG) = RSet(WorkString1, Len(DataTableCHG(4056, BCHG)))
            ' Row 3 block: base 696, third-field slot 1336, extra pairs 4058 to 4065.
            DataTableCHG(696, BCHG) = "0123456789"
            ' Row 3's first field comes from 696, which is 680 + 16.
            DataTableCHG(696, BCHG) = RSet(DataTable(696, BCHG), Len(DataTableCHG(696, BCHG)))
            DataTableCHG(697, BCHG) = "01"
            DataTableCHG(697, BCHG) = RSet(DataTable(697, BCHG), Len(DataTableCHG(697, BCHG)))
            DataTableCHG(698, BCHG) = "012345678"
            DataTableCHG(698, BCHG) = RSet(DataTable(698, BCHG), Len(DataTableCHG(698, BCHG)))
            DataTableCHG(699, BCHG) = "012345678"
            DataTableCHG(699, BCHG) = RSet(DataTable(699, BCHG), Len(DataTableCHG(699, BCHG)))
            DataTableCHG(700, BCHG) = "012345678"
            DataTableCHG(700, BCHG) = RSet(DataTable(700, BCHG), Len(DataTableCHG(700, BCHG)))
            DataTableCHG(701, BCHG) = "012345678"
            DataTableCHG(701, BCHG) = RSet(DataTable(701, BCHG), Len(DataTableCHG(701, BCHG)))
            DataTableCHG(702, BCHG) = "012345678"
            DataTableCHG(702, BCHG) = RSet(DataTable(702, BCHG), Len(DataTableCHG(702, BCHG)))
            DataTableCHG(703, BCHG) = "012345678"
            DataTableCHG(703, BCHG) = RSet(DataTable(703, BCHG), Len(DataTableCHG(703, BCHG)))
            ' Row 3's block pads 1334 to 1336, each from its own DataTable entry. Slot 1336 is row
            ' 3's own third field.
            DataTableCHG(1334, BCHG) = "01"
            DataTableCHG(1334, BCHG) = RSet(DataTable(1334, BCHG), Len(DataTableCHG(1334, BCHG)))
            DataTableCHG(1335, BCHG) = "01"
            DataTableCHG(1335, BCHG) = RSet(DataTable(1335, BCHG), Len(DataTableCHG(1335, BCHG)))
            ' This is the first step in the routine that pads 1336. Row 3's printed third field
            ' therefore depends on this step or on one of the later blocks running before the
            ' print lines.
            DataTableCHG(1336, BCHG) = "01"
            DataTableCHG(1336, BCHG) = RSet(DataTable(1336, BCHG), Len(DataTableCHG(1336, BCHG)))
            ' Row 3's time pairs are 700/701 and 702/703, base + 4 to base + 7. The even slots 700
            ' and 702 are printed at TAB(82) and TAB(91).
            DataTableCHG(700, BCHG) = "01"
            DataTableCHG(700, BCHG) = RSet(DataTable(700, BCHG), Len(DataTableCHG(700, BCHG)))
            DataTableCHG(701, BCHG) = "01"
            DataTableCHG(701, BCHG) = RSet(DataTable(701, BCHG), Len(DataTableCHG(701, BCHG)))
            WorkString1 = DataTableCHG(700, BCHG) & ":" & DataTableCHG(701, BCHG)
            DataTableCHG(700, BCHG) = "012345678"
            DataTableCHG(700, BCHG) = RSet(WorkString1, Len(DataTableCHG(700, BCHG)))
            DataTableCHG(702, BCHG) = "01"
            DataTableCHG(702, BCHG) = RSet(DataTable(702, BCHG), Len(DataTableCHG(702, BCHG)))
            DataTableCHG(703, BCHG) = "01"
            DataTableCHG(703, BCHG) = RSet(DataTable(703, BCHG), Len(DataTableCHG(703, BCHG)))
            WorkString1 = DataTableCHG(702, BCHG) & ":" & DataTableCHG(703, BCHG)
            DataTableCHG(702, BCHG) = "012345678"
            DataTableCHG(702, BCHG) = RSet(WorkString1, Len(DataTableCHG(702, BCHG)))
            ' Row 3's extras run from 4058 to 4065. Slot 4058 is printed at column 100, 4060 at
            ' 109, 4062 at 118 and 4064 at 127.
            DataTableCHG(4058, BCHG) = "01"
            DataTableCHG(4058, BCHG) = RSet(DataTable(4058, BCHG), Len(DataTableCHG(4058, BCHG)))
            DataTableCHG(4059, BCHG) = "01"
            DataTableCHG(4059, BCHG) = RSet(DataTable(4059, BCHG), Len(DataTableCHG(4059, BCHG)))
            WorkString1 = DataTableCHG(4058, BCHG) & ":" & DataTableCHG(4059, BCHG)
            DataTableCHG(4058, BCHG) = "012345678"
            DataTableCHG(4058, BCHG) = RSet(WorkString1, Len(DataTableCHG(4058, BCHG)))
            DataTableCHG(4060, BCHG) = "01"
            DataTableCHG(4060, BCHG) = RSet(DataTable(4060, BCHG), Len(DataTableCHG(4060, BCHG)))
            DataTableCHG(4061, BCHG) = "01"
            DataTableCHG(4061, BCHG) = RSet(DataTable(4061, BCHG), Len(DataTableCHG(4061, BCHG)))
            WorkString1 = DataTableCHG(4060, BCHG) & ":" & DataTableCHG(4061, BCHG)
            DataTableCHG(4060, BCHG) = "012345678"
            DataTableCHG(4060, BCHG) = RSet(WorkString1, Len(DataTableCHG(4060, BCHG)))
            DataTableCHG(4062, BCHG) = "01"
            DataTableCHG(4062, BCHG) = RSet(DataTable(4062, BCHG), Len(DataTableCHG(4062, BCHG)))
            DataTableCHG(4063, BCHG) = "01"
            DataTableCHG(4063, BCHG) = RSet(DataTable(4063, BCHG), Len(DataTableCHG(4063, BCHG)))
            WorkString1 = DataTableCHG(4062, BCHG) & ":" & DataTableCHG(4063, BCHG)
            DataTableCHG(4062, BCHG) = "012345678"
            DataTableCHG(4062, BCHG) = RSet(WorkString1, Len(DataTableCHG(4062, BCHG)))
            DataTableCHG(4064, BCHG) = "01"
            DataTableCHG(4064, BCHG) = RSet(DataTable(4064, BCHG), Len(DataTableCHG(4064, BCHG)))
            DataTableCHG(4065, BCHG) = "01"
            DataTableCHG(4065, BCHG) = RSet(DataTable(4065, BCHG), Len(DataTableCHG(4065, BCHG)))
            WorkString1 = DataTableCHG(4064, BCHG) & ":" & DataTableCHG(4065, BCHG)
            DataTableCHG(4064, BCHG) = "012345678"
            ' This is the last step of row 3's block. The fourth extra field, 4064, ends at column
            ' 135.
            DataTableCHG(4064, BCHG) = RSet(WorkString1, Len(DataTableCHG(4064, BCHG)))
            ' Row 4 block: base 704, third-field slot 1337, extra pairs 4066 to 4073.
            DataTableCHG(704, BCHG) = "0123456789"
            ' Row 4's first field comes from 704, which is 680 + 24.
            DataTableCHG(704, BCHG) = RSet(DataTable(704, BCHG), Len(DataTableCHG(704, BCHG)))
            DataTableCHG(705, BCHG) = "01"
            DataTableCHG(705, BCHG) = RSet(DataTable(705, BCHG), Len(DataTableCHG(705, BCHG)))
            DataTableCHG(706, BCHG) = "012345678"
            DataTableCHG(706, BCHG) = RSet(DataTable(706, BCHG), Len(DataTableCHG(706, BCHG)))
            DataTableCHG(707, BCHG) = "012345678"
            DataTableCHG(707, BCHG) = RSet(DataTable(707, BCHG), Len(DataTableCHG(707, BCHG)))
            DataTableCHG(708, BCHG) = "012345678"
            DataTableCHG(708, BCHG) = RSet(DataTable(708, BCHG), Len(DataTableCHG(708, BCHG)))
            DataTableCHG(709, BCHG) = "012345678"
            DataTableCHG(709, BCHG) = RSet(DataTable(709, BCHG), Len(DataTableCHG(709, BCHG)))
            DataTableCHG(710, BCHG) = "012345678"
            DataTableCHG(710, BCHG) = RSet(DataTable(710, BCHG), Len(DataTableCHG(710, BCHG)))
            DataTableCHG(711, BCHG) = "012345678"
            DataTableCHG(711, BCHG) = RSet(DataTable(711, BCHG), Len(DataTableCHG(711, BCHG)))
            ' Row 4's block pads 1334 to 1337. Slot 1337 is row 4's own third field, printed at
            ' TAB(16) on the fourth line.
            DataTableCHG(1334, BCHG) = "01"
            DataTableCHG(1334, BCHG) = RSet(DataTable(1334, BCHG), Len(DataTableCHG(1334, BCHG)))
            DataTableCHG(1335, BCHG) = "01"
            DataTableCHG(1335, BCHG) = RSet(DataTable(1335, BCHG), Len(DataTableCHG(1335, BCHG)))
            DataTableCHG(1336, BCHG) = "01"
            DataTableCHG(1336, BCHG) = RSet(DataTable(1336, BCHG), Len(DataTableCHG(1336, BCHG)))
            DataTableCHG(1337, BCHG) = "01"
            DataTableCHG(1337, BCHG) = RSet(DataTable(1337, BCHG), Len(DataTableCHG(1337, BCHG)))
            ' Row 4's time pairs are 708/709 and 710/711. The joined text goes to 708 and 710,
            ' which are printed at TAB(82) and TAB(91).
            DataTableCHG(708, BCHG) = "01"
            DataTableCHG(708, BCHG) = RSet(DataTable(708, BCHG), Len(DataTableCHG(708, BCHG)))
            DataTableCHG(709, BCHG) = "01"
            DataTableCHG(709, BCHG) = RSet(DataTable(709, BCHG), Len(DataTableCHG(709, BCHG)))
            WorkString1 = DataTableCHG(708, BCHG) & ":" & DataTableCHG(709, BCHG)
            DataTableCHG(708, BCHG) = "012345678"
            DataTableCHG(708, BCHG) = RSet(WorkString1, Len(DataTableCHG(708, BCHG)))
            DataTableCHG(710, BCHG) = "01"
            DataTableCHG(710, BCHG) = RSet(DataTable(710, BCHG), Len(DataTableCHG(710, BCHG)))
            DataTableCHG(711, BCHG) = "01"
            DataTableCHG(711, BCHG) = RSet(DataTable(711, BCHG), Len(DataTableCHG(711, BCHG)))
            WorkString1 = DataTableCHG(710, BCHG) & ":" & DataTableCHG(711, BCHG)
            DataTableCHG(710, BCHG) = "012345678"
            DataTableCHG(710, BCHG) = RSet(WorkString1, Len(DataTableCHG(710, BCHG)))
            ' Row 4's extras run from 4066 to 4073, that is 4042 + 8 × 3 to 4042 + 8 × 3 + 7.
            DataTableCHG(4066, BCHG) = "01"
            DataTableCHG(4066, BCHG) = RSet(DataTable(4066, BCHG), Len(DataTableCHG(4066, BCHG)))
            DataTableCHG(4067, BCHG) = "01"
            DataTableCHG(4067, BCHG) = RSet(DataTable(4067, BCHG), Len(DataTableCHG(4067, BCHG)))
            WorkString1 = DataTableCHG(4066, BCHG) & ":" & DataTableCHG(4067, BCHG)
            DataTableCHG(4066, BCHG) = "012345678"
            DataTableCHG(4066, BCHG) = RSet(WorkString1, Len(DataTableCHG(4066, BCHG)))
            DataTableCHG(4068, BCHG) = "01"
            DataTableCHG(4068, BCHG) = RSet(DataTable(4068, BCHG), Len(DataTableCHG(4068, BCHG)))
            DataTableCHG(4069, BCHG) = "01"
            DataTableCHG(4069, BCHG) = RSet(DataTable(4069, BCHG), Len(DataTableCHG(4069, BCHG)))
            WorkString1 = DataTableCHG(4068, BCHG) & ":" & DataTableCHG(4069, BCHG)
            DataTableCHG(4068, BCHG) = "012345678"
            DataTableCHG(4068, BCHG) = RSet(WorkString1, Len(DataTableCHG(4068, BCHG)))
            DataTableCHG(4070, BCHG) = "01"
            DataTableCHG(4070, BCHG) = RSet(DataTable(4070, BCHG), Len(DataTableCHG(4070, BCHG)))
            DataTableCHG(4071, BCHG) = "01"
            DataTableCHG(4071, BCHG) = RSet(DataTable(4071, BCHG), Len(DataTableCHG(4071, BCHG)))
            WorkString1 = DataTableCHG(4070, BCHG) & ":" & DataTableCHG(4071, BCHG)
            DataTableCHG(4070, BCHG) = "012345678"
            DataTableCHG(4070, BCHG) = RSet(WorkString1, Len(DataTableCHG(4070, BCHG)))
            DataTableCHG(4072, BCHG) = "01"
            DataTableCHG(4072, BCHG) = RSet(DataTable(4072, BCHG), Len(DataTableCHG(4072, BCHG)))
            DataTableCHG(4073, BCHG) = "01"
            DataTableCHG(4073, BCHG) = RSet(DataTable(4073, BCHG), Len(DataTableCHG(4073, BCHG)))
            WorkString1 = DataTableCHG(4072, BCHG) & ":" & DataTableCHG(4073, BCHG)
            DataTableCHG(4072, BCHG) = "012345678"
            ' This is the last step of row 4's block. Slot 4072 now holds the nine-wide "hh:mm"
            ' text for column 127.
            DataTableCHG(4072, BCHG) = RSet(WorkString1, Len(DataTableCHG(4072, BCHG)))
            ' Row 5 block: base 712, third-field slot 1338, extra pairs 4074 to 4081. This block
            ' does not format the 1334 range. Those slots are already formatted by the earlier
            ' blocks and by the later ones.
            DataTableCHG(712, BCHG) = "0123456789"
            ' Row 5's first field comes from 712, which is 680 + 32. It is padded to ten
            ' characters like every other first field.
            DataTableCHG(712, BCHG) = RSet(DataTable(712, BCHG), Len(DataTableCHG(712, BCHG)))
            DataTableCHG(713, BCHG) = "01"
            DataTableCHG(713, BCHG) = RSet(DataTable(713, BCHG), Len(DataTableCHG(713, BCHG)))
            DataTableCHG(714, BCHG) = "012345678"
            DataTableCHG(714, BCHG) = RSet(DataTable(714, BCHG), Len(DataTableCHG(714, BCHG)))
            DataTableCHG(715, BCHG) = "012345678"
            DataTableCHG(715, BCHG) = RSet(DataTable(715, BCHG), Len(DataTableCHG(715, BCHG)))
            DataTableCHG(716, BCHG) = "012345678"
            DataTableCHG(716, BCHG) = RSet(DataTable(716, BCHG), Len(DataTableCHG(716, BCHG)))
            DataTableCHG(717, BCHG) = "012345678"
            DataTableCHG(717, BCHG) = RSet(DataTable(717, BCHG), Len(DataTableCHG(717, BCHG)))
            DataTableCHG(718, BCHG) = "012345678"
            DataTableCHG(718, BCHG) = RSet(DataTable(718, BCHG), Len(DataTableCHG(718, BCHG)))
            DataTableCHG(719, BCHG) = "012345678"
            DataTableCHG(719, BCHG) = RSet(DataTable(719, BCHG), Len(DataTableCHG(719, BCHG)))
            ' Row 5 goes straight from its plain fields to its time pairs. Its own third-field
            ' slot 1338 is first padded in row 6's block, which still runs before any row is
            ' printed. Moving the print lines above row 6's block would leave 1338 unpadded in
            ' this call.
            DataTableCHG(716, BCHG) = "01"
            DataTableCHG(716, BCHG) = RSet(DataTable(716, BCHG), Len(DataTableCHG(716, BCHG)))
            DataTableCHG(717, BCHG) = "01"
            DataTableCHG(717, BCHG) = RSet(DataTable(717, BCHG), Len(DataTableCHG(717, BCHG)))
            ' Row 5's first join uses 716 and 717. The result is printed at TAB(82) on the fifth
            ' line.
            WorkString1 = DataTableCHG(716, BCHG) & ":" & DataTableCHG(717, BCHG)
            DataTableCHG(716, BCHG) = "012345678"
            DataTableCHG(716, BCHG) = RSet(WorkString1, Len(DataTableCHG(716, BCHG)))
            DataTableCHG(718, BCHG) = "01"
            DataTableCHG(718, BCHG) = RSet(DataTable(718, BCHG), Len(DataTableCHG(718, BCHG)))
            DataTableCHG(719, BCHG) = "01"
            DataTableCHG(719, BCHG) = RSet(DataTable(719, BCHG), Len(DataTableCHG(719, BCHG)))
            ' Row 5's second join uses 718 and 719. The result is printed at TAB(91).
            WorkString1 = DataTableCHG(718, BCHG) & ":" & DataTableCHG(719, BCHG)
            DataTableCHG(718, BCHG) = "012345678"
            DataTableCHG(718, BCHG) = RSet(WorkString1, Len(DataTableCHG(718, BCHG)))
            ' Row 5's extras run from 4074 to 4081. The even slots 4074, 4076, 4078 and 4080 are
            ' printed at columns 100, 109, 118 and 127.
            DataTableCHG(4074, BCHG) = "01"
            DataTableCHG(4074, BCHG) = RSet(DataTable(4074, BCHG), Len(DataTableCHG(4074, BCHG)))
            DataTableCHG(4075, BCHG) = "01"
            DataTableCHG(4075, BCHG) = RSet(DataTable(4075, BCHG), Len(DataTableCHG(4075, BCHG)))
            WorkString1 = DataTableCHG(4074, BCHG) & ":" & DataTableCHG(4075, BCHG)
            DataTableCHG(4074, BCHG) = "012345678"
            DataTableCHG(4074, BCHG) = RSet(WorkString1, Len(DataTableCHG(4074, BCHG)))
            DataTableCHG(4076, BCHG) = "01"
            DataTableCHG(4076, BCHG) = RSet(DataTable(4076, BCHG), Len(DataTableCHG(4076, BCHG)))
            DataTableCHG(4077, BCHG) = "01"
            DataTableCHG(4077, BCHG) = RSet(DataTable(4077, BCHG), Len(DataTableCHG(4077, BCHG)))
            WorkString1 = DataTableCHG(4076, BCHG) & ":" & DataTableCHG(4077, BCHG)
            DataTableCHG(4076, BCHG) = "012345678"
            DataTableCHG(4076, BCHG) = RSet(WorkString1, Len(DataTableCHG(4076, BCHG)))
            DataTableCHG(4078, BCHG) = "01"
            DataTableCHG(4078, BCHG) = RSet(DataTable(4078, BCHG), Len(DataTableCHG(4078, BCHG)))
            DataTableCHG(4079, BCHG) = "01"
            DataTableCHG(4079, BCHG) = RSet(DataTable(4079, BCHG), Len(DataTableCHG(4079, BCHG)))
            WorkString1 = DataTableCHG(4078, BCHG) & ":" & DataTableCHG(4079, BCHG)
            DataTableCHG(4078, BCHG) = "012345678"
            DataTableCHG(4078, BCHG) = RSet(WorkString1, Len(DataTableCHG(4078, BCHG)))
            DataTableCHG(4080, BCHG) = "01"
            DataTableCHG(4080, BCHG) = RSet(DataTable(4080, BCHG), Len(DataTableCHG(4080, BCHG)))
            DataTableCHG(4081, BCHG) = "01"
            DataTableCHG(4081, BCHG) = RSet(DataTable(4081, BCHG), Len(DataTableCHG(4081, BCHG)))
            WorkString1 = DataTableCHG(4080, BCHG) & ":" & DataTableCHG(4081, BCHG)
            DataTableCHG(4080, BCHG) = "012345678"
            DataTableCHG(4080, BCHG) = RSet(WorkString1, Len(DataTableCHG(4080, BCHG)))
            ' Row 6 block: base 720, third-field slot 1339, extra pairs 4082 to 4089.
            DataTableCHG(720, BCHG) = "0123456789"
            ' Row 6's first field comes from 720, which is 680 + 40. This is the last row of the
            ' 680 run, and its eight slots end at 727.
            DataTableCHG(720, BCHG) = RSet(DataTable(720, BCHG), Len(DataTableCHG(720, BCHG)))
            DataTableCHG(721, BCHG) = "01"
            DataTableCHG(721, BCHG) = RSet(DataTable(721, BCHG), Len(DataTableCHG(721, BCHG)))
            DataTableCHG(722, BCHG) = "012345678"
            DataTableCHG(722, BCHG) = RSet(DataTable(722, BCHG), Len(DataTableCHG(722, BCHG)))
            DataTableCHG(723, BCHG) = "012345678"
            DataTableCHG(723, BCHG) = RSet(DataTable(723, BCHG), Len(DataTableCHG(723, BCHG)))
            DataTableCHG(724, BCHG) = "012345678"
            DataTableCHG(724, BCHG) = RSet(DataTable(724, BCHG), Len(DataTableCHG(724, BCHG)))
            DataTableCHG(725, BCHG) = "012345678"
            DataTableCHG(725, BCHG) = RSet(DataTable(725, BCHG), Len(DataTableCHG(725, BCHG)))
            DataTableCHG(726, BCHG) = "012345678"
            DataTableCHG(726, BCHG) = RSet(DataTable(726, BCHG), Len(DataTableCHG(726, BCHG)))
            DataTableCHG(727, BCHG) = "012345678"
            DataTableCHG(727, BCHG) = RSet(DataTable(727, BCHG), Len(DataTableCHG(727, BCHG)))
            DataTableCHG(1334, BCHG) = "01"
            DataTableCHG(1334, BCHG) = RSet(DataTable(1334, BCHG), Len(DataTableCHG(1334, BCHG)))
            DataTableCHG(1335, BCHG) = "01"
            DataTableCHG(1335, BCHG) = RSet(DataTable(1335, BCHG), Len(DataTableCHG(1335, BCHG)))
            DataTableCHG(1336, BCHG) = "01"
            DataTableCHG(1336, BCHG) = RSet(DataTable(1336, BCHG), Len(DataTableCHG(1336, BCHG)))
            DataTableCHG(1337, BCHG) = "01"
            DataTableCHG(1337, BCHG) = RSet(DataTable(1337, BCHG), Len(DataTableCHG(1337, BCHG)))
            ' This is the first step in the routine that pads 1338, row 5's third field.
            DataTableCHG(1338, BCHG) = "01"
            DataTableCHG(1338, BCHG) = RSet(DataTable(1338, BCHG), Len(DataTableCHG(1338, BCHG)))
            ' Slot 1339 is row 6's own third field. After this step, 1334 to 1339 all hold width-2
            ' text.
            DataTableCHG(1339, BCHG) = "01"
            DataTableCHG(1339, BCHG) = RSet(DataTable(1339, BCHG), Len(DataTableCHG(1339, BCHG)))
            ' Row 6's time pairs are 724/725 and 726/727, printed through 724 at TAB(82) and 726
            ' at TAB(91).
            DataTableCHG(724, BCHG) = "01"
            DataTableCHG(724, BCHG) = RSet(DataTable(724, BCHG), Len(DataTableCHG(724, BCHG)))
            DataTableCHG(725, BCHG) = "01"
            DataTableCHG(725, BCHG) = RSet(DataTable(725, BCHG), Len(DataTableCHG(725, BCHG)))
            WorkString1 = DataTableCHG(724, BCHG) & ":" & DataTableCHG(725, BCHG)
            DataTableCHG(724, BCHG) = "012345678"
            DataTableCHG(724, BCHG) = RSet(WorkString1, Len(DataTableCHG(724, BCHG)))
            DataTableCHG(726, BCHG) = "01"
            DataTableCHG(726, BCHG) = RSet(DataTable(726, BCHG), Len(DataTableCHG(726, BCHG)))
            DataTableCHG(727, BCHG) = "01"
            DataTableCHG(727, BCHG) = RSet(DataTable(727, BCHG), Len(DataTableCHG(727, BCHG)))
            WorkString1 = DataTableCHG(726, BCHG) & ":" & DataTableCHG(727, BCHG)
            DataTableCHG(726, BCHG) = "012345678"
            DataTableCHG(726, BCHG) = RSet(WorkString1, Len(DataTableCHG(726, BCHG)))
            ' Row 6's extras run from 4082 to 4089, the last eight slots before row 7 continues at
            ' 4090.
            DataTableCHG(4082, BCHG) = "01"
            DataTableCHG(4082, BCHG) = RSet(DataTable(4082, BCHG), Len(DataTableCHG(4082, BCHG)))
            DataTableCHG(4083, BCHG) = "01"
            DataTableCHG(4083, BCHG) = RSet(DataTable(4083, BCHG), Len(DataTableCHG(4083, BCHG)))
            WorkString1 = DataTableCHG(4082, BCHG) & ":" & DataTableCHG(4083, BCHG)
            DataTableCHG(4082, BCHG) = "012345678"
            DataTableCHG(4082, BCHG) = RSet(WorkString1, Len(DataTableCHG(4082, BCHG)))
            DataTableCHG(4084, BCHG) = "01"
            DataTableCHG(4084, BCHG) = RSet(DataTable(4084, BCHG), Len(DataTableCHG(4084, BCHG)))
            DataTableCHG(4085, BCHG) = "01"
            DataTableCHG(4085, BCHG) = RSet(DataTable(4085, BCHG), Len(DataTableCHG(4085, BCHG)))
            WorkString1 = DataTableCHG(4084, BCHG) & ":" & DataTableCHG(4085, BCHG)
            DataTableCHG(4084, BCHG) = "012345678"
            DataTableCHG(4084, BCHG) = RSet(WorkString1, Len(DataTableCHG(4084, BCHG)))
            DataTableCHG(4086, BCHG) = "01"
            DataTableCHG(4086, BCHG) = RSet(DataTable(4086, BCHG), Len(DataTableCHG(4086, BCHG)))
            DataTableCHG(4087, BCHG) = "01"
            DataTableCHG(4087, BCHG) = RSet(DataTable(4087, BCHG), Len(DataTableCHG(4087, BCHG)))
            WorkString1 = DataTableCHG(4086, BCHG) & ":" & DataTableCHG(4087, BCHG)
            DataTableCHG(4086, BCHG) = "012345678"
            DataTableCHG(4086, BCHG) = RSet(WorkString1, Len(DataTableCHG(4086, BCHG)))
            DataTableCHG(4088, BCHG) = "01"
            DataTableCHG(4088, BCHG) = RSet(DataTable(4088, BCHG), Len(DataTableCHG(4088, BCHG)))
            DataTableCHG(4089, BCHG) = "01"
            DataTableCHG(4089, BCHG) = RSet(DataTable(4089, BCHG), Len(DataTableCHG(4089, BCHG)))
            WorkString1 = DataTableCHG(4088, BCHG) & ":" & DataTableCHG(4089, BCHG)
            DataTableCHG(4088, BCHG) = "012345678"
            DataTableCHG(4088, BCHG) = RSet(WorkString1, Len(DataTableCHG(4088, BCHG)))
            ' From row 7 the base switches to 1302, then 1310, 1318 and 1326, still stepping by 8.
            ' The extra pairs continue from 4090 without a gap, and the third field continues at
            ' 1340.
            DataTableCHG(1302, BCHG) = "0123456789"
            ' Row 7's first field comes from 1302, padded to ten characters. The column layout is
            ' the same as for the 680 run.
            DataTableCHG(1302, BCHG) = RSet(DataTable(1302, BCHG), Len(DataTableCHG(1302, BCHG)))
            DataTableCHG(1303, BCHG) = "01"
            DataTableCHG(1303, BCHG) = RSet(DataTable(1303, BCHG), Len(DataTableCHG(1303, BCHG)))
            DataTableCHG(1304, BCHG) = "012345678"
            DataTableCHG(1304, BCHG) = RSet(DataTable(1304, BCHG), Len(DataTableCHG(1304, BCHG)))
            DataTableCHG(1305, BCHG) = "012345678"
            DataTableCHG(1305, BCHG) = RSet(DataTable(1305, BCHG), Len(DataTableCHG(1305, BCHG)))
            DataTableCHG(1306, BCHG) = "012345678"
            DataTableCHG(1306, BCHG) = RSet(DataTable(1306, BCHG), Len(DataTableCHG(1306, BCHG)))
            DataTableCHG(1307, BCHG) = "012345678"
            DataTableCHG(1307, BCHG) = RSet(DataTable(1307, BCHG), Len(DataTableCHG(1307, BCHG)))
            DataTableCHG(1308, BCHG) = "012345678"
            DataTableCHG(1308, BCHG) = RSet(DataTable(1308, BCHG), Len(DataTableCHG(1308, BCHG)))
            DataTableCHG(1309, BCHG) = "012345678"
            DataTableCHG(1309, BCHG) = RSet(DataTable(1309, BCHG), Len(DataTableCHG(1309, BCHG)))
            DataTableCHG(1334, BCHG) = "01"
            DataTableCHG(1334, BCHG) = RSet(DataTable(1334, BCHG), Len(DataTableCHG(1334, BCHG)))
            DataTableCHG(1335, BCHG) = "01"
            DataTableCHG(1335, BCHG) = RSet(DataTable(1335, BCHG), Len(DataTableCHG(1335, BCHG)))
            DataTableCHG(1336, BCHG) = "01"
            DataTableCHG(1336, BCHG) = RSet(DataTable(1336, BCHG), Len(DataTableCHG(1336, BCHG)))
            DataTableCHG(1337, BCHG) = "01"
            DataTableCHG(1337, BCHG) = RSet(DataTable(1337, BCHG), Len(DataTableCHG(1337, BCHG)))
            DataTableCHG(1338, BCHG) = "01"
            DataTableCHG(1338, BCHG) = RSet(DataTable(1338, BCHG), Len(DataTableCHG(1338, BCHG)))
            DataTableCHG(1339, BCHG) = "01"
            DataTableCHG(1339, BCHG) = RSet(DataTable(1339, BCHG), Len(DataTableCHG(1339, BCHG)))
            ' Slot 1340 is row 7's own third field, 1334 + 6. This block pads the third-field
            ' slots for rows 1 to 7, which includes 1338 a second time.
            DataTableCHG(1340, BCHG) = "01"
            DataTableCHG(1340, BCHG) = RSet(DataTable(1340, BCHG), Len(DataTableCHG(1340, BCHG)))
            ' Row 7's time pairs are 1306/1307 and 1308/1309, base + 4 to base + 7 of 1302. The
            ' joined text goes to 1306 and 1308.
            DataTableCHG(1306, BCHG) = "01"
            DataTableCHG(1306, BCHG) = RSet(DataTable(1306, BCHG), Len(DataTableCHG(1306, BCHG)))
            DataTableCHG(1307, BCHG) = "01"
            DataTableCHG(1307, BCHG) = RSet(DataTable(1307, BCHG), Len(DataTableCHG(1307, BCHG)))
            WorkString1 = DataTableCHG(1306, BCHG) & ":" & DataTableCHG(1307, BCHG)
            DataTableCHG(1306, BCHG) = "012345678"
            DataTableCHG(1306, BCHG) = RSet(WorkString1, Len(DataTableCHG(1306, BCHG)))
            DataTableCHG(1308, BCHG) = "01"
            DataTableCHG(1308, BCHG) = RSet(DataTable(1308, BCHG), Len(DataTableCHG(1308, BCHG)))
            DataTableCHG(1309, BCHG) = "01"
            DataTableCHG(1309, BCHG) = RSet(DataTable(1309, BCHG), Len(DataTableCHG(1309, BCHG)))
            WorkString1 = DataTableCHG(1308, BCHG) & ":" & DataTableCHG(1309, BCHG)
            DataTableCHG(1308, BCHG) = "012345678"
            DataTableCHG(1308, BCHG) = RSet(WorkString1, Len(DataTableCHG(1308, BCHG)))
            ' Row 7's extras start at 4090, which is 4042 + 48. They run to 4097 and continue the
            ' 4042 run without a gap.
            DataTableCHG(4090, BCHG) = "01"
            DataTableCHG(4090, BCHG) = RSet(DataTable(4090, BCHG), Len(DataTableCHG(4090, BCHG)))
            DataTableCHG(4091, BCHG) = "01"
            DataTableCHG(4091, BCHG) = RSet(DataTable(4091, BCHG), Len(DataTableCHG(4091, BCHG)))
            WorkString1 = DataTableCHG(4090, BCHG) & ":" & DataTableCHG(4091, BCHG)
            DataTableCHG(4090, BCHG) = "012345678"
            DataTableCHG(4090, BCHG) = RSet(WorkString1, Len(DataTableCHG(4090, BCHG)))
            DataTableCHG(4092, BCHG) = "01"
            DataTableCHG(4092, BCHG) = RSet(DataTable(4092, BCHG), Len(DataTableCHG(4092, BCHG)))
            DataTableCHG(4093, BCHG) = "01"
            DataTableCHG(4093, BCHG) = RSet(DataTable(4093, BCHG), Len(DataTableCHG(4093, BCHG)))
            WorkString1 = DataTableCHG(4092, BCHG) & ":" & DataTableCHG(4093, BCHG)
            DataTableCHG(4092, BCHG) = "012345678"
            DataTableCHG(4092, BCHG) = RSet(WorkString1, Len(DataTableCHG(4092, BCHG)))
            DataTableCHG(4094, BCHG) = "01"
            DataTableCHG(4094, BCHG) = RSet(DataTable(4094, BCHG), Len(DataTableCHG(4094, BCHG)))
            DataTableCHG(4095, BCHG) = "01"
            DataTableCHG(4095, BCHG) = RSet(DataTable(4095, BCHG), Len(DataTableCHG(4095, BCHG)))
            WorkString1 = DataTableCHG(4094, BCHG) & ":" & DataTableCHG(4095, BCHG)
            DataTableCHG(4094, BCHG) = "012345678"
            DataTableCHG(4094, BCHG) = RSet(WorkString1, Len(DataTableCHG(4094, BCHG)))
            DataTableCHG(4096, BCHG) = "01"
            DataTableCHG(4096, BCHG) = RSet(DataTable(4096, BCHG), Len(DataTableCHG(4096, BCHG)))
            DataTableCHG(4097, BCHG) = "01"
            DataTableCHG(4097, BCHG) = RSet(DataTable(4097, BCHG), Len(DataTableCHG(4097, BCHG)))
            WorkString1 = DataTableCHG(4096, BCHG) & ":" & DataTableCHG(4097, BCHG)
            DataTableCHG(4096, BCHG) = "012345678"
            DataTableCHG(4096, BCHG) = RSet(WorkString1, Len(DataTableCHG(4096, BCHG)))
            ' Row 8 block: base 1310, third-field slot 1341, extra pairs 4098 to 4105. The
            ' ten-wide first field comes from 1310.
            DataTableCHG(1310, BCHG) = "0123456789"
            DataTableCHG(1310, BCHG) = RSet(DataTable(1310, BCHG), Len(DataTableCHG(1310, BCHG)))
            ' Slot 1311 is row 8's second field, two characters wide, printed at TAB(11).
            DataTableCHG(1311, BCHG) = "01"
            DataTableCHG(1311, BCHG) = RSet(DataTable(1311, BCHG), Len(DataTableCHG(1311, BCHG)))
            DataTableCHG(1312, BCHG) = "012345678"
            DataTableCHG(1312, BCHG) = RSet(DataTable(1312, BCHG), Len(DataTableCHG(1312, BCHG)))
            DataTableCHG(1313, BCHG) = "012345678"
            DataTableCHG(1313, BCHG) = RSet(DataTable(1313, BCHG), Len(DataTableCHG(1313, BCHG)))
            DataTableCHG(1314, BCHG) = "012345678"
            DataTableCHG(1314, BCHG) = RSet(DataTable(1314, BCHG), Len(DataTableCHG(1314, BCHG)))
            DataTableCHG(1315, BCHG) = "012345678"
            DataTableCHG(1315, BCHG) = RSet(DataTable(1315, BCHG), Len(DataTableCHG(1315, BCHG)))
            DataTableCHG(1316, BCHG) = "012345678"
            DataTableCHG(1316, BCHG) = RSet(DataTable(1316, BCHG), Len(DataTableCHG(1316, BCHG)))
            DataTableCHG(1317, BCHG) = "012345678"
            DataTableCHG(1317, BCHG) = RSet(DataTable(1317, BCHG), Len(DataTableCHG(1317, BCHG)))
            DataTableCHG(1334, BCHG) = "01"
            DataTableCHG(1334, BCHG) = RSet(DataTable(1334, BCHG), Len(DataTableCHG(1334, BCHG)))
            DataTableCHG(1335, BCHG) = "01"
            DataTableCHG(1335, BCHG) = RSet(DataTable(1335, BCHG), Len(DataTableCHG(1335, BCHG)))
            DataTableCHG(1336, BCHG) = "01"
            DataTableCHG(1336, BCHG) = RSet(DataTable(1336, BCHG), Len(DataTableCHG(1336, BCHG)))
            DataTableCHG(1337, BCHG) = "01"
            DataTableCHG(1337, BCHG) = RSet(DataTable(1337, BCHG), Len(DataTableCHG(1337, BCHG)))
            DataTableCHG(1338, BCHG) = "01"
            DataTableCHG(1338, BCHG) = RSet(DataTable(1338, BCHG), Len(DataTableCHG(1338, BCHG)))
            DataTableCHG(1339, BCHG) = "01"
            DataTableCHG(1339, BCHG) = RSet(DataTable(1339, BCHG), Len(DataTableCHG(1339, BCHG)))
            DataTableCHG(1340, BCHG) = "01"
            DataTableCHG(1340, BCHG) = RSet(DataTable(1340, BCHG), Len(DataTableCHG(1340, BCHG)))
            ' Slot 1341 is row 8's own third field. This block pads 1334 to 1341.
            DataTableCHG(1341, BCHG) = "01"
            DataTableCHG(1341, BCHG) = RSet(DataTable(1341, BCHG), Len(DataTableCHG(1341, BCHG)))
            ' Row 8's time pairs are 1314/1315 and 1316/1317. Slots 1314 and 1316 receive the
            ' nine-wide "hh:mm" text for TAB(82) and TAB(91).
            DataTableCHG(1314, BCHG) = "01"
            DataTableCHG(1314, BCHG) = RSet(DataTable(1314, BCHG), Len(DataTableCHG(1314, BCHG)))
            DataTableCHG(1315, BCHG) = "01"
            DataTableCHG(1315, BCHG) = RSet(DataTable(1315, BCHG), Len(DataTableCHG(1315, BCHG)))
            WorkString1 = DataTableCHG(1314, BCHG) & ":" & DataTableCHG(1315, BCHG)
            DataTableCHG(1314, BCHG) = "012345678"
            DataTableCHG(1314, BCHG) = RSet(WorkString1, Len(DataTableCHG(1314, BCHG)))
            DataTableCHG(1316, BCHG) = "01"
            DataTableCHG(1316, BCHG) = RSet(DataTable(1316, BCHG), Len(DataTableCHG(1316, BCHG)))
            DataTableCHG(1317, BCHG) = "01"
            DataTableCHG(1317, BCHG) = RSet(DataTable(1317, BCHG), Len(DataTableCHG(1317, BCHG)))
            WorkString1 = DataTableCHG(1316, BCHG) & ":" & DataTableCHG(1317, BCHG)
            DataTableCHG(1316, BCHG) = "012345678"
            DataTableCHG(1316, BCHG) = RSet(WorkString1, Len(DataTableCHG(1316, BCHG)))
            ' Row 8's extras run from 4098 to 4105. Slot 4098 is printed at column 100 and 4104 at
            ' column 127.
            DataTableCHG(4098, BCHG) = "01"
            DataTableCHG(4098, BCHG) = RSet(DataTable(4098, BCHG), Len(DataTableCHG(4098, BCHG)))
            DataTableCHG(4099, BCHG) = "01"
            DataTableCHG(4099, BCHG) = RSet(DataTable(4099, BCHG), Len(DataTableCHG(4099, BCHG)))
            WorkString1 = DataTableCHG(4098, BCHG) & ":" & DataTableCHG(4099, BCHG)
            DataTableCHG(4098, BCHG) = "012345678"
            DataTableCHG(4098, BCHG) = RSet(WorkString1, Len(DataTableCHG(4098, BCHG)))
            DataTableCHG(4100, BCHG) = "01"
            DataTableCHG(4100, BCHG) = RSet(DataTable(4100, BCHG), Len(DataTableCHG(4100, BCHG)))
            DataTableCHG(4101, BCHG) = "01"
            DataTableCHG(4101, BCHG) = RSet(DataTable(4101, BCHG), Len(DataTableCHG(4101, BCHG)))
            WorkString1 = DataTableCHG(4100, BCHG) & ":" & DataTableCHG(4101, BCHG)
            DataTableCHG(4100, BCHG) = "012345678"
            DataTableCHG(4100, BCHG) = RSet(WorkString1, Len(DataTableCHG(4100, BCHG)))
            DataTableCHG(4102, BCHG) = "01"
            DataTableCHG(4102, BCHG) = RSet(DataTable(4102, BCHG), Len(DataTableCHG(4102, BCHG)))
            DataTableCHG(4103, BCHG) = "01"
            DataTableCHG(4103, BCHG) = RSet(DataTable(4103, BCHG), Len(DataTableCHG(4103, BCHG)))
            WorkString1 = DataTableCHG(4102, BCHG) & ":" & DataTableCHG(4103, BCHG)
            DataTableCHG(4102, BCHG) = "012345678"
            DataTableCHG(4102, BCHG) = RSet(WorkString1, Len(DataTableCHG(4102, BCHG)))
            DataTableCHG(4104, BCHG) = "01"
            DataTableCHG(4104, BCHG) = RSet(DataTable(4104, BCHG), Len(DataTableCHG(4104, BCHG)))
            DataTableCHG(4105, BCHG) = "01"
            DataTableCHG(4105, BCHG) = RSet(DataTable(4105, BCHG), Len(DataTableCHG(4105, BCHG)))
            WorkString1 = DataTableCHG(4104, BCHG) & ":" & DataTableCHG(4105, BCHG)
            DataTableCHG(4104, BCHG) = "012345678"
            DataTableCHG(4104, BCHG) = RSet(WorkString1, Len(DataTableCHG(4104, BCHG)))
            ' Row 9 block: base 1318, third-field slot 1342, extra pairs 4106 to 4113.
            DataTableCHG(1318, BCHG) = "0123456789"
            ' Row 9's first field comes from 1318, which is 1302 + 16.
            DataTableCHG(1318, BCHG) = RSet(DataTable(1318, BCHG), Len(DataTableCHG(1318, BCHG)))
            DataTableCHG(1319, BCHG) = "01"
            DataTableCHG(1319, BCHG) = RSet(DataTable(1319, BCHG), Len(DataTableCHG(1319, BCHG)))
            DataTableCHG(1320, BCHG) = "012345678"
            DataTableCHG(1320, BCHG) = RSet(DataTable(1320, BCHG), Len(DataTableCHG(1320, BCHG)))
            DataTableCHG(1321, BCHG) = "012345678"
            DataTableCHG(1321, BCHG) = RSet(DataTable(1321, BCHG), Len(DataTableCHG(1321, BCHG)))
            DataTableCHG(1322, BCHG) = "012345678"
            DataTableCHG(1322, BCHG) = RSet(DataTable(1322, BCHG), Len(DataTableCHG(1322, BCHG)))
            DataTableCHG(1323, BCHG) = "012345678"
            DataTableCHG(1323, BCHG) = RSet(DataTable(1323, BCHG), Len(DataTableCHG(1323, BCHG)))
            DataTableCHG(1324, BCHG) = "012345678"
            DataTableCHG(1324, BCHG) = RSet(DataTable(1324, BCHG), Len(DataTableCHG(1324, BCHG)))
            DataTableCHG(1325, BCHG) = "012345678"
            DataTableCHG(1325, BCHG) = RSet(DataTable(1325, BCHG), Len(DataTableCHG(1325, BCHG)))
            DataTableCHG(1334, BCHG) = "01"
            DataTableCHG(1334, BCHG) = RSet(DataTable(1334, BCHG), Len(DataTableCHG(1334, BCHG)))
            DataTableCHG(1335, BCHG) = "01"
            DataTableCHG(1335, BCHG) = RSet(DataTable(1335, BCHG), Len(DataTableCHG(1335, BCHG)))
            DataTableCHG(1336, BCHG) = "01"
            DataTableCHG(1336, BCHG) = RSet(DataTable(1336, BCHG), Len(DataTableCHG(1336, BCHG)))
            DataTableCHG(1337, BCHG) = "01"
            DataTableCHG(1337, BCHG) = RSet(DataTable(1337, BCHG), Len(DataTableCHG(1337, BCHG)))
            DataTableCHG(1338, BCHG) = "01"
            DataTableCHG(1338, BCHG) = RSet(DataTable(1338, BCHG), Len(DataTableCHG(1338, BCHG)))
            DataTableCHG(1339, BCHG) = "01"
            DataTableCHG(1339, BCHG) = RSet(DataTable(1339, BCHG), Len(DataTableCHG(1339, BCHG)))
            DataTableCHG(1340, BCHG) = "01"
            DataTableCHG(1340, BCHG) = RSet(DataTable(1340, BCHG), Len(DataTableCHG(1340, BCHG)))
            DataTableCHG(1341, BCHG) = "01"
            DataTableCHG(1341, BCHG) = RSet(DataTable(1341, BCHG), Len(DataTableCHG(1341, BCHG)))
            ' Slot 1342 is row 9's own third field. This block pads 1334 to 1342, so only 1343 is
            ' still unpadded at this point.
            DataTableCHG(1342, BCHG) = "01"
            DataTableCHG(1342, BCHG) = RSet(DataTable(1342, BCHG), Len(DataTableCHG(1342, BCHG)))
            ' Row 9's time pairs are 1322/1323 and 1324/1325. The joined text is printed from 1322
            ' at TAB(82) and 1324 at TAB(91).
            DataTableCHG(1322, BCHG) = "01"
            DataTableCHG(1322, BCHG) = RSet(DataTable(1322, BCHG), Len(DataTableCHG(1322, BCHG)))
            DataTableCHG(1323, BCHG) = "01"
            DataTableCHG(1323, BCHG) = RSet(DataTable(1323, BCHG), Len(DataTableCHG(1323, BCHG)))
            WorkString1 = DataTableCHG(1322, BCHG) & ":" & DataTableCHG(1323, BCHG)
            DataTableCHG(1322, BCHG) = "012345678"
            DataTableCHG(1322, BCHG) = RSet(WorkString1, Len(DataTableCHG(1322, BCHG)))
            DataTableCHG(1324, BCHG) = "01"
            DataTableCHG(1324, BCHG) = RSet(DataTable(1324, BCHG), Len(DataTableCHG(1324, BCHG)))
            DataTableCHG(1325, BCHG) = "01"
            DataTableCHG(1325, BCHG) = RSet(DataTable(1325, BCHG), Len(DataTableCHG(1325, BCHG)))
            WorkString1 = DataTableCHG(1324, BCHG) & ":" & DataTableCHG(1325, BCHG)
            DataTableCHG(1324, BCHG) = "012345678"
            DataTableCHG(1324, BCHG) = RSet(WorkString1, Len(DataTableCHG(1324, BCHG)))
            ' Row 9's extras run from 4106 to 4113, which is 4042 + 64 to 4042 + 71.
            DataTableCHG(4106, BCHG) = "01"
            DataTableCHG(4106, BCHG) = RSet(DataTable(4106, BCHG), Len(DataTableCHG(4106, BCHG)))
            DataTableCHG(4107, BCHG) = "01"
            DataTableCHG(4107, BCHG) = RSet(DataTable(4107, BCHG), Len(DataTableCHG(4107, BCHG)))
            WorkString1 = DataTableCHG(4106, BCHG) & ":" & DataTableCHG(4107, BCHG)
            DataTableCHG(4106, BCHG) = "012345678"
            DataTableCHG(4106, BCHG) = RSet(WorkString1, Len(DataTableCHG(4106, BCHG)))
            DataTableCHG(4108, BCHG) = "01"
            DataTableCHG(4108, BCHG) = RSet(DataTable(4108, BCHG), Len(DataTableCHG(4108, BCHG)))
            DataTableCHG(4109, BCHG) = "01"
            DataTableCHG(4109, BCHG) = RSet(DataTable(4109, BCHG), Len(DataTableCHG(4109, BCHG)))
            WorkString1 = DataTableCHG(4108, BCHG) & ":" & DataTableCHG(4109, BCHG)
            DataTableCHG(4108, BCHG) = "012345678"
            DataTableCHG(4108, BCHG) = RSet(WorkString1, Len(DataTableCHG(4108, BCHG)))
            DataTableCHG(4110, BCHG) = "01"
            DataTableCHG(4110, BCHG) = RSet(DataTable(4110, BCHG), Len(DataTableCHG(4110, BCHG)))
            DataTableCHG(4111, BCHG) = "01"
            DataTableCHG(4111, BCHG) = RSet(DataTable(4111, BCHG), Len(DataTableCHG(4111, BCHG)))
            WorkString1 = DataTableCHG(4110, BCHG) & ":" & DataTableCHG(4111, BCHG)
            DataTableCHG(4110, BCHG) = "012345678"
            DataTableCHG(4110, BCHG) = RSet(WorkString1, Len(DataTableCHG(4110, BCHG)))
            DataTableCHG(4112, BCHG) = "01"
            DataTableCHG(4112, BCHG) = RSet(DataTable(4112, BCHG), Len(DataTableCHG(4112, BCHG)))
            DataTableCHG(4113, BCHG) = "01"
            DataTableCHG(4113, BCHG) = RSet(DataTable(4113, BCHG), Len(DataTableCHG(4113, BCHG)))
            WorkString1 = DataTableCHG(4112, BCHG) & ":" & DataTableCHG(4113, BCHG)
            DataTableCHG(4112, BCHG) = "012345678"
            DataTableCHG(4112, BCHG) = RSet(WorkString1, Len(DataTableCHG(4112, BCHG)))
            ' Row 10 block: base 1326, third-field slot 1343, extra pairs 4114 to 4121. This is
            ' the last block formatted before the rows are printed.
            DataTableCHG(1326, BCHG) = "0123456789"
            ' Row 10's first field comes from 1326. Its eight slots end at 1333, directly before
            ' the third-field run at 1334, so the two ranges meet without overlapping.
            DataTableCHG(1326, BCHG) = RSet(DataTable(1326, BCHG), Len(DataTableCHG(1326, BCHG)))
            DataTableCHG(1327, BCHG) = "01"
            DataTableCHG(1327, BCHG) = RSet(DataTable(1327, BCHG), Len(DataTableCHG(1327, BCHG)))
            DataTableCHG(1328, BCHG) = "012345678"
            DataTableCHG(1328, BCHG) = RSet(DataTable(1328, BCHG), Len(DataTableCHG(1328, BCHG)))
            DataTableCHG(1329, BCHG) = "012345678"
            DataTableCHG(1329, BCHG) = RSet(DataTable(1329, BCHG), Len(DataTableCHG(1329, BCHG)))
            DataTableCHG(1330, BCHG) = "012345678"
            DataTableCHG(1330, BCHG) = RSet(DataTable(1330, BCHG), Len(DataTableCHG(1330, BCHG)))
            DataTableCHG(1331, BCHG) = "012345678"
            DataTableCHG(1331, BCHG) = RSet(DataTable(1331, BCHG), Len(DataTableCHG(1331, BCHG)))
            DataTableCHG(1332, BCHG) = "012345678"
            DataTableCHG(1332, BCHG) = RSet(DataTable(1332, BCHG), Len(DataTableCHG(1332, BCHG)))
            DataTableCHG(1333, BCHG) = "012345678"
            DataTableCHG(1333, BCHG) = RSet(DataTable(1333, BCHG), Len(DataTableCHG(1333, BCHG)))
            ' Row 10's block is the only one that pads all ten third-field slots, 1334 to 1343.
            ' Each comes from its own DataTable entry.
            DataTableCHG(1334, BCHG) = "01"
            DataTableCHG(1334, BCHG) = RSet(DataTable(1334, BCHG), Len(DataTableCHG(1334, BCHG)))
            DataTableCHG(1335, BCHG) = "01"
            DataTableCHG(1335, BCHG) = RSet(DataTable(1335, BCHG), Len(DataTableCHG(1335, BCHG)))
            DataTableCHG(1336, BCHG) = "01"
            DataTableCHG(1336, BCHG) = RSet(DataTable(1336, BCHG), Len(DataTableCHG(1336, BCHG)))
            DataTableCHG(1337, BCHG) = "01"
            DataTableCHG(1337, BCHG) = RSet(DataTable(1337, BCHG), Len(DataTableCHG(1337, BCHG)))
            DataTableCHG(1338, BCHG) = "01"
            DataTableCHG(1338, BCHG) = RSet(DataTable(1338, BCHG), Len(DataTableCHG(1338, BCHG)))
            DataTableCHG(1339, BCHG) = "01"
            DataTableCHG(1339, BCHG) = RSet(DataTable(1339, BCHG), Len(DataTableCHG(1339, BCHG)))
            DataTableCHG(1340, BCHG) = "01"
            DataTableCHG(1340, BCHG) = RSet(DataTable(1340, BCHG), Len(DataTableCHG(1340, BCHG)))
            DataTableCHG(1341, BCHG) = "01"
            DataTableCHG(1341, BCHG) = RSet(DataTable(1341, BCHG), Len(DataTableCHG(1341, BCHG)))
            DataTableCHG(1342, BCHG) = "01"
            DataTableCHG(1342, BCHG) = RSet(DataTable(1342, BCHG), Len(DataTableCHG(1342, BCHG)))
            ' Slot 1343 is row 10's own third field. This step is the only place in the routine
            ' that writes to it.
            DataTableCHG(1343, BCHG) = "01"
            DataTableCHG(1343, BCHG) = RSet(DataTable(1343, BCHG), Len(DataTableCHG(1343, BCHG)))
            ' Row 10's time pairs are 1330/1331 and 1332/1333. The joined text goes to 1330 and
            ' 1332.
            DataTableCHG(1330, BCHG) = "01"
            DataTableCHG(1330, BCHG) = RSet(DataTable(1330, BCHG), Len(DataTableCHG(1330, BCHG)))
            DataTableCHG(1331, BCHG) = "01"
            DataTableCHG(1331, BCHG) = RSet(DataTable(1331, BCHG), Len(DataTableCHG(1331, BCHG)))
            WorkString1 = DataTableCHG(1330, BCHG) & ":" & DataTableCHG(1331, BCHG)
            DataTableCHG(1330, BCHG) = "012345678"
            DataTableCHG(1330, BCHG) = RSet(WorkString1, Len(DataTableCHG(1330, BCHG)))
            DataTableCHG(1332, BCHG) = "01"
            DataTableCHG(1332, BCHG) = RSet(DataTable(1332, BCHG), Len(DataTableCHG(1332, BCHG)))
            DataTableCHG(1333, BCHG) = "01"
            DataTableCHG(1333, BCHG) = RSet(DataTable(1333, BCHG), Len(DataTableCHG(1333, BCHG)))
            WorkString1 = DataTableCHG(1332, BCHG) & ":" & DataTableCHG(1333, BCHG)
            DataTableCHG(1332, BCHG) = "012345678"
            DataTableCHG(1332, BCHG) = RSet(WorkString1, Len(DataTableCHG(1332, BCHG)))
            ' Row 10's extras run from 4114 to 4121, which is 4042 + 72 to 4042 + 79. These are
            ' the last of the 80 extra slots the routine uses.
            DataTableCHG(4114, BCHG) = "01"
            DataTableCHG(4114, BCHG) = RSet(DataTable(4114, BCHG), Len(DataTableCHG(4114, BCHG)))
            DataTableCHG(4115, BCHG) = "01"
            DataTableCHG(4115, BCHG) = RSet(DataTable(4115, BCHG), Len(DataTableCHG(4115, BCHG)))
            WorkString1 = DataTableCHG(4114, BCHG) & ":" & DataTableCHG(4115, BCHG)
            DataTableCHG(4114, BCHG) = "012345678"
            DataTableCHG(4114, BCHG) = RSet(WorkString1, Len(DataTableCHG(4114, BCHG)))
            DataTableCHG(4116, BCHG) = "01"
            DataTableCHG(4116, BCHG) = RSet(DataTable(4116, BCHG), Len(DataTableCHG(4116, BCHG)))
            DataTableCHG(4117, BCHG) = "01"
            DataTableCHG(4117, BCHG) = RSet(DataTable(4117, BCHG), Len(DataTableCHG(4117, BCHG)))
            WorkString1 = DataTableCHG(4116, BCHG) & ":" & DataTableCHG(4117, BCHG)
            DataTableCHG(4116, BCHG) = "012345678"
            DataTableCHG(4116, BCHG) = RSet(WorkString1, Len(DataTableCHG(4116, BCHG)))
            DataTableCHG(4118, BCHG) = "01"
            DataTableCHG(4118, BCHG) = RSet(DataTable(4118, BCHG), Len(DataTableCHG(4118, BCHG)))
            DataTableCHG(4119, BCHG) = "01"
            DataTableCHG(4119, BCHG) = RSet(DataTable(4119, BCHG), Len(DataTableCHG(4119, BCHG)))
            WorkString1 = DataTableCHG(4118, BCHG) & ":" & DataTableCHG(4119, BCHG)
            DataTableCHG(4118, BCHG) = "012345678"
            DataTableCHG(4118, BCHG) = RSet(WorkString1, Len(DataTableCHG(4118, BCHG)))
            DataTableCHG(4120, BCHG) = "01"
            DataTableCHG(4120, BCHG) = RSet(DataTable(4120, BCHG), Len(DataTableCHG(4120, BCHG)))
            DataTableCHG(4121, BCHG) = "01"
            DataTableCHG(4121, BCHG) = RSet(DataTable(4121, BCHG), Len(DataTableCHG(4121, BCHG)))
            ' This is the last join in the routine. WorkString1 keeps this row 10 pair only until
            ' the Sub returns.
            WorkString1 = DataTableCHG(4120, BCHG) & ":" & DataTableCHG(4121, BCHG)
            DataTableCHG(4120, BCHG) = "012345678"
            ' Every slot the print lines read now holds its final text. No slot is padded or
            ' joined once printing starts, so each line reflects this call's DataTable values.
            DataTableCHG(4120, BCHG) = RSet(WorkString1, Len(DataTableCHG(4120, BCHG)))

            ' Each row is laid out by the field widths and the TAB columns, counting from column
            ' 1. The first field takes columns 1 to 10. The next two fields take 11 to 12 and 16
            ' to 17. Fields of width 9 take 18 to 26 and 27 to 35, and columns 36 to 81 stay
            ' blank. Six nine-wide "hh:mm" fields then start at 82, 91, 100, 109, 118 and 127, so
            ' the row ends at column 135. Each field ends just before the next TAB column. A wider
            ' field would put the print position past that column, and TAB then moves to it on the
            ' next output line, which splits the row. File number 1 must already be open for
            ' output. Each PrintLine ends its row with a line break, so the block writes ten
            ' lines.
            PrintLine(1, DataTableCHG(680, BCHG), TAB(11), DataTableCHG(681, BCHG), TAB(16), DataTableCHG(1334, BCHG), TAB(18), DataTableCHG(682, BCHG), TAB(27), DataTableCHG(683, BCHG), TAB(82), DataTableCHG(684, BCHG), TAB(91), DataTableCHG(686, BCHG), TAB(100), DataTableCHG(4042, BCHG), TAB(109), DataTableCHG(4044, BCHG), TAB(118), DataTableCHG(4046, BCHG), TAB(127), DataTableCHG(4048, BCHG))
            ' Row 2's line prints 688 to 691, 692 and 694, its third field 1335, and the even
            ' extras 4050 to 4056. The odd minute slots are not in the argument list.
            PrintLine(1, DataTableCHG(688, BCHG), TAB(11), DataTableCHG(689, BCHG), TAB(16), DataTableCHG(1335, BCHG), TAB(18), DataTableCHG(690, BCHG), TAB(27), DataTableCHG(691, BCHG), TAB(82), DataTableCHG(692, BCHG), TAB(91), DataTableCHG(694, BCHG), TAB(100), DataTableCHG(4050, BCHG), TAB(109), DataTableCHG(4052, BCHG), TAB(118), DataTableCHG(4054, BCHG), TAB(127), DataTableCHG(4056, BCHG))
            ' Row 3's line uses the run from 696, third field 1336, and extras 4058 to 4064. It
            ' has the same columns as rows 1 and 2, so the ten lines line up field by field.
            PrintLine(1, DataTableCHG(696, BCHG), TAB(11), DataTableCHG(697, BCHG), TAB(16), DataTableCHG(1336, BCHG), TAB(18), DataTableCHG(698, BCHG), TAB(27), DataTableCHG(699, BCHG), TAB(82), DataTableCHG(700, BCHG), TAB(91), DataTableCHG(702, BCHG), TAB(100), DataTableCHG(4058, BCHG), TAB(109), DataTableCHG(4060, BCHG), TAB(118), DataTableCHG(4062, BCHG), TAB(127), DataTableCHG(4064, BCHG))
            ' Row 4's line uses the run from 704, third field 1337, and extras 4066 to 4072.
            PrintLine(1, DataTableCHG(704, BCHG), TAB(11), DataTableCHG(705, BCHG), TAB(16), DataTableCHG(1337, BCHG), TAB(18), DataTableCHG(706, BCHG), TAB(27), DataTableCHG(707, BCHG), TAB(82), DataTableCHG(708, BCHG), TAB(91), DataTableCHG(710, BCHG), TAB(100), DataTableCHG(4066, BCHG), TAB(109), DataTableCHG(4068, BCHG), TAB(118), DataTableCHG(4070, BCHG), TAB(127), DataTableCHG(4072, BCHG))
            ' Row 5's line prints third field 1338. That slot was padded by the row 6 block and
            ' the later blocks, not by row 5's own block.
            PrintLine(1, DataTableCHG(712, BCHG), TAB(11), DataTableCHG(713, BCHG), TAB(16), DataTableCHG(1338, BCHG), TAB(18), DataTableCHG(714, BCHG), TAB(27), DataTableCHG(715, BCHG), TAB(82), DataTableCHG(716, BCHG), TAB(91), DataTableCHG(718, BCHG), TAB(100), DataTableCHG(4074, BCHG), TAB(109), DataTableCHG(4076, BCHG), TAB(118), DataTableCHG(4078, BCHG), TAB(127), DataTableCHG(4080, BCHG))
            ' Row 6's line is the last to use the 680 run: slots 720 to 723, 724 and 726, with
            ' third field 1339 and extras 4082 to 4088.
            PrintLine(1, DataTableCHG(720, BCHG), TAB(11), DataTableCHG(721, BCHG), TAB(16), DataTableCHG(1339, BCHG), TAB(18), DataTableCHG(722, BCHG), TAB(27), DataTableCHG(723, BCHG), TAB(82), DataTableCHG(724, BCHG), TAB(91), DataTableCHG(726, BCHG), TAB(100), DataTableCHG(4082, BCHG), TAB(109), DataTableCHG(4084, BCHG), TAB(118), DataTableCHG(4086, BCHG), TAB(127), DataTableCHG(4088, BCHG))
            ' From this row on, the fields come from the 1302 range instead of the 680 range, but
            ' the column layout is the same as the rows above.
            PrintLine(1, DataTableCHG(1302, BCHG), TAB(11), DataTableCHG(1303, BCHG), TAB(16), DataTableCHG(1340, BCHG), TAB(18), DataTableCHG(1304, BCHG), TAB(27), DataTableCHG(1305, BCHG), TAB(82), DataTableCHG(1306, BCHG), TAB(91), DataTableCHG(1308, BCHG), TAB(100), DataTableCHG(4090, BCHG), TAB(109), DataTableCHG(4092, BCHG), TAB(118), DataTableCHG(4094, BCHG), TAB(127), DataTableCHG(4096, BCHG))
            ' Row 8's line uses the run from 1310, third field 1341, and extras 4098 to 4104.
            PrintLine(1, DataTableCHG(1310, BCHG), TAB(11), DataTableCHG(1311, BCHG), TAB(16), DataTableCHG(1341, BCHG), TAB(18), DataTableCHG(1312, BCHG), TAB(27), DataTableCHG(1313, BCHG), TAB(82), DataTableCHG(1314, BCHG), TAB(91), DataTableCHG(1316, BCHG), TAB(100), DataTableCHG(4098, BCHG), TAB(109), DataTableCHG(4100, BCHG), TAB(118), DataTableCHG(4102, BCHG), TAB(127), DataTableCHG(4104, BCHG))
            ' Row 9's line uses the run from 1318, third field 1342, and extras 4106 to 4112. As
            ' on every line, the padding of each field and the TAB columns give the same
            ' 135-column layout.
            PrintLine(1, DataTableCHG(1318, BCHG), TAB(11), DataTableCHG(1319, BCHG), TAB(16), DataTableCHG(1342, BCHG), TAB(18), DataTableCHG(1320, BCHG), TAB(27), DataTableCHG(1321, BCHG), TAB(82), DataTableCHG(1322, BCHG), TAB(91), DataTableCHG(1324, BCHG), TAB(100), DataTableCHG(4106, BCHG), TAB(109), DataTableCHG(4108, BCHG), TAB(118), DataTableCHG(4110, BCHG), TAB(127), DataTableCHG(4112, BCHG))
            ' Last of the ten rows. Nothing else is written to the file after this line.
            PrintLine(1, DataTableCHG(1326, BCHG), TAB(11), DataTableCHG(1327, BCHG), TAB(16), DataTableCHG(1343, BCHG), TAB(18), DataTableCHG(1328, BCHG), TAB(27), DataTableCHG(1329, BCHG), TAB(82), DataTableCHG(1330, BCHG), TAB(91), DataTableCHG(1332, BCHG), TAB(100), DataTableCHG(4114, BCHG), TAB(109), DataTableCHG(4116, BCHG), TAB(118), DataTableCHG(4118, BCHG), TAB(127), DataTableCHG(4120, BCHG))
        End If


    End Sub
End Module
