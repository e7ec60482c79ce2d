Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility

Partial Module Module1
    ''' <summary>
    ''' Formats the ten rows of the current record column BCHG into fixed-width text and writes them
    ''' to file number 1, one PrintLine per row. It reads DataTable and writes DataTableCHG, mostly
    ''' at the same index. Nothing is read back from DataTable after formatting.
    ''' </summary>
    Public Sub TypeSukima3Hozon15D()
        ' Holds the most recent joined pair. Each pair rebuilds it before it is read.
        Dim Str6 As String
        ' The string comparison is exact, so "010" or " 10" does not match. Any other type code
        ' leaves DataTableCHG unchanged and writes nothing to the file.
        If DataTable(4330, BCHG) = "10" Then
            ' This literal is never printed. It only sets the width for the Len call on the next
            ' line: 10 characters here, 2 for "01" and 9 for "012345678". Changing a literal
            ' changes the column width.
            DataTableCHG(4170, BCHG) = "0123456789"
            ' RSet pads on the left to the template width and keeps only the leftmost characters
            ' of a longer value. For example, "1234" becomes six spaces then "1234", and a
            ' 12-character value loses its last two characters. Every field reads the same index it writes.
            DataTableCHG(4170, BCHG) = RSet(DataTable(4170, BCHG), Len(DataTableCHG(4170, BCHG)))

            ' Each row uses a block of 16 indices starting at a base: base 4170 here, then 4186,
            ' 4202 and so on up to 4314. Base holds the 10-character identifier, base+1 a
            ' 2-character code, and base+2 and base+3 two 9-character fields. Base+4 to base+15
            ' hold six two-part pairs.
            DataTableCHG(4171, BCHG) = "01"
            ' With the 2-character template, "7" becomes " 7", an empty source becomes two spaces,
            ' and "123" is cut to "12". The result is printed at column 11, directly after the
            ' identifier.
            DataTableCHG(4171, BCHG) = RSet(DataTable(4171, BCHG), Len(DataTableCHG(4171, BCHG)))

            ' Base+2 is the first of the row's two 9-character fields. It is printed at column 18,
            ' after the row's slot from the 4331 range.
            DataTableCHG(4172, BCHG) = "012345678"
            ' For example, "4500" becomes five spaces then "4500". A value of exactly 9 characters
            ' passes unchanged, and a 10-character value loses its last character.
            DataTableCHG(4172, BCHG) = RSet(DataTable(4172, BCHG), Len(DataTableCHG(4172, BCHG)))

            ' Base+3 is printed at column 27 and ends at column 35, so columns 36 to 81 of every
            ' written line stay blank before the first pair cell.
            DataTableCHG(4173, BCHG) = "012345678"
            DataTableCHG(4173, BCHG) = RSet(DataTable(4173, BCHG), Len(DataTableCHG(4173, BCHG)))

            ' These four steps give indices 4174 to 4177 9-character values. The pair steps
            ' further down then give each of them a 2-character template again, and the joins
            ' overwrite 4174 and 4176. None of the 9-character values set here reaches the file.
            DataTableCHG(4174, BCHG) = "012345678"
            ' For example, a source "1234567890" would become "123456789" here, but the first pair
            ' below replaces this text before anything is printed.
            DataTableCHG(4174, BCHG) = RSet(DataTable(4174, BCHG), Len(DataTableCHG(4174, BCHG)))

            ' 4175 ends this routine holding the 2-character half set by the first pair, not the
            ' 9-character value set here.
            DataTableCHG(4175, BCHG) = "012345678"
            DataTableCHG(4175, BCHG) = RSet(DataTable(4175, BCHG), Len(DataTableCHG(4175, BCHG)))

            DataTableCHG(4176, BCHG) = "012345678"
            ' 4176 is replaced twice later: first by a 2-character half, then by the joined text
            ' of the second pair.
            DataTableCHG(4176, BCHG) = RSet(DataTable(4176, BCHG), Len(DataTableCHG(4176, BCHG)))

            ' Like 4175, 4177 finishes as a 2-character half, and no PrintLine reads it.
            DataTableCHG(4177, BCHG) = "012345678"
            DataTableCHG(4177, BCHG) = RSet(DataTable(4177, BCHG), Len(DataTableCHG(4177, BCHG)))

            ' 4178 gets a 2-character template here and again in the third pair. Both passes read
            ' DataTable(4178) at width 2, so the second pass produces the same text as this one.
            DataTableCHG(4178, BCHG) = "01"
            DataTableCHG(4178, BCHG) = RSet(DataTable(4178, BCHG), Len(DataTableCHG(4178, BCHG)))

            ' Each half of a pair is forced to exactly 2 characters before the join, so the joined
            ' text is always 5 characters and fits the 9-character column. For example, "8"
            ' becomes " 8", and "123" becomes "12".
            DataTableCHG(4174, BCHG) = "01"
            ' Len reads the "01" template from the line above, so the width is 2. Without that
            ' template, Len would see the 9-character value from the earlier step. Str6 would then
            ' be 9 + 1 + 2 = 12 characters long, and the final RSet to 9 would keep only its first
            ' 9, the padded first half, dropping the colon and the second half.
            DataTableCHG(4174, BCHG) = RSet(DataTable(4174, BCHG), Len(DataTableCHG(4174, BCHG)))

            ' The second half is also rebuilt from DataTable(4175), so the 9-character value
            ' formatted earlier is replaced with a 2-character one.
            DataTableCHG(4175, BCHG) = "01"
            ' Padding uses spaces, not zeros: "5" becomes " 5", so sources "8" and "5" join to "
            ' 8: 5".
            DataTableCHG(4175, BCHG) = RSet(DataTable(4175, BCHG), Len(DataTableCHG(4175, BCHG)))

            ' Joins the two 2-character halves with a colon. For example, " 8" and "30" give "
            ' 8:30". If both source values are empty, the result is "  :  ", so an empty pair
            ' still prints a colon.
            Str6 = DataTableCHG(4174, BCHG) & ":" & DataTableCHG(4175, BCHG)
            ' Resets the first slot of the pair to a 9-character template. Its padded 2-character
            ' half has already been consumed into Str6 on the line above, so overwriting it here
            ' loses nothing.
            DataTableCHG(4174, BCHG) = "012345678"
            ' The joined 5-character text is right-aligned in 9 columns: " 8:30" becomes four
            ' spaces followed by " 8:30". The second slot of the pair, 4175, keeps only its
            ' 2-character half and is never printed. Only the even slot carries the combined text.
            DataTableCHG(4174, BCHG) = RSet(Str6, Len(DataTableCHG(4174, BCHG)))

            ' Second pair of the first row, 4176 and 4177. The width-2 template matters here for
            ' the same reason as in the first pair, because both slots still hold 9-character
            ' values from the earlier steps.
            DataTableCHG(4176, BCHG) = "01"
            DataTableCHG(4176, BCHG) = RSet(DataTable(4176, BCHG), Len(DataTableCHG(4176, BCHG)))

            ' The template must come before the RSet on the next line, since Len measures whatever
            ' DataTableCHG(4177) holds at that moment.
            DataTableCHG(4177, BCHG) = "01"
            DataTableCHG(4177, BCHG) = RSet(DataTable(4177, BCHG), Len(DataTableCHG(4177, BCHG)))

            ' Str6 is overwritten with this pair's text. The first pair's joined text is already
            ' stored in 4174, so nothing from the previous join is lost.
            Str6 = DataTableCHG(4176, BCHG) & ":" & DataTableCHG(4177, BCHG)
            DataTableCHG(4176, BCHG) = "012345678"
            ' For example, " 9" and "15" give " 9:15". It is stored as four spaces then " 9:15"
            ' and printed at column 91.
            DataTableCHG(4176, BCHG) = RSet(Str6, Len(DataTableCHG(4176, BCHG)))

            ' Third pair, 4178 and 4179. 4178 is formatted again from the same source and at the
            ' same width as the earlier step, so its text does not change.
            DataTableCHG(4178, BCHG) = "01"
            DataTableCHG(4178, BCHG) = RSet(DataTable(4178, BCHG), Len(DataTableCHG(4178, BCHG)))

            ' 4179 is formatted only here. It was not among the indices given a 9-character
            ' template earlier in this row.
            DataTableCHG(4179, BCHG) = "01"
            DataTableCHG(4179, BCHG) = RSet(DataTable(4179, BCHG), Len(DataTableCHG(4179, BCHG)))

            ' The third pair's joined text goes to 4178, which the first PrintLine prints at
            ' column 100.
            Str6 = DataTableCHG(4178, BCHG) & ":" & DataTableCHG(4179, BCHG)
            DataTableCHG(4178, BCHG) = "012345678"
            DataTableCHG(4178, BCHG) = RSet(Str6, Len(DataTableCHG(4178, BCHG)))

            ' Fourth pair, 4180 and 4181, joined into 4180 and printed at column 109. From here to
            ' the end of the row, each slot is formatted exactly once before its join.
            DataTableCHG(4180, BCHG) = "01"
            DataTableCHG(4180, BCHG) = RSet(DataTable(4180, BCHG), Len(DataTableCHG(4180, BCHG)))

            DataTableCHG(4181, BCHG) = "01"
            DataTableCHG(4181, BCHG) = RSet(DataTable(4181, BCHG), Len(DataTableCHG(4181, BCHG)))

            ' A 4-character source such as "0930" is cut to "09" before the join, so "0930" with
            ' "15" gives "09:15", not "09:30".
            Str6 = DataTableCHG(4180, BCHG) & ":" & DataTableCHG(4181, BCHG)
            DataTableCHG(4180, BCHG) = "012345678"
            ' This cell is printed at column 109 and ends at column 117, right before the fifth
            ' pair cell at 118.
            DataTableCHG(4180, BCHG) = RSet(Str6, Len(DataTableCHG(4180, BCHG)))

            ' Fifth pair, 4182 and 4183, printed from 4182 at column 118.
            DataTableCHG(4182, BCHG) = "01"
            DataTableCHG(4182, BCHG) = RSet(DataTable(4182, BCHG), Len(DataTableCHG(4182, BCHG)))

            DataTableCHG(4183, BCHG) = "01"
            DataTableCHG(4183, BCHG) = RSet(DataTable(4183, BCHG), Len(DataTableCHG(4183, BCHG)))

            ' The join reads DataTableCHG, not DataTable, so both halves must be formatted first.
            ' Otherwise Str6 would take whatever those slots held before this step.
            Str6 = DataTableCHG(4182, BCHG) & ":" & DataTableCHG(4183, BCHG)
            DataTableCHG(4182, BCHG) = "012345678"
            DataTableCHG(4182, BCHG) = RSet(Str6, Len(DataTableCHG(4182, BCHG)))

            ' Sixth pair, 4184 and 4185. 4185 is the last of the first row's 16 indices, just
            ' before the second row's base 4186.
            DataTableCHG(4184, BCHG) = "01"
            DataTableCHG(4184, BCHG) = RSet(DataTable(4184, BCHG), Len(DataTableCHG(4184, BCHG)))

            DataTableCHG(4185, BCHG) = "01"
            DataTableCHG(4185, BCHG) = RSet(DataTable(4185, BCHG), Len(DataTableCHG(4185, BCHG)))

            ' This is the sixth and last pair of the row.
            Str6 = DataTableCHG(4184, BCHG) & ":" & DataTableCHG(4185, BCHG)
            DataTableCHG(4184, BCHG) = "012345678"
            ' Printed at column 127, this cell fills columns 127 to 135, the last columns of the
            ' line.
            DataTableCHG(4184, BCHG) = RSet(Str6, Len(DataTableCHG(4184, BCHG)))

            ' 4331 is the first row's partner room (frmKagu's txt3), 2 wide as in the other counts.
            DataTableCHG(4331, BCHG) = "01"
            ' The slots 4331 to 4340 sit after the ten blocks and after the type code at 4330, one
            ' per row in order: the row with base 4170 + 16 × (k − 1) uses 4330 + k. This one is
            ' printed at column 16 and fills columns 16 and 17, just before TAB(18).
            DataTableCHG(4331, BCHG) = RSet(DataTable(4331, BCHG), Len(DataTableCHG(4331, BCHG)))

            ' Second row, base 4186. It has the same layout as the first row but reads its
            ' identifier from its own index, and its pairs sit at 4190 to 4201.
            DataTableCHG(4186, BCHG) = "0123456789"
            ' Unlike the first row, this row gives its pair slots no 9-character template
            ' beforehand, so 4190 to 4201 go straight to their 2-character step. An identifier
            ' "A12" becomes seven spaces then "A12".
            DataTableCHG(4186, BCHG) = RSet(DataTable(4186, BCHG), Len(DataTableCHG(4186, BCHG)))

            DataTableCHG(4187, BCHG) = "01"
            ' Base+1 of the second row, printed at column 11 of the second line written.
            DataTableCHG(4187, BCHG) = RSet(DataTable(4187, BCHG), Len(DataTableCHG(4187, BCHG)))

            DataTableCHG(4188, BCHG) = "012345678"
            ' 4188 and 4189 are this row's only fields formatted from DataTable at 9 characters.
            ' The pair cells reach 9 characters only through the join.
            DataTableCHG(4188, BCHG) = RSet(DataTable(4188, BCHG), Len(DataTableCHG(4188, BCHG)))

            DataTableCHG(4189, BCHG) = "012345678"
            ' 4189 is printed at column 27 of the second line. A value of exactly 9 characters
            ' fills columns 27 to 35.
            DataTableCHG(4189, BCHG) = RSet(DataTable(4189, BCHG), Len(DataTableCHG(4189, BCHG)))

            DataTableCHG(4190, BCHG) = "01"
            ' First pair of the second row. Each half is cut or padded to two characters before
            ' the join.
            DataTableCHG(4190, BCHG) = RSet(DataTable(4190, BCHG), Len(DataTableCHG(4190, BCHG)))

            DataTableCHG(4191, BCHG) = "01"
            DataTableCHG(4191, BCHG) = RSet(DataTable(4191, BCHG), Len(DataTableCHG(4191, BCHG)))

            ' For example, sources "10" and "0" give "10" and " 0", so Str6 is "10: 0".
            Str6 = DataTableCHG(4190, BCHG) & ":" & DataTableCHG(4191, BCHG)
            DataTableCHG(4190, BCHG) = "012345678"
            ' 4190 now holds the 9-character cell printed at column 82 of the second line, and
            ' 4191 keeps its 2-character half.
            DataTableCHG(4190, BCHG) = RSet(Str6, Len(DataTableCHG(4190, BCHG)))

            DataTableCHG(4192, BCHG) = "01"
            ' Second pair, 4192 and 4193, joined into 4192 for column 91.
            DataTableCHG(4192, BCHG) = RSet(DataTable(4192, BCHG), Len(DataTableCHG(4192, BCHG)))

            DataTableCHG(4193, BCHG) = "01"
            DataTableCHG(4193, BCHG) = RSet(DataTable(4193, BCHG), Len(DataTableCHG(4193, BCHG)))

            ' Str6 is reused by every pair and is always assigned right before it is read, so no
            ' pair sees another pair's text.
            Str6 = DataTableCHG(4192, BCHG) & ":" & DataTableCHG(4193, BCHG)
            DataTableCHG(4192, BCHG) = "012345678"
            DataTableCHG(4192, BCHG) = RSet(Str6, Len(DataTableCHG(4192, BCHG)))

            DataTableCHG(4194, BCHG) = "01"
            ' Third pair, 4194 and 4195, printed from 4194 at column 100.
            DataTableCHG(4194, BCHG) = RSet(DataTable(4194, BCHG), Len(DataTableCHG(4194, BCHG)))

            DataTableCHG(4195, BCHG) = "01"
            DataTableCHG(4195, BCHG) = RSet(DataTable(4195, BCHG), Len(DataTableCHG(4195, BCHG)))

            Str6 = DataTableCHG(4194, BCHG) & ":" & DataTableCHG(4195, BCHG)
            DataTableCHG(4194, BCHG) = "012345678"
            ' An empty first half with "45" as the second gives "  :45", stored as four spaces
            ' then "  :45".
            DataTableCHG(4194, BCHG) = RSet(Str6, Len(DataTableCHG(4194, BCHG)))

            DataTableCHG(4196, BCHG) = "01"
            ' Fourth pair, 4196 and 4197, printed at column 109.
            DataTableCHG(4196, BCHG) = RSet(DataTable(4196, BCHG), Len(DataTableCHG(4196, BCHG)))

            DataTableCHG(4197, BCHG) = "01"
            DataTableCHG(4197, BCHG) = RSet(DataTable(4197, BCHG), Len(DataTableCHG(4197, BCHG)))

            Str6 = DataTableCHG(4196, BCHG) & ":" & DataTableCHG(4197, BCHG)
            DataTableCHG(4196, BCHG) = "012345678"
            DataTableCHG(4196, BCHG) = RSet(Str6, Len(DataTableCHG(4196, BCHG)))

            DataTableCHG(4198, BCHG) = "01"
            ' Fifth pair, 4198 and 4199, printed at column 118.
            DataTableCHG(4198, BCHG) = RSet(DataTable(4198, BCHG), Len(DataTableCHG(4198, BCHG)))

            DataTableCHG(4199, BCHG) = "01"
            DataTableCHG(4199, BCHG) = RSet(DataTable(4199, BCHG), Len(DataTableCHG(4199, BCHG)))

            Str6 = DataTableCHG(4198, BCHG) & ":" & DataTableCHG(4199, BCHG)
            DataTableCHG(4198, BCHG) = "012345678"
            DataTableCHG(4198, BCHG) = RSet(Str6, Len(DataTableCHG(4198, BCHG)))

            DataTableCHG(4200, BCHG) = "01"
            ' Sixth pair, 4200 and 4201, the last two indices of the second row's block.
            DataTableCHG(4200, BCHG) = RSet(DataTable(4200, BCHG), Len(DataTableCHG(4200, BCHG)))

            DataTableCHG(4201, BCHG) = "01"
            DataTableCHG(4201, BCHG) = RSet(DataTable(4201, BCHG), Len(DataTableCHG(4201, BCHG)))

            Str6 = DataTableCHG(4200, BCHG) & ":" & DataTableCHG(4201, BCHG)
            DataTableCHG(4200, BCHG) = "012345678"
            ' After this step, the even pair slots 4190 to 4200 each hold 9 characters and the odd
            ' ones 4191 to 4201 hold 2.
            DataTableCHG(4200, BCHG) = RSet(Str6, Len(DataTableCHG(4200, BCHG)))

            ' The second row's partner room, 4332.
            DataTableCHG(4332, BCHG) = "01"
            ' The second row's slot is 4330 + 2. It is formatted before any PrintLine runs, and
            ' the second PrintLine reads it at column 16.
            DataTableCHG(4332, BCHG) = RSet(DataTable(4332, BCHG), Len(DataTableCHG(4332, BCHG)))

            ' Third row, base 4202. Its pairs are 4206 to 4217.
            DataTableCHG(4202, BCHG) = "0123456789"
            ' The third row's 16 indices run from 4202 to 4217. Its identifier starts at column 1
            ' of the third line.
            DataTableCHG(4202, BCHG) = RSet(DataTable(4202, BCHG), Len(DataTableCHG(4202, BCHG)))

            DataTableCHG(4203, BCHG) = "01"
            ' A code of "9" becomes " 9". It fills columns 11 and 12, and columns 13 to 15 stay
            ' blank before column 16.
            DataTableCHG(4203, BCHG) = RSet(DataTable(4203, BCHG), Len(DataTableCHG(4203, BCHG)))

            DataTableCHG(4204, BCHG) = "012345678"
            ' 4204 starts at column 18. A value such as "12" becomes seven spaces then "12".
            DataTableCHG(4204, BCHG) = RSet(DataTable(4204, BCHG), Len(DataTableCHG(4204, BCHG)))

            DataTableCHG(4205, BCHG) = "012345678"
            ' 4205 starts at column 27 and is the last field before the six pair cells.
            DataTableCHG(4205, BCHG) = RSet(DataTable(4205, BCHG), Len(DataTableCHG(4205, BCHG)))

            DataTableCHG(4206, BCHG) = "01"
            ' First pair of the third row, 4206 and 4207.
            DataTableCHG(4206, BCHG) = RSet(DataTable(4206, BCHG), Len(DataTableCHG(4206, BCHG)))

            DataTableCHG(4207, BCHG) = "01"
            DataTableCHG(4207, BCHG) = RSet(DataTable(4207, BCHG), Len(DataTableCHG(4207, BCHG)))

            ' For "7" and "45", the halves are " 7" and "45", and Str6 is " 7:45".
            Str6 = DataTableCHG(4206, BCHG) & ":" & DataTableCHG(4207, BCHG)
            DataTableCHG(4206, BCHG) = "012345678"
            ' The join is always 5 characters and is padded with four spaces, so the colon is
            ' always the seventh character of the 9-character cell.
            DataTableCHG(4206, BCHG) = RSet(Str6, Len(DataTableCHG(4206, BCHG)))

            DataTableCHG(4208, BCHG) = "01"
            ' Second pair, 4208 and 4209, for column 91.
            DataTableCHG(4208, BCHG) = RSet(DataTable(4208, BCHG), Len(DataTableCHG(4208, BCHG)))

            DataTableCHG(4209, BCHG) = "01"
            DataTableCHG(4209, BCHG) = RSet(DataTable(4209, BCHG), Len(DataTableCHG(4209, BCHG)))

            Str6 = DataTableCHG(4208, BCHG) & ":" & DataTableCHG(4209, BCHG)
            DataTableCHG(4208, BCHG) = "012345678"
            DataTableCHG(4208, BCHG) = RSet(Str6, Len(DataTableCHG(4208, BCHG)))

            DataTableCHG(4210, BCHG) = "01"
            ' Third pair, 4210 and 4211, for column 100.
            DataTableCHG(4210, BCHG) = RSet(DataTable(4210, BCHG), Len(DataTableCHG(4210, BCHG)))

            DataTableCHG(4211, BCHG) = "01"
            DataTableCHG(4211, BCHG) = RSet(DataTable(4211, BCHG), Len(DataTableCHG(4211, BCHG)))

            Str6 = DataTableCHG(4210, BCHG) & ":" & DataTableCHG(4211, BCHG)
            DataTableCHG(4210, BCHG) = "012345678"
            DataTableCHG(4210, BCHG) = RSet(Str6, Len(DataTableCHG(4210, BCHG)))

            DataTableCHG(4212, BCHG) = "01"
            ' Fourth pair, 4212 and 4213, for column 109.
            DataTableCHG(4212, BCHG) = RSet(DataTable(4212, BCHG), Len(DataTableCHG(4212, BCHG)))

            DataTableCHG(4213, BCHG) = "01"
            DataTableCHG(4213, BCHG) = RSet(DataTable(4213, BCHG), Len(DataTableCHG(4213, BCHG)))

            Str6 = DataTableCHG(4212, BCHG) & ":" & DataTableCHG(4213, BCHG)
            DataTableCHG(4212, BCHG) = "012345678"
            DataTableCHG(4212, BCHG) = RSet(Str6, Len(DataTableCHG(4212, BCHG)))

            DataTableCHG(4214, BCHG) = "01"
            ' Fifth pair, 4214 and 4215, for column 118.
            DataTableCHG(4214, BCHG) = RSet(DataTable(4214, BCHG), Len(DataTableCHG(4214, BCHG)))

            DataTableCHG(4215, BCHG) = "01"
            DataTableCHG(4215, BCHG) = RSet(DataTable(4215, BCHG), Len(DataTableCHG(4215, BCHG)))

            Str6 = DataTableCHG(4214, BCHG) & ":" & DataTableCHG(4215, BCHG)
            DataTableCHG(4214, BCHG) = "012345678"
            DataTableCHG(4214, BCHG) = RSet(Str6, Len(DataTableCHG(4214, BCHG)))

            DataTableCHG(4216, BCHG) = "01"
            ' Sixth pair, 4216 and 4217, for column 127.
            DataTableCHG(4216, BCHG) = RSet(DataTable(4216, BCHG), Len(DataTableCHG(4216, BCHG)))

            DataTableCHG(4217, BCHG) = "01"
            DataTableCHG(4217, BCHG) = RSet(DataTable(4217, BCHG), Len(DataTableCHG(4217, BCHG)))

            Str6 = DataTableCHG(4216, BCHG) & ":" & DataTableCHG(4217, BCHG)
            DataTableCHG(4216, BCHG) = "012345678"
            ' Each colon is the seventh character of its cell and the cells start 9 apart, so the
            ' colons on every line land at columns 88, 97, 106, 115, 124 and 133.
            DataTableCHG(4216, BCHG) = RSet(Str6, Len(DataTableCHG(4216, BCHG)))

            ' The third row's partner room, 4333.
            DataTableCHG(4333, BCHG) = "01"
            ' This slot is 4330 + 3 and is printed at column 16 of the third line.
            DataTableCHG(4333, BCHG) = RSet(DataTable(4333, BCHG), Len(DataTableCHG(4333, BCHG)))

            ' Fourth row, base 4218. Its pairs are 4222 to 4233.
            DataTableCHG(4218, BCHG) = "0123456789"
            ' Fourth row, 4218 to 4233. A 12-character identifier keeps only its first 10
            ' characters, and a 10-character one passes unchanged.
            DataTableCHG(4218, BCHG) = RSet(DataTable(4218, BCHG), Len(DataTableCHG(4218, BCHG)))

            DataTableCHG(4219, BCHG) = "01"
            DataTableCHG(4219, BCHG) = RSet(DataTable(4219, BCHG), Len(DataTableCHG(4219, BCHG)))

            DataTableCHG(4220, BCHG) = "012345678"
            ' The fourth row's 9-character fields are 4220 and 4221, printed at columns 18 and 27.
            DataTableCHG(4220, BCHG) = RSet(DataTable(4220, BCHG), Len(DataTableCHG(4220, BCHG)))

            DataTableCHG(4221, BCHG) = "012345678"
            DataTableCHG(4221, BCHG) = RSet(DataTable(4221, BCHG), Len(DataTableCHG(4221, BCHG)))

            DataTableCHG(4222, BCHG) = "01"
            ' The even index of each pair, 4222 to 4232, ends up holding the joined cell. The odd
            ' index keeps only its 2-character half.
            DataTableCHG(4222, BCHG) = RSet(DataTable(4222, BCHG), Len(DataTableCHG(4222, BCHG)))

            DataTableCHG(4223, BCHG) = "01"
            DataTableCHG(4223, BCHG) = RSet(DataTable(4223, BCHG), Len(DataTableCHG(4223, BCHG)))

            ' Values that are already two characters long pass through unchanged, so "11" and "00"
            ' give "11:00".
            Str6 = DataTableCHG(4222, BCHG) & ":" & DataTableCHG(4223, BCHG)
            DataTableCHG(4222, BCHG) = "012345678"
            DataTableCHG(4222, BCHG) = RSet(Str6, Len(DataTableCHG(4222, BCHG)))

            DataTableCHG(4224, BCHG) = "01"
            DataTableCHG(4224, BCHG) = RSet(DataTable(4224, BCHG), Len(DataTableCHG(4224, BCHG)))

            DataTableCHG(4225, BCHG) = "01"
            DataTableCHG(4225, BCHG) = RSet(DataTable(4225, BCHG), Len(DataTableCHG(4225, BCHG)))

            ' The second pair's text goes to 4224 and is printed at column 91.
            Str6 = DataTableCHG(4224, BCHG) & ":" & DataTableCHG(4225, BCHG)
            DataTableCHG(4224, BCHG) = "012345678"
            DataTableCHG(4224, BCHG) = RSet(Str6, Len(DataTableCHG(4224, BCHG)))

            DataTableCHG(4226, BCHG) = "01"
            DataTableCHG(4226, BCHG) = RSet(DataTable(4226, BCHG), Len(DataTableCHG(4226, BCHG)))

            DataTableCHG(4227, BCHG) = "01"
            DataTableCHG(4227, BCHG) = RSet(DataTable(4227, BCHG), Len(DataTableCHG(4227, BCHG)))

            Str6 = DataTableCHG(4226, BCHG) & ":" & DataTableCHG(4227, BCHG)
            DataTableCHG(4226, BCHG) = "012345678"
            DataTableCHG(4226, BCHG) = RSet(Str6, Len(DataTableCHG(4226, BCHG)))

            DataTableCHG(4228, BCHG) = "01"
            DataTableCHG(4228, BCHG) = RSet(DataTable(4228, BCHG), Len(DataTableCHG(4228, BCHG)))

            DataTableCHG(4229, BCHG) = "01"
            DataTableCHG(4229, BCHG) = RSet(DataTable(4229, BCHG), Len(DataTableCHG(4229, BCHG)))

            Str6 = DataTableCHG(4228, BCHG) & ":" & DataTableCHG(4229, BCHG)
            DataTableCHG(4228, BCHG) = "012345678"
            DataTableCHG(4228, BCHG) = RSet(Str6, Len(DataTableCHG(4228, BCHG)))

            DataTableCHG(4230, BCHG) = "01"
            DataTableCHG(4230, BCHG) = RSet(DataTable(4230, BCHG), Len(DataTableCHG(4230, BCHG)))

            DataTableCHG(4231, BCHG) = "01"
            DataTableCHG(4231, BCHG) = RSet(DataTable(4231, BCHG), Len(DataTableCHG(4231, BCHG)))

            Str6 = DataTableCHG(4230, BCHG) & ":" & DataTableCHG(4231, BCHG)
            DataTableCHG(4230, BCHG) = "012345678"
            DataTableCHG(4230, BCHG) = RSet(Str6, Len(DataTableCHG(4230, BCHG)))

            DataTableCHG(4232, BCHG) = "01"
            DataTableCHG(4232, BCHG) = RSet(DataTable(4232, BCHG), Len(DataTableCHG(4232, BCHG)))

            DataTableCHG(4233, BCHG) = "01"
            DataTableCHG(4233, BCHG) = RSet(DataTable(4233, BCHG), Len(DataTableCHG(4233, BCHG)))

            Str6 = DataTableCHG(4232, BCHG) & ":" & DataTableCHG(4233, BCHG)
            DataTableCHG(4232, BCHG) = "012345678"
            ' The last joined cell of the fourth row, read by the fourth PrintLine at column 127.
            DataTableCHG(4232, BCHG) = RSet(Str6, Len(DataTableCHG(4232, BCHG)))

            ' The fourth row's partner room, 4334.
            DataTableCHG(4334, BCHG) = "01"
            ' The fourth row's slot is 4330 + 4. Like the others, it is 2 characters wide, so "12"
            ' stays "12" and "123" becomes "12".
            DataTableCHG(4334, BCHG) = RSet(DataTable(4334, BCHG), Len(DataTableCHG(4334, BCHG)))

            ' Fifth row, base 4234. Its pairs are 4238 to 4249.
            DataTableCHG(4234, BCHG) = "0123456789"
            ' Fifth row, 4234 to 4249, with slot 4335. Its widths match the rows above, so its
            ' line lines up column for column with theirs.
            DataTableCHG(4234, BCHG) = RSet(DataTable(4234, BCHG), Len(DataTableCHG(4234, BCHG)))

            DataTableCHG(4235, BCHG) = "01"
            ' In this 2-character code, "3" becomes " 3".
            DataTableCHG(4235, BCHG) = RSet(DataTable(4235, BCHG), Len(DataTableCHG(4235, BCHG)))

            DataTableCHG(4236, BCHG) = "012345678"
            ' 4236 is printed at column 18 of the fifth line. A source "1234567890" would be cut
            ' to "123456789".
            DataTableCHG(4236, BCHG) = RSet(DataTable(4236, BCHG), Len(DataTableCHG(4236, BCHG)))

            DataTableCHG(4237, BCHG) = "012345678"
            DataTableCHG(4237, BCHG) = RSet(DataTable(4237, BCHG), Len(DataTableCHG(4237, BCHG)))

            DataTableCHG(4238, BCHG) = "01"
            ' A source with a leading space, such as " 8", is already two characters long and
            ' stays " 8".
            DataTableCHG(4238, BCHG) = RSet(DataTable(4238, BCHG), Len(DataTableCHG(4238, BCHG)))

            DataTableCHG(4239, BCHG) = "01"
            DataTableCHG(4239, BCHG) = RSet(DataTable(4239, BCHG), Len(DataTableCHG(4239, BCHG)))

            ' Str6 here is built only from 4238 and 4239, both formatted just above.
            Str6 = DataTableCHG(4238, BCHG) & ":" & DataTableCHG(4239, BCHG)
            DataTableCHG(4238, BCHG) = "012345678"
            DataTableCHG(4238, BCHG) = RSet(Str6, Len(DataTableCHG(4238, BCHG)))

            DataTableCHG(4240, BCHG) = "01"
            DataTableCHG(4240, BCHG) = RSet(DataTable(4240, BCHG), Len(DataTableCHG(4240, BCHG)))

            DataTableCHG(4241, BCHG) = "01"
            DataTableCHG(4241, BCHG) = RSet(DataTable(4241, BCHG), Len(DataTableCHG(4241, BCHG)))

            Str6 = DataTableCHG(4240, BCHG) & ":" & DataTableCHG(4241, BCHG)
            DataTableCHG(4240, BCHG) = "012345678"
            DataTableCHG(4240, BCHG) = RSet(Str6, Len(DataTableCHG(4240, BCHG)))

            DataTableCHG(4242, BCHG) = "01"
            DataTableCHG(4242, BCHG) = RSet(DataTable(4242, BCHG), Len(DataTableCHG(4242, BCHG)))

            DataTableCHG(4243, BCHG) = "01"
            DataTableCHG(4243, BCHG) = RSet(DataTable(4243, BCHG), Len(DataTableCHG(4243, BCHG)))

            Str6 = DataTableCHG(4242, BCHG) & ":" & DataTableCHG(4243, BCHG)
            DataTableCHG(4242, BCHG) = "012345678"
            DataTableCHG(4242, BCHG) = RSet(Str6, Len(DataTableCHG(4242, BCHG)))

            DataTableCHG(4244, BCHG) = "01"
            DataTableCHG(4244, BCHG) = RSet(DataTable(4244, BCHG), Len(DataTableCHG(4244, BCHG)))

            DataTableCHG(4245, BCHG) = "01"
            DataTableCHG(4245, BCHG) = RSet(DataTable(4245, BCHG), Len(DataTableCHG(4245, BCHG)))

            Str6 = DataTableCHG(4244, BCHG) & ":" & DataTableCHG(4245, BCHG)
            DataTableCHG(4244, BCHG) = "012345678"
            DataTableCHG(4244, BCHG) = RSet(Str6, Len(DataTableCHG(4244, BCHG)))

            DataTableCHG(4246, BCHG) = "01"
            DataTableCHG(4246, BCHG) = RSet(DataTable(4246, BCHG), Len(DataTableCHG(4246, BCHG)))

            DataTableCHG(4247, BCHG) = "01"
            DataTableCHG(4247, BCHG) = RSet(DataTable(4247, BCHG), Len(DataTableCHG(4247, BCHG)))

            Str6 = DataTableCHG(4246, BCHG) & ":" & DataTableCHG(4247, BCHG)
            DataTableCHG(4246, BCHG) = "012345678"
            DataTableCHG(4246, BCHG) = RSet(Str6, Len(DataTableCHG(4246, BCHG)))

            DataTableCHG(4248, BCHG) = "01"
            DataTableCHG(4248, BCHG) = RSet(DataTable(4248, BCHG), Len(DataTableCHG(4248, BCHG)))

            DataTableCHG(4249, BCHG) = "01"
            DataTableCHG(4249, BCHG) = RSet(DataTable(4249, BCHG), Len(DataTableCHG(4249, BCHG)))

            Str6 = DataTableCHG(4248, BCHG) & ":" & DataTableCHG(4249, BCHG)
            DataTableCHG(4248, BCHG) = "012345678"
            ' The sixth join of the fifth row fills 4248, which is read at column 127 of the fifth
            ' line.
            DataTableCHG(4248, BCHG) = RSet(Str6, Len(DataTableCHG(4248, BCHG)))

            ' The fifth row's partner room, 4335.
            DataTableCHG(4335, BCHG) = "01"
            ' The fifth row's slot, printed at column 16 of the fifth line.
            DataTableCHG(4335, BCHG) = RSet(DataTable(4335, BCHG), Len(DataTableCHG(4335, BCHG)))

            ' Sixth row, base 4250. Its pairs are 4254 to 4265.
            DataTableCHG(4250, BCHG) = "0123456789"
            ' Sixth row, base 4250. Its 9-character fields are 4252 and 4253, and its pairs are
            ' 4254 to 4265.
            DataTableCHG(4250, BCHG) = RSet(DataTable(4250, BCHG), Len(DataTableCHG(4250, BCHG)))

            DataTableCHG(4251, BCHG) = "01"
            DataTableCHG(4251, BCHG) = RSet(DataTable(4251, BCHG), Len(DataTableCHG(4251, BCHG)))

            DataTableCHG(4252, BCHG) = "012345678"
            ' 4252 and 4253 keep at most 9 characters each, so together they never reach column
            ' 36.
            DataTableCHG(4252, BCHG) = RSet(DataTable(4252, BCHG), Len(DataTableCHG(4252, BCHG)))

            DataTableCHG(4253, BCHG) = "012345678"
            DataTableCHG(4253, BCHG) = RSet(DataTable(4253, BCHG), Len(DataTableCHG(4253, BCHG)))

            DataTableCHG(4254, BCHG) = "01"
            ' A half is cut to its first two characters, so a source "12:" contributes "12" and
            ' its colon is dropped.
            DataTableCHG(4254, BCHG) = RSet(DataTable(4254, BCHG), Len(DataTableCHG(4254, BCHG)))

            DataTableCHG(4255, BCHG) = "01"
            DataTableCHG(4255, BCHG) = RSet(DataTable(4255, BCHG), Len(DataTableCHG(4255, BCHG)))

            Str6 = DataTableCHG(4254, BCHG) & ":" & DataTableCHG(4255, BCHG)
            DataTableCHG(4254, BCHG) = "012345678"
            ' The cell for this pair is printed at column 82 of the sixth line.
            DataTableCHG(4254, BCHG) = RSet(Str6, Len(DataTableCHG(4254, BCHG)))

            DataTableCHG(4256, BCHG) = "01"
            DataTableCHG(4256, BCHG) = RSet(DataTable(4256, BCHG), Len(DataTableCHG(4256, BCHG)))

            DataTableCHG(4257, BCHG) = "01"
            DataTableCHG(4257, BCHG) = RSet(DataTable(4257, BCHG), Len(DataTableCHG(4257, BCHG)))

            Str6 = DataTableCHG(4256, BCHG) & ":" & DataTableCHG(4257, BCHG)
            DataTableCHG(4256, BCHG) = "012345678"
            DataTableCHG(4256, BCHG) = RSet(Str6, Len(DataTableCHG(4256, BCHG)))

            DataTableCHG(4258, BCHG) = "01"
            DataTableCHG(4258, BCHG) = RSet(DataTable(4258, BCHG), Len(DataTableCHG(4258, BCHG)))

            DataTableCHG(4259, BCHG) = "01"
            DataTableCHG(4259, BCHG) = RSet(DataTable(4259, BCHG), Len(DataTableCHG(4259, BCHG)))

            Str6 = DataTableCHG(4258, BCHG) & ":" & DataTableCHG(4259, BCHG)
            DataTableCHG(4258, BCHG) = "012345678"
            DataTableCHG(4258, BCHG) = RSet(Str6, Len(DataTableCHG(4258, BCHG)))

            DataTableCHG(4260, BCHG) = "01"
            DataTableCHG(4260, BCHG) = RSet(DataTable(4260, BCHG), Len(DataTableCHG(4260, BCHG)))

            DataTableCHG(4261, BCHG) = "01"
            DataTableCHG(4261, BCHG) = RSet(DataTable(4261, BCHG), Len(DataTableCHG(4261, BCHG)))

            Str6 = DataTableCHG(4260, BCHG) & ":" & DataTableCHG(4261, BCHG)
            DataTableCHG(4260, BCHG) = "012345678"
            DataTableCHG(4260, BCHG) = RSet(Str6, Len(DataTableCHG(4260, BCHG)))

            DataTableCHG(4262, BCHG) = "01"
            DataTableCHG(4262, BCHG) = RSet(DataTable(4262, BCHG), Len(DataTableCHG(4262, BCHG)))

            DataTableCHG(4263, BCHG) = "01"
            DataTableCHG(4263, BCHG) = RSet(DataTable(4263, BCHG), Len(DataTableCHG(4263, BCHG)))

            Str6 = DataTableCHG(4262, BCHG) & ":" & DataTableCHG(4263, BCHG)
            DataTableCHG(4262, BCHG) = "012345678"
            DataTableCHG(4262, BCHG) = RSet(Str6, Len(DataTableCHG(4262, BCHG)))

            DataTableCHG(4264, BCHG) = "01"
            DataTableCHG(4264, BCHG) = RSet(DataTable(4264, BCHG), Len(DataTableCHG(4264, BCHG)))

            DataTableCHG(4265, BCHG) = "01"
            DataTableCHG(4265, BCHG) = RSet(DataTable(4265, BCHG), Len(DataTableCHG(4265, BCHG)))

            Str6 = DataTableCHG(4264, BCHG) & ":" & DataTableCHG(4265, BCHG)
            DataTableCHG(4264, BCHG) = "012345678"
            ' Last pair of the sixth row, printed at column 127.
            DataTableCHG(4264, BCHG) = RSet(Str6, Len(DataTableCHG(4264, BCHG)))

            ' The sixth row's partner room, 4336.
            DataTableCHG(4336, BCHG) = "01"
            ' The sixth row's slot, 4330 + 6.
            DataTableCHG(4336, BCHG) = RSet(DataTable(4336, BCHG), Len(DataTableCHG(4336, BCHG)))

            ' Seventh row, base 4266. Its pairs are 4270 to 4281.
            DataTableCHG(4266, BCHG) = "0123456789"
            ' Seventh row, base 4266, with pairs 4270 to 4281 and slot 4337.
            DataTableCHG(4266, BCHG) = RSet(DataTable(4266, BCHG), Len(DataTableCHG(4266, BCHG)))

            DataTableCHG(4267, BCHG) = "01"
            DataTableCHG(4267, BCHG) = RSet(DataTable(4267, BCHG), Len(DataTableCHG(4267, BCHG)))

            DataTableCHG(4268, BCHG) = "012345678"
            DataTableCHG(4268, BCHG) = RSet(DataTable(4268, BCHG), Len(DataTableCHG(4268, BCHG)))

            DataTableCHG(4269, BCHG) = "012345678"
            ' 4269 is the seventh row's second 9-character field, printed at column 27.
            DataTableCHG(4269, BCHG) = RSet(DataTable(4269, BCHG), Len(DataTableCHG(4269, BCHG)))

            DataTableCHG(4270, BCHG) = "01"
            DataTableCHG(4270, BCHG) = RSet(DataTable(4270, BCHG), Len(DataTableCHG(4270, BCHG)))

            DataTableCHG(4271, BCHG) = "01"
            DataTableCHG(4271, BCHG) = RSet(DataTable(4271, BCHG), Len(DataTableCHG(4271, BCHG)))

            Str6 = DataTableCHG(4270, BCHG) & ":" & DataTableCHG(4271, BCHG)
            DataTableCHG(4270, BCHG) = "012345678"
            ' For example, "23" and "59" give "23:59", which is stored as four spaces then
            ' "23:59".
            DataTableCHG(4270, BCHG) = RSet(Str6, Len(DataTableCHG(4270, BCHG)))

            DataTableCHG(4272, BCHG) = "01"
            DataTableCHG(4272, BCHG) = RSet(DataTable(4272, BCHG), Len(DataTableCHG(4272, BCHG)))

            DataTableCHG(4273, BCHG) = "01"
            DataTableCHG(4273, BCHG) = RSet(DataTable(4273, BCHG), Len(DataTableCHG(4273, BCHG)))

            Str6 = DataTableCHG(4272, BCHG) & ":" & DataTableCHG(4273, BCHG)
            DataTableCHG(4272, BCHG) = "012345678"
            DataTableCHG(4272, BCHG) = RSet(Str6, Len(DataTableCHG(4272, BCHG)))

            DataTableCHG(4274, BCHG) = "01"
            DataTableCHG(4274, BCHG) = RSet(DataTable(4274, BCHG), Len(DataTableCHG(4274, BCHG)))

            DataTableCHG(4275, BCHG) = "01"
            DataTableCHG(4275, BCHG) = RSet(DataTable(4275, BCHG), Len(DataTableCHG(4275, BCHG)))

            Str6 = DataTableCHG(4274, BCHG) & ":" & DataTableCHG(4275, BCHG)
            DataTableCHG(4274, BCHG) = "012345678"
            DataTableCHG(4274, BCHG) = RSet(Str6, Len(DataTableCHG(4274, BCHG)))

            DataTableCHG(4276, BCHG) = "01"
            DataTableCHG(4276, BCHG) = RSet(DataTable(4276, BCHG), Len(DataTableCHG(4276, BCHG)))

            DataTableCHG(4277, BCHG) = "01"
            DataTableCHG(4277, BCHG) = RSet(DataTable(4277, BCHG), Len(DataTableCHG(4277, BCHG)))

            Str6 = DataTableCHG(4276, BCHG) & ":" & DataTableCHG(4277, BCHG)
            DataTableCHG(4276, BCHG) = "012345678"
            DataTableCHG(4276, BCHG) = RSet(Str6, Len(DataTableCHG(4276, BCHG)))

            DataTableCHG(4278, BCHG) = "01"
            DataTableCHG(4278, BCHG) = RSet(DataTable(4278, BCHG), Len(DataTableCHG(4278, BCHG)))

            DataTableCHG(4279, BCHG) = "01"
            DataTableCHG(4279, BCHG) = RSet(DataTable(4279, BCHG), Len(DataTableCHG(4279, BCHG)))

            Str6 = DataTableCHG(4278, BCHG) & ":" & DataTableCHG(4279, BCHG)
            DataTableCHG(4278, BCHG) = "012345678"
            DataTableCHG(4278, BCHG) = RSet(Str6, Len(DataTableCHG(4278, BCHG)))

            DataTableCHG(4280, BCHG) = "01"
            DataTableCHG(4280, BCHG) = RSet(DataTable(4280, BCHG), Len(DataTableCHG(4280, BCHG)))

            DataTableCHG(4281, BCHG) = "01"
            DataTableCHG(4281, BCHG) = RSet(DataTable(4281, BCHG), Len(DataTableCHG(4281, BCHG)))

            Str6 = DataTableCHG(4280, BCHG) & ":" & DataTableCHG(4281, BCHG)
            DataTableCHG(4280, BCHG) = "012345678"
            ' The last join of the seventh row is kept in 4280 for column 127.
            DataTableCHG(4280, BCHG) = RSet(Str6, Len(DataTableCHG(4280, BCHG)))

            ' The seventh row's partner room, 4337.
            DataTableCHG(4337, BCHG) = "01"
            ' The seventh row's slot, read at column 16 of the seventh line.
            DataTableCHG(4337, BCHG) = RSet(DataTable(4337, BCHG), Len(DataTableCHG(4337, BCHG)))

            ' Eighth row, base 4282. Its pairs are 4286 to 4297.
            DataTableCHG(4282, BCHG) = "0123456789"
            ' Eighth row, base 4282, with pairs 4286 to 4297 and slot 4338.
            DataTableCHG(4282, BCHG) = RSet(DataTable(4282, BCHG), Len(DataTableCHG(4282, BCHG)))

            DataTableCHG(4283, BCHG) = "01"
            DataTableCHG(4283, BCHG) = RSet(DataTable(4283, BCHG), Len(DataTableCHG(4283, BCHG)))

            DataTableCHG(4284, BCHG) = "012345678"
            ' 4284 is the first 9-character field of the eighth row, printed at column 18.
            DataTableCHG(4284, BCHG) = RSet(DataTable(4284, BCHG), Len(DataTableCHG(4284, BCHG)))

            DataTableCHG(4285, BCHG) = "012345678"
            DataTableCHG(4285, BCHG) = RSet(DataTable(4285, BCHG), Len(DataTableCHG(4285, BCHG)))

            DataTableCHG(4286, BCHG) = "01"
            DataTableCHG(4286, BCHG) = RSet(DataTable(4286, BCHG), Len(DataTableCHG(4286, BCHG)))

            DataTableCHG(4287, BCHG) = "01"
            DataTableCHG(4287, BCHG) = RSet(DataTable(4287, BCHG), Len(DataTableCHG(4287, BCHG)))

            Str6 = DataTableCHG(4286, BCHG) & ":" & DataTableCHG(4287, BCHG)
            DataTableCHG(4286, BCHG) = "012345678"
            ' The first cell of the eighth row's pair columns, printed at column 82.
            DataTableCHG(4286, BCHG) = RSet(Str6, Len(DataTableCHG(4286, BCHG)))

            DataTableCHG(4288, BCHG) = "01"
            DataTableCHG(4288, BCHG) = RSet(DataTable(4288, BCHG), Len(DataTableCHG(4288, BCHG)))

            DataTableCHG(4289, BCHG) = "01"
            DataTableCHG(4289, BCHG) = RSet(DataTable(4289, BCHG), Len(DataTableCHG(4289, BCHG)))

            Str6 = DataTableCHG(4288, BCHG) & ":" & DataTableCHG(4289, BCHG)
            DataTableCHG(4288, BCHG) = "012345678"
            DataTableCHG(4288, BCHG) = RSet(Str6, Len(DataTableCHG(4288, BCHG)))

            DataTableCHG(4290, BCHG) = "01"
            DataTableCHG(4290, BCHG) = RSet(DataTable(4290, BCHG), Len(DataTableCHG(4290, BCHG)))

            DataTableCHG(4291, BCHG) = "01"
            DataTableCHG(4291, BCHG) = RSet(DataTable(4291, BCHG), Len(DataTableCHG(4291, BCHG)))

            Str6 = DataTableCHG(4290, BCHG) & ":" & DataTableCHG(4291, BCHG)
            DataTableCHG(4290, BCHG) = "012345678"
            DataTableCHG(4290, BCHG) = RSet(Str6, Len(DataTableCHG(4290, BCHG)))

            DataTableCHG(4292, BCHG) = "01"
            DataTableCHG(4292, BCHG) = RSet(DataTable(4292, BCHG), Len(DataTableCHG(4292, BCHG)))

            DataTableCHG(4293, BCHG) = "01"
            DataTableCHG(4293, BCHG) = RSet(DataTable(4293, BCHG), Len(DataTableCHG(4293, BCHG)))

            Str6 = DataTableCHG(4292, BCHG) & ":" & DataTableCHG(4293, BCHG)
            DataTableCHG(4292, BCHG) = "012345678"
            DataTableCHG(4292, BCHG) = RSet(Str6, Len(DataTableCHG(4292, BCHG)))

            DataTableCHG(4294, BCHG) = "01"
            DataTableCHG(4294, BCHG) = RSet(DataTable(4294, BCHG), Len(DataTableCHG(4294, BCHG)))

            DataTableCHG(4295, BCHG) = "01"
            DataTableCHG(4295, BCHG) = RSet(DataTable(4295, BCHG), Len(DataTableCHG(4295, BCHG)))

            Str6 = DataTableCHG(4294, BCHG) & ":" & DataTableCHG(4295, BCHG)
            DataTableCHG(4294, BCHG) = "012345678"
            DataTableCHG(4294, BCHG) = RSet(Str6, Len(DataTableCHG(4294, BCHG)))

            DataTableCHG(4296, BCHG) = "01"
            DataTableCHG(4296, BCHG) = RSet(DataTable(4296, BCHG), Len(DataTableCHG(4296, BCHG)))

            DataTableCHG(4297, BCHG) = "01"
            DataTableCHG(4297, BCHG) = RSet(DataTable(4297, BCHG), Len(DataTableCHG(4297, BCHG)))

            Str6 = DataTableCHG(4296, BCHG) & ":" & DataTableCHG(4297, BCHG)
            DataTableCHG(4296, BCHG) = "012345678"
            ' The last join of the eighth row is kept in 4296.
            DataTableCHG(4296, BCHG) = RSet(Str6, Len(DataTableCHG(4296, BCHG)))

            ' The eighth row's partner room, 4338.
            DataTableCHG(4338, BCHG) = "01"
            ' The eighth row's slot, 4330 + 8.
            DataTableCHG(4338, BCHG) = RSet(DataTable(4338, BCHG), Len(DataTableCHG(4338, BCHG)))

            ' Ninth row, base 4298. Its pairs are 4302 to 4313.
            DataTableCHG(4298, BCHG) = "0123456789"
            ' Ninth row, base 4298, with pairs 4302 to 4313 and slot 4339.
            DataTableCHG(4298, BCHG) = RSet(DataTable(4298, BCHG), Len(DataTableCHG(4298, BCHG)))

            DataTableCHG(4299, BCHG) = "01"
            DataTableCHG(4299, BCHG) = RSet(DataTable(4299, BCHG), Len(DataTableCHG(4299, BCHG)))

            DataTableCHG(4300, BCHG) = "012345678"
            DataTableCHG(4300, BCHG) = RSet(DataTable(4300, BCHG), Len(DataTableCHG(4300, BCHG)))

            DataTableCHG(4301, BCHG) = "012345678"
            ' 4301 is printed at column 27 of the ninth line and ends by column 35.
            DataTableCHG(4301, BCHG) = RSet(DataTable(4301, BCHG), Len(DataTableCHG(4301, BCHG)))

            DataTableCHG(4302, BCHG) = "01"
            DataTableCHG(4302, BCHG) = RSet(DataTable(4302, BCHG), Len(DataTableCHG(4302, BCHG)))

            DataTableCHG(4303, BCHG) = "01"
            DataTableCHG(4303, BCHG) = RSet(DataTable(4303, BCHG), Len(DataTableCHG(4303, BCHG)))

            Str6 = DataTableCHG(4302, BCHG) & ":" & DataTableCHG(4303, BCHG)
            DataTableCHG(4302, BCHG) = "012345678"
            ' The first join of the ninth row goes to 4302, for column 82.
            DataTableCHG(4302, BCHG) = RSet(Str6, Len(DataTableCHG(4302, BCHG)))

            DataTableCHG(4304, BCHG) = "01"
            DataTableCHG(4304, BCHG) = RSet(DataTable(4304, BCHG), Len(DataTableCHG(4304, BCHG)))

            DataTableCHG(4305, BCHG) = "01"
            DataTableCHG(4305, BCHG) = RSet(DataTable(4305, BCHG), Len(DataTableCHG(4305, BCHG)))

            Str6 = DataTableCHG(4304, BCHG) & ":" & DataTableCHG(4305, BCHG)
            DataTableCHG(4304, BCHG) = "012345678"
            DataTableCHG(4304, BCHG) = RSet(Str6, Len(DataTableCHG(4304, BCHG)))

            DataTableCHG(4306, BCHG) = "01"
            DataTableCHG(4306, BCHG) = RSet(DataTable(4306, BCHG), Len(DataTableCHG(4306, BCHG)))

            DataTableCHG(4307, BCHG) = "01"
            DataTableCHG(4307, BCHG) = RSet(DataTable(4307, BCHG), Len(DataTableCHG(4307, BCHG)))

            Str6 = DataTableCHG(4306, BCHG) & ":" & DataTableCHG(4307, BCHG)
            DataTableCHG(4306, BCHG) = "012345678"
            DataTableCHG(4306, BCHG) = RSet(Str6, Len(DataTableCHG(4306, BCHG)))

            DataTableCHG(4308, BCHG) = "01"
            DataTableCHG(4308, BCHG) = RSet(DataTable(4308, BCHG), Len(DataTableCHG(4308, BCHG)))

            DataTableCHG(4309, BCHG) = "01"
            DataTableCHG(4309, BCHG) = RSet(DataTable(4309, BCHG), Len(DataTableCHG(4309, BCHG)))

            Str6 = DataTableCHG(4308, BCHG) & ":" & DataTableCHG(4309, BCHG)
            DataTableCHG(4308, BCHG) = "012345678"
            DataTableCHG(4308, BCHG) = RSet(Str6, Len(DataTableCHG(4308, BCHG)))

            DataTableCHG(4310, BCHG) = "01"
            DataTableCHG(4310, BCHG) = RSet(DataTable(4310, BCHG), Len(DataTableCHG(4310, BCHG)))

            DataTableCHG(4311, BCHG) = "01"
            DataTableCHG(4311, BCHG) = RSet(DataTable(4311, BCHG), Len(DataTableCHG(4311, BCHG)))

            Str6 = DataTableCHG(4310, BCHG) & ":" & DataTableCHG(4311, BCHG)
            DataTableCHG(4310, BCHG) = "012345678"
            DataTableCHG(4310, BCHG) = RSet(Str6, Len(DataTableCHG(4310, BCHG)))

            DataTableCHG(4312, BCHG) = "01"
            DataTableCHG(4312, BCHG) = RSet(DataTable(4312, BCHG), Len(DataTableCHG(4312, BCHG)))

            DataTableCHG(4313, BCHG) = "01"
            DataTableCHG(4313, BCHG) = RSet(DataTable(4313, BCHG), Len(DataTableCHG(4313, BCHG)))

            Str6 = DataTableCHG(4312, BCHG) & ":" & DataTableCHG(4313, BCHG)
            DataTableCHG(4312, BCHG) = "012345678"
            ' The last join of the ninth row is kept in 4312.
            DataTableCHG(4312, BCHG) = RSet(Str6, Len(DataTableCHG(4312, BCHG)))

            ' The ninth row's partner room, 4339.
            DataTableCHG(4339, BCHG) = "01"
            ' The ninth row's slot, 4330 + 9.
            DataTableCHG(4339, BCHG) = RSet(DataTable(4339, BCHG), Len(DataTableCHG(4339, BCHG)))

            ' Tenth and last row, base 4314. Its pairs are 4318 to 4329.
            DataTableCHG(4314, BCHG) = "0123456789"
            ' Tenth row, base 4314 = 4170 + 16 × 9. Its block ends at 4329, the index just before
            ' the type code at 4330.
            DataTableCHG(4314, BCHG) = RSet(DataTable(4314, BCHG), Len(DataTableCHG(4314, BCHG)))

            DataTableCHG(4315, BCHG) = "01"
            DataTableCHG(4315, BCHG) = RSet(DataTable(4315, BCHG), Len(DataTableCHG(4315, BCHG)))

            DataTableCHG(4316, BCHG) = "012345678"
            ' 4316 is the tenth row's first 9-character field, at column 18 of the last line.
            DataTableCHG(4316, BCHG) = RSet(DataTable(4316, BCHG), Len(DataTableCHG(4316, BCHG)))

            DataTableCHG(4317, BCHG) = "012345678"
            DataTableCHG(4317, BCHG) = RSet(DataTable(4317, BCHG), Len(DataTableCHG(4317, BCHG)))

            DataTableCHG(4318, BCHG) = "01"
            DataTableCHG(4318, BCHG) = RSet(DataTable(4318, BCHG), Len(DataTableCHG(4318, BCHG)))

            DataTableCHG(4319, BCHG) = "01"
            DataTableCHG(4319, BCHG) = RSet(DataTable(4319, BCHG), Len(DataTableCHG(4319, BCHG)))

            Str6 = DataTableCHG(4318, BCHG) & ":" & DataTableCHG(4319, BCHG)
            DataTableCHG(4318, BCHG) = "012345678"
            ' The first join of the tenth row, printed at column 82 of the last line.
            DataTableCHG(4318, BCHG) = RSet(Str6, Len(DataTableCHG(4318, BCHG)))

            DataTableCHG(4320, BCHG) = "01"
            DataTableCHG(4320, BCHG) = RSet(DataTable(4320, BCHG), Len(DataTableCHG(4320, BCHG)))

            DataTableCHG(4321, BCHG) = "01"
            DataTableCHG(4321, BCHG) = RSet(DataTable(4321, BCHG), Len(DataTableCHG(4321, BCHG)))

            Str6 = DataTableCHG(4320, BCHG) & ":" & DataTableCHG(4321, BCHG)
            DataTableCHG(4320, BCHG) = "012345678"
            DataTableCHG(4320, BCHG) = RSet(Str6, Len(DataTableCHG(4320, BCHG)))

            DataTableCHG(4322, BCHG) = "01"
            DataTableCHG(4322, BCHG) = RSet(DataTable(4322, BCHG), Len(DataTableCHG(4322, BCHG)))

            DataTableCHG(4323, BCHG) = "01"
            DataTableCHG(4323, BCHG) = RSet(DataTable(4323, BCHG), Len(DataTableCHG(4323, BCHG)))

            Str6 = DataTableCHG(4322, BCHG) & ":" & DataTableCHG(4323, BCHG)
            DataTableCHG(4322, BCHG) = "012345678"
            DataTableCHG(4322, BCHG) = RSet(Str6, Len(DataTableCHG(4322, BCHG)))

            DataTableCHG(4324, BCHG) = "01"
            DataTableCHG(4324, BCHG) = RSet(DataTable(4324, BCHG), Len(DataTableCHG(4324, BCHG)))

            DataTableCHG(4325, BCHG) = "01"
            DataTableCHG(4325, BCHG) = RSet(DataTable(4325, BCHG), Len(DataTableCHG(4325, BCHG)))

            Str6 = DataTableCHG(4324, BCHG) & ":" & DataTableCHG(4325, BCHG)
            DataTableCHG(4324, BCHG) = "012345678"
            DataTableCHG(4324, BCHG) = RSet(Str6, Len(DataTableCHG(4324, BCHG)))

            DataTableCHG(4326, BCHG) = "01"
            DataTableCHG(4326, BCHG) = RSet(DataTable(4326, BCHG), Len(DataTableCHG(4326, BCHG)))

            DataTableCHG(4327, BCHG) = "01"
            DataTableCHG(4327, BCHG) = RSet(DataTable(4327, BCHG), Len(DataTableCHG(4327, BCHG)))

            Str6 = DataTableCHG(4326, BCHG) & ":" & DataTableCHG(4327, BCHG)
            DataTableCHG(4326, BCHG) = "012345678"
            DataTableCHG(4326, BCHG) = RSet(Str6, Len(DataTableCHG(4326, BCHG)))

            DataTableCHG(4328, BCHG) = "01"
            DataTableCHG(4328, BCHG) = RSet(DataTable(4328, BCHG), Len(DataTableCHG(4328, BCHG)))

            DataTableCHG(4329, BCHG) = "01"
            DataTableCHG(4329, BCHG) = RSet(DataTable(4329, BCHG), Len(DataTableCHG(4329, BCHG)))

            Str6 = DataTableCHG(4328, BCHG) & ":" & DataTableCHG(4329, BCHG)
            DataTableCHG(4328, BCHG) = "012345678"
            ' This last join fills 4328. 4329, its second half, is the final index of the ten
            ' blocks and is not printed.
            DataTableCHG(4328, BCHG) = RSet(Str6, Len(DataTableCHG(4328, BCHG)))

            ' The tenth row's partner room, 4340. This is the last formatting step before any
            ' output is written.
            DataTableCHG(4340, BCHG) = "01"
            ' DataTableCHG is written from 4170 to 4340 in column BCHG, except at 4330, which is
            ' only read, from DataTable, as the type code.
            DataTableCHG(4340, BCHG) = RSet(DataTable(4340, BCHG), Len(DataTableCHG(4340, BCHG)))

            ' File number 1 must already be open for output, or PrintLine raises a runtime error.
            ' All ten rows are formatted before the first line is written, so a failure in
            ' formatting writes nothing. TAB(n) moves to column n, and when the print position is
            ' already past n it moves to column n on the next line. The 10-character identifier
            ' fills columns 1 to 10, so TAB(11) follows it directly. The 9-character field at
            ' column 18 ends at column 26, just before TAB(27). The six 9-character pair columns
            ' start 9 apart at 82, 91, 100, 109, 118 and 127, so they abut with no gap and the
            ' line ends at column 135. Widening any of these fields pushes the next value onto a
            ' new line.
            PrintLine(1, DataTableCHG(4170, BCHG), TAB(11), DataTableCHG(4171, BCHG), TAB(16), DataTableCHG(4331, BCHG), TAB(18), DataTableCHG(4172, BCHG), TAB(27), DataTableCHG(4173, BCHG), TAB(82), DataTableCHG(4174, BCHG), TAB(91), DataTableCHG(4176, BCHG), TAB(100), DataTableCHG(4178, BCHG), TAB(109), DataTableCHG(4180, BCHG), TAB(118), DataTableCHG(4182, BCHG), TAB(127), DataTableCHG(4184, BCHG))
            ' Each PrintLine writes one row in the same column order, using the base, base+1, the
            ' 4331-range slot, base+2, base+3 and then the six even pair slots.
            PrintLine(1, DataTableCHG(4186, BCHG), TAB(11), DataTableCHG(4187, BCHG), TAB(16), DataTableCHG(4332, BCHG), TAB(18), DataTableCHG(4188, BCHG), TAB(27), DataTableCHG(4189, BCHG), TAB(82), DataTableCHG(4190, BCHG), TAB(91), DataTableCHG(4192, BCHG), TAB(100), DataTableCHG(4194, BCHG), TAB(109), DataTableCHG(4196, BCHG), TAB(118), DataTableCHG(4198, BCHG), TAB(127), DataTableCHG(4200, BCHG))
            ' Third line, from base 4202 and slot 4333. As a worked case, identifier "R3" prints
            ' as eight spaces then "R3", code "2" as " 2" at column 11, slot "1" as " 1" at 16,
            ' and fields "100" and "50" as six spaces then "100" at 18 and seven spaces then "50"
            ' at 27. Columns 36 to 81 are blank, and a first pair of "8" and "30" prints as five
            ' spaces then "8:30" at 82.
            PrintLine(1, DataTableCHG(4202, BCHG), TAB(11), DataTableCHG(4203, BCHG), TAB(16), DataTableCHG(4333, BCHG), TAB(18), DataTableCHG(4204, BCHG), TAB(27), DataTableCHG(4205, BCHG), TAB(82), DataTableCHG(4206, BCHG), TAB(91), DataTableCHG(4208, BCHG), TAB(100), DataTableCHG(4210, BCHG), TAB(109), DataTableCHG(4212, BCHG), TAB(118), DataTableCHG(4214, BCHG), TAB(127), DataTableCHG(4216, BCHG))
            ' Fourth line, from base 4218 and slot 4334. Every cell has a fixed width, so each
            ' line ends at column 135 and the rows line up when the file is read as fixed-width
            ' text.
            PrintLine(1, DataTableCHG(4218, BCHG), TAB(11), DataTableCHG(4219, BCHG), TAB(16), DataTableCHG(4334, BCHG), TAB(18), DataTableCHG(4220, BCHG), TAB(27), DataTableCHG(4221, BCHG), TAB(82), DataTableCHG(4222, BCHG), TAB(91), DataTableCHG(4224, BCHG), TAB(100), DataTableCHG(4226, BCHG), TAB(109), DataTableCHG(4228, BCHG), TAB(118), DataTableCHG(4230, BCHG), TAB(127), DataTableCHG(4232, BCHG))
            ' Fifth line, from base 4234 and slot 4335. Its pair cells are the even indices 4238
            ' to 4248.
            PrintLine(1, DataTableCHG(4234, BCHG), TAB(11), DataTableCHG(4235, BCHG), TAB(16), DataTableCHG(4335, BCHG), TAB(18), DataTableCHG(4236, BCHG), TAB(27), DataTableCHG(4237, BCHG), TAB(82), DataTableCHG(4238, BCHG), TAB(91), DataTableCHG(4240, BCHG), TAB(100), DataTableCHG(4242, BCHG), TAB(109), DataTableCHG(4244, BCHG), TAB(118), DataTableCHG(4246, BCHG), TAB(127), DataTableCHG(4248, BCHG))
            ' Sixth line, from base 4250 and slot 4336. Its pair cells are 4254 to 4264.
            PrintLine(1, DataTableCHG(4250, BCHG), TAB(11), DataTableCHG(4251, BCHG), TAB(16), DataTableCHG(4336, BCHG), TAB(18), DataTableCHG(4252, BCHG), TAB(27), DataTableCHG(4253, BCHG), TAB(82), DataTableCHG(4254, BCHG), TAB(91), DataTableCHG(4256, BCHG), TAB(100), DataTableCHG(4258, BCHG), TAB(109), DataTableCHG(4260, BCHG), TAB(118), DataTableCHG(4262, BCHG), TAB(127), DataTableCHG(4264, BCHG))
            ' Seventh line, from base 4266 and slot 4337. Its pair cells are 4270 to 4280.
            PrintLine(1, DataTableCHG(4266, BCHG), TAB(11), DataTableCHG(4267, BCHG), TAB(16), DataTableCHG(4337, BCHG), TAB(18), DataTableCHG(4268, BCHG), TAB(27), DataTableCHG(4269, BCHG), TAB(82), DataTableCHG(4270, BCHG), TAB(91), DataTableCHG(4272, BCHG), TAB(100), DataTableCHG(4274, BCHG), TAB(109), DataTableCHG(4276, BCHG), TAB(118), DataTableCHG(4278, BCHG), TAB(127), DataTableCHG(4280, BCHG))
            ' Eighth line, from base 4282 and slot 4338. Its pair cells are 4286 to 4296.
            PrintLine(1, DataTableCHG(4282, BCHG), TAB(11), DataTableCHG(4283, BCHG), TAB(16), DataTableCHG(4338, BCHG), TAB(18), DataTableCHG(4284, BCHG), TAB(27), DataTableCHG(4285, BCHG), TAB(82), DataTableCHG(4286, BCHG), TAB(91), DataTableCHG(4288, BCHG), TAB(100), DataTableCHG(4290, BCHG), TAB(109), DataTableCHG(4292, BCHG), TAB(118), DataTableCHG(4294, BCHG), TAB(127), DataTableCHG(4296, BCHG))
            ' Ninth line, from base 4298 and slot 4339. Its pair cells are 4302 to 4312.
            PrintLine(1, DataTableCHG(4298, BCHG), TAB(11), DataTableCHG(4299, BCHG), TAB(16), DataTableCHG(4339, BCHG), TAB(18), DataTableCHG(4300, BCHG), TAB(27), DataTableCHG(4301, BCHG), TAB(82), DataTableCHG(4302, BCHG), TAB(91), DataTableCHG(4304, BCHG), TAB(100), DataTableCHG(4306, BCHG), TAB(109), DataTableCHG(4308, BCHG), TAB(118), DataTableCHG(4310, BCHG), TAB(127), DataTableCHG(4312, BCHG))
            ' Tenth and last line, from base 4314 and slot 4340. PrintLine ends each line with a
            ' line break, and this routine does not close file number 1, so the caller keeps the
            ' file open and positioned at the start of a new line.
            PrintLine(1, DataTableCHG(4314, BCHG), TAB(11), DataTableCHG(4315, BCHG), TAB(16), DataTableCHG(4340, BCHG), TAB(18), DataTableCHG(4316, BCHG), TAB(27), DataTableCHG(4317, BCHG), TAB(82), DataTableCHG(4318, BCHG), TAB(91), DataTableCHG(4320, BCHG), TAB(100), DataTableCHG(4322, BCHG), TAB(109), DataTableCHG(4324, BCHG), TAB(118), DataTableCHG(4326, BCHG), TAB(127), DataTableCHG(4328, BCHG))
        End If
    End Sub
End Module
