Partial Module Module1
    ''' <summary>
    ''' Writes one record as one to five fixed-column rows to file number 1, which the caller must
    ''' already have open. The row count follows the type code in DataTable(4330, BCHG). DataTable
    ''' is only read here. Formatted values go to DataTableCHG, and those cells are overwritten on
    ''' every call.
    ''' </summary>
    Public Sub TypeSukima3Hozon15()
        ' Scratch buffer for each joined "hh:mm" string. Each pair reuses it, so it must be
        ' consumed before the next pair starts.
        Dim StrFileA As String

        ' The type code is compared as an exact string, "1" to "5". Any other value, including an
        ' empty one, matches no branch and writes nothing. Each higher type rebuilds and prints
        ' every row of the lower types, then adds one row of its own.
        If DataTable(4330, BCHG) = "1" Then
            'Ａタイプ
            DataTableCHG(4170, BCHG) = "0123456789"
            ' The sample string stored just before this line exists only to fix the column width
            ' (10 here), which Len reads back. It must be stored before this line runs. RSet pads
            ' shorter values with leading spaces and keeps only the leftmost 10 characters of
            ' longer ones. For example, "123" becomes seven spaces then "123".
            DataTableCHG(4170, BCHG) = RSet(DataTable(4170, BCHG), Len(DataTableCHG(4170, BCHG)))
            ' Cell 4171 becomes row 1's second field, two characters at columns 11 and 12. TAB(16)
            ' then leaves columns 13 to 15 as spaces. RSet has already cut 4171 to exactly two
            ' characters, so that three-column gap before the code cell stays fixed whatever the
            ' source value holds.
            DataTableCHG(4171, BCHG) = "01"
            ' The two-character sample makes this a 2-wide column. "7" prints as " 7", and "123"
            ' is cut to "12".
            DataTableCHG(4171, BCHG) = RSet(DataTable(4171, BCHG), Len(DataTableCHG(4171, BCHG)))
            ' The 4172 field fills columns 18 to 26 and meets TAB(27) with no spare column, so its
            ' 9-wide cut is what keeps 4173 in place. A source of "12345" prints as four spaces
            ' then "12345". A ten-character source keeps only its first nine characters, and the
            ' tenth never reaches the file.
            DataTableCHG(4172, BCHG) = "012345678"
            ' A nine-character sample gives a 9-wide column. This is the width of every time
            ' column and of the two plain 9-wide fields.
            DataTableCHG(4172, BCHG) = RSet(DataTable(4172, BCHG), Len(DataTableCHG(4172, BCHG)))
            ' Cell 4173 is final after this pass and prints at columns 27 to 35. The time-pair
            ' steps further down never touch it, so the width set by its sample here is the width
            ' it has in the file. A source of "1234567890" would print as "123456789".
            DataTableCHG(4173, BCHG) = "012345678"
            DataTableCHG(4173, BCHG) = RSet(DataTable(4173, BCHG), Len(DataTableCHG(4173, BCHG)))
            DataTableCHG(4174, BCHG) = "012345678"
            DataTableCHG(4174, BCHG) = RSet(DataTable(4174, BCHG), Len(DataTableCHG(4174, BCHG)))
            DataTableCHG(4175, BCHG) = "012345678"
            DataTableCHG(4175, BCHG) = RSet(DataTable(4175, BCHG), Len(DataTableCHG(4175, BCHG)))
            DataTableCHG(4176, BCHG) = "012345678"
            DataTableCHG(4176, BCHG) = RSet(DataTable(4176, BCHG), Len(DataTableCHG(4176, BCHG)))
            DataTableCHG(4177, BCHG) = "012345678"
            DataTableCHG(4177, BCHG) = RSet(DataTable(4177, BCHG), Len(DataTableCHG(4177, BCHG)))
            DataTableCHG(4178, BCHG) = "01"
            DataTableCHG(4178, BCHG) = RSet(DataTable(4178, BCHG), Len(DataTableCHG(4178, BCHG)))
            ' The hour half of the first time pair goes into the cell that will later hold the
            ' joined time. It is first padded to 2 wide, so a three-digit hour loses its last
            ' digit.
            DataTableCHG(4174, BCHG) = "01"
            ' Step one of each time pair turns the source hour into exactly two characters. A bare
            ' "9" becomes " 9" while "09" stays "09". Whether a printed hour shows a leading zero
            ' therefore depends only on how the value was stored in DataTable, since nothing here
            ' adds or removes zeros.
            DataTableCHG(4174, BCHG) = RSet(DataTable(4174, BCHG), Len(DataTableCHG(4174, BCHG)))
            ' The minute gets the same two-character RSet as the hour. Nothing here checks that
            ' either half is a number or lies in a clock range. A minute of "75" prints as "75",
            ' and a minute of "abc" prints as "ab" because only the leftmost two characters
            ' survive.
            DataTableCHG(4175, BCHG) = "01"
            DataTableCHG(4175, BCHG) = RSet(DataTable(4175, BCHG), Len(DataTableCHG(4175, BCHG)))
            ' The join keeps the space padding instead of adding zeros. Hour "7" and minute "5"
            ' give " 7: 5". Empty hour and minute give two spaces, a colon and two spaces, so the
            ' colon still prints.
            StrFileA = DataTableCHG(4174, BCHG) & ":" & DataTableCHG(4175, BCHG)
            ' This reuses the hour cell for the joined time. The hour was copied into StrFileA on
            ' the line above. Running this before the join would put the template digits in the
            ' time in place of the hour.
            DataTableCHG(4174, BCHG) = "012345678"
            ' The 5-character time is padded to 9, so " 7: 5" prints after four extra spaces. Nine
            ' is also the gap between the TAB stops 82, 91, 100, 109, 118 and 127. A wider field
            ' would overrun the next stop.
            DataTableCHG(4174, BCHG) = RSet(StrFileA, Len(DataTableCHG(4174, BCHG)))
            ' The second pair follows the same steps as the first. The hour cell ends up holding
            ' the padded joined time, and the minute cell keeps its 2-wide value, which is never
            ' printed.
            DataTableCHG(4176, BCHG) = "01"
            ' Worked example for the second pair: hour "14" and minute "05" join to "14:05". That
            ' is padded to four spaces then "14:05" and printed at columns 91 to 99, straight
            ' after the first time ends at column 90.
            DataTableCHG(4176, BCHG) = RSet(DataTable(4176, BCHG), Len(DataTableCHG(4176, BCHG)))
            DataTableCHG(4177, BCHG) = "01"
            DataTableCHG(4177, BCHG) = RSet(DataTable(4177, BCHG), Len(DataTableCHG(4177, BCHG)))
            ' StrFileA is replaced here while it still holds the first pair's time. Nothing is
            ' lost, because that time was already copied into 4174 by the step before. Each pair
            ' must finish writing its own hour cell before the next join reuses the variable, or
            ' two pairs would print the same text.
            StrFileA = DataTableCHG(4176, BCHG) & ":" & DataTableCHG(4177, BCHG)
            DataTableCHG(4176, BCHG) = "012345678"
            ' Both halves are exactly two characters after their RSet calls, so the joined text is
            ' always five characters and this RSet to 9 never cuts anything. Every printed time is
            ' therefore four spaces followed by a five-character "hh:mm", whatever the source
            ' values were.
            DataTableCHG(4176, BCHG) = RSet(StrFileA, Len(DataTableCHG(4176, BCHG)))
            ' The third pair, 4178 and 4179, fills the time slot at columns 100 to 108. A pair
            ' with an empty hour and minute "45" gives "  :45" after the join, which prints as six
            ' spaces followed by ":45".
            DataTableCHG(4178, BCHG) = "01"
            DataTableCHG(4178, BCHG) = RSet(DataTable(4178, BCHG), Len(DataTableCHG(4178, BCHG)))
            DataTableCHG(4179, BCHG) = "01"
            DataTableCHG(4179, BCHG) = RSet(DataTable(4179, BCHG), Len(DataTableCHG(4179, BCHG)))
            StrFileA = DataTableCHG(4178, BCHG) & ":" & DataTableCHG(4179, BCHG)
            DataTableCHG(4178, BCHG) = "012345678"
            DataTableCHG(4178, BCHG) = RSet(StrFileA, Len(DataTableCHG(4178, BCHG)))
            ' The fourth pair, 4180 and 4181, becomes the time at columns 109 to 117. With hour
            ' "123" and minute "4" the halves become "12" and " 4", so the printed time is four
            ' spaces then "12: 4". The dropped third digit is not reported anywhere, and the call
            ' carries on as normal.
            DataTableCHG(4180, BCHG) = "01"
            DataTableCHG(4180, BCHG) = RSet(DataTable(4180, BCHG), Len(DataTableCHG(4180, BCHG)))
            DataTableCHG(4181, BCHG) = "01"
            DataTableCHG(4181, BCHG) = RSet(DataTable(4181, BCHG), Len(DataTableCHG(4181, BCHG)))
            StrFileA = DataTableCHG(4180, BCHG) & ":" & DataTableCHG(4181, BCHG)
            DataTableCHG(4180, BCHG) = "012345678"
            DataTableCHG(4180, BCHG) = RSet(StrFileA, Len(DataTableCHG(4180, BCHG)))
            ' The fifth pair, 4182 and 4183, prints at columns 118 to 126. It ends one column
            ' before TAB(127), so neighbouring times touch, and the only thing between them is the
            ' four leading spaces of the next time.
            DataTableCHG(4182, BCHG) = "01"
            DataTableCHG(4182, BCHG) = RSet(DataTable(4182, BCHG), Len(DataTableCHG(4182, BCHG)))
            DataTableCHG(4183, BCHG) = "01"
            DataTableCHG(4183, BCHG) = RSet(DataTable(4183, BCHG), Len(DataTableCHG(4183, BCHG)))
            StrFileA = DataTableCHG(4182, BCHG) & ":" & DataTableCHG(4183, BCHG)
            DataTableCHG(4182, BCHG) = "012345678"
            DataTableCHG(4182, BCHG) = RSet(StrFileA, Len(DataTableCHG(4182, BCHG)))
            ' The sixth pair, 4184 and 4185, is the last time of the row. It starts at column 127
            ' and ends at column 135, the last column written before PrintLine adds the line
            ' break.
            DataTableCHG(4184, BCHG) = "01"
            DataTableCHG(4184, BCHG) = RSet(DataTable(4184, BCHG), Len(DataTableCHG(4184, BCHG)))
            DataTableCHG(4185, BCHG) = "01"
            DataTableCHG(4185, BCHG) = RSet(DataTable(4185, BCHG), Len(DataTableCHG(4185, BCHG)))
            StrFileA = DataTableCHG(4184, BCHG) & ":" & DataTableCHG(4185, BCHG)
            DataTableCHG(4184, BCHG) = "012345678"
            ' When this step is done, each pair's even cell holds its 9-wide time and each odd
            ' cell keeps its 2-wide minute. These are the values left in DataTableCHG for row 1
            ' when the call returns. The odd cells are never widened.
            DataTableCHG(4184, BCHG) = RSet(StrFileA, Len(DataTableCHG(4184, BCHG)))
            ' This is the per-row 2-wide code for row 1. The codes for rows 2 to 5 sit in 4332 to
            ' 4335, not in each row's block of 16 cells. This one prints between the second field
            ' and the 4172 field.
            DataTableCHG(4331, BCHG) = "01"
            ' The code cell is padded like every other two-character cell. A source of "3" prints
            ' as a space at column 16 and "3" at column 17, and the 4172 field then starts at
            ' column 18.
            DataTableCHG(4331, BCHG) = RSet(DataTable(4331, BCHG), Len(DataTableCHG(4331, BCHG)))
            ' Column map, 1-based. The first field runs 1 to 10, then 11 to 12, then the 4331 code
            ' at 16 to 17, then 18 to 26 and 27 to 35. Columns 36 to 81 stay blank, and the six
            ' times start at 82, 91, 100, 109, 118 and 127. Every field ends before the next TAB
            ' column. TAB moves to that column on the next output line when the print position is
            ' already past it, so an over-wide field would break the row. PrintLine ends the row
            ' with a line break.
            PrintLine(1, _
                    DataTableCHG(4170, BCHG), TAB(11), _
                    DataTableCHG(4171, BCHG), TAB(16), _
                    DataTableCHG(4331, BCHG), TAB(18), _
                    DataTableCHG(4172, BCHG), TAB(27), _
                    DataTableCHG(4173, BCHG), TAB(82), _
                    DataTableCHG(4174, BCHG), TAB(91), _
                    DataTableCHG(4176, BCHG), TAB(100), _
                    DataTableCHG(4178, BCHG), TAB(109), _
                    DataTableCHG(4180, BCHG), TAB(118), _
                    DataTableCHG(4182, BCHG), TAB(127), _
                    DataTableCHG(4184, BCHG) _
            )
        ElseIf DataTable(4330, BCHG) = "2" Then
            'Ｂタイプ
            DataTableCHG(4170, BCHG) = "0123456789"
            ' Row 1's first column is taken from DataTable(4170, BCHG) as in type A, 10 wide.
            DataTableCHG(4170, BCHG) = RSet(DataTable(4170, BCHG), Len(DataTableCHG(4170, BCHG)))
            ' Type B formats row 1 with the same steps, widths and cell numbers as type A. A
            ' change to the row 1 layout has to be made in all five branches. Otherwise rows
            ' written for one type will no longer line up with rows written for another.
            DataTableCHG(4171, BCHG) = "01"
            DataTableCHG(4171, BCHG) = RSet(DataTable(4171, BCHG), Len(DataTableCHG(4171, BCHG)))
            ' As in type A, 4172 and 4173 are final after these two steps and print at columns 18
            ' and 27. Apart from the first field and the six times, they are the only row 1 fields
            ' wider than two characters.
            DataTableCHG(4172, BCHG) = "012345678"
            DataTableCHG(4172, BCHG) = RSet(DataTable(4172, BCHG), Len(DataTableCHG(4172, BCHG)))
            DataTableCHG(4173, BCHG) = "012345678"
            DataTableCHG(4173, BCHG) = RSet(DataTable(4173, BCHG), Len(DataTableCHG(4173, BCHG)))
            DataTableCHG(4174, BCHG) = "012345678"
            DataTableCHG(4174, BCHG) = RSet(DataTable(4174, BCHG), Len(DataTableCHG(4174, BCHG)))
            DataTableCHG(4175, BCHG) = "012345678"
            DataTableCHG(4175, BCHG) = RSet(DataTable(4175, BCHG), Len(DataTableCHG(4175, BCHG)))
            DataTableCHG(4176, BCHG) = "012345678"
            DataTableCHG(4176, BCHG) = RSet(DataTable(4176, BCHG), Len(DataTableCHG(4176, BCHG)))
            DataTableCHG(4177, BCHG) = "012345678"
            DataTableCHG(4177, BCHG) = RSet(DataTable(4177, BCHG), Len(DataTableCHG(4177, BCHG)))
            DataTableCHG(4178, BCHG) = "01"
            DataTableCHG(4178, BCHG) = RSet(DataTable(4178, BCHG), Len(DataTableCHG(4178, BCHG)))

            ' These are the same six time pairs as in type A, 4174/4175 through 4184/4185. Each
            ' even cell is rebuilt as a 9-wide "hh:mm".
            DataTableCHG(4174, BCHG) = "01"
            ' Row 1's first time in type B. For example, hour "8" and minute "0" become " 8" and "
            ' 0", join to " 8: 0", and print as five spaces then "8: 0" at columns 82 to 90.
            DataTableCHG(4174, BCHG) = RSet(DataTable(4174, BCHG), Len(DataTableCHG(4174, BCHG)))
            DataTableCHG(4175, BCHG) = "01"
            DataTableCHG(4175, BCHG) = RSet(DataTable(4175, BCHG), Len(DataTableCHG(4175, BCHG)))
            ' The join reads both halves in their 2-wide form, so it has to follow both RSet
            ' steps. Joining the raw DataTable values instead would give text of varying length
            ' and shift where the colon lands.
            StrFileA = DataTableCHG(4174, BCHG) & ":" & DataTableCHG(4175, BCHG)
            DataTableCHG(4174, BCHG) = "012345678"
            DataTableCHG(4174, BCHG) = RSet(StrFileA, Len(DataTableCHG(4174, BCHG)))
            DataTableCHG(4176, BCHG) = "01"
            DataTableCHG(4176, BCHG) = RSet(DataTable(4176, BCHG), Len(DataTableCHG(4176, BCHG)))
            DataTableCHG(4177, BCHG) = "01"
            DataTableCHG(4177, BCHG) = RSet(DataTable(4177, BCHG), Len(DataTableCHG(4177, BCHG)))
            StrFileA = DataTableCHG(4176, BCHG) & ":" & DataTableCHG(4177, BCHG)
            DataTableCHG(4176, BCHG) = "012345678"
            DataTableCHG(4176, BCHG) = RSet(StrFileA, Len(DataTableCHG(4176, BCHG)))
            DataTableCHG(4178, BCHG) = "01"
            DataTableCHG(4178, BCHG) = RSet(DataTable(4178, BCHG), Len(DataTableCHG(4178, BCHG)))
            DataTableCHG(4179, BCHG) = "01"
            DataTableCHG(4179, BCHG) = RSet(DataTable(4179, BCHG), Len(DataTableCHG(4179, BCHG)))
            StrFileA = DataTableCHG(4178, BCHG) & ":" & DataTableCHG(4179, BCHG)
            DataTableCHG(4178, BCHG) = "012345678"
            DataTableCHG(4178, BCHG) = RSet(StrFileA, Len(DataTableCHG(4178, BCHG)))
            DataTableCHG(4180, BCHG) = "01"
            DataTableCHG(4180, BCHG) = RSet(DataTable(4180, BCHG), Len(DataTableCHG(4180, BCHG)))
            DataTableCHG(4181, BCHG) = "01"
            DataTableCHG(4181, BCHG) = RSet(DataTable(4181, BCHG), Len(DataTableCHG(4181, BCHG)))
            StrFileA = DataTableCHG(4180, BCHG) & ":" & DataTableCHG(4181, BCHG)
            DataTableCHG(4180, BCHG) = "012345678"
            DataTableCHG(4180, BCHG) = RSet(StrFileA, Len(DataTableCHG(4180, BCHG)))
            DataTableCHG(4182, BCHG) = "01"
            DataTableCHG(4182, BCHG) = RSet(DataTable(4182, BCHG), Len(DataTableCHG(4182, BCHG)))
            DataTableCHG(4183, BCHG) = "01"
            DataTableCHG(4183, BCHG) = RSet(DataTable(4183, BCHG), Len(DataTableCHG(4183, BCHG)))
            StrFileA = DataTableCHG(4182, BCHG) & ":" & DataTableCHG(4183, BCHG)
            DataTableCHG(4182, BCHG) = "012345678"
            DataTableCHG(4182, BCHG) = RSet(StrFileA, Len(DataTableCHG(4182, BCHG)))
            DataTableCHG(4184, BCHG) = "01"
            DataTableCHG(4184, BCHG) = RSet(DataTable(4184, BCHG), Len(DataTableCHG(4184, BCHG)))
            DataTableCHG(4185, BCHG) = "01"
            DataTableCHG(4185, BCHG) = RSet(DataTable(4185, BCHG), Len(DataTableCHG(4185, BCHG)))
            StrFileA = DataTableCHG(4184, BCHG) & ":" & DataTableCHG(4185, BCHG)
            DataTableCHG(4184, BCHG) = "012345678"
            DataTableCHG(4184, BCHG) = RSet(StrFileA, Len(DataTableCHG(4184, BCHG)))
            ' Cell 4331 shares no cell with the time pairs, so filling it after them changes
            ' nothing. It only has to be ready before the first PrintLine reads it.
            DataTableCHG(4331, BCHG) = "01"
            DataTableCHG(4331, BCHG) = RSet(DataTable(4331, BCHG), Len(DataTableCHG(4331, BCHG)))

            ' Row 2 uses the same layout as row 1, with every cell 16 higher: 4186 is 10 wide,
            ' 4187 is 2 wide, 4188 and 4189 are 9 wide, and 4190 to 4201 hold six hour/minute
            ' pairs. Its first column comes from its own cell.
            DataTableCHG(4186, BCHG) = "0123456789"
            ' This branch writes rows 1 and 2 only. Cells of rows 3 to 5 and the codes 4333 to
            ' 4335 are not written here, so they keep whatever an earlier call left in
            ' DataTableCHG. Row 2's block starts at 4186, which is 4170 plus 16.
            DataTableCHG(4186, BCHG) = RSet(DataTable(4186, BCHG), Len(DataTableCHG(4186, BCHG)))
            DataTableCHG(4187, BCHG) = "01"
            ' Cell 4187 is row 2's two-character field at columns 11 and 12, directly under row
            ' 1's 4171. A source of "7" is stored as " 7", and "123" as "12".
            DataTableCHG(4187, BCHG) = RSet(DataTable(4187, BCHG), Len(DataTableCHG(4187, BCHG)))
            DataTableCHG(4188, BCHG) = "012345678"
            ' 4188 prints at columns 18 to 26 under row 1's 4172. 4189, built next, prints at 27
            ' to 35 under 4173. Both are cut or padded to nine characters, so long values cannot
            ' push row 2's later fields out of line.
            DataTableCHG(4188, BCHG) = RSet(DataTable(4188, BCHG), Len(DataTableCHG(4188, BCHG)))
            DataTableCHG(4189, BCHG) = "012345678"
            DataTableCHG(4189, BCHG) = RSet(DataTable(4189, BCHG), Len(DataTableCHG(4189, BCHG)))
            DataTableCHG(4190, BCHG) = "01"
            ' Unlike row 1, row 2's pair cells get no 9-wide pass first. Each hour cell goes
            ' straight from its source value to two characters, and then to the 9-wide time once
            ' the join is done.
            DataTableCHG(4190, BCHG) = RSet(DataTable(4190, BCHG), Len(DataTableCHG(4190, BCHG)))
            DataTableCHG(4191, BCHG) = "01"
            DataTableCHG(4191, BCHG) = RSet(DataTable(4191, BCHG), Len(DataTableCHG(4191, BCHG)))
            ' Same join-then-overwrite order as row 1. The 2-wide hour in 4190 must be read into
            ' StrFileA before 4190 is reset to the 9-wide template.
            StrFileA = DataTableCHG(4190, BCHG) & ":" & DataTableCHG(4191, BCHG)
            DataTableCHG(4190, BCHG) = "012345678"
            DataTableCHG(4190, BCHG) = RSet(StrFileA, Len(DataTableCHG(4190, BCHG)))
            ' Row 2's second time comes from 4192 and 4193 and prints at column 91. Hour "23" with
            ' minute "59" gives four spaces then "23:59".
            DataTableCHG(4192, BCHG) = "01"
            DataTableCHG(4192, BCHG) = RSet(DataTable(4192, BCHG), Len(DataTableCHG(4192, BCHG)))
            DataTableCHG(4193, BCHG) = "01"
            DataTableCHG(4193, BCHG) = RSet(DataTable(4193, BCHG), Len(DataTableCHG(4193, BCHG)))
            StrFileA = DataTableCHG(4192, BCHG) & ":" & DataTableCHG(4193, BCHG)
            DataTableCHG(4192, BCHG) = "012345678"
            DataTableCHG(4192, BCHG) = RSet(StrFileA, Len(DataTableCHG(4192, BCHG)))
            ' Row 2's third time is built from 4194 and 4195 and printed at columns 100 to 108,
            ' under row 1's 4178 time.
            DataTableCHG(4194, BCHG) = "01"
            DataTableCHG(4194, BCHG) = RSet(DataTable(4194, BCHG), Len(DataTableCHG(4194, BCHG)))
            DataTableCHG(4195, BCHG) = "01"
            DataTableCHG(4195, BCHG) = RSet(DataTable(4195, BCHG), Len(DataTableCHG(4195, BCHG)))
            StrFileA = DataTableCHG(4194, BCHG) & ":" & DataTableCHG(4195, BCHG)
            DataTableCHG(4194, BCHG) = "012345678"
            DataTableCHG(4194, BCHG) = RSet(StrFileA, Len(DataTableCHG(4194, BCHG)))
            ' Row 2's fourth time comes from 4196 and 4197. If the hour is "10" and the minute
            ' cell is empty, the join gives "10:  ". The printed time is then four spaces, "10:"
            ' and two trailing spaces.
            DataTableCHG(4196, BCHG) = "01"
            DataTableCHG(4196, BCHG) = RSet(DataTable(4196, BCHG), Len(DataTableCHG(4196, BCHG)))
            DataTableCHG(4197, BCHG) = "01"
            DataTableCHG(4197, BCHG) = RSet(DataTable(4197, BCHG), Len(DataTableCHG(4197, BCHG)))
            StrFileA = DataTableCHG(4196, BCHG) & ":" & DataTableCHG(4197, BCHG)
            DataTableCHG(4196, BCHG) = "012345678"
            DataTableCHG(4196, BCHG) = RSet(StrFileA, Len(DataTableCHG(4196, BCHG)))
            ' Row 2's fifth time, from 4198 and 4199, is placed at columns 118 to 126, under row
            ' 1's fifth time.
            DataTableCHG(4198, BCHG) = "01"
            DataTableCHG(4198, BCHG) = RSet(DataTable(4198, BCHG), Len(DataTableCHG(4198, BCHG)))
            DataTableCHG(4199, BCHG) = "01"
            DataTableCHG(4199, BCHG) = RSet(DataTable(4199, BCHG), Len(DataTableCHG(4199, BCHG)))
            StrFileA = DataTableCHG(4198, BCHG) & ":" & DataTableCHG(4199, BCHG)
            DataTableCHG(4198, BCHG) = "012345678"
            DataTableCHG(4198, BCHG) = RSet(StrFileA, Len(DataTableCHG(4198, BCHG)))
            ' Row 2's last pair, 4200 and 4201, closes the row at columns 127 to 135. Cell 4201 is
            ' the final cell of row 2's block, 4186 plus 15.
            DataTableCHG(4200, BCHG) = "01"
            DataTableCHG(4200, BCHG) = RSet(DataTable(4200, BCHG), Len(DataTableCHG(4200, BCHG)))
            DataTableCHG(4201, BCHG) = "01"
            DataTableCHG(4201, BCHG) = RSet(DataTable(4201, BCHG), Len(DataTableCHG(4201, BCHG)))
            StrFileA = DataTableCHG(4200, BCHG) & ":" & DataTableCHG(4201, BCHG)
            DataTableCHG(4200, BCHG) = "012345678"
            DataTableCHG(4200, BCHG) = RSet(StrFileA, Len(DataTableCHG(4200, BCHG)))
            ' This is row 2's own 2-wide code. It prints in the same column 16 slot as the 4331
            ' code in row 1.
            DataTableCHG(4332, BCHG) = "01"
            DataTableCHG(4332, BCHG) = RSet(DataTable(4332, BCHG), Len(DataTableCHG(4332, BCHG)))
            ' Rows are written in row order, one PrintLine each. Row 1 here is laid out exactly as
            ' in type A.
            PrintLine(1, _
                    DataTableCHG(4170, BCHG), TAB(11), _
                    DataTableCHG(4171, BCHG), TAB(16), _
                    DataTableCHG(4331, BCHG), TAB(18), _
                    DataTableCHG(4172, BCHG), TAB(27), _
                    DataTableCHG(4173, BCHG), TAB(82), _
                    DataTableCHG(4174, BCHG), TAB(91), _
                    DataTableCHG(4176, BCHG), TAB(100), _
                    DataTableCHG(4178, BCHG), TAB(109), _
                    DataTableCHG(4180, BCHG), TAB(118), _
                    DataTableCHG(4182, BCHG), TAB(127), _
                    DataTableCHG(4184, BCHG) _
            )
            ' Row 2 uses the same TAB stops as row 1, so its columns line up under row 1's. Only
            ' the even cells of the pairs (4190 to 4200) print, as joined times.
            PrintLine(1, _
                    DataTableCHG(4186, BCHG), TAB(11), _
                    DataTableCHG(4187, BCHG), TAB(16), _
                    DataTableCHG(4332, BCHG), TAB(18), _
                    DataTableCHG(4188, BCHG), TAB(27), _
                    DataTableCHG(4189, BCHG), TAB(82), _
                    DataTableCHG(4190, BCHG), TAB(91), _
                    DataTableCHG(4192, BCHG), TAB(100), _
                    DataTableCHG(4194, BCHG), TAB(109), _
                    DataTableCHG(4196, BCHG), TAB(118), _
                    DataTableCHG(4198, BCHG), TAB(127), _
                    DataTableCHG(4200, BCHG) _
            )
        ElseIf DataTable(4330, BCHG) = "3" Then
            'Ｃタイプ
            DataTableCHG(4170, BCHG) = "0123456789"
            ' Type C fills row 1 exactly as type B does.
            DataTableCHG(4170, BCHG) = RSet(DataTable(4170, BCHG), Len(DataTableCHG(4170, BCHG)))
            ' Type C starts again from DataTable for row 1 and reuses nothing already in
            ' DataTableCHG, because every branch rebuilds each row it prints. Even if an earlier
            ' call already formatted row 1, its cells are overwritten here with values from the
            ' current record.
            DataTableCHG(4171, BCHG) = "01"
            DataTableCHG(4171, BCHG) = RSet(DataTable(4171, BCHG), Len(DataTableCHG(4171, BCHG)))
            ' The two nine-character fields of row 1 are built here exactly as in types A and B,
            ' from 4172 and 4173.
            DataTableCHG(4172, BCHG) = "012345678"
            DataTableCHG(4172, BCHG) = RSet(DataTable(4172, BCHG), Len(DataTableCHG(4172, BCHG)))
            DataTableCHG(4173, BCHG) = "012345678"
            DataTableCHG(4173, BCHG) = RSet(DataTable(4173, BCHG), Len(DataTableCHG(4173, BCHG)))
            DataTableCHG(4174, BCHG) = "012345678"
            DataTableCHG(4174, BCHG) = RSet(DataTable(4174, BCHG), Len(DataTableCHG(4174, BCHG)))
            DataTableCHG(4175, BCHG) = "012345678"
            DataTableCHG(4175, BCHG) = RSet(DataTable(4175, BCHG), Len(DataTableCHG(4175, BCHG)))
            DataTableCHG(4176, BCHG) = "012345678"
            DataTableCHG(4176, BCHG) = RSet(DataTable(4176, BCHG), Len(DataTableCHG(4176, BCHG)))
            DataTableCHG(4177, BCHG) = "012345678"
            DataTableCHG(4177, BCHG) = RSet(DataTable(4177, BCHG), Len(DataTableCHG(4177, BCHG)))
            DataTableCHG(4178, BCHG) = "01"
            DataTableCHG(4178, BCHG) = RSet(DataTable(4178, BCHG), Len(DataTableCHG(4178, BCHG)))

            ' Row 1's six time pairs are the same cells in every branch, 4174/4175 through
            ' 4184/4185. Each pair runs the same four steps: hour to two characters, minute to two
            ' characters, join into StrFileA, then widen the hour cell to nine.
            DataTableCHG(4174, BCHG) = "01"
            DataTableCHG(4174, BCHG) = RSet(DataTable(4174, BCHG), Len(DataTableCHG(4174, BCHG)))
            DataTableCHG(4175, BCHG) = "01"
            DataTableCHG(4175, BCHG) = RSet(DataTable(4175, BCHG), Len(DataTableCHG(4175, BCHG)))
            StrFileA = DataTableCHG(4174, BCHG) & ":" & DataTableCHG(4175, BCHG)
            DataTableCHG(4174, BCHG) = "012345678"
            DataTableCHG(4174, BCHG) = RSet(StrFileA, Len(DataTableCHG(4174, BCHG)))
            DataTableCHG(4176, BCHG) = "01"
            DataTableCHG(4176, BCHG) = RSet(DataTable(4176, BCHG), Len(DataTableCHG(4176, BCHG)))
            DataTableCHG(4177, BCHG) = "01"
            DataTableCHG(4177, BCHG) = RSet(DataTable(4177, BCHG), Len(DataTableCHG(4177, BCHG)))
            StrFileA = DataTableCHG(4176, BCHG) & ":" & DataTableCHG(4177, BCHG)
            DataTableCHG(4176, BCHG) = "012345678"
            DataTableCHG(4176, BCHG) = RSet(StrFileA, Len(DataTableCHG(4176, BCHG)))
            DataTableCHG(4178, BCHG) = "01"
            DataTableCHG(4178, BCHG) = RSet(DataTable(4178, BCHG), Len(DataTableCHG(4178, BCHG)))
            DataTableCHG(4179, BCHG) = "01"
            DataTableCHG(4179, BCHG) = RSet(DataTable(4179, BCHG), Len(DataTableCHG(4179, BCHG)))
            StrFileA = DataTableCHG(4178, BCHG) & ":" & DataTableCHG(4179, BCHG)
            DataTableCHG(4178, BCHG) = "012345678"
            DataTableCHG(4178, BCHG) = RSet(StrFileA, Len(DataTableCHG(4178, BCHG)))
            DataTableCHG(4180, BCHG) = "01"
            DataTableCHG(4180, BCHG) = RSet(DataTable(4180, BCHG), Len(DataTableCHG(4180, BCHG)))
            DataTableCHG(4181, BCHG) = "01"
            DataTableCHG(4181, BCHG) = RSet(DataTable(4181, BCHG), Len(DataTableCHG(4181, BCHG)))
            StrFileA = DataTableCHG(4180, BCHG) & ":" & DataTableCHG(4181, BCHG)
            DataTableCHG(4180, BCHG) = "012345678"
            DataTableCHG(4180, BCHG) = RSet(StrFileA, Len(DataTableCHG(4180, BCHG)))
            DataTableCHG(4182, BCHG) = "01"
            DataTableCHG(4182, BCHG) = RSet(DataTable(4182, BCHG), Len(DataTableCHG(4182, BCHG)))
            DataTableCHG(4183, BCHG) = "01"
            DataTableCHG(4183, BCHG) = RSet(DataTable(4183, BCHG), Len(DataTableCHG(4183, BCHG)))
            StrFileA = DataTableCHG(4182, BCHG) & ":" & DataTableCHG(4183, BCHG)
            DataTableCHG(4182, BCHG) = "012345678"
            DataTableCHG(4182, BCHG) = RSet(StrFileA, Len(DataTableCHG(4182, BCHG)))
            DataTableCHG(4184, BCHG) = "01"
            DataTableCHG(4184, BCHG) = RSet(DataTable(4184, BCHG), Len(DataTableCHG(4184, BCHG)))
            DataTableCHG(4185, BCHG) = "01"
            DataTableCHG(4185, BCHG) = RSet(DataTable(4185, BCHG), Len(DataTableCHG(4185, BCHG)))
            StrFileA = DataTableCHG(4184, BCHG) & ":" & DataTableCHG(4185, BCHG)
            DataTableCHG(4184, BCHG) = "012345678"
            DataTableCHG(4184, BCHG) = RSet(StrFileA, Len(DataTableCHG(4184, BCHG)))
            DataTableCHG(4331, BCHG) = "01"
            DataTableCHG(4331, BCHG) = RSet(DataTable(4331, BCHG), Len(DataTableCHG(4331, BCHG)))

            ' Row 2 is rebuilt with the same cells and widths as in type B.
            DataTableCHG(4186, BCHG) = "0123456789"
            ' Row 2's cells again start at 4186. With the 16-cell spacing, cell 4186 plus n in row
            ' 2 plays the same part as cell 4170 plus n in row 1, for every n from 0 to 15.
            DataTableCHG(4186, BCHG) = RSet(DataTable(4186, BCHG), Len(DataTableCHG(4186, BCHG)))
            DataTableCHG(4187, BCHG) = "01"
            DataTableCHG(4187, BCHG) = RSet(DataTable(4187, BCHG), Len(DataTableCHG(4187, BCHG)))
            DataTableCHG(4188, BCHG) = "012345678"
            DataTableCHG(4188, BCHG) = RSet(DataTable(4188, BCHG), Len(DataTableCHG(4188, BCHG)))
            DataTableCHG(4189, BCHG) = "012345678"
            DataTableCHG(4189, BCHG) = RSet(DataTable(4189, BCHG), Len(DataTableCHG(4189, BCHG)))
            DataTableCHG(4190, BCHG) = "01"
            DataTableCHG(4190, BCHG) = RSet(DataTable(4190, BCHG), Len(DataTableCHG(4190, BCHG)))
            DataTableCHG(4191, BCHG) = "01"
            DataTableCHG(4191, BCHG) = RSet(DataTable(4191, BCHG), Len(DataTableCHG(4191, BCHG)))
            StrFileA = DataTableCHG(4190, BCHG) & ":" & DataTableCHG(4191, BCHG)
            DataTableCHG(4190, BCHG) = "012345678"
            DataTableCHG(4190, BCHG) = RSet(StrFileA, Len(DataTableCHG(4190, BCHG)))
            DataTableCHG(4192, BCHG) = "01"
            DataTableCHG(4192, BCHG) = RSet(DataTable(4192, BCHG), Len(DataTableCHG(4192, BCHG)))
            DataTableCHG(4193, BCHG) = "01"
            DataTableCHG(4193, BCHG) = RSet(DataTable(4193, BCHG), Len(DataTableCHG(4193, BCHG)))
            StrFileA = DataTableCHG(4192, BCHG) & ":" & DataTableCHG(4193, BCHG)
            DataTableCHG(4192, BCHG) = "012345678"
            DataTableCHG(4192, BCHG) = RSet(StrFileA, Len(DataTableCHG(4192, BCHG)))
            DataTableCHG(4194, BCHG) = "01"
            DataTableCHG(4194, BCHG) = RSet(DataTable(4194, BCHG), Len(DataTableCHG(4194, BCHG)))
            DataTableCHG(4195, BCHG) = "01"
            DataTableCHG(4195, BCHG) = RSet(DataTable(4195, BCHG), Len(DataTableCHG(4195, BCHG)))
            StrFileA = DataTableCHG(4194, BCHG) & ":" & DataTableCHG(4195, BCHG)
            DataTableCHG(4194, BCHG) = "012345678"
            DataTableCHG(4194, BCHG) = RSet(StrFileA, Len(DataTableCHG(4194, BCHG)))
            DataTableCHG(4196, BCHG) = "01"
            DataTableCHG(4196, BCHG) = RSet(DataTable(4196, BCHG), Len(DataTableCHG(4196, BCHG)))
            DataTableCHG(4197, BCHG) = "01"
            DataTableCHG(4197, BCHG) = RSet(DataTable(4197, BCHG), Len(DataTableCHG(4197, BCHG)))
            StrFileA = DataTableCHG(4196, BCHG) & ":" & DataTableCHG(4197, BCHG)
            DataTableCHG(4196, BCHG) = "012345678"
            DataTableCHG(4196, BCHG) = RSet(StrFileA, Len(DataTableCHG(4196, BCHG)))
            DataTableCHG(4198, BCHG) = "01"
            DataTableCHG(4198, BCHG) = RSet(DataTable(4198, BCHG), Len(DataTableCHG(4198, BCHG)))
            DataTableCHG(4199, BCHG) = "01"
            DataTableCHG(4199, BCHG) = RSet(DataTable(4199, BCHG), Len(DataTableCHG(4199, BCHG)))
            StrFileA = DataTableCHG(4198, BCHG) & ":" & DataTableCHG(4199, BCHG)
            DataTableCHG(4198, BCHG) = "012345678"
            DataTableCHG(4198, BCHG) = RSet(StrFileA, Len(DataTableCHG(4198, BCHG)))
            DataTableCHG(4200, BCHG) = "01"
            DataTableCHG(4200, BCHG) = RSet(DataTable(4200, BCHG), Len(DataTableCHG(4200, BCHG)))
            DataTableCHG(4201, BCHG) = "01"
            DataTableCHG(4201, BCHG) = RSet(DataTable(4201, BCHG), Len(DataTableCHG(4201, BCHG)))
            StrFileA = DataTableCHG(4200, BCHG) & ":" & DataTableCHG(4201, BCHG)
            DataTableCHG(4200, BCHG) = "012345678"
            DataTableCHG(4200, BCHG) = RSet(StrFileA, Len(DataTableCHG(4200, BCHG)))
            DataTableCHG(4332, BCHG) = "01"
            DataTableCHG(4332, BCHG) = RSet(DataTable(4332, BCHG), Len(DataTableCHG(4332, BCHG)))

            ' Row 3 starts at 4202, 16 past row 2. Its layout is 10, 2, 9 and 9 wide, then six
            ' pairs from 4206/4207 to 4216/4217.
            DataTableCHG(4202, BCHG) = "0123456789"
            ' Row 3's first field comes from 4202, which is 4170 plus 32, and fills columns 1 to
            ' 10. A source of "12345678901" would print as "1234567890".
            DataTableCHG(4202, BCHG) = RSet(DataTable(4202, BCHG), Len(DataTableCHG(4202, BCHG)))
            DataTableCHG(4203, BCHG) = "01"
            ' Cell 4203 is row 3's two-character field at columns 11 and 12, under 4171 and 4187.
            DataTableCHG(4203, BCHG) = RSet(DataTable(4203, BCHG), Len(DataTableCHG(4203, BCHG)))
            DataTableCHG(4204, BCHG) = "012345678"
            ' 4204 and 4205 are row 3's two nine-character fields. They print at columns 18 and 27
            ' under the matching fields of rows 1 and 2.
            DataTableCHG(4204, BCHG) = RSet(DataTable(4204, BCHG), Len(DataTableCHG(4204, BCHG)))
            DataTableCHG(4205, BCHG) = "012345678"
            DataTableCHG(4205, BCHG) = RSet(DataTable(4205, BCHG), Len(DataTableCHG(4205, BCHG)))
            DataTableCHG(4206, BCHG) = "01"
            ' Row 3's hour and minute for its first time sit at offsets 4 and 5 of its block, 4206
            ' and 4207. Its code is kept outside the block, in 4333.
            DataTableCHG(4206, BCHG) = RSet(DataTable(4206, BCHG), Len(DataTableCHG(4206, BCHG)))
            DataTableCHG(4207, BCHG) = "01"
            DataTableCHG(4207, BCHG) = RSet(DataTable(4207, BCHG), Len(DataTableCHG(4207, BCHG)))
            ' The hour in 4206 is joined with the minute in 4207 before 4206 is widened to 9. As
            ' with every pair, the minute cell is left 2 wide and is not printed.
            StrFileA = DataTableCHG(4206, BCHG) & ":" & DataTableCHG(4207, BCHG)
            DataTableCHG(4206, BCHG) = "012345678"
            DataTableCHG(4206, BCHG) = RSet(StrFileA, Len(DataTableCHG(4206, BCHG)))
            ' Row 3's second time, from 4208 and 4209, prints at column 91.
            DataTableCHG(4208, BCHG) = "01"
            DataTableCHG(4208, BCHG) = RSet(DataTable(4208, BCHG), Len(DataTableCHG(4208, BCHG)))
            DataTableCHG(4209, BCHG) = "01"
            DataTableCHG(4209, BCHG) = RSet(DataTable(4209, BCHG), Len(DataTableCHG(4209, BCHG)))
            StrFileA = DataTableCHG(4208, BCHG) & ":" & DataTableCHG(4209, BCHG)
            DataTableCHG(4208, BCHG) = "012345678"
            DataTableCHG(4208, BCHG) = RSet(StrFileA, Len(DataTableCHG(4208, BCHG)))
            ' Row 3's third time, from 4210 and 4211, prints at column 100. Hour "00" with minute
            ' "00" keeps its zeros and prints as four spaces then "00:00".
            DataTableCHG(4210, BCHG) = "01"
            DataTableCHG(4210, BCHG) = RSet(DataTable(4210, BCHG), Len(DataTableCHG(4210, BCHG)))
            DataTableCHG(4211, BCHG) = "01"
            DataTableCHG(4211, BCHG) = RSet(DataTable(4211, BCHG), Len(DataTableCHG(4211, BCHG)))
            StrFileA = DataTableCHG(4210, BCHG) & ":" & DataTableCHG(4211, BCHG)
            DataTableCHG(4210, BCHG) = "012345678"
            DataTableCHG(4210, BCHG) = RSet(StrFileA, Len(DataTableCHG(4210, BCHG)))
            ' Row 3's fourth time comes from 4212 and 4213 and fills columns 109 to 117.
            DataTableCHG(4212, BCHG) = "01"
            DataTableCHG(4212, BCHG) = RSet(DataTable(4212, BCHG), Len(DataTableCHG(4212, BCHG)))
            DataTableCHG(4213, BCHG) = "01"
            DataTableCHG(4213, BCHG) = RSet(DataTable(4213, BCHG), Len(DataTableCHG(4213, BCHG)))
            StrFileA = DataTableCHG(4212, BCHG) & ":" & DataTableCHG(4213, BCHG)
            DataTableCHG(4212, BCHG) = "012345678"
            DataTableCHG(4212, BCHG) = RSet(StrFileA, Len(DataTableCHG(4212, BCHG)))
            ' Row 3's fifth time, from 4214 and 4215, goes at column 118.
            DataTableCHG(4214, BCHG) = "01"
            DataTableCHG(4214, BCHG) = RSet(DataTable(4214, BCHG), Len(DataTableCHG(4214, BCHG)))
            DataTableCHG(4215, BCHG) = "01"
            DataTableCHG(4215, BCHG) = RSet(DataTable(4215, BCHG), Len(DataTableCHG(4215, BCHG)))
            StrFileA = DataTableCHG(4214, BCHG) & ":" & DataTableCHG(4215, BCHG)
            DataTableCHG(4214, BCHG) = "012345678"
            DataTableCHG(4214, BCHG) = RSet(StrFileA, Len(DataTableCHG(4214, BCHG)))
            ' Row 3's last pair is 4216 and 4217. Cell 4217, which is 4202 plus 15, is the last
            ' cell of row 3's block and is read only for its minute.
            DataTableCHG(4216, BCHG) = "01"
            DataTableCHG(4216, BCHG) = RSet(DataTable(4216, BCHG), Len(DataTableCHG(4216, BCHG)))
            DataTableCHG(4217, BCHG) = "01"
            DataTableCHG(4217, BCHG) = RSet(DataTable(4217, BCHG), Len(DataTableCHG(4217, BCHG)))
            StrFileA = DataTableCHG(4216, BCHG) & ":" & DataTableCHG(4217, BCHG)
            DataTableCHG(4216, BCHG) = "012345678"
            DataTableCHG(4216, BCHG) = RSet(StrFileA, Len(DataTableCHG(4216, BCHG)))
            ' This is row 3's 2-wide code, printed at column 16 of the third row.
            DataTableCHG(4333, BCHG) = "01"
            ' The code cells run 4331 to 4335 for rows 1 to 5, so row 3's code is 4330 plus 3. It
            ' sits next to the type code, not inside row 3's block.
            DataTableCHG(4333, BCHG) = RSet(DataTable(4333, BCHG), Len(DataTableCHG(4333, BCHG)))
            ' Three rows are written in order. Rows 1 and 2 match type B's output line for line.
            PrintLine(1, _
                    DataTableCHG(4170, BCHG), TAB(11), _
                    DataTableCHG(4171, BCHG), TAB(16), _
                    DataTableCHG(4331, BCHG), TAB(18), _
                    DataTableCHG(4172, BCHG), TAB(27), _
                    DataTableCHG(4173, BCHG), TAB(82), _
                    DataTableCHG(4174, BCHG), TAB(91), _
                    DataTableCHG(4176, BCHG), TAB(100), _
                    DataTableCHG(4178, BCHG), TAB(109), _
                    DataTableCHG(4180, BCHG), TAB(118), _
                    DataTableCHG(4182, BCHG), TAB(127), _
                    DataTableCHG(4184, BCHG) _
            )
            ' If row 2's source cells are all empty, this still writes a line: spaces up to column
            ' 81, then six times, each shown as six spaces, a colon and two spaces. The number of
            ' rows depends only on the type code, never on whether a row holds data.
            PrintLine(1, _
                    DataTableCHG(4186, BCHG), TAB(11), _
                    DataTableCHG(4187, BCHG), TAB(16), _
                    DataTableCHG(4332, BCHG), TAB(18), _
                    DataTableCHG(4188, BCHG), TAB(27), _
                    DataTableCHG(4189, BCHG), TAB(82), _
                    DataTableCHG(4190, BCHG), TAB(91), _
                    DataTableCHG(4192, BCHG), TAB(100), _
                    DataTableCHG(4194, BCHG), TAB(109), _
                    DataTableCHG(4196, BCHG), TAB(118), _
                    DataTableCHG(4198, BCHG), TAB(127), _
                    DataTableCHG(4200, BCHG) _
            )
            ' Row 3 uses the same column stops as rows 1 and 2.
            PrintLine(1, _
                    DataTableCHG(4202, BCHG), TAB(11), _
                    DataTableCHG(4203, BCHG), TAB(16), _
                    DataTableCHG(4333, BCHG), TAB(18), _
                    DataTableCHG(4204, BCHG), TAB(27), _
                    DataTableCHG(4205, BCHG), TAB(82), _
                    DataTableCHG(4206, BCHG), TAB(91), _
                    DataTableCHG(4208, BCHG), TAB(100), _
                    DataTableCHG(4210, BCHG), TAB(109), _
                    DataTableCHG(4212, BCHG), TAB(118), _
                    DataTableCHG(4214, BCHG), TAB(127), _
                    DataTableCHG(4216, BCHG) _
            )
        ElseIf DataTable(4330, BCHG) = "4" Then
            'Ｄタイプ
            DataTableCHG(4170, BCHG) = "0123456789"
            ' Type D repeats type C's rows 1 to 3 and adds a fourth row.
            DataTableCHG(4170, BCHG) = RSet(DataTable(4170, BCHG), Len(DataTableCHG(4170, BCHG)))
            ' Type D rebuilds rows 1 to 3 with the same steps as type C before adding row 4. A
            ' record of this type always gives four lines, and the first three are laid out
            ' exactly as in the lower types.
            DataTableCHG(4171, BCHG) = "01"
            DataTableCHG(4171, BCHG) = RSet(DataTable(4171, BCHG), Len(DataTableCHG(4171, BCHG)))
            DataTableCHG(4172, BCHG) = "012345678"
            DataTableCHG(4172, BCHG) = RSet(DataTable(4172, BCHG), Len(DataTableCHG(4172, BCHG)))
            DataTableCHG(4173, BCHG) = "012345678"
            DataTableCHG(4173, BCHG) = RSet(DataTable(4173, BCHG), Len(DataTableCHG(4173, BCHG)))
            DataTableCHG(4174, BCHG) = "012345678"
            DataTableCHG(4174, BCHG) = RSet(DataTable(4174, BCHG), Len(DataTableCHG(4174, BCHG)))
            DataTableCHG(4175, BCHG) = "012345678"
            DataTableCHG(4175, BCHG) = RSet(DataTable(4175, BCHG), Len(DataTableCHG(4175, BCHG)))
            DataTableCHG(4176, BCHG) = "012345678"
            DataTableCHG(4176, BCHG) = RSet(DataTable(4176, BCHG), Len(DataTableCHG(4176, BCHG)))
            DataTableCHG(4177, BCHG) = "012345678"
            DataTableCHG(4177, BCHG) = RSet(DataTable(4177, BCHG), Len(DataTableCHG(4177, BCHG)))
            DataTableCHG(4178, BCHG) = "01"
            DataTableCHG(4178, BCHG) = RSet(DataTable(4178, BCHG), Len(DataTableCHG(4178, BCHG)))

            ' Row 1's time pairs once more. For example, hour "6" and minute "30" give " 6:30",
            ' printed as five spaces then "6:30" at columns 82 to 90.
            DataTableCHG(4174, BCHG) = "01"
            DataTableCHG(4174, BCHG) = RSet(DataTable(4174, BCHG), Len(DataTableCHG(4174, BCHG)))
            DataTableCHG(4175, BCHG) = "01"
            DataTableCHG(4175, BCHG) = RSet(DataTable(4175, BCHG), Len(DataTableCHG(4175, BCHG)))
            StrFileA = DataTableCHG(4174, BCHG) & ":" & DataTableCHG(4175, BCHG)
            DataTableCHG(4174, BCHG) = "012345678"
            DataTableCHG(4174, BCHG) = RSet(StrFileA, Len(DataTableCHG(4174, BCHG)))
            DataTableCHG(4176, BCHG) = "01"
            DataTableCHG(4176, BCHG) = RSet(DataTable(4176, BCHG), Len(DataTableCHG(4176, BCHG)))
            DataTableCHG(4177, BCHG) = "01"
            DataTableCHG(4177, BCHG) = RSet(DataTable(4177, BCHG), Len(DataTableCHG(4177, BCHG)))
            StrFileA = DataTableCHG(4176, BCHG) & ":" & DataTableCHG(4177, BCHG)
            DataTableCHG(4176, BCHG) = "012345678"
            DataTableCHG(4176, BCHG) = RSet(StrFileA, Len(DataTableCHG(4176, BCHG)))
            DataTableCHG(4178, BCHG) = "01"
            DataTableCHG(4178, BCHG) = RSet(DataTable(4178, BCHG), Len(DataTableCHG(4178, BCHG)))
            DataTableCHG(4179, BCHG) = "01"
            DataTableCHG(4179, BCHG) = RSet(DataTable(4179, BCHG), Len(DataTableCHG(4179, BCHG)))
            StrFileA = DataTableCHG(4178, BCHG) & ":" & DataTableCHG(4179, BCHG)
            DataTableCHG(4178, BCHG) = "012345678"
            DataTableCHG(4178, BCHG) = RSet(StrFileA, Len(DataTableCHG(4178, BCHG)))
            DataTableCHG(4180, BCHG) = "01"
            DataTableCHG(4180, BCHG) = RSet(DataTable(4180, BCHG), Len(DataTableCHG(4180, BCHG)))
            DataTableCHG(4181, BCHG) = "01"
            DataTableCHG(4181, BCHG) = RSet(DataTable(4181, BCHG), Len(DataTableCHG(4181, BCHG)))
            StrFileA = DataTableCHG(4180, BCHG) & ":" & DataTableCHG(4181, BCHG)
            DataTableCHG(4180, BCHG) = "012345678"
            DataTableCHG(4180, BCHG) = RSet(StrFileA, Len(DataTableCHG(4180, BCHG)))
            DataTableCHG(4182, BCHG) = "01"
            DataTableCHG(4182, BCHG) = RSet(DataTable(4182, BCHG), Len(DataTableCHG(4182, BCHG)))
            DataTableCHG(4183, BCHG) = "01"
            DataTableCHG(4183, BCHG) = RSet(DataTable(4183, BCHG), Len(DataTableCHG(4183, BCHG)))
            StrFileA = DataTableCHG(4182, BCHG) & ":" & DataTableCHG(4183, BCHG)
            DataTableCHG(4182, BCHG) = "012345678"
            DataTableCHG(4182, BCHG) = RSet(StrFileA, Len(DataTableCHG(4182, BCHG)))
            DataTableCHG(4184, BCHG) = "01"
            DataTableCHG(4184, BCHG) = RSet(DataTable(4184, BCHG), Len(DataTableCHG(4184, BCHG)))
            DataTableCHG(4185, BCHG) = "01"
            DataTableCHG(4185, BCHG) = RSet(DataTable(4185, BCHG), Len(DataTableCHG(4185, BCHG)))
            StrFileA = DataTableCHG(4184, BCHG) & ":" & DataTableCHG(4185, BCHG)
            DataTableCHG(4184, BCHG) = "012345678"
            DataTableCHG(4184, BCHG) = RSet(StrFileA, Len(DataTableCHG(4184, BCHG)))
            DataTableCHG(4331, BCHG) = "01"
            DataTableCHG(4331, BCHG) = RSet(DataTable(4331, BCHG), Len(DataTableCHG(4331, BCHG)))

            ' Row 2 again, unchanged from types B and C.
            DataTableCHG(4186, BCHG) = "0123456789"
            ' Row 2 reads from the same source cells, 4186 to 4201 and 4332, as in types B and C.
            DataTableCHG(4186, BCHG) = RSet(DataTable(4186, BCHG), Len(DataTableCHG(4186, BCHG)))
            DataTableCHG(4187, BCHG) = "01"
            DataTableCHG(4187, BCHG) = RSet(DataTable(4187, BCHG), Len(DataTableCHG(4187, BCHG)))
            DataTableCHG(4188, BCHG) = "012345678"
            DataTableCHG(4188, BCHG) = RSet(DataTable(4188, BCHG), Len(DataTableCHG(4188, BCHG)))
            DataTableCHG(4189, BCHG) = "012345678"
            DataTableCHG(4189, BCHG) = RSet(DataTable(4189, BCHG), Len(DataTableCHG(4189, BCHG)))
            DataTableCHG(4190, BCHG) = "01"
            DataTableCHG(4190, BCHG) = RSet(DataTable(4190, BCHG), Len(DataTableCHG(4190, BCHG)))
            DataTableCHG(4191, BCHG) = "01"
            DataTableCHG(4191, BCHG) = RSet(DataTable(4191, BCHG), Len(DataTableCHG(4191, BCHG)))
            StrFileA = DataTableCHG(4190, BCHG) & ":" & DataTableCHG(4191, BCHG)
            DataTableCHG(4190, BCHG) = "012345678"
            DataTableCHG(4190, BCHG) = RSet(StrFileA, Len(DataTableCHG(4190, BCHG)))
            DataTableCHG(4192, BCHG) = "01"
            DataTableCHG(4192, BCHG) = RSet(DataTable(4192, BCHG), Len(DataTableCHG(4192, BCHG)))
            DataTableCHG(4193, BCHG) = "01"
            DataTableCHG(4193, BCHG) = RSet(DataTable(4193, BCHG), Len(DataTableCHG(4193, BCHG)))
            StrFileA = DataTableCHG(4192, BCHG) & ":" & DataTableCHG(4193, BCHG)
            DataTableCHG(4192, BCHG) = "012345678"
            DataTableCHG(4192, BCHG) = RSet(StrFileA, Len(DataTableCHG(4192, BCHG)))
            DataTableCHG(4194, BCHG) = "01"
            DataTableCHG(4194, BCHG) = RSet(DataTable(4194, BCHG), Len(DataTableCHG(4194, BCHG)))
            DataTableCHG(4195, BCHG) = "01"
            DataTableCHG(4195, BCHG) = RSet(DataTable(4195, BCHG), Len(DataTableCHG(4195, BCHG)))
            StrFileA = DataTableCHG(4194, BCHG) & ":" & DataTableCHG(4195, BCHG)
            DataTableCHG(4194, BCHG) = "012345678"
            DataTableCHG(4194, BCHG) = RSet(StrFileA, Len(DataTableCHG(4194, BCHG)))
            DataTableCHG(4196, BCHG) = "01"
            DataTableCHG(4196, BCHG) = RSet(DataTable(4196, BCHG), Len(DataTableCHG(4196, BCHG)))
            DataTableCHG(4197, BCHG) = "01"
            DataTableCHG(4197, BCHG) = RSet(DataTable(4197, BCHG), Len(DataTableCHG(4197, BCHG)))
            StrFileA = DataTableCHG(4196, BCHG) & ":" & DataTableCHG(4197, BCHG)
            DataTableCHG(4196, BCHG) = "012345678"
            DataTableCHG(4196, BCHG) = RSet(StrFileA, Len(DataTableCHG(4196, BCHG)))
            DataTableCHG(4198, BCHG) = "01"
            DataTableCHG(4198, BCHG) = RSet(DataTable(4198, BCHG), Len(DataTableCHG(4198, BCHG)))
            DataTableCHG(4199, BCHG) = "01"
            DataTableCHG(4199, BCHG) = RSet(DataTable(4199, BCHG), Len(DataTableCHG(4199, BCHG)))
            StrFileA = DataTableCHG(4198, BCHG) & ":" & DataTableCHG(4199, BCHG)
            DataTableCHG(4198, BCHG) = "012345678"
            DataTableCHG(4198, BCHG) = RSet(StrFileA, Len(DataTableCHG(4198, BCHG)))
            DataTableCHG(4200, BCHG) = "01"
            DataTableCHG(4200, BCHG) = RSet(DataTable(4200, BCHG), Len(DataTableCHG(4200, BCHG)))
            DataTableCHG(4201, BCHG) = "01"
            DataTableCHG(4201, BCHG) = RSet(DataTable(4201, BCHG), Len(DataTableCHG(4201, BCHG)))
            StrFileA = DataTableCHG(4200, BCHG) & ":" & DataTableCHG(4201, BCHG)
            DataTableCHG(4200, BCHG) = "012345678"
            DataTableCHG(4200, BCHG) = RSet(StrFileA, Len(DataTableCHG(4200, BCHG)))
            DataTableCHG(4332, BCHG) = "01"
            DataTableCHG(4332, BCHG) = RSet(DataTable(4332, BCHG), Len(DataTableCHG(4332, BCHG)))

            ' Row 3 again, unchanged from type C.
            DataTableCHG(4202, BCHG) = "0123456789"
            ' Row 3 is rebuilt from 4202 to 4217 and 4333, the same cells type C uses.
            DataTableCHG(4202, BCHG) = RSet(DataTable(4202, BCHG), Len(DataTableCHG(4202, BCHG)))
            DataTableCHG(4203, BCHG) = "01"
            DataTableCHG(4203, BCHG) = RSet(DataTable(4203, BCHG), Len(DataTableCHG(4203, BCHG)))
            DataTableCHG(4204, BCHG) = "012345678"
            DataTableCHG(4204, BCHG) = RSet(DataTable(4204, BCHG), Len(DataTableCHG(4204, BCHG)))
            DataTableCHG(4205, BCHG) = "012345678"
            DataTableCHG(4205, BCHG) = RSet(DataTable(4205, BCHG), Len(DataTableCHG(4205, BCHG)))
            DataTableCHG(4206, BCHG) = "01"
            DataTableCHG(4206, BCHG) = RSet(DataTable(4206, BCHG), Len(DataTableCHG(4206, BCHG)))
            DataTableCHG(4207, BCHG) = "01"
            DataTableCHG(4207, BCHG) = RSet(DataTable(4207, BCHG), Len(DataTableCHG(4207, BCHG)))
            StrFileA = DataTableCHG(4206, BCHG) & ":" & DataTableCHG(4207, BCHG)
            DataTableCHG(4206, BCHG) = "012345678"
            DataTableCHG(4206, BCHG) = RSet(StrFileA, Len(DataTableCHG(4206, BCHG)))
            DataTableCHG(4208, BCHG) = "01"
            DataTableCHG(4208, BCHG) = RSet(DataTable(4208, BCHG), Len(DataTableCHG(4208, BCHG)))
            DataTableCHG(4209, BCHG) = "01"
            DataTableCHG(4209, BCHG) = RSet(DataTable(4209, BCHG), Len(DataTableCHG(4209, BCHG)))
            StrFileA = DataTableCHG(4208, BCHG) & ":" & DataTableCHG(4209, BCHG)
            DataTableCHG(4208, BCHG) = "012345678"
            DataTableCHG(4208, BCHG) = RSet(StrFileA, Len(DataTableCHG(4208, BCHG)))
            DataTableCHG(4210, BCHG) = "01"
            DataTableCHG(4210, BCHG) = RSet(DataTable(4210, BCHG), Len(DataTableCHG(4210, BCHG)))
            DataTableCHG(4211, BCHG) = "01"
            DataTableCHG(4211, BCHG) = RSet(DataTable(4211, BCHG), Len(DataTableCHG(4211, BCHG)))
            StrFileA = DataTableCHG(4210, BCHG) & ":" & DataTableCHG(4211, BCHG)
            DataTableCHG(4210, BCHG) = "012345678"
            DataTableCHG(4210, BCHG) = RSet(StrFileA, Len(DataTableCHG(4210, BCHG)))
            DataTableCHG(4212, BCHG) = "01"
            DataTableCHG(4212, BCHG) = RSet(DataTable(4212, BCHG), Len(DataTableCHG(4212, BCHG)))
            DataTableCHG(4213, BCHG) = "01"
            DataTableCHG(4213, BCHG) = RSet(DataTable(4213, BCHG), Len(DataTableCHG(4213, BCHG)))
            StrFileA = DataTableCHG(4212, BCHG) & ":" & DataTableCHG(4213, BCHG)
            DataTableCHG(4212, BCHG) = "012345678"
            DataTableCHG(4212, BCHG) = RSet(StrFileA, Len(DataTableCHG(4212, BCHG)))
            DataTableCHG(4214, BCHG) = "01"
            DataTableCHG(4214, BCHG) = RSet(DataTable(4214, BCHG), Len(DataTableCHG(4214, BCHG)))
            DataTableCHG(4215, BCHG) = "01"
            DataTableCHG(4215, BCHG) = RSet(DataTable(4215, BCHG), Len(DataTableCHG(4215, BCHG)))
            StrFileA = DataTableCHG(4214, BCHG) & ":" & DataTableCHG(4215, BCHG)
            DataTableCHG(4214, BCHG) = "012345678"
            DataTableCHG(4214, BCHG) = RSet(StrFileA, Len(DataTableCHG(4214, BCHG)))
            DataTableCHG(4216, BCHG) = "01"
            DataTableCHG(4216, BCHG) = RSet(DataTable(4216, BCHG), Len(DataTableCHG(4216, BCHG)))
            DataTableCHG(4217, BCHG) = "01"
            DataTableCHG(4217, BCHG) = RSet(DataTable(4217, BCHG), Len(DataTableCHG(4217, BCHG)))
            StrFileA = DataTableCHG(4216, BCHG) & ":" & DataTableCHG(4217, BCHG)
            DataTableCHG(4216, BCHG) = "012345678"
            DataTableCHG(4216, BCHG) = RSet(StrFileA, Len(DataTableCHG(4216, BCHG)))
            DataTableCHG(4333, BCHG) = "01"
            DataTableCHG(4333, BCHG) = RSet(DataTable(4333, BCHG), Len(DataTableCHG(4333, BCHG)))

            ' Row 4 starts at 4218. The widths follow the same 16-cell pattern, with pairs from
            ' 4222/4223 to 4232/4233.
            DataTableCHG(4218, BCHG) = "0123456789"
            ' Row 4 begins at 4218, which is 4170 plus 3 times 16. Its first field prints at
            ' columns 1 to 10 like every other row's.
            DataTableCHG(4218, BCHG) = RSet(DataTable(4218, BCHG), Len(DataTableCHG(4218, BCHG)))
            DataTableCHG(4219, BCHG) = "01"
            ' Cell 4219 is row 4's two-character field at columns 11 and 12.
            DataTableCHG(4219, BCHG) = RSet(DataTable(4219, BCHG), Len(DataTableCHG(4219, BCHG)))
            DataTableCHG(4220, BCHG) = "012345678"
            ' 4220 and 4221 are row 4's nine-character fields, printed at columns 18 to 26 and 27
            ' to 35.
            DataTableCHG(4220, BCHG) = RSet(DataTable(4220, BCHG), Len(DataTableCHG(4220, BCHG)))
            DataTableCHG(4221, BCHG) = "012345678"
            DataTableCHG(4221, BCHG) = RSet(DataTable(4221, BCHG), Len(DataTableCHG(4221, BCHG)))
            DataTableCHG(4222, BCHG) = "01"
            ' Row 4's first time pair is 4222 and 4223, at offsets 4 and 5 of the block, and it
            ' prints at columns 82 to 90.
            DataTableCHG(4222, BCHG) = RSet(DataTable(4222, BCHG), Len(DataTableCHG(4222, BCHG)))
            DataTableCHG(4223, BCHG) = "01"
            DataTableCHG(4223, BCHG) = RSet(DataTable(4223, BCHG), Len(DataTableCHG(4223, BCHG)))
            ' The hour must be read from 4222 before 4222 is overwritten with the 9-wide template
            ' on the next line.
            StrFileA = DataTableCHG(4222, BCHG) & ":" & DataTableCHG(4223, BCHG)
            DataTableCHG(4222, BCHG) = "012345678"
            DataTableCHG(4222, BCHG) = RSet(StrFileA, Len(DataTableCHG(4222, BCHG)))
            ' Row 4's second time, from 4224 and 4225, prints at column 91.
            DataTableCHG(4224, BCHG) = "01"
            DataTableCHG(4224, BCHG) = RSet(DataTable(4224, BCHG), Len(DataTableCHG(4224, BCHG)))
            DataTableCHG(4225, BCHG) = "01"
            DataTableCHG(4225, BCHG) = RSet(DataTable(4225, BCHG), Len(DataTableCHG(4225, BCHG)))
            StrFileA = DataTableCHG(4224, BCHG) & ":" & DataTableCHG(4225, BCHG)
            DataTableCHG(4224, BCHG) = "012345678"
            DataTableCHG(4224, BCHG) = RSet(StrFileA, Len(DataTableCHG(4224, BCHG)))
            ' Row 4's third time, built from 4226 and 4227, goes at column 100.
            DataTableCHG(4226, BCHG) = "01"
            DataTableCHG(4226, BCHG) = RSet(DataTable(4226, BCHG), Len(DataTableCHG(4226, BCHG)))
            DataTableCHG(4227, BCHG) = "01"
            DataTableCHG(4227, BCHG) = RSet(DataTable(4227, BCHG), Len(DataTableCHG(4227, BCHG)))
            StrFileA = DataTableCHG(4226, BCHG) & ":" & DataTableCHG(4227, BCHG)
            DataTableCHG(4226, BCHG) = "012345678"
            DataTableCHG(4226, BCHG) = RSet(StrFileA, Len(DataTableCHG(4226, BCHG)))
            ' Row 4's fourth time is built from 4228 and 4229 and fills columns 109 to 117.
            DataTableCHG(4228, BCHG) = "01"
            DataTableCHG(4228, BCHG) = RSet(DataTable(4228, BCHG), Len(DataTableCHG(4228, BCHG)))
            DataTableCHG(4229, BCHG) = "01"
            DataTableCHG(4229, BCHG) = RSet(DataTable(4229, BCHG), Len(DataTableCHG(4229, BCHG)))
            StrFileA = DataTableCHG(4228, BCHG) & ":" & DataTableCHG(4229, BCHG)
            DataTableCHG(4228, BCHG) = "012345678"
            DataTableCHG(4228, BCHG) = RSet(StrFileA, Len(DataTableCHG(4228, BCHG)))
            ' Row 4's fifth time, from 4230 and 4231, sits at column 118.
            DataTableCHG(4230, BCHG) = "01"
            DataTableCHG(4230, BCHG) = RSet(DataTable(4230, BCHG), Len(DataTableCHG(4230, BCHG)))
            DataTableCHG(4231, BCHG) = "01"
            DataTableCHG(4231, BCHG) = RSet(DataTable(4231, BCHG), Len(DataTableCHG(4231, BCHG)))
            StrFileA = DataTableCHG(4230, BCHG) & ":" & DataTableCHG(4231, BCHG)
            DataTableCHG(4230, BCHG) = "012345678"
            DataTableCHG(4230, BCHG) = RSet(StrFileA, Len(DataTableCHG(4230, BCHG)))
            ' Row 4's last pair is 4232 and 4233. Cell 4233 is 4218 plus 15, the end of row 4's
            ' block.
            DataTableCHG(4232, BCHG) = "01"
            DataTableCHG(4232, BCHG) = RSet(DataTable(4232, BCHG), Len(DataTableCHG(4232, BCHG)))
            DataTableCHG(4233, BCHG) = "01"
            DataTableCHG(4233, BCHG) = RSet(DataTable(4233, BCHG), Len(DataTableCHG(4233, BCHG)))
            StrFileA = DataTableCHG(4232, BCHG) & ":" & DataTableCHG(4233, BCHG)
            DataTableCHG(4232, BCHG) = "012345678"
            DataTableCHG(4232, BCHG) = RSet(StrFileA, Len(DataTableCHG(4232, BCHG)))
            ' This is row 4's 2-wide code, printed at column 16 of the fourth row.
            DataTableCHG(4334, BCHG) = "01"
            ' Row 4's code is 4330 plus 4. It is padded to two characters and printed at column 16
            ' of the fourth line.
            DataTableCHG(4334, BCHG) = RSet(DataTable(4334, BCHG), Len(DataTableCHG(4334, BCHG)))

            ' Four rows are written in order. The first three are identical to type C's.
            PrintLine(1, _
                    DataTableCHG(4170, BCHG), TAB(11), _
                    DataTableCHG(4171, BCHG), TAB(16), _
                    DataTableCHG(4331, BCHG), TAB(18), _
                    DataTableCHG(4172, BCHG), TAB(27), _
                    DataTableCHG(4173, BCHG), TAB(82), _
                    DataTableCHG(4174, BCHG), TAB(91), _
                    DataTableCHG(4176, BCHG), TAB(100), _
                    DataTableCHG(4178, BCHG), TAB(109), _
                    DataTableCHG(4180, BCHG), TAB(118), _
                    DataTableCHG(4182, BCHG), TAB(127), _
                    DataTableCHG(4184, BCHG) _
            )
            ' Rows go to the file in block order, so the second line is always row 2. Each
            ' PrintLine reads only cells finished above it, and every formatting step in this
            ' branch has run before the first line is written.
            PrintLine(1, _
                    DataTableCHG(4186, BCHG), TAB(11), _
                    DataTableCHG(4187, BCHG), TAB(16), _
                    DataTableCHG(4332, BCHG), TAB(18), _
                    DataTableCHG(4188, BCHG), TAB(27), _
                    DataTableCHG(4189, BCHG), TAB(82), _
                    DataTableCHG(4190, BCHG), TAB(91), _
                    DataTableCHG(4192, BCHG), TAB(100), _
                    DataTableCHG(4194, BCHG), TAB(109), _
                    DataTableCHG(4196, BCHG), TAB(118), _
                    DataTableCHG(4198, BCHG), TAB(127), _
                    DataTableCHG(4200, BCHG) _
            )
            ' Row 3 is the third line. Only the even cells of its pairs, 4206 to 4216, are
            ' printed. The odd minute cells were read only during the joins.
            PrintLine(1, _
                    DataTableCHG(4202, BCHG), TAB(11), _
                    DataTableCHG(4203, BCHG), TAB(16), _
                    DataTableCHG(4333, BCHG), TAB(18), _
                    DataTableCHG(4204, BCHG), TAB(27), _
                    DataTableCHG(4205, BCHG), TAB(82), _
                    DataTableCHG(4206, BCHG), TAB(91), _
                    DataTableCHG(4208, BCHG), TAB(100), _
                    DataTableCHG(4210, BCHG), TAB(109), _
                    DataTableCHG(4212, BCHG), TAB(118), _
                    DataTableCHG(4214, BCHG), TAB(127), _
                    DataTableCHG(4216, BCHG) _
            )
            ' Row 4 follows the same column map, with times at 82 to 135.
            PrintLine(1, _
                    DataTableCHG(4218, BCHG), TAB(11), _
                    DataTableCHG(4219, BCHG), TAB(16), _
                    DataTableCHG(4334, BCHG), TAB(18), _
                    DataTableCHG(4220, BCHG), TAB(27), _
                    DataTableCHG(4221, BCHG), TAB(82), _
                    DataTableCHG(4222, BCHG), TAB(91), _
                    DataTableCHG(4224, BCHG), TAB(100), _
                    DataTableCHG(4226, BCHG), TAB(109), _
                    DataTableCHG(4228, BCHG), TAB(118), _
                    DataTableCHG(4230, BCHG), TAB(127), _
                    DataTableCHG(4232, BCHG) _
            )

        ElseIf DataTable(4330, BCHG) = "5" Then
            'Ｅタイプ

            DataTableCHG(4170, BCHG) = "0123456789"
            ' Type E repeats type D's four rows and adds a fifth.
            DataTableCHG(4170, BCHG) = RSet(DataTable(4170, BCHG), Len(DataTableCHG(4170, BCHG)))
            ' Type E writes every cell from 4170 to 4249 and the codes 4331 to 4335. It is the
            ' only branch that leaves all five row blocks freshly formatted in DataTableCHG.
            DataTableCHG(4171, BCHG) = "01"
            DataTableCHG(4171, BCHG) = RSet(DataTable(4171, BCHG), Len(DataTableCHG(4171, BCHG)))
            DataTableCHG(4172, BCHG) = "012345678"
            DataTableCHG(4172, BCHG) = RSet(DataTable(4172, BCHG), Len(DataTableCHG(4172, BCHG)))
            DataTableCHG(4173, BCHG) = "012345678"
            DataTableCHG(4173, BCHG) = RSet(DataTable(4173, BCHG), Len(DataTableCHG(4173, BCHG)))
            DataTableCHG(4174, BCHG) = "012345678"
            DataTableCHG(4174, BCHG) = RSet(DataTable(4174, BCHG), Len(DataTableCHG(4174, BCHG)))
            DataTableCHG(4175, BCHG) = "012345678"
            DataTableCHG(4175, BCHG) = RSet(DataTable(4175, BCHG), Len(DataTableCHG(4175, BCHG)))
            DataTableCHG(4176, BCHG) = "012345678"
            DataTableCHG(4176, BCHG) = RSet(DataTable(4176, BCHG), Len(DataTableCHG(4176, BCHG)))
            DataTableCHG(4177, BCHG) = "012345678"
            DataTableCHG(4177, BCHG) = RSet(DataTable(4177, BCHG), Len(DataTableCHG(4177, BCHG)))
            DataTableCHG(4178, BCHG) = "01"
            DataTableCHG(4178, BCHG) = RSet(DataTable(4178, BCHG), Len(DataTableCHG(4178, BCHG)))

            ' Row 1's times again. Hour "12" with minute "0" gives "12: 0", so the space padding
            ' can appear inside the minute as well as before the hour.
            DataTableCHG(4174, BCHG) = "01"
            DataTableCHG(4174, BCHG) = RSet(DataTable(4174, BCHG), Len(DataTableCHG(4174, BCHG)))
            DataTableCHG(4175, BCHG) = "01"
            DataTableCHG(4175, BCHG) = RSet(DataTable(4175, BCHG), Len(DataTableCHG(4175, BCHG)))
            StrFileA = DataTableCHG(4174, BCHG) & ":" & DataTableCHG(4175, BCHG)
            DataTableCHG(4174, BCHG) = "012345678"
            DataTableCHG(4174, BCHG) = RSet(StrFileA, Len(DataTableCHG(4174, BCHG)))
            DataTableCHG(4176, BCHG) = "01"
            DataTableCHG(4176, BCHG) = RSet(DataTable(4176, BCHG), Len(DataTableCHG(4176, BCHG)))
            DataTableCHG(4177, BCHG) = "01"
            DataTableCHG(4177, BCHG) = RSet(DataTable(4177, BCHG), Len(DataTableCHG(4177, BCHG)))
            StrFileA = DataTableCHG(4176, BCHG) & ":" & DataTableCHG(4177, BCHG)
            DataTableCHG(4176, BCHG) = "012345678"
            DataTableCHG(4176, BCHG) = RSet(StrFileA, Len(DataTableCHG(4176, BCHG)))
            DataTableCHG(4178, BCHG) = "01"
            DataTableCHG(4178, BCHG) = RSet(DataTable(4178, BCHG), Len(DataTableCHG(4178, BCHG)))
            DataTableCHG(4179, BCHG) = "01"
            DataTableCHG(4179, BCHG) = RSet(DataTable(4179, BCHG), Len(DataTableCHG(4179, BCHG)))
            StrFileA = DataTableCHG(4178, BCHG) & ":" & DataTableCHG(4179, BCHG)
            DataTableCHG(4178, BCHG) = "012345678"
            DataTableCHG(4178, BCHG) = RSet(StrFileA, Len(DataTableCHG(4178, BCHG)))
            DataTableCHG(4180, BCHG) = "01"
            DataTableCHG(4180, BCHG) = RSet(DataTable(4180, BCHG), Len(DataTableCHG(4180, BCHG)))
            DataTableCHG(4181, BCHG) = "01"
            DataTableCHG(4181, BCHG) = RSet(DataTable(4181, BCHG), Len(DataTableCHG(4181, BCHG)))
            StrFileA = DataTableCHG(4180, BCHG) & ":" & DataTableCHG(4181, BCHG)
            DataTableCHG(4180, BCHG) = "012345678"
            DataTableCHG(4180, BCHG) = RSet(StrFileA, Len(DataTableCHG(4180, BCHG)))
            DataTableCHG(4182, BCHG) = "01"
            DataTableCHG(4182, BCHG) = RSet(DataTable(4182, BCHG), Len(DataTableCHG(4182, BCHG)))
            DataTableCHG(4183, BCHG) = "01"
            DataTableCHG(4183, BCHG) = RSet(DataTable(4183, BCHG), Len(DataTableCHG(4183, BCHG)))
            StrFileA = DataTableCHG(4182, BCHG) & ":" & DataTableCHG(4183, BCHG)
            DataTableCHG(4182, BCHG) = "012345678"
            DataTableCHG(4182, BCHG) = RSet(StrFileA, Len(DataTableCHG(4182, BCHG)))
            DataTableCHG(4184, BCHG) = "01"
            DataTableCHG(4184, BCHG) = RSet(DataTable(4184, BCHG), Len(DataTableCHG(4184, BCHG)))
            DataTableCHG(4185, BCHG) = "01"
            DataTableCHG(4185, BCHG) = RSet(DataTable(4185, BCHG), Len(DataTableCHG(4185, BCHG)))
            StrFileA = DataTableCHG(4184, BCHG) & ":" & DataTableCHG(4185, BCHG)
            DataTableCHG(4184, BCHG) = "012345678"
            DataTableCHG(4184, BCHG) = RSet(StrFileA, Len(DataTableCHG(4184, BCHG)))
            DataTableCHG(4331, BCHG) = "01"
            DataTableCHG(4331, BCHG) = RSet(DataTable(4331, BCHG), Len(DataTableCHG(4331, BCHG)))

            ' Row 2 again, same cells and widths.
            DataTableCHG(4186, BCHG) = "0123456789"
            ' Row 2 is rebuilt from 4186 to 4201, and its code from 4332.
            DataTableCHG(4186, BCHG) = RSet(DataTable(4186, BCHG), Len(DataTableCHG(4186, BCHG)))
            DataTableCHG(4187, BCHG) = "01"
            DataTableCHG(4187, BCHG) = RSet(DataTable(4187, BCHG), Len(DataTableCHG(4187, BCHG)))
            DataTableCHG(4188, BCHG) = "012345678"
            DataTableCHG(4188, BCHG) = RSet(DataTable(4188, BCHG), Len(DataTableCHG(4188, BCHG)))
            DataTableCHG(4189, BCHG) = "012345678"
            DataTableCHG(4189, BCHG) = RSet(DataTable(4189, BCHG), Len(DataTableCHG(4189, BCHG)))
            DataTableCHG(4190, BCHG) = "01"
            DataTableCHG(4190, BCHG) = RSet(DataTable(4190, BCHG), Len(DataTableCHG(4190, BCHG)))
            DataTableCHG(4191, BCHG) = "01"
            DataTableCHG(4191, BCHG) = RSet(DataTable(4191, BCHG), Len(DataTableCHG(4191, BCHG)))
            StrFileA = DataTableCHG(4190, BCHG) & ":" & DataTableCHG(4191, BCHG)
            DataTableCHG(4190, BCHG) = "012345678"
            DataTableCHG(4190, BCHG) = RSet(StrFileA, Len(DataTableCHG(4190, BCHG)))
            DataTableCHG(4192, BCHG) = "01"
            DataTableCHG(4192, BCHG) = RSet(DataTable(4192, BCHG), Len(DataTableCHG(4192, BCHG)))
            DataTableCHG(4193, BCHG) = "01"
            DataTableCHG(4193, BCHG) = RSet(DataTable(4193, BCHG), Len(DataTableCHG(4193, BCHG)))
            StrFileA = DataTableCHG(4192, BCHG) & ":" & DataTableCHG(4193, BCHG)
            DataTableCHG(4192, BCHG) = "012345678"
            DataTableCHG(4192, BCHG) = RSet(StrFileA, Len(DataTableCHG(4192, BCHG)))
            DataTableCHG(4194, BCHG) = "01"
            DataTableCHG(4194, BCHG) = RSet(DataTable(4194, BCHG), Len(DataTableCHG(4194, BCHG)))
            DataTableCHG(4195, BCHG) = "01"
            DataTableCHG(4195, BCHG) = RSet(DataTable(4195, BCHG), Len(DataTableCHG(4195, BCHG)))
            StrFileA = DataTableCHG(4194, BCHG) & ":" & DataTableCHG(4195, BCHG)
            DataTableCHG(4194, BCHG) = "012345678"
            DataTableCHG(4194, BCHG) = RSet(StrFileA, Len(DataTableCHG(4194, BCHG)))
            DataTableCHG(4196, BCHG) = "01"
            DataTableCHG(4196, BCHG) = RSet(DataTable(4196, BCHG), Len(DataTableCHG(4196, BCHG)))
            DataTableCHG(4197, BCHG) = "01"
            DataTableCHG(4197, BCHG) = RSet(DataTable(4197, BCHG), Len(DataTableCHG(4197, BCHG)))
            StrFileA = DataTableCHG(4196, BCHG) & ":" & DataTableCHG(4197, BCHG)
            DataTableCHG(4196, BCHG) = "012345678"
            DataTableCHG(4196, BCHG) = RSet(StrFileA, Len(DataTableCHG(4196, BCHG)))
            DataTableCHG(4198, BCHG) = "01"
            DataTableCHG(4198, BCHG) = RSet(DataTable(4198, BCHG), Len(DataTableCHG(4198, BCHG)))
            DataTableCHG(4199, BCHG) = "01"
            DataTableCHG(4199, BCHG) = RSet(DataTable(4199, BCHG), Len(DataTableCHG(4199, BCHG)))
            StrFileA = DataTableCHG(4198, BCHG) & ":" & DataTableCHG(4199, BCHG)
            DataTableCHG(4198, BCHG) = "012345678"
            DataTableCHG(4198, BCHG) = RSet(StrFileA, Len(DataTableCHG(4198, BCHG)))
            DataTableCHG(4200, BCHG) = "01"
            DataTableCHG(4200, BCHG) = RSet(DataTable(4200, BCHG), Len(DataTableCHG(4200, BCHG)))
            DataTableCHG(4201, BCHG) = "01"
            DataTableCHG(4201, BCHG) = RSet(DataTable(4201, BCHG), Len(DataTableCHG(4201, BCHG)))
            StrFileA = DataTableCHG(4200, BCHG) & ":" & DataTableCHG(4201, BCHG)
            DataTableCHG(4200, BCHG) = "012345678"
            DataTableCHG(4200, BCHG) = RSet(StrFileA, Len(DataTableCHG(4200, BCHG)))
            DataTableCHG(4332, BCHG) = "01"
            DataTableCHG(4332, BCHG) = RSet(DataTable(4332, BCHG), Len(DataTableCHG(4332, BCHG)))

            ' Row 3 again, same cells and widths.
            DataTableCHG(4202, BCHG) = "0123456789"
            ' Row 3 is rebuilt from 4202 to 4217, and its code from 4333.
            DataTableCHG(4202, BCHG) = RSet(DataTable(4202, BCHG), Len(DataTableCHG(4202, BCHG)))
            DataTableCHG(4203, BCHG) = "01"
            DataTableCHG(4203, BCHG) = RSet(DataTable(4203, BCHG), Len(DataTableCHG(4203, BCHG)))
            DataTableCHG(4204, BCHG) = "012345678"
            DataTableCHG(4204, BCHG) = RSet(DataTable(4204, BCHG), Len(DataTableCHG(4204, BCHG)))
            DataTableCHG(4205, BCHG) = "012345678"
            DataTableCHG(4205, BCHG) = RSet(DataTable(4205, BCHG), Len(DataTableCHG(4205, BCHG)))
            DataTableCHG(4206, BCHG) = "01"
            DataTableCHG(4206, BCHG) = RSet(DataTable(4206, BCHG), Len(DataTableCHG(4206, BCHG)))
            DataTableCHG(4207, BCHG) = "01"
            DataTableCHG(4207, BCHG) = RSet(DataTable(4207, BCHG), Len(DataTableCHG(4207, BCHG)))
            StrFileA = DataTableCHG(4206, BCHG) & ":" & DataTableCHG(4207, BCHG)
            DataTableCHG(4206, BCHG) = "012345678"
            DataTableCHG(4206, BCHG) = RSet(StrFileA, Len(DataTableCHG(4206, BCHG)))
            DataTableCHG(4208, BCHG) = "01"
            DataTableCHG(4208, BCHG) = RSet(DataTable(4208, BCHG), Len(DataTableCHG(4208, BCHG)))
            DataTableCHG(4209, BCHG) = "01"
            DataTableCHG(4209, BCHG) = RSet(DataTable(4209, BCHG), Len(DataTableCHG(4209, BCHG)))
            StrFileA = DataTableCHG(4208, BCHG) & ":" & DataTableCHG(4209, BCHG)
            DataTableCHG(4208, BCHG) = "012345678"
            DataTableCHG(4208, BCHG) = RSet(StrFileA, Len(DataTableCHG(4208, BCHG)))
            DataTableCHG(4210, BCHG) = "01"
            DataTableCHG(4210, BCHG) = RSet(DataTable(4210, BCHG), Len(DataTableCHG(4210, BCHG)))
            DataTableCHG(4211, BCHG) = "01"
            DataTableCHG(4211, BCHG) = RSet(DataTable(4211, BCHG), Len(DataTableCHG(4211, BCHG)))
            StrFileA = DataTableCHG(4210, BCHG) & ":" & DataTableCHG(4211, BCHG)
            DataTableCHG(4210, BCHG) = "012345678"
            DataTableCHG(4210, BCHG) = RSet(StrFileA, Len(DataTableCHG(4210, BCHG)))
            DataTableCHG(4212, BCHG) = "01"
            DataTableCHG(4212, BCHG) = RSet(DataTable(4212, BCHG), Len(DataTableCHG(4212, BCHG)))
            DataTableCHG(4213, BCHG) = "01"
            DataTableCHG(4213, BCHG) = RSet(DataTable(4213, BCHG), Len(DataTableCHG(4213, BCHG)))
            StrFileA = DataTableCHG(4212, BCHG) & ":" & DataTableCHG(4213, BCHG)
            DataTableCHG(4212, BCHG) = "012345678"
            DataTableCHG(4212, BCHG) = RSet(StrFileA, Len(DataTableCHG(4212, BCHG)))
            DataTableCHG(4214, BCHG) = "01"
            DataTableCHG(4214, BCHG) = RSet(DataTable(4214, BCHG), Len(DataTableCHG(4214, BCHG)))
            DataTableCHG(4215, BCHG) = "01"
            DataTableCHG(4215, BCHG) = RSet(DataTable(4215, BCHG), Len(DataTableCHG(4215, BCHG)))
            StrFileA = DataTableCHG(4214, BCHG) & ":" & DataTableCHG(4215, BCHG)
            DataTableCHG(4214, BCHG) = "012345678"
            DataTableCHG(4214, BCHG) = RSet(StrFileA, Len(DataTableCHG(4214, BCHG)))
            DataTableCHG(4216, BCHG) = "01"
            DataTableCHG(4216, BCHG) = RSet(DataTable(4216, BCHG), Len(DataTableCHG(4216, BCHG)))
            DataTableCHG(4217, BCHG) = "01"
            DataTableCHG(4217, BCHG) = RSet(DataTable(4217, BCHG), Len(DataTableCHG(4217, BCHG)))
            StrFileA = DataTableCHG(4216, BCHG) & ":" & DataTableCHG(4217, BCHG)
            DataTableCHG(4216, BCHG) = "012345678"
            DataTableCHG(4216, BCHG) = RSet(StrFileA, Len(DataTableCHG(4216, BCHG)))
            DataTableCHG(4333, BCHG) = "01"
            DataTableCHG(4333, BCHG) = RSet(DataTable(4333, BCHG), Len(DataTableCHG(4333, BCHG)))

            ' Row 4 again, same cells and widths.
            DataTableCHG(4218, BCHG) = "0123456789"
            ' Row 4 is rebuilt from 4218 to 4233, and its code from 4334, as in type D.
            DataTableCHG(4218, BCHG) = RSet(DataTable(4218, BCHG), Len(DataTableCHG(4218, BCHG)))
            DataTableCHG(4219, BCHG) = "01"
            DataTableCHG(4219, BCHG) = RSet(DataTable(4219, BCHG), Len(DataTableCHG(4219, BCHG)))
            DataTableCHG(4220, BCHG) = "012345678"
            DataTableCHG(4220, BCHG) = RSet(DataTable(4220, BCHG), Len(DataTableCHG(4220, BCHG)))
            DataTableCHG(4221, BCHG) = "012345678"
            DataTableCHG(4221, BCHG) = RSet(DataTable(4221, BCHG), Len(DataTableCHG(4221, BCHG)))
            DataTableCHG(4222, BCHG) = "01"
            DataTableCHG(4222, BCHG) = RSet(DataTable(4222, BCHG), Len(DataTableCHG(4222, BCHG)))
            DataTableCHG(4223, BCHG) = "01"
            DataTableCHG(4223, BCHG) = RSet(DataTable(4223, BCHG), Len(DataTableCHG(4223, BCHG)))
            StrFileA = DataTableCHG(4222, BCHG) & ":" & DataTableCHG(4223, BCHG)
            DataTableCHG(4222, BCHG) = "012345678"
            DataTableCHG(4222, BCHG) = RSet(StrFileA, Len(DataTableCHG(4222, BCHG)))
            DataTableCHG(4224, BCHG) = "01"
            DataTableCHG(4224, BCHG) = RSet(DataTable(4224, BCHG), Len(DataTableCHG(4224, BCHG)))
            DataTableCHG(4225, BCHG) = "01"
            DataTableCHG(4225, BCHG) = RSet(DataTable(4225, BCHG), Len(DataTableCHG(4225, BCHG)))
            StrFileA = DataTableCHG(4224, BCHG) & ":" & DataTableCHG(4225, BCHG)
            DataTableCHG(4224, BCHG) = "012345678"
            DataTableCHG(4224, BCHG) = RSet(StrFileA, Len(DataTableCHG(4224, BCHG)))
            DataTableCHG(4226, BCHG) = "01"
            DataTableCHG(4226, BCHG) = RSet(DataTable(4226, BCHG), Len(DataTableCHG(4226, BCHG)))
            DataTableCHG(4227, BCHG) = "01"
            DataTableCHG(4227, BCHG) = RSet(DataTable(4227, BCHG), Len(DataTableCHG(4227, BCHG)))
            StrFileA = DataTableCHG(4226, BCHG) & ":" & DataTableCHG(4227, BCHG)
            DataTableCHG(4226, BCHG) = "012345678"
            DataTableCHG(4226, BCHG) = RSet(StrFileA, Len(DataTableCHG(4226, BCHG)))
            DataTableCHG(4228, BCHG) = "01"
            DataTableCHG(4228, BCHG) = RSet(DataTable(4228, BCHG), Len(DataTableCHG(4228, BCHG)))
            DataTableCHG(4229, BCHG) = "01"
            DataTableCHG(4229, BCHG) = RSet(DataTable(4229, BCHG), Len(DataTableCHG(4229, BCHG)))
            StrFileA = DataTableCHG(4228, BCHG) & ":" & DataTableCHG(4229, BCHG)
            DataTableCHG(4228, BCHG) = "012345678"
            DataTableCHG(4228, BCHG) = RSet(StrFileA, Len(DataTableCHG(4228, BCHG)))
            DataTableCHG(4230, BCHG) = "01"
            DataTableCHG(4230, BCHG) = RSet(DataTable(4230, BCHG), Len(DataTableCHG(4230, BCHG)))
            DataTableCHG(4231, BCHG) = "01"
            DataTableCHG(4231, BCHG) = RSet(DataTable(4231, BCHG), Len(DataTableCHG(4231, BCHG)))
            StrFileA = DataTableCHG(4230, BCHG) & ":" & DataTableCHG(4231, BCHG)
            DataTableCHG(4230, BCHG) = "012345678"
            DataTableCHG(4230, BCHG) = RSet(StrFileA, Len(DataTableCHG(4230, BCHG)))
            DataTableCHG(4232, BCHG) = "01"
            DataTableCHG(4232, BCHG) = RSet(DataTable(4232, BCHG), Len(DataTableCHG(4232, BCHG)))
            DataTableCHG(4233, BCHG) = "01"
            DataTableCHG(4233, BCHG) = RSet(DataTable(4233, BCHG), Len(DataTableCHG(4233, BCHG)))
            StrFileA = DataTableCHG(4232, BCHG) & ":" & DataTableCHG(4233, BCHG)
            DataTableCHG(4232, BCHG) = "012345678"
            DataTableCHG(4232, BCHG) = RSet(StrFileA, Len(DataTableCHG(4232, BCHG)))
            DataTableCHG(4334, BCHG) = "01"
            DataTableCHG(4334, BCHG) = RSet(DataTable(4334, BCHG), Len(DataTableCHG(4334, BCHG)))

            ' Row 5 starts at 4234, the last 16-cell block. Its six pairs run from 4238/4239 to
            ' 4248/4249.
            DataTableCHG(4234, BCHG) = "0123456789"
            ' Row 5's first field is taken from 4234, which is 4170 plus 4 times 16. Its block
            ' runs to 4249, the highest row cell any branch reads.
            DataTableCHG(4234, BCHG) = RSet(DataTable(4234, BCHG), Len(DataTableCHG(4234, BCHG)))
            DataTableCHG(4235, BCHG) = "01"
            ' Cell 4235 is row 5's two-character field at columns 11 and 12.
            DataTableCHG(4235, BCHG) = RSet(DataTable(4235, BCHG), Len(DataTableCHG(4235, BCHG)))
            DataTableCHG(4236, BCHG) = "012345678"
            ' 4236 and 4237 are row 5's nine-character fields, printed at columns 18 and 27 under
            ' the same fields of rows 1 to 4.
            DataTableCHG(4236, BCHG) = RSet(DataTable(4236, BCHG), Len(DataTableCHG(4236, BCHG)))
            DataTableCHG(4237, BCHG) = "012345678"
            DataTableCHG(4237, BCHG) = RSet(DataTable(4237, BCHG), Len(DataTableCHG(4237, BCHG)))
            DataTableCHG(4238, BCHG) = "01"
            ' Row 5's first time is built from 4238 and 4239, at offsets 4 and 5 of its block, and
            ' prints at column 82.
            DataTableCHG(4238, BCHG) = RSet(DataTable(4238, BCHG), Len(DataTableCHG(4238, BCHG)))
            DataTableCHG(4239, BCHG) = "01"
            DataTableCHG(4239, BCHG) = RSet(DataTable(4239, BCHG), Len(DataTableCHG(4239, BCHG)))
            ' Same join-then-overwrite order. The 2-wide hour from 4238 is captured before 4238
            ' becomes the 9-wide time.
            StrFileA = DataTableCHG(4238, BCHG) & ":" & DataTableCHG(4239, BCHG)
            DataTableCHG(4238, BCHG) = "012345678"
            DataTableCHG(4238, BCHG) = RSet(StrFileA, Len(DataTableCHG(4238, BCHG)))
            ' Row 5's second time, from 4240 and 4241, prints at column 91.
            DataTableCHG(4240, BCHG) = "01"
            DataTableCHG(4240, BCHG) = RSet(DataTable(4240, BCHG), Len(DataTableCHG(4240, BCHG)))
            DataTableCHG(4241, BCHG) = "01"
            DataTableCHG(4241, BCHG) = RSet(DataTable(4241, BCHG), Len(DataTableCHG(4241, BCHG)))
            StrFileA = DataTableCHG(4240, BCHG) & ":" & DataTableCHG(4241, BCHG)
            DataTableCHG(4240, BCHG) = "012345678"
            DataTableCHG(4240, BCHG) = RSet(StrFileA, Len(DataTableCHG(4240, BCHG)))
            ' Row 5's third time, from 4242 and 4243, goes at column 100.
            DataTableCHG(4242, BCHG) = "01"
            DataTableCHG(4242, BCHG) = RSet(DataTable(4242, BCHG), Len(DataTableCHG(4242, BCHG)))
            DataTableCHG(4243, BCHG) = "01"
            DataTableCHG(4243, BCHG) = RSet(DataTable(4243, BCHG), Len(DataTableCHG(4243, BCHG)))
            StrFileA = DataTableCHG(4242, BCHG) & ":" & DataTableCHG(4243, BCHG)
            DataTableCHG(4242, BCHG) = "012345678"
            DataTableCHG(4242, BCHG) = RSet(StrFileA, Len(DataTableCHG(4242, BCHG)))
            ' Row 5's fourth time is built from 4244 and 4245 and fills columns 109 to 117.
            DataTableCHG(4244, BCHG) = "01"
            DataTableCHG(4244, BCHG) = RSet(DataTable(4244, BCHG), Len(DataTableCHG(4244, BCHG)))
            DataTableCHG(4245, BCHG) = "01"
            DataTableCHG(4245, BCHG) = RSet(DataTable(4245, BCHG), Len(DataTableCHG(4245, BCHG)))
            StrFileA = DataTableCHG(4244, BCHG) & ":" & DataTableCHG(4245, BCHG)
            DataTableCHG(4244, BCHG) = "012345678"
            DataTableCHG(4244, BCHG) = RSet(StrFileA, Len(DataTableCHG(4244, BCHG)))
            ' Row 5's fifth time, from 4246 and 4247, sits at column 118.
            DataTableCHG(4246, BCHG) = "01"
            DataTableCHG(4246, BCHG) = RSet(DataTable(4246, BCHG), Len(DataTableCHG(4246, BCHG)))
            DataTableCHG(4247, BCHG) = "01"
            DataTableCHG(4247, BCHG) = RSet(DataTable(4247, BCHG), Len(DataTableCHG(4247, BCHG)))
            StrFileA = DataTableCHG(4246, BCHG) & ":" & DataTableCHG(4247, BCHG)
            DataTableCHG(4246, BCHG) = "012345678"
            DataTableCHG(4246, BCHG) = RSet(StrFileA, Len(DataTableCHG(4246, BCHG)))
            ' Row 5's last pair is 4248 and 4249. Once its time is written, StrFileA holds this
            ' text until the method returns and is not read again.
            DataTableCHG(4248, BCHG) = "01"
            DataTableCHG(4248, BCHG) = RSet(DataTable(4248, BCHG), Len(DataTableCHG(4248, BCHG)))
            DataTableCHG(4249, BCHG) = "01"
            DataTableCHG(4249, BCHG) = RSet(DataTable(4249, BCHG), Len(DataTableCHG(4249, BCHG)))
            StrFileA = DataTableCHG(4248, BCHG) & ":" & DataTableCHG(4249, BCHG)
            DataTableCHG(4248, BCHG) = "012345678"
            DataTableCHG(4248, BCHG) = RSet(StrFileA, Len(DataTableCHG(4248, BCHG)))
            ' This is row 5's 2-wide code, printed at column 16 of the fifth row.
            DataTableCHG(4335, BCHG) = "01"
            ' Row 5's code is 4335, the highest code cell any branch reads.
            DataTableCHG(4335, BCHG) = RSet(DataTable(4335, BCHG), Len(DataTableCHG(4335, BCHG)))

            ' Five rows are written in order, the most any type produces. The first four match
            ' type D's output.
            PrintLine(1, _
                    DataTableCHG(4170, BCHG), TAB(11), _
                    DataTableCHG(4171, BCHG), TAB(16), _
                    DataTableCHG(4331, BCHG), TAB(18), _
                    DataTableCHG(4172, BCHG), TAB(27), _
                    DataTableCHG(4173, BCHG), TAB(82), _
                    DataTableCHG(4174, BCHG), TAB(91), _
                    DataTableCHG(4176, BCHG), TAB(100), _
                    DataTableCHG(4178, BCHG), TAB(109), _
                    DataTableCHG(4180, BCHG), TAB(118), _
                    DataTableCHG(4182, BCHG), TAB(127), _
                    DataTableCHG(4184, BCHG) _
            )
            ' Every formatting step of type E has already run at this point. If reading or padding
            ' any of the 85 source cells fails, the method stops before any of the five lines
            ' reaches the file. The second line printed here is row 2.
            PrintLine(1, _
                    DataTableCHG(4186, BCHG), TAB(11), _
                    DataTableCHG(4187, BCHG), TAB(16), _
                    DataTableCHG(4332, BCHG), TAB(18), _
                    DataTableCHG(4188, BCHG), TAB(27), _
                    DataTableCHG(4189, BCHG), TAB(82), _
                    DataTableCHG(4190, BCHG), TAB(91), _
                    DataTableCHG(4192, BCHG), TAB(100), _
                    DataTableCHG(4194, BCHG), TAB(109), _
                    DataTableCHG(4196, BCHG), TAB(118), _
                    DataTableCHG(4198, BCHG), TAB(127), _
                    DataTableCHG(4200, BCHG) _
            )
            ' The third line is row 3, built from 4202 to 4216 and code 4333.
            PrintLine(1, _
                    DataTableCHG(4202, BCHG), TAB(11), _
                    DataTableCHG(4203, BCHG), TAB(16), _
                    DataTableCHG(4333, BCHG), TAB(18), _
                    DataTableCHG(4204, BCHG), TAB(27), _
                    DataTableCHG(4205, BCHG), TAB(82), _
                    DataTableCHG(4206, BCHG), TAB(91), _
                    DataTableCHG(4208, BCHG), TAB(100), _
                    DataTableCHG(4210, BCHG), TAB(109), _
                    DataTableCHG(4212, BCHG), TAB(118), _
                    DataTableCHG(4214, BCHG), TAB(127), _
                    DataTableCHG(4216, BCHG) _
            )
            ' The fourth line is row 4, the last line that type D also writes.
            PrintLine(1, _
                    DataTableCHG(4218, BCHG), TAB(11), _
                    DataTableCHG(4219, BCHG), TAB(16), _
                    DataTableCHG(4334, BCHG), TAB(18), _
                    DataTableCHG(4220, BCHG), TAB(27), _
                    DataTableCHG(4221, BCHG), TAB(82), _
                    DataTableCHG(4222, BCHG), TAB(91), _
                    DataTableCHG(4224, BCHG), TAB(100), _
                    DataTableCHG(4226, BCHG), TAB(109), _
                    DataTableCHG(4228, BCHG), TAB(118), _
                    DataTableCHG(4230, BCHG), TAB(127), _
                    DataTableCHG(4232, BCHG) _
            )
            ' Row 5 uses the shared column map, so all five rows stay aligned in the file.
            PrintLine(1, _
                    DataTableCHG(4234, BCHG), TAB(11), _
                    DataTableCHG(4235, BCHG), TAB(16), _
                    DataTableCHG(4335, BCHG), TAB(18), _
                    DataTableCHG(4236, BCHG), TAB(27), _
                    DataTableCHG(4237, BCHG), TAB(82), _
                    DataTableCHG(4238, BCHG), TAB(91), _
                    DataTableCHG(4240, BCHG), TAB(100), _
                    DataTableCHG(4242, BCHG), TAB(109), _
                    DataTableCHG(4244, BCHG), TAB(118), _
                    DataTableCHG(4246, BCHG), TAB(127), _
                    DataTableCHG(4248, BCHG) _
            )

        End If

    End Sub

End Module
