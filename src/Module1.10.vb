Option Strict Off
Option Explicit On
Partial Module Module1
    ''' <summary>
    ''' Formats column BCHG of DataTable into right-aligned text in the same column of DataTableCHG,
    ''' then writes the rows to file number 1. That file must already be open for output. Each row
    ''' uses 16 consecutive DataTableCHG slots starting at 4170: a 10-char code, a 2-char field, two
    ''' 9-char fields, then six hour/minute pairs. Row n starts at slot 4170 + 16 * n and takes its
    ''' flag from slot 4331 + n. DataTable is only read here; the printed DataTableCHG slots are
    ''' rebuilt on every call.
    ''' </summary>
    Public Sub TypeSukima3Hozon15A()
        '----------------------------------------------------
        '　　　３．１５                                     |
        '----------------------------------------------------
        Dim HENSU01 As String
        ' DataTable(4330) selects the layout: "6" writes six rows and "7" writes seven. Any other
        ' value writes nothing and leaves every DataTableCHG slot untouched.
        If DataTable(4330, BCHG) = "6" Then
            '６月
            DataTableCHG(4170, BCHG) = "0123456789"
            ' The template string only supplies the width through Len: 10 for "0123456789", 9 for
            ' "012345678" and 2 for "01". Its digits are replaced straight away. RSet pads the
            ' source value with leading spaces to that width, and a longer value keeps only its
            ' leftmost characters. A value is therefore cut rather than allowed to widen the
            ' column.
            DataTableCHG(4170, BCHG) = RSet(DataTable(4170, BCHG), Len(DataTableCHG(4170, BCHG)))
            ' Two-character field printed at column 11. A longer value is cut to its first two
            ' characters.
            DataTableCHG(4171, BCHG) = "01"
            ' The short field starts at TAB(11), the column right after the 10-character code
            ' ends. Example: a source value of "3" is stored as " 3". A value of "345" is stored
            ' as "34", because RSet keeps the leftmost two characters and drops the rest.
            DataTableCHG(4171, BCHG) = RSet(DataTable(4171, BCHG), Len(DataTableCHG(4171, BCHG)))

            ' These two fields are padded to 9 characters as plain values, without the hour:minute
            ' joining used for the later pairs.
            DataTableCHG(4172, BCHG) = "012345678"
            ' Slot 4172 prints at TAB(18) and fills columns 18 to 26, so it ends exactly where
            ' TAB(27) starts the next field. Example: "12345" becomes four spaces followed by
            ' "12345". A ten-character value loses its last character so that it still fits the
            ' nine columns.
            DataTableCHG(4172, BCHG) = RSet(DataTable(4172, BCHG), Len(DataTableCHG(4172, BCHG)))
            DataTableCHG(4173, BCHG) = "012345678"
            ' Slot 4173 prints at TAB(27) and fills columns 27 to 35. After it, the print position
            ' jumps across the blank columns 36 to 81 to reach the first joined time at TAB(82),
            ' so nothing is ever written into that gap.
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

            ' Each time half is padded to 2 characters on its own, so a single-digit hour or
            ' minute lines up under a two-digit one once the halves are joined.
            DataTableCHG(4174, BCHG) = "01"
            ' The hour half of the first time pair is read from DataTable(4174), not from the
            ' DataTableCHG slot. Example: "8" becomes " 8", and "108" becomes "10", because RSet
            ' drops the rightmost character rather than the leftmost one.
            DataTableCHG(4174, BCHG) = RSet(DataTable(4174, BCHG), Len(DataTableCHG(4174, BCHG)))
            DataTableCHG(4175, BCHG) = "01"
            ' The minute goes into the odd slot 4175. This pad must run before the join below,
            ' because the join reads DataTableCHG(4175). If the pad ran later, the join would use
            ' whatever longer text the slot held at that moment, and RSet would then cut the
            ' joined time to nine characters from the left.
            DataTableCHG(4175, BCHG) = RSet(DataTable(4175, BCHG), Len(DataTableCHG(4175, BCHG)))

            ' The hour and minute halves are joined here, before the next line overwrites slot
            ' 4174 with the template. Reading the slot after that point would give the template
            ' digits instead of the padded hour, which is why the joined text is held in HENSU01
            ' first.
            HENSU01 = DataTableCHG(4174, BCHG) & ":" & DataTableCHG(4175, BCHG)
            ' From this point slot 4174 holds the 9-character time that prints at TAB(82). The
            ' 2-character hour that was just joined survives only inside HENSU01 until the RSet on
            ' the next line consumes it.
            DataTableCHG(4174, BCHG) = "012345678"
            ' Example: hour "9" and minute "5" become " 9" and " 5", so HENSU01 is " 9: 5" (5
            ' characters) and the stored field is four spaces followed by " 9: 5". Hour "12" and
            ' minute "30" give "    12:30". Each half is at most 2 characters, so the joined text
            ' is at most 5 and always fits the 9-character field without being cut.
            DataTableCHG(4174, BCHG) = RSet(HENSU01, Len(DataTableCHG(4174, BCHG)))

            ' Second time pair of the first row. The hour comes from DataTable(4176) and the
            ' minute from DataTable(4177). The joined result replaces slot 4176 and prints at
            ' TAB(91), covering columns 91 to 99.
            DataTableCHG(4176, BCHG) = "01"
            DataTableCHG(4176, BCHG) = RSet(DataTable(4176, BCHG), Len(DataTableCHG(4176, BCHG)))
            ' Padding the minute to two characters keeps the colon at the same offset in every
            ' time field of every row. Example: minute "5" becomes " 5", so hour "10" with minute
            ' "5" joins to "10: 5" and is then stored as four spaces followed by "10: 5".
            DataTableCHG(4177, BCHG) = "01"
            DataTableCHG(4177, BCHG) = RSet(DataTable(4177, BCHG), Len(DataTableCHG(4177, BCHG)))

            ' HENSU01 is overwritten by every join, and nothing reads it after the RSet that
            ' follows. No value ever passes from one pair to the next through it, but each join
            ' must still come after both of its own pad lines.
            HENSU01 = DataTableCHG(4176, BCHG) & ":" & DataTableCHG(4177, BCHG)
            DataTableCHG(4176, BCHG) = "012345678"
            ' Example with empty input: hour "" and minute "" are each padded to two spaces, so
            ' HENSU01 is "  :  " and the stored field is six spaces, a colon and two spaces. An
            ' empty time therefore still prints its colon at the same column as a filled one.
            DataTableCHG(4176, BCHG) = RSet(HENSU01, Len(DataTableCHG(4176, BCHG)))

            ' Third time pair of the first row: slots 4178 and 4179, joined into 4178 and printed
            ' at TAB(100), which covers columns 100 to 108.
            DataTableCHG(4178, BCHG) = "01"
            DataTableCHG(4178, BCHG) = RSet(DataTable(4178, BCHG), Len(DataTableCHG(4178, BCHG)))
            ' Example: minute "45" stays "45". With hour "7", which pads to " 7", the joined text
            ' is " 7:45", and the stored 9-character field is five spaces followed by "7:45".
            DataTableCHG(4179, BCHG) = "01"
            DataTableCHG(4179, BCHG) = RSet(DataTable(4179, BCHG), Len(DataTableCHG(4179, BCHG)))

            HENSU01 = DataTableCHG(4178, BCHG) & ":" & DataTableCHG(4179, BCHG)
            DataTableCHG(4178, BCHG) = "012345678"
            DataTableCHG(4178, BCHG) = RSet(HENSU01, Len(DataTableCHG(4178, BCHG)))

            ' Fourth time pair of the first row: slots 4180 and 4181, joined into 4180 and printed
            ' at TAB(109), which covers columns 109 to 117.
            DataTableCHG(4180, BCHG) = "01"
            DataTableCHG(4180, BCHG) = RSet(DataTable(4180, BCHG), Len(DataTableCHG(4180, BCHG)))
            DataTableCHG(4181, BCHG) = "01"
            DataTableCHG(4181, BCHG) = RSet(DataTable(4181, BCHG), Len(DataTableCHG(4181, BCHG)))

            ' Each half is cut to two characters before the join, so the joined text never exceeds
            ' five characters. Example: hour "123" and minute "456" become "12" and "45" and join
            ' to "12:45", which is then padded with four leading spaces.
            HENSU01 = DataTableCHG(4180, BCHG) & ":" & DataTableCHG(4181, BCHG)
            DataTableCHG(4180, BCHG) = "012345678"
            DataTableCHG(4180, BCHG) = RSet(HENSU01, Len(DataTableCHG(4180, BCHG)))

            ' Fifth time pair of the first row: slots 4182 and 4183, joined into 4182 and printed
            ' at TAB(118), which covers columns 118 to 126.
            DataTableCHG(4182, BCHG) = "01"
            DataTableCHG(4182, BCHG) = RSet(DataTable(4182, BCHG), Len(DataTableCHG(4182, BCHG)))
            DataTableCHG(4183, BCHG) = "01"
            DataTableCHG(4183, BCHG) = RSet(DataTable(4183, BCHG), Len(DataTableCHG(4183, BCHG)))

            HENSU01 = DataTableCHG(4182, BCHG) & ":" & DataTableCHG(4183, BCHG)
            DataTableCHG(4182, BCHG) = "012345678"
            DataTableCHG(4182, BCHG) = RSet(HENSU01, Len(DataTableCHG(4182, BCHG)))

            ' Sixth and last time pair of the row: slots 4184 and 4185, joined into 4184 and
            ' printed at TAB(127). This field fills columns 127 to 135, the right edge of every
            ' row this routine writes.
            DataTableCHG(4184, BCHG) = "01"
            DataTableCHG(4184, BCHG) = RSet(DataTable(4184, BCHG), Len(DataTableCHG(4184, BCHG)))
            DataTableCHG(4185, BCHG) = "01"
            DataTableCHG(4185, BCHG) = RSet(DataTable(4185, BCHG), Len(DataTableCHG(4185, BCHG)))

            HENSU01 = DataTableCHG(4184, BCHG) & ":" & DataTableCHG(4185, BCHG)
            DataTableCHG(4184, BCHG) = "012345678"
            ' The first row's six joined times now sit in the even slots 4174, 4176, 4178, 4180,
            ' 4182 and 4184, two apart. The PrintLine call reads them in that same order, from
            ' TAB(82) to TAB(127).
            DataTableCHG(4184, BCHG) = RSet(HENSU01, Len(DataTableCHG(4184, BCHG)))

            ' The 2-character flag for the first row, printed at column 16 between the short field
            ' and the 9-character fields. Flags 4332 to 4336 (and 4337 in July) belong to the
            ' following rows in the same order.
            DataTableCHG(4331, BCHG) = "01"
            ' Example: flag "1" is stored as " 1" and prints in columns 16 and 17, directly before
            ' the 9-character field at TAB(18). A three-character flag is cut to its first two
            ' characters, so the flag can never push the next field off its column.
            DataTableCHG(4331, BCHG) = RSet(DataTable(4331, BCHG), Len(DataTableCHG(4331, BCHG)))


            ' Second row: the same layout as the first, shifted by 16 slots (4186-4201), with flag
            ' 4332.
            DataTableCHG(4186, BCHG) = "0123456789"
            ' The second row's code sits at 4186, which is 4170 + 16 × 1. Example: the code "A12"
            ' is stored as seven spaces followed by "A12" and fills columns 1 to 10 of the second
            ' output line.
            DataTableCHG(4186, BCHG) = RSet(DataTable(4186, BCHG), Len(DataTableCHG(4186, BCHG)))
            DataTableCHG(4187, BCHG) = "01"
            ' Slot 4187 prints at TAB(11) on the second output line. Like 4171, it holds at most
            ' two characters and is padded on the left.
            DataTableCHG(4187, BCHG) = RSet(DataTable(4187, BCHG), Len(DataTableCHG(4187, BCHG)))

            ' As in the first row, these two fields are padded to 9 characters with no joining.
            DataTableCHG(4188, BCHG) = "012345678"
            ' Slots 4188 and 4189 print at TAB(18) and TAB(27), in the same positions that 4172
            ' and 4173 take in the first row.
            DataTableCHG(4188, BCHG) = RSet(DataTable(4188, BCHG), Len(DataTableCHG(4188, BCHG)))
            DataTableCHG(4189, BCHG) = "012345678"
            DataTableCHG(4189, BCHG) = RSet(DataTable(4189, BCHG), Len(DataTableCHG(4189, BCHG)))


            ' First time pair of the second row: hour 4190 and minute 4191. They are joined into
            ' 4190, which prints at TAB(82).
            DataTableCHG(4190, BCHG) = "01"
            DataTableCHG(4190, BCHG) = RSet(DataTable(4190, BCHG), Len(DataTableCHG(4190, BCHG)))
            DataTableCHG(4191, BCHG) = "01"
            DataTableCHG(4191, BCHG) = RSet(DataTable(4191, BCHG), Len(DataTableCHG(4191, BCHG)))

            ' Only the even slot of each pair receives the joined time. The odd slot keeps its
            ' two-character minute and is not printed.
            HENSU01 = DataTableCHG(4190, BCHG) & ":" & DataTableCHG(4191, BCHG)
            DataTableCHG(4190, BCHG) = "012345678"
            ' Example: hour "23" and minute "59" give "23:59", which is stored as four spaces
            ' followed by "23:59".
            DataTableCHG(4190, BCHG) = RSet(HENSU01, Len(DataTableCHG(4190, BCHG)))

            ' Second time pair of the second row: slots 4192 and 4193, joined into 4192 and
            ' printed at TAB(91).
            DataTableCHG(4192, BCHG) = "01"
            DataTableCHG(4192, BCHG) = RSet(DataTable(4192, BCHG), Len(DataTableCHG(4192, BCHG)))
            DataTableCHG(4193, BCHG) = "01"
            DataTableCHG(4193, BCHG) = RSet(DataTable(4193, BCHG), Len(DataTableCHG(4193, BCHG)))


            HENSU01 = DataTableCHG(4192, BCHG) & ":" & DataTableCHG(4193, BCHG)
            DataTableCHG(4192, BCHG) = "012345678"
            DataTableCHG(4192, BCHG) = RSet(HENSU01, Len(DataTableCHG(4192, BCHG)))

            ' Third time pair of the second row: slots 4194 and 4195, joined into 4194 and printed
            ' at TAB(100).
            DataTableCHG(4194, BCHG) = "01"
            DataTableCHG(4194, BCHG) = RSet(DataTable(4194, BCHG), Len(DataTableCHG(4194, BCHG)))
            DataTableCHG(4195, BCHG) = "01"
            DataTableCHG(4195, BCHG) = RSet(DataTable(4195, BCHG), Len(DataTableCHG(4195, BCHG)))

            HENSU01 = DataTableCHG(4194, BCHG) & ":" & DataTableCHG(4195, BCHG)
            DataTableCHG(4194, BCHG) = "012345678"
            DataTableCHG(4194, BCHG) = RSet(HENSU01, Len(DataTableCHG(4194, BCHG)))

            ' Fourth time pair of the second row: slots 4196 and 4197, joined into 4196 and
            ' printed at TAB(109).
            DataTableCHG(4196, BCHG) = "01"
            DataTableCHG(4196, BCHG) = RSet(DataTable(4196, BCHG), Len(DataTableCHG(4196, BCHG)))
            DataTableCHG(4197, BCHG) = "01"
            DataTableCHG(4197, BCHG) = RSet(DataTable(4197, BCHG), Len(DataTableCHG(4197, BCHG)))


            HENSU01 = DataTableCHG(4196, BCHG) & ":" & DataTableCHG(4197, BCHG)
            DataTableCHG(4196, BCHG) = "012345678"
            DataTableCHG(4196, BCHG) = RSet(HENSU01, Len(DataTableCHG(4196, BCHG)))

            ' Fifth time pair of the second row: slots 4198 and 4199, joined into 4198 and printed
            ' at TAB(118).
            DataTableCHG(4198, BCHG) = "01"
            DataTableCHG(4198, BCHG) = RSet(DataTable(4198, BCHG), Len(DataTableCHG(4198, BCHG)))
            DataTableCHG(4199, BCHG) = "01"
            DataTableCHG(4199, BCHG) = RSet(DataTable(4199, BCHG), Len(DataTableCHG(4199, BCHG)))

            HENSU01 = DataTableCHG(4198, BCHG) & ":" & DataTableCHG(4199, BCHG)
            DataTableCHG(4198, BCHG) = "012345678"
            DataTableCHG(4198, BCHG) = RSet(HENSU01, Len(DataTableCHG(4198, BCHG)))

            ' Sixth time pair of the second row: slots 4200 and 4201, joined into 4200 and printed
            ' at TAB(127). Slot 4201 is the last of this row's 16 slots, and the third row starts
            ' at 4202.
            DataTableCHG(4200, BCHG) = "01"
            DataTableCHG(4200, BCHG) = RSet(DataTable(4200, BCHG), Len(DataTableCHG(4200, BCHG)))
            DataTableCHG(4201, BCHG) = "01"
            DataTableCHG(4201, BCHG) = RSet(DataTable(4201, BCHG), Len(DataTableCHG(4201, BCHG)))

            HENSU01 = DataTableCHG(4200, BCHG) & ":" & DataTableCHG(4201, BCHG)
            DataTableCHG(4200, BCHG) = "012345678"
            DataTableCHG(4200, BCHG) = RSet(HENSU01, Len(DataTableCHG(4200, BCHG)))

            DataTableCHG(4332, BCHG) = "01"
            ' The second row's flag is read from DataTable(4332), which is 4331 + 1, and prints at
            ' TAB(16) on the second output line.
            DataTableCHG(4332, BCHG) = RSet(DataTable(4332, BCHG), Len(DataTableCHG(4332, BCHG)))

            ' Third row: slots 4202-4217, with flag 4333.
            DataTableCHG(4202, BCHG) = "0123456789"
            ' The third row starts at 4202, which is 4170 + 16 × 2. Its time pairs run from
            ' 4206/4207 to 4216/4217, and its flag is at 4333.
            DataTableCHG(4202, BCHG) = RSet(DataTable(4202, BCHG), Len(DataTableCHG(4202, BCHG)))
            DataTableCHG(4203, BCHG) = "01"
            DataTableCHG(4203, BCHG) = RSet(DataTable(4203, BCHG), Len(DataTableCHG(4203, BCHG)))

            DataTableCHG(4204, BCHG) = "012345678"
            ' Slots 4204 and 4205 are never joined with a neighbour. They go out at TAB(18) and
            ' TAB(27) exactly as padded here, at nine characters each.
            DataTableCHG(4204, BCHG) = RSet(DataTable(4204, BCHG), Len(DataTableCHG(4204, BCHG)))
            DataTableCHG(4205, BCHG) = "012345678"
            DataTableCHG(4205, BCHG) = RSet(DataTable(4205, BCHG), Len(DataTableCHG(4205, BCHG)))

            DataTableCHG(4206, BCHG) = "01"
            DataTableCHG(4206, BCHG) = RSet(DataTable(4206, BCHG), Len(DataTableCHG(4206, BCHG)))
            DataTableCHG(4207, BCHG) = "01"
            DataTableCHG(4207, BCHG) = RSet(DataTable(4207, BCHG), Len(DataTableCHG(4207, BCHG)))

            ' The third row's first joined time lands in 4206 and prints at TAB(82). Example: hour
            ' "6" and minute "0" give " 6: 0".
            HENSU01 = DataTableCHG(4206, BCHG) & ":" & DataTableCHG(4207, BCHG)
            DataTableCHG(4206, BCHG) = "012345678"
            DataTableCHG(4206, BCHG) = RSet(HENSU01, Len(DataTableCHG(4206, BCHG)))

            DataTableCHG(4208, BCHG) = "01"
            DataTableCHG(4208, BCHG) = RSet(DataTable(4208, BCHG), Len(DataTableCHG(4208, BCHG)))
            DataTableCHG(4209, BCHG) = "01"
            DataTableCHG(4209, BCHG) = RSet(DataTable(4209, BCHG), Len(DataTableCHG(4209, BCHG)))


            ' The third row's second time, built from 4208 and 4209, prints at TAB(91).
            HENSU01 = DataTableCHG(4208, BCHG) & ":" & DataTableCHG(4209, BCHG)
            DataTableCHG(4208, BCHG) = "012345678"
            DataTableCHG(4208, BCHG) = RSet(HENSU01, Len(DataTableCHG(4208, BCHG)))

            DataTableCHG(4210, BCHG) = "01"
            DataTableCHG(4210, BCHG) = RSet(DataTable(4210, BCHG), Len(DataTableCHG(4210, BCHG)))
            DataTableCHG(4211, BCHG) = "01"
            DataTableCHG(4211, BCHG) = RSet(DataTable(4211, BCHG), Len(DataTableCHG(4211, BCHG)))

            ' The third row's third time, built from 4210 and 4211, prints at TAB(100).
            HENSU01 = DataTableCHG(4210, BCHG) & ":" & DataTableCHG(4211, BCHG)
            DataTableCHG(4210, BCHG) = "012345678"
            DataTableCHG(4210, BCHG) = RSet(HENSU01, Len(DataTableCHG(4210, BCHG)))

            DataTableCHG(4212, BCHG) = "01"
            DataTableCHG(4212, BCHG) = RSet(DataTable(4212, BCHG), Len(DataTableCHG(4212, BCHG)))
            DataTableCHG(4213, BCHG) = "01"
            DataTableCHG(4213, BCHG) = RSet(DataTable(4213, BCHG), Len(DataTableCHG(4213, BCHG)))

            ' The third row's fourth time, built from 4212 and 4213, prints at TAB(109).
            HENSU01 = DataTableCHG(4212, BCHG) & ":" & DataTableCHG(4213, BCHG)
            DataTableCHG(4212, BCHG) = "012345678"
            DataTableCHG(4212, BCHG) = RSet(HENSU01, Len(DataTableCHG(4212, BCHG)))

            DataTableCHG(4214, BCHG) = "01"
            DataTableCHG(4214, BCHG) = RSet(DataTable(4214, BCHG), Len(DataTableCHG(4214, BCHG)))
            DataTableCHG(4215, BCHG) = "01"
            DataTableCHG(4215, BCHG) = RSet(DataTable(4215, BCHG), Len(DataTableCHG(4215, BCHG)))

            ' The third row's fifth time, built from 4214 and 4215, prints at TAB(118).
            HENSU01 = DataTableCHG(4214, BCHG) & ":" & DataTableCHG(4215, BCHG)
            DataTableCHG(4214, BCHG) = "012345678"
            DataTableCHG(4214, BCHG) = RSet(HENSU01, Len(DataTableCHG(4214, BCHG)))

            DataTableCHG(4216, BCHG) = "01"
            DataTableCHG(4216, BCHG) = RSet(DataTable(4216, BCHG), Len(DataTableCHG(4216, BCHG)))
            DataTableCHG(4217, BCHG) = "01"
            DataTableCHG(4217, BCHG) = RSet(DataTable(4217, BCHG), Len(DataTableCHG(4217, BCHG)))

            ' The third row's sixth time, built from 4216 and 4217, prints at TAB(127) and closes
            ' the row at column 135.
            HENSU01 = DataTableCHG(4216, BCHG) & ":" & DataTableCHG(4217, BCHG)
            DataTableCHG(4216, BCHG) = "012345678"
            DataTableCHG(4216, BCHG) = RSet(HENSU01, Len(DataTableCHG(4216, BCHG)))

            DataTableCHG(4333, BCHG) = "01"
            ' The third row's flag is read from DataTable(4333), which is 4331 + 2. Any value of
            ' one or two characters keeps columns 16 and 17 filled, with a leading space for a
            ' single character.
            DataTableCHG(4333, BCHG) = RSet(DataTable(4333, BCHG), Len(DataTableCHG(4333, BCHG)))

            ' Fourth row: slots 4218-4233, with flag 4334.
            DataTableCHG(4218, BCHG) = "0123456789"
            ' The fourth row starts at 4218, which is 4170 + 16 × 3. The code is padded to ten
            ' characters, so a value of exactly ten characters fills columns 1 to 10 with no
            ' leading space.
            DataTableCHG(4218, BCHG) = RSet(DataTable(4218, BCHG), Len(DataTableCHG(4218, BCHG)))
            DataTableCHG(4219, BCHG) = "01"
            DataTableCHG(4219, BCHG) = RSet(DataTable(4219, BCHG), Len(DataTableCHG(4219, BCHG)))

            DataTableCHG(4220, BCHG) = "012345678"
            DataTableCHG(4220, BCHG) = RSet(DataTable(4220, BCHG), Len(DataTableCHG(4220, BCHG)))
            DataTableCHG(4221, BCHG) = "012345678"
            DataTableCHG(4221, BCHG) = RSet(DataTable(4221, BCHG), Len(DataTableCHG(4221, BCHG)))
            ' The fourth row's first time pair, 4222 and 4223, follows straight on from the two
            ' plain fields. Its joined time prints at TAB(82).
            DataTableCHG(4222, BCHG) = "01"
            DataTableCHG(4222, BCHG) = RSet(DataTable(4222, BCHG), Len(DataTableCHG(4222, BCHG)))
            DataTableCHG(4223, BCHG) = "01"
            DataTableCHG(4223, BCHG) = RSet(DataTable(4223, BCHG), Len(DataTableCHG(4223, BCHG)))


            ' Both pad lines for 4222 and 4223 have already run at this point, which is the order
            ' the join depends on.
            HENSU01 = DataTableCHG(4222, BCHG) & ":" & DataTableCHG(4223, BCHG)
            DataTableCHG(4222, BCHG) = "012345678"
            DataTableCHG(4222, BCHG) = RSet(HENSU01, Len(DataTableCHG(4222, BCHG)))

            DataTableCHG(4224, BCHG) = "01"
            DataTableCHG(4224, BCHG) = RSet(DataTable(4224, BCHG), Len(DataTableCHG(4224, BCHG)))
            DataTableCHG(4225, BCHG) = "01"
            DataTableCHG(4225, BCHG) = RSet(DataTable(4225, BCHG), Len(DataTableCHG(4225, BCHG)))


            ' The fourth row's second time, built from 4224 and 4225, prints at TAB(91).
            HENSU01 = DataTableCHG(4224, BCHG) & ":" & DataTableCHG(4225, BCHG)
            DataTableCHG(4224, BCHG) = "012345678"
            DataTableCHG(4224, BCHG) = RSet(HENSU01, Len(DataTableCHG(4224, BCHG)))

            DataTableCHG(4226, BCHG) = "01"
            DataTableCHG(4226, BCHG) = RSet(DataTable(4226, BCHG), Len(DataTableCHG(4226, BCHG)))
            DataTableCHG(4227, BCHG) = "01"
            DataTableCHG(4227, BCHG) = RSet(DataTable(4227, BCHG), Len(DataTableCHG(4227, BCHG)))

            ' The fourth row's third time, built from 4226 and 4227, prints at TAB(100).
            HENSU01 = DataTableCHG(4226, BCHG) & ":" & DataTableCHG(4227, BCHG)
            DataTableCHG(4226, BCHG) = "012345678"
            DataTableCHG(4226, BCHG) = RSet(HENSU01, Len(DataTableCHG(4226, BCHG)))

            DataTableCHG(4228, BCHG) = "01"
            DataTableCHG(4228, BCHG) = RSet(DataTable(4228, BCHG), Len(DataTableCHG(4228, BCHG)))
            DataTableCHG(4229, BCHG) = "01"
            DataTableCHG(4229, BCHG) = RSet(DataTable(4229, BCHG), Len(DataTableCHG(4229, BCHG)))

            ' The fourth row's fourth time, built from 4228 and 4229, prints at TAB(109).
            HENSU01 = DataTableCHG(4228, BCHG) & ":" & DataTableCHG(4229, BCHG)
            DataTableCHG(4228, BCHG) = "012345678"
            DataTableCHG(4228, BCHG) = RSet(HENSU01, Len(DataTableCHG(4228, BCHG)))

            DataTableCHG(4230, BCHG) = "01"
            DataTableCHG(4230, BCHG) = RSet(DataTable(4230, BCHG), Len(DataTableCHG(4230, BCHG)))
            DataTableCHG(4231, BCHG) = "01"
            DataTableCHG(4231, BCHG) = RSet(DataTable(4231, BCHG), Len(DataTableCHG(4231, BCHG)))


            ' The fourth row's fifth time, built from 4230 and 4231, prints at TAB(118).
            HENSU01 = DataTableCHG(4230, BCHG) & ":" & DataTableCHG(4231, BCHG)
            DataTableCHG(4230, BCHG) = "012345678"
            DataTableCHG(4230, BCHG) = RSet(HENSU01, Len(DataTableCHG(4230, BCHG)))

            DataTableCHG(4232, BCHG) = "01"
            DataTableCHG(4232, BCHG) = RSet(DataTable(4232, BCHG), Len(DataTableCHG(4232, BCHG)))
            DataTableCHG(4233, BCHG) = "01"
            DataTableCHG(4233, BCHG) = RSet(DataTable(4233, BCHG), Len(DataTableCHG(4233, BCHG)))

            ' The fourth row's sixth time, built from 4232 and 4233, prints at TAB(127).
            HENSU01 = DataTableCHG(4232, BCHG) & ":" & DataTableCHG(4233, BCHG)
            DataTableCHG(4232, BCHG) = "012345678"
            DataTableCHG(4232, BCHG) = RSet(HENSU01, Len(DataTableCHG(4232, BCHG)))

            DataTableCHG(4334, BCHG) = "01"
            ' The fourth row's flag is read from DataTable(4334), which is 4331 + 3.
            DataTableCHG(4334, BCHG) = RSet(DataTable(4334, BCHG), Len(DataTableCHG(4334, BCHG)))

            ' Fifth row: slots 4234-4249, with flag 4335.
            DataTableCHG(4234, BCHG) = "0123456789"
            ' The fifth row starts at 4234, which is 4170 + 16 × 4. Its slots run up to 4249.
            DataTableCHG(4234, BCHG) = RSet(DataTable(4234, BCHG), Len(DataTableCHG(4234, BCHG)))
            DataTableCHG(4235, BCHG) = "01"
            DataTableCHG(4235, BCHG) = RSet(DataTable(4235, BCHG), Len(DataTableCHG(4235, BCHG)))

            DataTableCHG(4236, BCHG) = "012345678"
            ' Slots 4236 and 4237 print at TAB(18) and TAB(27) on the fifth output line.
            DataTableCHG(4236, BCHG) = RSet(DataTable(4236, BCHG), Len(DataTableCHG(4236, BCHG)))
            DataTableCHG(4237, BCHG) = "012345678"
            DataTableCHG(4237, BCHG) = RSet(DataTable(4237, BCHG), Len(DataTableCHG(4237, BCHG)))

            DataTableCHG(4238, BCHG) = "01"
            DataTableCHG(4238, BCHG) = RSet(DataTable(4238, BCHG), Len(DataTableCHG(4238, BCHG)))
            DataTableCHG(4239, BCHG) = "01"
            DataTableCHG(4239, BCHG) = RSet(DataTable(4239, BCHG), Len(DataTableCHG(4239, BCHG)))


            ' The fifth row's first time, built from 4238 and 4239, prints at TAB(82).
            HENSU01 = DataTableCHG(4238, BCHG) & ":" & DataTableCHG(4239, BCHG)
            DataTableCHG(4238, BCHG) = "012345678"
            DataTableCHG(4238, BCHG) = RSet(HENSU01, Len(DataTableCHG(4238, BCHG)))

            DataTableCHG(4240, BCHG) = "01"
            DataTableCHG(4240, BCHG) = RSet(DataTable(4240, BCHG), Len(DataTableCHG(4240, BCHG)))
            DataTableCHG(4241, BCHG) = "01"
            DataTableCHG(4241, BCHG) = RSet(DataTable(4241, BCHG), Len(DataTableCHG(4241, BCHG)))

            ' The fifth row's second time, built from 4240 and 4241, prints at TAB(91).
            HENSU01 = DataTableCHG(4240, BCHG) & ":" & DataTableCHG(4241, BCHG)
            DataTableCHG(4240, BCHG) = "012345678"
            DataTableCHG(4240, BCHG) = RSet(HENSU01, Len(DataTableCHG(4240, BCHG)))

            DataTableCHG(4242, BCHG) = "01"
            DataTableCHG(4242, BCHG) = RSet(DataTable(4242, BCHG), Len(DataTableCHG(4242, BCHG)))
            DataTableCHG(4243, BCHG) = "01"
            DataTableCHG(4243, BCHG) = RSet(DataTable(4243, BCHG), Len(DataTableCHG(4243, BCHG)))

            ' The fifth row's third time, built from 4242 and 4243, prints at TAB(100).
            HENSU01 = DataTableCHG(4242, BCHG) & ":" & DataTableCHG(4243, BCHG)
            DataTableCHG(4242, BCHG) = "012345678"
            DataTableCHG(4242, BCHG) = RSet(HENSU01, Len(DataTableCHG(4242, BCHG)))

            DataTableCHG(4244, BCHG) = "01"
            DataTableCHG(4244, BCHG) = RSet(DataTable(4244, BCHG), Len(DataTableCHG(4244, BCHG)))
            DataTableCHG(4245, BCHG) = "01"
            DataTableCHG(4245, BCHG) = RSet(DataTable(4245, BCHG), Len(DataTableCHG(4245, BCHG)))


            ' The fifth row's fourth time, built from 4244 and 4245, prints at TAB(109).
            HENSU01 = DataTableCHG(4244, BCHG) & ":" & DataTableCHG(4245, BCHG)
            DataTableCHG(4244, BCHG) = "012345678"
            DataTableCHG(4244, BCHG) = RSet(HENSU01, Len(DataTableCHG(4244, BCHG)))

            DataTableCHG(4246, BCHG) = "01"
            DataTableCHG(4246, BCHG) = RSet(DataTable(4246, BCHG), Len(DataTableCHG(4246, BCHG)))
            DataTableCHG(4247, BCHG) = "01"
            DataTableCHG(4247, BCHG) = RSet(DataTable(4247, BCHG), Len(DataTableCHG(4247, BCHG)))

            ' The fifth row's fifth time, built from 4246 and 4247, prints at TAB(118).
            HENSU01 = DataTableCHG(4246, BCHG) & ":" & DataTableCHG(4247, BCHG)
            DataTableCHG(4246, BCHG) = "012345678"
            DataTableCHG(4246, BCHG) = RSet(HENSU01, Len(DataTableCHG(4246, BCHG)))

            DataTableCHG(4248, BCHG) = "01"
            DataTableCHG(4248, BCHG) = RSet(DataTable(4248, BCHG), Len(DataTableCHG(4248, BCHG)))
            DataTableCHG(4249, BCHG) = "01"
            DataTableCHG(4249, BCHG) = RSet(DataTable(4249, BCHG), Len(DataTableCHG(4249, BCHG)))


            ' The fifth row's sixth time, built from 4248 and 4249, prints at TAB(127).
            HENSU01 = DataTableCHG(4248, BCHG) & ":" & DataTableCHG(4249, BCHG)
            DataTableCHG(4248, BCHG) = "012345678"
            DataTableCHG(4248, BCHG) = RSet(HENSU01, Len(DataTableCHG(4248, BCHG)))

            DataTableCHG(4335, BCHG) = "01"
            ' The fifth row's flag is read from DataTable(4335), which is 4331 + 4.
            DataTableCHG(4335, BCHG) = RSet(DataTable(4335, BCHG), Len(DataTableCHG(4335, BCHG)))

            ' Sixth row: slots 4250-4265, with flag 4336. This is the last row written for June.
            DataTableCHG(4250, BCHG) = "0123456789"
            ' The sixth row starts at 4250, which is 4170 + 16 × 5, and ends at slot 4265.
            DataTableCHG(4250, BCHG) = RSet(DataTable(4250, BCHG), Len(DataTableCHG(4250, BCHG)))
            DataTableCHG(4251, BCHG) = "01"
            DataTableCHG(4251, BCHG) = RSet(DataTable(4251, BCHG), Len(DataTableCHG(4251, BCHG)))

            DataTableCHG(4252, BCHG) = "012345678"
            ' Slots 4252 and 4253 print at TAB(18) and TAB(27) on the sixth output line.
            DataTableCHG(4252, BCHG) = RSet(DataTable(4252, BCHG), Len(DataTableCHG(4252, BCHG)))
            DataTableCHG(4253, BCHG) = "012345678"
            DataTableCHG(4253, BCHG) = RSet(DataTable(4253, BCHG), Len(DataTableCHG(4253, BCHG)))

            DataTableCHG(4254, BCHG) = "01"
            DataTableCHG(4254, BCHG) = RSet(DataTable(4254, BCHG), Len(DataTableCHG(4254, BCHG)))
            DataTableCHG(4255, BCHG) = "01"
            DataTableCHG(4255, BCHG) = RSet(DataTable(4255, BCHG), Len(DataTableCHG(4255, BCHG)))


            ' The sixth row's first time, built from 4254 and 4255, prints at TAB(82).
            HENSU01 = DataTableCHG(4254, BCHG) & ":" & DataTableCHG(4255, BCHG)
            DataTableCHG(4254, BCHG) = "012345678"
            DataTableCHG(4254, BCHG) = RSet(HENSU01, Len(DataTableCHG(4254, BCHG)))

            DataTableCHG(4256, BCHG) = "01"
            DataTableCHG(4256, BCHG) = RSet(DataTable(4256, BCHG), Len(DataTableCHG(4256, BCHG)))
            DataTableCHG(4257, BCHG) = "01"
            DataTableCHG(4257, BCHG) = RSet(DataTable(4257, BCHG), Len(DataTableCHG(4257, BCHG)))

            ' The sixth row's second time, built from 4256 and 4257, prints at TAB(91).
            HENSU01 = DataTableCHG(4256, BCHG) & ":" & DataTableCHG(4257, BCHG)
            DataTableCHG(4256, BCHG) = "012345678"
            DataTableCHG(4256, BCHG) = RSet(HENSU01, Len(DataTableCHG(4256, BCHG)))

            DataTableCHG(4258, BCHG) = "01"
            DataTableCHG(4258, BCHG) = RSet(DataTable(4258, BCHG), Len(DataTableCHG(4258, BCHG)))
            DataTableCHG(4259, BCHG) = "01"
            DataTableCHG(4259, BCHG) = RSet(DataTable(4259, BCHG), Len(DataTableCHG(4259, BCHG)))


            ' The sixth row's third time, built from 4258 and 4259, prints at TAB(100).
            HENSU01 = DataTableCHG(4258, BCHG) & ":" & DataTableCHG(4259, BCHG)
            DataTableCHG(4258, BCHG) = "012345678"
            DataTableCHG(4258, BCHG) = RSet(HENSU01, Len(DataTableCHG(4258, BCHG)))

            DataTableCHG(4260, BCHG) = "01"
            DataTableCHG(4260, BCHG) = RSet(DataTable(4260, BCHG), Len(DataTableCHG(4260, BCHG)))
            DataTableCHG(4261, BCHG) = "01"
            DataTableCHG(4261, BCHG) = RSet(DataTable(4261, BCHG), Len(DataTableCHG(4261, BCHG)))

            ' The sixth row's fourth time, built from 4260 and 4261, prints at TAB(109).
            HENSU01 = DataTableCHG(4260, BCHG) & ":" & DataTableCHG(4261, BCHG)
            DataTableCHG(4260, BCHG) = "012345678"
            DataTableCHG(4260, BCHG) = RSet(HENSU01, Len(DataTableCHG(4260, BCHG)))

            DataTableCHG(4262, BCHG) = "01"
            DataTableCHG(4262, BCHG) = RSet(DataTable(4262, BCHG), Len(DataTableCHG(4262, BCHG)))
            DataTableCHG(4263, BCHG) = "01"
            DataTableCHG(4263, BCHG) = RSet(DataTable(4263, BCHG), Len(DataTableCHG(4263, BCHG)))


            ' The sixth row's fifth time, built from 4262 and 4263, prints at TAB(118).
            HENSU01 = DataTableCHG(4262, BCHG) & ":" & DataTableCHG(4263, BCHG)
            DataTableCHG(4262, BCHG) = "012345678"
            DataTableCHG(4262, BCHG) = RSet(HENSU01, Len(DataTableCHG(4262, BCHG)))

            DataTableCHG(4264, BCHG) = "01"
            DataTableCHG(4264, BCHG) = RSet(DataTable(4264, BCHG), Len(DataTableCHG(4264, BCHG)))
            DataTableCHG(4265, BCHG) = "01"
            DataTableCHG(4265, BCHG) = RSet(DataTable(4265, BCHG), Len(DataTableCHG(4265, BCHG)))

            ' The sixth row's sixth time, built from 4264 and 4265, prints at TAB(127).
            HENSU01 = DataTableCHG(4264, BCHG) & ":" & DataTableCHG(4265, BCHG)
            DataTableCHG(4264, BCHG) = "012345678"
            DataTableCHG(4264, BCHG) = RSet(HENSU01, Len(DataTableCHG(4264, BCHG)))

            DataTableCHG(4336, BCHG) = "01"
            ' The sixth row's flag is read from DataTable(4336), which is 4331 + 5. It is the last
            ' slot formatted in this branch, so every field the six PrintLine calls read has now
            ' been rebuilt in this call.
            DataTableCHG(4336, BCHG) = RSet(DataTable(4336, BCHG), Len(DataTableCHG(4336, BCHG)))

            ' Each field is exactly as wide as the gap to its TAB column, so the row depends on
            ' the template lengths. The 10-char code fills columns 1-10, the 2-char field sits at
            ' 11-12 and the 2-char flag at 16-17. The 9-char fields start at 18, 27, 82, 91, 100,
            ' 109, 118 and 127. Widening the code, the flag or any field from column 82 onward by
            ' even one character moves the print position past the next TAB column. TAB then jumps
            ' to that column on the following output line, which splits the row in two.
            PrintLine(1, DataTableCHG(4170, BCHG), TAB(11), DataTableCHG(4171, BCHG), TAB(16), _
                                    DataTableCHG(4331, BCHG), TAB(18), DataTableCHG(4172, BCHG), TAB(27), _
                                    DataTableCHG(4173, BCHG), TAB(82), DataTableCHG(4174, BCHG), TAB(91), _
                                    DataTableCHG(4176, BCHG), TAB(100), DataTableCHG(4178, BCHG), TAB(109), _
                                    DataTableCHG(4180, BCHG), TAB(118), DataTableCHG(4182, BCHG), TAB(127), _
                                    DataTableCHG(4184, BCHG))
            ' Each PrintLine writes one complete row and ends the line, so the order of these
            ' calls is the order of the rows in the file.
            PrintLine(1, DataTableCHG(4186, BCHG), TAB(11), DataTableCHG(4187, BCHG), TAB(16), _
                                    DataTableCHG(4332, BCHG), TAB(18), DataTableCHG(4188, BCHG), TAB(27), _
                                    DataTableCHG(4189, BCHG), TAB(82), DataTableCHG(4190, BCHG), TAB(91), _
                                    DataTableCHG(4192, BCHG), TAB(100), DataTableCHG(4194, BCHG), TAB(109), _
                                    DataTableCHG(4196, BCHG), TAB(118), DataTableCHG(4198, BCHG), TAB(127), _
                                    DataTableCHG(4200, BCHG))
            ' The third output line reads code 4202, short field 4203, flag 4333 and plain fields
            ' 4204 and 4205, then the joined times in 4206, 4208, 4210, 4212, 4214 and 4216.
            PrintLine(1, DataTableCHG(4202, BCHG), TAB(11), DataTableCHG(4203, BCHG), TAB(16), _
                                    DataTableCHG(4333, BCHG), TAB(18), DataTableCHG(4204, BCHG), TAB(27), _
                                    DataTableCHG(4205, BCHG), TAB(82), DataTableCHG(4206, BCHG), TAB(91), _
                                    DataTableCHG(4208, BCHG), TAB(100), DataTableCHG(4210, BCHG), TAB(109), _
                                    DataTableCHG(4212, BCHG), TAB(118), DataTableCHG(4214, BCHG), TAB(127), _
                                    DataTableCHG(4216, BCHG))
            ' The fourth output line reads the slots based at 4218, with flag 4334.
            PrintLine(1, DataTableCHG(4218, BCHG), TAB(11), DataTableCHG(4219, BCHG), TAB(16), _
                                    DataTableCHG(4334, BCHG), TAB(18), DataTableCHG(4220, BCHG), TAB(27), _
                                    DataTableCHG(4221, BCHG), TAB(82), DataTableCHG(4222, BCHG), TAB(91), _
                                    DataTableCHG(4224, BCHG), TAB(100), DataTableCHG(4226, BCHG), TAB(109), _
                                    DataTableCHG(4228, BCHG), TAB(118), DataTableCHG(4230, BCHG), TAB(127), _
                                    DataTableCHG(4232, BCHG))
            ' The fifth output line reads the slots based at 4234, with flag 4335.
            PrintLine(1, DataTableCHG(4234, BCHG), TAB(11), DataTableCHG(4235, BCHG), TAB(16), _
                                    DataTableCHG(4335, BCHG), TAB(18), DataTableCHG(4236, BCHG), TAB(27), _
                                    DataTableCHG(4237, BCHG), TAB(82), DataTableCHG(4238, BCHG), TAB(91), _
                                    DataTableCHG(4240, BCHG), TAB(100), DataTableCHG(4242, BCHG), TAB(109), _
                                    DataTableCHG(4244, BCHG), TAB(118), DataTableCHG(4246, BCHG), TAB(127), _
                                    DataTableCHG(4248, BCHG))
            ' The sixth output line reads the slots based at 4250, with flag 4336. When
            ' DataTable(4330) is "6" this is the last line written by the call. A text value such
            ' as "06" or " 6" does not equal "6", so it reaches neither branch and writes no lines
            ' at all.
            PrintLine(1, DataTableCHG(4250, BCHG), TAB(11), DataTableCHG(4251, BCHG), TAB(16), _
                                    DataTableCHG(4336, BCHG), TAB(18), DataTableCHG(4252, BCHG), TAB(27), _
                                    DataTableCHG(4253, BCHG), TAB(82), DataTableCHG(4254, BCHG), TAB(91), _
                                    DataTableCHG(4256, BCHG), TAB(100), DataTableCHG(4258, BCHG), TAB(109), _
                                    DataTableCHG(4260, BCHG), TAB(118), DataTableCHG(4262, BCHG), TAB(127), _
                                    DataTableCHG(4264, BCHG))
        ElseIf DataTable(4330, BCHG) = "7" Then
            '７月
            DataTableCHG(4170, BCHG) = "0123456789"
            ' The July branch formats the first row with the same steps, templates and widths as
            ' the June branch, so the examples given there hold here too.
            DataTableCHG(4170, BCHG) = RSet(DataTable(4170, BCHG), Len(DataTableCHG(4170, BCHG)))
            DataTableCHG(4171, BCHG) = "01"
            ' Example: a short field of "7" is stored as " 7" and prints in columns 11 and 12.
            DataTableCHG(4171, BCHG) = RSet(DataTable(4171, BCHG), Len(DataTableCHG(4171, BCHG)))

            DataTableCHG(4172, BCHG) = "012345678"
            ' Slots 4172 and 4173 are padded to nine characters and printed without any joining.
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

            DataTableCHG(4174, BCHG) = "01"
            ' The first row's hour for the TAB(82) time comes from DataTable(4174) and is cut or
            ' padded to two characters.
            DataTableCHG(4174, BCHG) = RSet(DataTable(4174, BCHG), Len(DataTableCHG(4174, BCHG)))
            DataTableCHG(4175, BCHG) = "01"
            ' The minute is padded before the join below reads it from DataTableCHG(4175).
            DataTableCHG(4175, BCHG) = RSet(DataTable(4175, BCHG), Len(DataTableCHG(4175, BCHG)))

            ' Example: hour "9" and minute "30" give " 9:30", which is then stored right-aligned
            ' in nine characters.
            HENSU01 = DataTableCHG(4174, BCHG) & ":" & DataTableCHG(4175, BCHG)
            DataTableCHG(4174, BCHG) = "012345678"
            DataTableCHG(4174, BCHG) = RSet(HENSU01, Len(DataTableCHG(4174, BCHG)))

            ' Second time pair of the first July row: slots 4176 and 4177, printed at TAB(91).
            DataTableCHG(4176, BCHG) = "01"
            DataTableCHG(4176, BCHG) = RSet(DataTable(4176, BCHG), Len(DataTableCHG(4176, BCHG)))
            DataTableCHG(4177, BCHG) = "01"
            DataTableCHG(4177, BCHG) = RSet(DataTable(4177, BCHG), Len(DataTableCHG(4177, BCHG)))

            HENSU01 = DataTableCHG(4176, BCHG) & ":" & DataTableCHG(4177, BCHG)
            DataTableCHG(4176, BCHG) = "012345678"
            DataTableCHG(4176, BCHG) = RSet(HENSU01, Len(DataTableCHG(4176, BCHG)))

            ' Third time pair: slots 4178 and 4179, printed at TAB(100).
            DataTableCHG(4178, BCHG) = "01"
            DataTableCHG(4178, BCHG) = RSet(DataTable(4178, BCHG), Len(DataTableCHG(4178, BCHG)))
            DataTableCHG(4179, BCHG) = "01"
            DataTableCHG(4179, BCHG) = RSet(DataTable(4179, BCHG), Len(DataTableCHG(4179, BCHG)))

            HENSU01 = DataTableCHG(4178, BCHG) & ":" & DataTableCHG(4179, BCHG)
            DataTableCHG(4178, BCHG) = "012345678"
            DataTableCHG(4178, BCHG) = RSet(HENSU01, Len(DataTableCHG(4178, BCHG)))

            ' Fourth time pair: slots 4180 and 4181, printed at TAB(109).
            DataTableCHG(4180, BCHG) = "01"
            DataTableCHG(4180, BCHG) = RSet(DataTable(4180, BCHG), Len(DataTableCHG(4180, BCHG)))
            DataTableCHG(4181, BCHG) = "01"
            DataTableCHG(4181, BCHG) = RSet(DataTable(4181, BCHG), Len(DataTableCHG(4181, BCHG)))

            HENSU01 = DataTableCHG(4180, BCHG) & ":" & DataTableCHG(4181, BCHG)
            DataTableCHG(4180, BCHG) = "012345678"
            DataTableCHG(4180, BCHG) = RSet(HENSU01, Len(DataTableCHG(4180, BCHG)))

            ' Fifth time pair: slots 4182 and 4183, printed at TAB(118).
            DataTableCHG(4182, BCHG) = "01"
            DataTableCHG(4182, BCHG) = RSet(DataTable(4182, BCHG), Len(DataTableCHG(4182, BCHG)))
            DataTableCHG(4183, BCHG) = "01"
            DataTableCHG(4183, BCHG) = RSet(DataTable(4183, BCHG), Len(DataTableCHG(4183, BCHG)))

            HENSU01 = DataTableCHG(4182, BCHG) & ":" & DataTableCHG(4183, BCHG)
            DataTableCHG(4182, BCHG) = "012345678"
            DataTableCHG(4182, BCHG) = RSet(HENSU01, Len(DataTableCHG(4182, BCHG)))

            ' Sixth time pair: slots 4184 and 4185, printed at TAB(127).
            DataTableCHG(4184, BCHG) = "01"
            DataTableCHG(4184, BCHG) = RSet(DataTable(4184, BCHG), Len(DataTableCHG(4184, BCHG)))
            DataTableCHG(4185, BCHG) = "01"
            DataTableCHG(4185, BCHG) = RSet(DataTable(4185, BCHG), Len(DataTableCHG(4185, BCHG)))

            HENSU01 = DataTableCHG(4184, BCHG) & ":" & DataTableCHG(4185, BCHG)
            DataTableCHG(4184, BCHG) = "012345678"
            DataTableCHG(4184, BCHG) = RSet(HENSU01, Len(DataTableCHG(4184, BCHG)))

            DataTableCHG(4331, BCHG) = "01"
            ' The first row's flag comes from DataTable(4331), as in June.
            DataTableCHG(4331, BCHG) = RSet(DataTable(4331, BCHG), Len(DataTableCHG(4331, BCHG)))

            DataTableCHG(4186, BCHG) = "0123456789"
            ' The second July row is based at 4186; its flag is at 4332.
            DataTableCHG(4186, BCHG) = RSet(DataTable(4186, BCHG), Len(DataTableCHG(4186, BCHG)))
            DataTableCHG(4187, BCHG) = "01"
            DataTableCHG(4187, BCHG) = RSet(DataTable(4187, BCHG), Len(DataTableCHG(4187, BCHG)))

            DataTableCHG(4188, BCHG) = "012345678"
            DataTableCHG(4188, BCHG) = RSet(DataTable(4188, BCHG), Len(DataTableCHG(4188, BCHG)))
            DataTableCHG(4189, BCHG) = "012345678"
            DataTableCHG(4189, BCHG) = RSet(DataTable(4189, BCHG), Len(DataTableCHG(4189, BCHG)))

            ' The second row's first time pair, 4190 and 4191, is joined into 4190 for TAB(82).
            DataTableCHG(4190, BCHG) = "01"
            DataTableCHG(4190, BCHG) = RSet(DataTable(4190, BCHG), Len(DataTableCHG(4190, BCHG)))
            DataTableCHG(4191, BCHG) = "01"
            DataTableCHG(4191, BCHG) = RSet(DataTable(4191, BCHG), Len(DataTableCHG(4191, BCHG)))

            ' The join depends on 4191 having been padded just above it, within this same call.
            HENSU01 = DataTableCHG(4190, BCHG) & ":" & DataTableCHG(4191, BCHG)
            DataTableCHG(4190, BCHG) = "012345678"
            DataTableCHG(4190, BCHG) = RSet(HENSU01, Len(DataTableCHG(4190, BCHG)))

            DataTableCHG(4192, BCHG) = "01"
            DataTableCHG(4192, BCHG) = RSet(DataTable(4192, BCHG), Len(DataTableCHG(4192, BCHG)))
            DataTableCHG(4193, BCHG) = "01"
            DataTableCHG(4193, BCHG) = RSet(DataTable(4193, BCHG), Len(DataTableCHG(4193, BCHG)))

            HENSU01 = DataTableCHG(4192, BCHG) & ":" & DataTableCHG(4193, BCHG)
            DataTableCHG(4192, BCHG) = "012345678"
            DataTableCHG(4192, BCHG) = RSet(HENSU01, Len(DataTableCHG(4192, BCHG)))

            DataTableCHG(4194, BCHG) = "01"
            DataTableCHG(4194, BCHG) = RSet(DataTable(4194, BCHG), Len(DataTableCHG(4194, BCHG)))
            DataTableCHG(4195, BCHG) = "01"
            DataTableCHG(4195, BCHG) = RSet(DataTable(4195, BCHG), Len(DataTableCHG(4195, BCHG)))

            HENSU01 = DataTableCHG(4194, BCHG) & ":" & DataTableCHG(4195, BCHG)
            DataTableCHG(4194, BCHG) = "012345678"
            DataTableCHG(4194, BCHG) = RSet(HENSU01, Len(DataTableCHG(4194, BCHG)))

            DataTableCHG(4196, BCHG) = "01"
            DataTableCHG(4196, BCHG) = RSet(DataTable(4196, BCHG), Len(DataTableCHG(4196, BCHG)))
            DataTableCHG(4197, BCHG) = "01"
            DataTableCHG(4197, BCHG) = RSet(DataTable(4197, BCHG), Len(DataTableCHG(4197, BCHG)))


            HENSU01 = DataTableCHG(4196, BCHG) & ":" & DataTableCHG(4197, BCHG)
            DataTableCHG(4196, BCHG) = "012345678"
            DataTableCHG(4196, BCHG) = RSet(HENSU01, Len(DataTableCHG(4196, BCHG)))

            DataTableCHG(4198, BCHG) = "01"
            DataTableCHG(4198, BCHG) = RSet(DataTable(4198, BCHG), Len(DataTableCHG(4198, BCHG)))
            DataTableCHG(4199, BCHG) = "01"
            DataTableCHG(4199, BCHG) = RSet(DataTable(4199, BCHG), Len(DataTableCHG(4199, BCHG)))

            HENSU01 = DataTableCHG(4198, BCHG) & ":" & DataTableCHG(4199, BCHG)
            DataTableCHG(4198, BCHG) = "012345678"
            DataTableCHG(4198, BCHG) = RSet(HENSU01, Len(DataTableCHG(4198, BCHG)))

            DataTableCHG(4200, BCHG) = "01"
            DataTableCHG(4200, BCHG) = RSet(DataTable(4200, BCHG), Len(DataTableCHG(4200, BCHG)))
            DataTableCHG(4201, BCHG) = "01"
            DataTableCHG(4201, BCHG) = RSet(DataTable(4201, BCHG), Len(DataTableCHG(4201, BCHG)))

            HENSU01 = DataTableCHG(4200, BCHG) & ":" & DataTableCHG(4201, BCHG)
            DataTableCHG(4200, BCHG) = "012345678"
            DataTableCHG(4200, BCHG) = RSet(HENSU01, Len(DataTableCHG(4200, BCHG)))
            DataTableCHG(4332, BCHG) = "01"
            ' The second row's flag prints at TAB(16). A flag value of "12" stays "12" and fills
            ' both columns with no leading space.
            DataTableCHG(4332, BCHG) = RSet(DataTable(4332, BCHG), Len(DataTableCHG(4332, BCHG)))

            DataTableCHG(4202, BCHG) = "0123456789"
            ' The third July row is based at 4202; its flag is at 4333.
            DataTableCHG(4202, BCHG) = RSet(DataTable(4202, BCHG), Len(DataTableCHG(4202, BCHG)))
            DataTableCHG(4203, BCHG) = "01"
            DataTableCHG(4203, BCHG) = RSet(DataTable(4203, BCHG), Len(DataTableCHG(4203, BCHG)))

            DataTableCHG(4204, BCHG) = "012345678"
            DataTableCHG(4204, BCHG) = RSet(DataTable(4204, BCHG), Len(DataTableCHG(4204, BCHG)))
            DataTableCHG(4205, BCHG) = "012345678"
            DataTableCHG(4205, BCHG) = RSet(DataTable(4205, BCHG), Len(DataTableCHG(4205, BCHG)))

            ' The third row's first time pair, 4206 and 4207, is joined into 4206 for TAB(82).
            DataTableCHG(4206, BCHG) = "01"
            DataTableCHG(4206, BCHG) = RSet(DataTable(4206, BCHG), Len(DataTableCHG(4206, BCHG)))
            DataTableCHG(4207, BCHG) = "01"
            DataTableCHG(4207, BCHG) = RSet(DataTable(4207, BCHG), Len(DataTableCHG(4207, BCHG)))

            HENSU01 = DataTableCHG(4206, BCHG) & ":" & DataTableCHG(4207, BCHG)
            DataTableCHG(4206, BCHG) = "012345678"
            DataTableCHG(4206, BCHG) = RSet(HENSU01, Len(DataTableCHG(4206, BCHG)))

            DataTableCHG(4208, BCHG) = "01"
            DataTableCHG(4208, BCHG) = RSet(DataTable(4208, BCHG), Len(DataTableCHG(4208, BCHG)))
            DataTableCHG(4209, BCHG) = "01"
            DataTableCHG(4209, BCHG) = RSet(DataTable(4209, BCHG), Len(DataTableCHG(4209, BCHG)))


            HENSU01 = DataTableCHG(4208, BCHG) & ":" & DataTableCHG(4209, BCHG)
            DataTableCHG(4208, BCHG) = "012345678"
            DataTableCHG(4208, BCHG) = RSet(HENSU01, Len(DataTableCHG(4208, BCHG)))

            DataTableCHG(4210, BCHG) = "01"
            DataTableCHG(4210, BCHG) = RSet(DataTable(4210, BCHG), Len(DataTableCHG(4210, BCHG)))
            DataTableCHG(4211, BCHG) = "01"
            DataTableCHG(4211, BCHG) = RSet(DataTable(4211, BCHG), Len(DataTableCHG(4211, BCHG)))

            HENSU01 = DataTableCHG(4210, BCHG) & ":" & DataTableCHG(4211, BCHG)
            DataTableCHG(4210, BCHG) = "012345678"
            DataTableCHG(4210, BCHG) = RSet(HENSU01, Len(DataTableCHG(4210, BCHG)))

            DataTableCHG(4212, BCHG) = "01"
            DataTableCHG(4212, BCHG) = RSet(DataTable(4212, BCHG), Len(DataTableCHG(4212, BCHG)))
            DataTableCHG(4213, BCHG) = "01"
            DataTableCHG(4213, BCHG) = RSet(DataTable(4213, BCHG), Len(DataTableCHG(4213, BCHG)))

            HENSU01 = DataTableCHG(4212, BCHG) & ":" & DataTableCHG(4213, BCHG)
            DataTableCHG(4212, BCHG) = "012345678"
            DataTableCHG(4212, BCHG) = RSet(HENSU01, Len(DataTableCHG(4212, BCHG)))

            DataTableCHG(4214, BCHG) = "01"
            DataTableCHG(4214, BCHG) = RSet(DataTable(4214, BCHG), Len(DataTableCHG(4214, BCHG)))
            DataTableCHG(4215, BCHG) = "01"
            DataTableCHG(4215, BCHG) = RSet(DataTable(4215, BCHG), Len(DataTableCHG(4215, BCHG)))

            HENSU01 = DataTableCHG(4214, BCHG) & ":" & DataTableCHG(4215, BCHG)
            DataTableCHG(4214, BCHG) = "012345678"
            DataTableCHG(4214, BCHG) = RSet(HENSU01, Len(DataTableCHG(4214, BCHG)))

            DataTableCHG(4216, BCHG) = "01"
            DataTableCHG(4216, BCHG) = RSet(DataTable(4216, BCHG), Len(DataTableCHG(4216, BCHG)))
            DataTableCHG(4217, BCHG) = "01"
            DataTableCHG(4217, BCHG) = RSet(DataTable(4217, BCHG), Len(DataTableCHG(4217, BCHG)))

            HENSU01 = DataTableCHG(4216, BCHG) & ":" & DataTableCHG(4217, BCHG)
            DataTableCHG(4216, BCHG) = "012345678"
            DataTableCHG(4216, BCHG) = RSet(HENSU01, Len(DataTableCHG(4216, BCHG)))

            DataTableCHG(4333, BCHG) = "01"
            ' The third row's flag comes from DataTable(4333).
            DataTableCHG(4333, BCHG) = RSet(DataTable(4333, BCHG), Len(DataTableCHG(4333, BCHG)))

            DataTableCHG(4218, BCHG) = "0123456789"
            ' The fourth July row is based at 4218; its flag is at 4334.
            DataTableCHG(4218, BCHG) = RSet(DataTable(4218, BCHG), Len(DataTableCHG(4218, BCHG)))
            DataTableCHG(4219, BCHG) = "01"
            DataTableCHG(4219, BCHG) = RSet(DataTable(4219, BCHG), Len(DataTableCHG(4219, BCHG)))

            DataTableCHG(4220, BCHG) = "012345678"
            DataTableCHG(4220, BCHG) = RSet(DataTable(4220, BCHG), Len(DataTableCHG(4220, BCHG)))
            DataTableCHG(4221, BCHG) = "012345678"
            DataTableCHG(4221, BCHG) = RSet(DataTable(4221, BCHG), Len(DataTableCHG(4221, BCHG)))
            ' The fourth row's first time pair, 4222 and 4223, is joined into 4222 for TAB(82).
            DataTableCHG(4222, BCHG) = "01"
            DataTableCHG(4222, BCHG) = RSet(DataTable(4222, BCHG), Len(DataTableCHG(4222, BCHG)))
            DataTableCHG(4223, BCHG) = "01"
            DataTableCHG(4223, BCHG) = RSet(DataTable(4223, BCHG), Len(DataTableCHG(4223, BCHG)))

            HENSU01 = DataTableCHG(4222, BCHG) & ":" & DataTableCHG(4223, BCHG)
            DataTableCHG(4222, BCHG) = "012345678"
            DataTableCHG(4222, BCHG) = RSet(HENSU01, Len(DataTableCHG(4222, BCHG)))

            DataTableCHG(4224, BCHG) = "01"
            DataTableCHG(4224, BCHG) = RSet(DataTable(4224, BCHG), Len(DataTableCHG(4224, BCHG)))
            DataTableCHG(4225, BCHG) = "01"
            DataTableCHG(4225, BCHG) = RSet(DataTable(4225, BCHG), Len(DataTableCHG(4225, BCHG)))

            HENSU01 = DataTableCHG(4224, BCHG) & ":" & DataTableCHG(4225, BCHG)
            DataTableCHG(4224, BCHG) = "012345678"
            DataTableCHG(4224, BCHG) = RSet(HENSU01, Len(DataTableCHG(4224, BCHG)))

            DataTableCHG(4226, BCHG) = "01"
            DataTableCHG(4226, BCHG) = RSet(DataTable(4226, BCHG), Len(DataTableCHG(4226, BCHG)))
            DataTableCHG(4227, BCHG) = "01"
            DataTableCHG(4227, BCHG) = RSet(DataTable(4227, BCHG), Len(DataTableCHG(4227, BCHG)))

            HENSU01 = DataTableCHG(4226, BCHG) & ":" & DataTableCHG(4227, BCHG)
            DataTableCHG(4226, BCHG) = "012345678"
            DataTableCHG(4226, BCHG) = RSet(HENSU01, Len(DataTableCHG(4226, BCHG)))

            DataTableCHG(4228, BCHG) = "01"
            DataTableCHG(4228, BCHG) = RSet(DataTable(4228, BCHG), Len(DataTableCHG(4228, BCHG)))
            DataTableCHG(4229, BCHG) = "01"
            DataTableCHG(4229, BCHG) = RSet(DataTable(4229, BCHG), Len(DataTableCHG(4229, BCHG)))

            HENSU01 = DataTableCHG(4228, BCHG) & ":" & DataTableCHG(4229, BCHG)
            DataTableCHG(4228, BCHG) = "012345678"
            DataTableCHG(4228, BCHG) = RSet(HENSU01, Len(DataTableCHG(4228, BCHG)))

            DataTableCHG(4230, BCHG) = "01"
            DataTableCHG(4230, BCHG) = RSet(DataTable(4230, BCHG), Len(DataTableCHG(4230, BCHG)))
            DataTableCHG(4231, BCHG) = "01"
            DataTableCHG(4231, BCHG) = RSet(DataTable(4231, BCHG), Len(DataTableCHG(4231, BCHG)))

            HENSU01 = DataTableCHG(4230, BCHG) & ":" & DataTableCHG(4231, BCHG)
            DataTableCHG(4230, BCHG) = "012345678"
            DataTableCHG(4230, BCHG) = RSet(HENSU01, Len(DataTableCHG(4230, BCHG)))

            DataTableCHG(4232, BCHG) = "01"
            DataTableCHG(4232, BCHG) = RSet(DataTable(4232, BCHG), Len(DataTableCHG(4232, BCHG)))
            DataTableCHG(4233, BCHG) = "01"
            DataTableCHG(4233, BCHG) = RSet(DataTable(4233, BCHG), Len(DataTableCHG(4233, BCHG)))

            HENSU01 = DataTableCHG(4232, BCHG) & ":" & DataTableCHG(4233, BCHG)
            DataTableCHG(4232, BCHG) = "012345678"
            DataTableCHG(4232, BCHG) = RSet(HENSU01, Len(DataTableCHG(4232, BCHG)))
            DataTableCHG(4334, BCHG) = "01"
            ' The fourth row's flag comes from DataTable(4334).
            DataTableCHG(4334, BCHG) = RSet(DataTable(4334, BCHG), Len(DataTableCHG(4334, BCHG)))

            DataTableCHG(4234, BCHG) = "0123456789"
            ' The fifth July row is based at 4234; its flag is at 4335.
            DataTableCHG(4234, BCHG) = RSet(DataTable(4234, BCHG), Len(DataTableCHG(4234, BCHG)))
            DataTableCHG(4235, BCHG) = "01"
            DataTableCHG(4235, BCHG) = RSet(DataTable(4235, BCHG), Len(DataTableCHG(4235, BCHG)))

            DataTableCHG(4236, BCHG) = "012345678"
            DataTableCHG(4236, BCHG) = RSet(DataTable(4236, BCHG), Len(DataTableCHG(4236, BCHG)))
            DataTableCHG(4237, BCHG) = "012345678"
            DataTableCHG(4237, BCHG) = RSet(DataTable(4237, BCHG), Len(DataTableCHG(4237, BCHG)))

            ' The fifth row's first time pair, 4238 and 4239, is joined into 4238 for TAB(82).
            DataTableCHG(4238, BCHG) = "01"
            DataTableCHG(4238, BCHG) = RSet(DataTable(4238, BCHG), Len(DataTableCHG(4238, BCHG)))
            DataTableCHG(4239, BCHG) = "01"
            DataTableCHG(4239, BCHG) = RSet(DataTable(4239, BCHG), Len(DataTableCHG(4239, BCHG)))

            HENSU01 = DataTableCHG(4238, BCHG) & ":" & DataTableCHG(4239, BCHG)
            DataTableCHG(4238, BCHG) = "012345678"
            DataTableCHG(4238, BCHG) = RSet(HENSU01, Len(DataTableCHG(4238, BCHG)))

            DataTableCHG(4240, BCHG) = "01"
            DataTableCHG(4240, BCHG) = RSet(DataTable(4240, BCHG), Len(DataTableCHG(4240, BCHG)))
            DataTableCHG(4241, BCHG) = "01"
            DataTableCHG(4241, BCHG) = RSet(DataTable(4241, BCHG), Len(DataTableCHG(4241, BCHG)))


            HENSU01 = DataTableCHG(4240, BCHG) & ":" & DataTableCHG(4241, BCHG)
            DataTableCHG(4240, BCHG) = "012345678"
            DataTableCHG(4240, BCHG) = RSet(HENSU01, Len(DataTableCHG(4240, BCHG)))

            DataTableCHG(4242, BCHG) = "01"
            DataTableCHG(4242, BCHG) = RSet(DataTable(4242, BCHG), Len(DataTableCHG(4242, BCHG)))
            DataTableCHG(4243, BCHG) = "01"
            DataTableCHG(4243, BCHG) = RSet(DataTable(4243, BCHG), Len(DataTableCHG(4243, BCHG)))

            HENSU01 = DataTableCHG(4242, BCHG) & ":" & DataTableCHG(4243, BCHG)
            DataTableCHG(4242, BCHG) = "012345678"
            DataTableCHG(4242, BCHG) = RSet(HENSU01, Len(DataTableCHG(4242, BCHG)))

            DataTableCHG(4244, BCHG) = "01"
            DataTableCHG(4244, BCHG) = RSet(DataTable(4244, BCHG), Len(DataTableCHG(4244, BCHG)))
            DataTableCHG(4245, BCHG) = "01"
            DataTableCHG(4245, BCHG) = RSet(DataTable(4245, BCHG), Len(DataTableCHG(4245, BCHG)))


            HENSU01 = DataTableCHG(4244, BCHG) & ":" & DataTableCHG(4245, BCHG)
            DataTableCHG(4244, BCHG) = "012345678"
            DataTableCHG(4244, BCHG) = RSet(HENSU01, Len(DataTableCHG(4244, BCHG)))

            DataTableCHG(4246, BCHG) = "01"
            DataTableCHG(4246, BCHG) = RSet(DataTable(4246, BCHG), Len(DataTableCHG(4246, BCHG)))
            DataTableCHG(4247, BCHG) = "01"
            DataTableCHG(4247, BCHG) = RSet(DataTable(4247, BCHG), Len(DataTableCHG(4247, BCHG)))

            HENSU01 = DataTableCHG(4246, BCHG) & ":" & DataTableCHG(4247, BCHG)
            DataTableCHG(4246, BCHG) = "012345678"
            DataTableCHG(4246, BCHG) = RSet(HENSU01, Len(DataTableCHG(4246, BCHG)))

            DataTableCHG(4248, BCHG) = "01"
            DataTableCHG(4248, BCHG) = RSet(DataTable(4248, BCHG), Len(DataTableCHG(4248, BCHG)))
            DataTableCHG(4249, BCHG) = "01"
            DataTableCHG(4249, BCHG) = RSet(DataTable(4249, BCHG), Len(DataTableCHG(4249, BCHG)))


            HENSU01 = DataTableCHG(4248, BCHG) & ":" & DataTableCHG(4249, BCHG)
            DataTableCHG(4248, BCHG) = "012345678"
            DataTableCHG(4248, BCHG) = RSet(HENSU01, Len(DataTableCHG(4248, BCHG)))
            DataTableCHG(4335, BCHG) = "01"
            ' The fifth row's flag comes from DataTable(4335).
            DataTableCHG(4335, BCHG) = RSet(DataTable(4335, BCHG), Len(DataTableCHG(4335, BCHG)))

            DataTableCHG(4250, BCHG) = "0123456789"
            ' The sixth July row is based at 4250; its flag is at 4336.
            DataTableCHG(4250, BCHG) = RSet(DataTable(4250, BCHG), Len(DataTableCHG(4250, BCHG)))
            DataTableCHG(4251, BCHG) = "01"
            DataTableCHG(4251, BCHG) = RSet(DataTable(4251, BCHG), Len(DataTableCHG(4251, BCHG)))

            DataTableCHG(4252, BCHG) = "012345678"
            DataTableCHG(4252, BCHG) = RSet(DataTable(4252, BCHG), Len(DataTableCHG(4252, BCHG)))
            DataTableCHG(4253, BCHG) = "012345678"
            DataTableCHG(4253, BCHG) = RSet(DataTable(4253, BCHG), Len(DataTableCHG(4253, BCHG)))

            ' The sixth row's first time pair, 4254 and 4255, is joined into 4254 for TAB(82).
            DataTableCHG(4254, BCHG) = "01"
            DataTableCHG(4254, BCHG) = RSet(DataTable(4254, BCHG), Len(DataTableCHG(4254, BCHG)))
            DataTableCHG(4255, BCHG) = "01"
            DataTableCHG(4255, BCHG) = RSet(DataTable(4255, BCHG), Len(DataTableCHG(4255, BCHG)))


            HENSU01 = DataTableCHG(4254, BCHG) & ":" & DataTableCHG(4255, BCHG)
            DataTableCHG(4254, BCHG) = "012345678"
            DataTableCHG(4254, BCHG) = RSet(HENSU01, Len(DataTableCHG(4254, BCHG)))

            DataTableCHG(4256, BCHG) = "01"
            DataTableCHG(4256, BCHG) = RSet(DataTable(4256, BCHG), Len(DataTableCHG(4256, BCHG)))
            DataTableCHG(4257, BCHG) = "01"
            DataTableCHG(4257, BCHG) = RSet(DataTable(4257, BCHG), Len(DataTableCHG(4257, BCHG)))

            HENSU01 = DataTableCHG(4256, BCHG) & ":" & DataTableCHG(4257, BCHG)
            DataTableCHG(4256, BCHG) = "012345678"
            DataTableCHG(4256, BCHG) = RSet(HENSU01, Len(DataTableCHG(4256, BCHG)))

            DataTableCHG(4258, BCHG) = "01"
            DataTableCHG(4258, BCHG) = RSet(DataTable(4258, BCHG), Len(DataTableCHG(4258, BCHG)))
            DataTableCHG(4259, BCHG) = "01"
            DataTableCHG(4259, BCHG) = RSet(DataTable(4259, BCHG), Len(DataTableCHG(4259, BCHG)))


            HENSU01 = DataTableCHG(4258, BCHG) & ":" & DataTableCHG(4259, BCHG)
            DataTableCHG(4258, BCHG) = "012345678"
            DataTableCHG(4258, BCHG) = RSet(HENSU01, Len(DataTableCHG(4258, BCHG)))

            DataTableCHG(4260, BCHG) = "01"
            DataTableCHG(4260, BCHG) = RSet(DataTable(4260, BCHG), Len(DataTableCHG(4260, BCHG)))
            DataTableCHG(4261, BCHG) = "01"
            DataTableCHG(4261, BCHG) = RSet(DataTable(4261, BCHG), Len(DataTableCHG(4261, BCHG)))

            HENSU01 = DataTableCHG(4260, BCHG) & ":" & DataTableCHG(4261, BCHG)
            DataTableCHG(4260, BCHG) = "012345678"
            DataTableCHG(4260, BCHG) = RSet(HENSU01, Len(DataTableCHG(4260, BCHG)))

            DataTableCHG(4262, BCHG) = "01"
            DataTableCHG(4262, BCHG) = RSet(DataTable(4262, BCHG), Len(DataTableCHG(4262, BCHG)))
            DataTableCHG(4263, BCHG) = "01"
            DataTableCHG(4263, BCHG) = RSet(DataTable(4263, BCHG), Len(DataTableCHG(4263, BCHG)))


            HENSU01 = DataTableCHG(4262, BCHG) & ":" & DataTableCHG(4263, BCHG)
            DataTableCHG(4262, BCHG) = "012345678"
            DataTableCHG(4262, BCHG) = RSet(HENSU01, Len(DataTableCHG(4262, BCHG)))

            DataTableCHG(4264, BCHG) = "01"
            DataTableCHG(4264, BCHG) = RSet(DataTable(4264, BCHG), Len(DataTableCHG(4264, BCHG)))
            DataTableCHG(4265, BCHG) = "01"
            DataTableCHG(4265, BCHG) = RSet(DataTable(4265, BCHG), Len(DataTableCHG(4265, BCHG)))

            HENSU01 = DataTableCHG(4264, BCHG) & ":" & DataTableCHG(4265, BCHG)
            DataTableCHG(4264, BCHG) = "012345678"
            DataTableCHG(4264, BCHG) = RSet(HENSU01, Len(DataTableCHG(4264, BCHG)))
            DataTableCHG(4336, BCHG) = "01"
            ' The sixth row's flag comes from DataTable(4336).
            DataTableCHG(4336, BCHG) = RSet(DataTable(4336, BCHG), Len(DataTableCHG(4336, BCHG)))
            ' Seventh row, built only in the July branch: slots 4266-4281 with flag 4337. The June
            ' branch never touches these slots, so in June they keep whatever value they had
            ' before the call.
            DataTableCHG(4266, BCHG) = "0123456789"
            ' The seventh row's code sits at 4266, which is 4170 + 16 × 6, and its block ends at
            ' 4281.
            DataTableCHG(4266, BCHG) = RSet(DataTable(4266, BCHG), Len(DataTableCHG(4266, BCHG)))
            DataTableCHG(4267, BCHG) = "01"
            ' Slot 4267 prints at TAB(11) on the seventh output line.
            DataTableCHG(4267, BCHG) = RSet(DataTable(4267, BCHG), Len(DataTableCHG(4267, BCHG)))

            DataTableCHG(4268, BCHG) = "012345678"
            ' Slots 4268 and 4269 print at TAB(18) and TAB(27) with no joining.
            DataTableCHG(4268, BCHG) = RSet(DataTable(4268, BCHG), Len(DataTableCHG(4268, BCHG)))
            DataTableCHG(4269, BCHG) = "012345678"
            DataTableCHG(4269, BCHG) = RSet(DataTable(4269, BCHG), Len(DataTableCHG(4269, BCHG)))

            ' The seventh row's first time pair, 4270 and 4271, is joined into 4270 for TAB(82).
            DataTableCHG(4270, BCHG) = "01"
            DataTableCHG(4270, BCHG) = RSet(DataTable(4270, BCHG), Len(DataTableCHG(4270, BCHG)))
            DataTableCHG(4271, BCHG) = "01"
            DataTableCHG(4271, BCHG) = RSet(DataTable(4271, BCHG), Len(DataTableCHG(4271, BCHG)))


            ' Example: hour "17" and minute "5" give "17: 5", which is stored as four spaces
            ' followed by "17: 5".
            HENSU01 = DataTableCHG(4270, BCHG) & ":" & DataTableCHG(4271, BCHG)
            DataTableCHG(4270, BCHG) = "012345678"
            DataTableCHG(4270, BCHG) = RSet(HENSU01, Len(DataTableCHG(4270, BCHG)))

            ' The seventh row's second time, built from 4272 and 4273, prints at TAB(91).
            DataTableCHG(4272, BCHG) = "01"
            DataTableCHG(4272, BCHG) = RSet(DataTable(4272, BCHG), Len(DataTableCHG(4272, BCHG)))
            DataTableCHG(4273, BCHG) = "01"
            DataTableCHG(4273, BCHG) = RSet(DataTable(4273, BCHG), Len(DataTableCHG(4273, BCHG)))

            HENSU01 = DataTableCHG(4272, BCHG) & ":" & DataTableCHG(4273, BCHG)
            DataTableCHG(4272, BCHG) = "012345678"
            DataTableCHG(4272, BCHG) = RSet(HENSU01, Len(DataTableCHG(4272, BCHG)))

            ' The seventh row's third time, built from 4274 and 4275, prints at TAB(100).
            DataTableCHG(4274, BCHG) = "01"
            DataTableCHG(4274, BCHG) = RSet(DataTable(4274, BCHG), Len(DataTableCHG(4274, BCHG)))
            DataTableCHG(4275, BCHG) = "01"
            DataTableCHG(4275, BCHG) = RSet(DataTable(4275, BCHG), Len(DataTableCHG(4275, BCHG)))

            HENSU01 = DataTableCHG(4274, BCHG) & ":" & DataTableCHG(4275, BCHG)
            DataTableCHG(4274, BCHG) = "012345678"
            DataTableCHG(4274, BCHG) = RSet(HENSU01, Len(DataTableCHG(4274, BCHG)))

            ' The seventh row's fourth time, built from 4276 and 4277, prints at TAB(109).
            DataTableCHG(4276, BCHG) = "01"
            DataTableCHG(4276, BCHG) = RSet(DataTable(4276, BCHG), Len(DataTableCHG(4276, BCHG)))
            DataTableCHG(4277, BCHG) = "01"
            DataTableCHG(4277, BCHG) = RSet(DataTable(4277, BCHG), Len(DataTableCHG(4277, BCHG)))


            HENSU01 = DataTableCHG(4276, BCHG) & ":" & DataTableCHG(4277, BCHG)
            DataTableCHG(4276, BCHG) = "012345678"
            DataTableCHG(4276, BCHG) = RSet(HENSU01, Len(DataTableCHG(4276, BCHG)))

            ' The seventh row's fifth time, built from 4278 and 4279, prints at TAB(118).
            DataTableCHG(4278, BCHG) = "01"
            DataTableCHG(4278, BCHG) = RSet(DataTable(4278, BCHG), Len(DataTableCHG(4278, BCHG)))
            DataTableCHG(4279, BCHG) = "01"
            DataTableCHG(4279, BCHG) = RSet(DataTable(4279, BCHG), Len(DataTableCHG(4279, BCHG)))

            HENSU01 = DataTableCHG(4278, BCHG) & ":" & DataTableCHG(4279, BCHG)
            DataTableCHG(4278, BCHG) = "012345678"
            DataTableCHG(4278, BCHG) = RSet(HENSU01, Len(DataTableCHG(4278, BCHG)))

            ' The seventh row's sixth time, built from 4280 and 4281, prints at TAB(127).
            DataTableCHG(4280, BCHG) = "01"
            DataTableCHG(4280, BCHG) = RSet(DataTable(4280, BCHG), Len(DataTableCHG(4280, BCHG)))
            DataTableCHG(4281, BCHG) = "01"
            DataTableCHG(4281, BCHG) = RSet(DataTable(4281, BCHG), Len(DataTableCHG(4281, BCHG)))

            HENSU01 = DataTableCHG(4280, BCHG) & ":" & DataTableCHG(4281, BCHG)
            DataTableCHG(4280, BCHG) = "012345678"
            DataTableCHG(4280, BCHG) = RSet(HENSU01, Len(DataTableCHG(4280, BCHG)))

            DataTableCHG(4337, BCHG) = "01"
            ' The seventh row's flag is read from DataTable(4337), which is 4331 + 6. Example: "2"
            ' becomes " 2" and prints at TAB(16) on the seventh output line.
            DataTableCHG(4337, BCHG) = RSet(DataTable(4337, BCHG), Len(DataTableCHG(4337, BCHG)))

            ' The first six rows use the same slots, widths and TAB columns as the June branch. A
            ' width or column change made in one branch has to be repeated in the other, or the
            ' two months' reports will not line up.
            PrintLine(1, DataTableCHG(4170, BCHG), TAB(11), DataTableCHG(4171, BCHG), TAB(16), _
                                    DataTableCHG(4331, BCHG), TAB(18), DataTableCHG(4172, BCHG), TAB(27), _
                                    DataTableCHG(4173, BCHG), TAB(82), DataTableCHG(4174, BCHG), TAB(91), _
                                    DataTableCHG(4176, BCHG), TAB(100), DataTableCHG(4178, BCHG), TAB(109), _
                                    DataTableCHG(4180, BCHG), TAB(118), DataTableCHG(4182, BCHG), TAB(127), _
                                    DataTableCHG(4184, BCHG))
            ' The second July output line reads the slots based at 4186, with flag 4332, exactly
            ' as the June branch does.
            PrintLine(1, DataTableCHG(4186, BCHG), TAB(11), DataTableCHG(4187, BCHG), TAB(16), _
                                    DataTableCHG(4332, BCHG), TAB(18), DataTableCHG(4188, BCHG), TAB(27), _
                                    DataTableCHG(4189, BCHG), TAB(82), DataTableCHG(4190, BCHG), TAB(91), _
                                    DataTableCHG(4192, BCHG), TAB(100), DataTableCHG(4194, BCHG), TAB(109), _
                                    DataTableCHG(4196, BCHG), TAB(118), DataTableCHG(4198, BCHG), TAB(127), _
                                    DataTableCHG(4200, BCHG))
            ' The third July output line reads the slots based at 4202, with flag 4333.
            PrintLine(1, DataTableCHG(4202, BCHG), TAB(11), DataTableCHG(4203, BCHG), TAB(16), _
                                    DataTableCHG(4333, BCHG), TAB(18), DataTableCHG(4204, BCHG), TAB(27), _
                                    DataTableCHG(4205, BCHG), TAB(82), DataTableCHG(4206, BCHG), TAB(91), _
                                    DataTableCHG(4208, BCHG), TAB(100), DataTableCHG(4210, BCHG), TAB(109), _
                                    DataTableCHG(4212, BCHG), TAB(118), DataTableCHG(4214, BCHG), TAB(127), _
                                    DataTableCHG(4216, BCHG))
            ' The fourth July output line reads the slots based at 4218, with flag 4334.
            PrintLine(1, DataTableCHG(4218, BCHG), TAB(11), DataTableCHG(4219, BCHG), TAB(16), _
                                    DataTableCHG(4334, BCHG), TAB(18), DataTableCHG(4220, BCHG), TAB(27), _
                                    DataTableCHG(4221, BCHG), TAB(82), DataTableCHG(4222, BCHG), TAB(91), _
                                    DataTableCHG(4224, BCHG), TAB(100), DataTableCHG(4226, BCHG), TAB(109), _
                                    DataTableCHG(4228, BCHG), TAB(118), DataTableCHG(4230, BCHG), TAB(127), _
                                    DataTableCHG(4232, BCHG))
            ' The fifth July output line reads the slots based at 4234, with flag 4335.
            PrintLine(1, DataTableCHG(4234, BCHG), TAB(11), DataTableCHG(4235, BCHG), TAB(16), _
                                    DataTableCHG(4335, BCHG), TAB(18), DataTableCHG(4236, BCHG), TAB(27), _
                                    DataTableCHG(4237, BCHG), TAB(82), DataTableCHG(4238, BCHG), TAB(91), _
                                    DataTableCHG(4240, BCHG), TAB(100), DataTableCHG(4242, BCHG), TAB(109), _
                                    DataTableCHG(4244, BCHG), TAB(118), DataTableCHG(4246, BCHG), TAB(127), _
                                    DataTableCHG(4248, BCHG))
            ' The sixth July output line reads the slots based at 4250, with flag 4336. One more
            ' line follows it in this branch.
            PrintLine(1, DataTableCHG(4250, BCHG), TAB(11), DataTableCHG(4251, BCHG), TAB(16), _
                                    DataTableCHG(4336, BCHG), TAB(18), DataTableCHG(4252, BCHG), TAB(27), _
                                    DataTableCHG(4253, BCHG), TAB(82), DataTableCHG(4254, BCHG), TAB(91), _
                                    DataTableCHG(4256, BCHG), TAB(100), DataTableCHG(4258, BCHG), TAB(109), _
                                    DataTableCHG(4260, BCHG), TAB(118), DataTableCHG(4262, BCHG), TAB(127), _
                                    DataTableCHG(4264, BCHG))
            ' The extra July row is written last, after the six rows that match June's layout. Its
            ' columns are the same as the other rows.
            PrintLine(1, DataTableCHG(4266, BCHG), TAB(11), DataTableCHG(4267, BCHG), TAB(16), _
                                    DataTableCHG(4337, BCHG), TAB(18), DataTableCHG(4268, BCHG), TAB(27), _
                                    DataTableCHG(4269, BCHG), TAB(82), DataTableCHG(4270, BCHG), TAB(91), _
                                    DataTableCHG(4272, BCHG), TAB(100), DataTableCHG(4274, BCHG), TAB(109), _
                                    DataTableCHG(4276, BCHG), TAB(118), DataTableCHG(4278, BCHG), TAB(127), _
                                    DataTableCHG(4280, BCHG))
        End If
    End Sub
End Module
