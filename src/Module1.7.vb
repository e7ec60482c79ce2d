Option Strict Off
Option Explicit On
Imports Microsoft.Win32
Imports VB = Microsoft.VisualBasic
Partial Module Module1
	
	''' <summary>
	''' Formats one record, the column of DataTable selected by BCHG, into eight fixed-column report
	''' lines and writes them to file number 1. That file must already be open for output. Every
	''' padded value is also left in DataTableCHG at the same index and column, so code that reads
	''' those slots afterwards gets the padded text. A minute slot keeps only its own 2-wide value,
	''' not the combined time.
	''' </summary>
	Public Sub TypeSukima3Hozon15B()
		' Holds one "hh:mm" string at a time. Each hour/minute pair rebuilds it before it is read,
		' so no value carries over from one pair to the next.
		Dim wrk As String
        ' Only when this flag equals "8" is anything formatted or written. Any other value leaves
        ' DataTableCHG untouched and adds no lines to the file.
        If DataTable(4330, BCHG) = "8" Then
            ' This pattern is used throughout. A literal is stored only so that Len can read its
            ' width, and the padded value replaces it at once. "0123456789" means 10 wide,
            ' "012345678" means 9 wide and "01" means 2 wide. Changing a literal changes that
            ' column's width, and the width must still fit the TAB stops in the PrintLine calls.
            DataTableCHG(4170, BCHG) = "0123456789"
            ' RSet right-aligns with leading spaces, so "42" becomes "        42" at width 10. A
            ' longer value is cut to its leftmost characters, so a 12-character value loses its
            ' last 2. Each row's first field comes from the same index as its target.
            DataTableCHG(4170, BCHG) = RSet(DataTable(4170, BCHG), Len(DataTableCHG(4170, BCHG)))
            ' Index 4171 gets a 2-character width. On the printed line it starts at TAB(11), right
            ' after the 10-wide first field that fills columns 1 to 10, so it occupies columns 11
            ' and 12. A value "7" prints as " 7" and a value "345" prints as "34".
            DataTableCHG(4171, BCHG) = "01"
            DataTableCHG(4171, BCHG) = RSet(DataTable(4171, BCHG), Len(DataTableCHG(4171, BCHG)))
            ' Index 4172 is 9 wide and prints at TAB(18), after the 2-wide extra field that sits
            ' at columns 16 and 17. It fills columns 18 through 26, so the next stop at 27 follows
            ' with no gap. A wider literal here would push the print position past column 27.
            DataTableCHG(4172, BCHG) = "012345678"
            DataTableCHG(4172, BCHG) = RSet(DataTable(4172, BCHG), Len(DataTableCHG(4172, BCHG)))
            ' Index 4173 is also 9 wide and fills columns 27 to 35. The stop after it is TAB(82),
            ' so columns 36 through 81 stay blank on every line this method writes. None of the
            ' fields set here is printed inside that gap.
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
            ' From here on, each time slot joins an hour/minute pair. Both parts are read again
            ' from DataTable, not from the 9-wide values set just above, so the printed time
            ' depends only on the raw pair.
            DataTableCHG(4174, BCHG) = "01"
            ' The hour half of the first pair is padded to 2 from the raw DataTable value. This
            ' write must come before the wrk concatenation, because wrk reads the padded text back
            ' out of DataTableCHG, not out of DataTable.
            DataTableCHG(4174, BCHG) = RSet(DataTable(4174, BCHG), Len(DataTableCHG(4174, BCHG)))
            DataTableCHG(4175, BCHG) = "01"
            ' The minute half is padded the same way and left in index 4175 as a 2-wide string.
            ' Nothing later in the method writes 4175 again, so " 5" or "30" is what that slot
            ' holds when the call returns.
            DataTableCHG(4175, BCHG) = RSet(DataTable(4175, BCHG), Len(DataTableCHG(4175, BCHG)))
            ' Padding uses spaces, not zeros. Hour "9" and minute "5" give " 9: 5", not "09:05".
            ' An empty hour and minute still give "  :  ", so a blank slot prints a lone colon.
            ' Values longer than 2 characters keep only their first 2, so minute "075" becomes
            ' "07".
            wrk = DataTableCHG(4174, BCHG) & ":" & DataTableCHG(4175, BCHG)
            ' This literal wipes out the 2-wide hour, and nothing is lost only because wrk was
            ' filled on the line above. If this line moved above the concatenation, wrk would join
            ' the literal "012345678" instead of the hour, and the 9-wide RSet would then keep
            ' only "012345678".
            DataTableCHG(4174, BCHG) = "012345678"
            ' The 5-character time is right-aligned in 9 columns and stored back in the hour slot,
            ' so " 9: 5" becomes "     9: 5". Only this even (hour) index is printed. The odd
            ' (minute) index is never printed.
            DataTableCHG(4174, BCHG) = RSet(wrk, Len(DataTableCHG(4174, BCHG)))
            ' The second pair, 4176 and 4177, repeats the same four steps: pad hour, pad minute,
            ' join, re-pad. Its combined time prints at TAB(91), right after the first time field,
            ' which ends at column 90.
            DataTableCHG(4176, BCHG) = "01"
            DataTableCHG(4176, BCHG) = RSet(DataTable(4176, BCHG), Len(DataTableCHG(4176, BCHG)))
            DataTableCHG(4177, BCHG) = "01"
            DataTableCHG(4177, BCHG) = RSet(DataTable(4177, BCHG), Len(DataTableCHG(4177, BCHG)))
            ' Reusing wrk here loses nothing, because the first pair's result already sits in
            ' 4174. For hour "17" and minute "30", wrk becomes "17:30" and the stored value
            ' becomes "    17:30", four spaces then five characters.
            wrk = DataTableCHG(4176, BCHG) & ":" & DataTableCHG(4177, BCHG)
            DataTableCHG(4176, BCHG) = "012345678"
            DataTableCHG(4176, BCHG) = RSet(wrk, Len(DataTableCHG(4176, BCHG)))
            ' Third pair, indices 4178 and 4179. The hour is padded again straight from DataTable,
            ' and the finished time prints at TAB(100), in columns 100 to 108.
            DataTableCHG(4178, BCHG) = "01"
            DataTableCHG(4178, BCHG) = RSet(DataTable(4178, BCHG), Len(DataTableCHG(4178, BCHG)))
            DataTableCHG(4179, BCHG) = "01"
            DataTableCHG(4179, BCHG) = RSet(DataTable(4179, BCHG), Len(DataTableCHG(4179, BCHG)))
            ' wrk is exactly 5 characters here and for every pair: 2 for the hour, 1 for the colon
            ' and 2 for the minute. The 2-wide pads both fill short values and cut long ones, so
            ' the result is always 5.
            wrk = DataTableCHG(4178, BCHG) & ":" & DataTableCHG(4179, BCHG)
            DataTableCHG(4178, BCHG) = "012345678"
            DataTableCHG(4178, BCHG) = RSet(wrk, Len(DataTableCHG(4178, BCHG)))
            ' Fourth pair, 4180 and 4181, printed at TAB(109) in columns 109 to 117. A 3-character
            ' minute such as "123" is cut to "12" at the 2-wide step, so the joined text stays at
            ' 5 characters and the 9-wide slot keeps its four leading spaces.
            DataTableCHG(4180, BCHG) = "01"
            DataTableCHG(4180, BCHG) = RSet(DataTable(4180, BCHG), Len(DataTableCHG(4180, BCHG)))
            DataTableCHG(4181, BCHG) = "01"
            DataTableCHG(4181, BCHG) = RSet(DataTable(4181, BCHG), Len(DataTableCHG(4181, BCHG)))
            wrk = DataTableCHG(4180, BCHG) & ":" & DataTableCHG(4181, BCHG)
            DataTableCHG(4180, BCHG) = "012345678"
            DataTableCHG(4180, BCHG) = RSet(wrk, Len(DataTableCHG(4180, BCHG)))
            ' Fifth pair, 4182 and 4183, printed at TAB(118). After its final RSet every time slot
            ' is 9 characters, so each of the six time stops sits exactly 9 columns after the one
            ' before: 82, 91, 100, 109, 118 and 127.
            DataTableCHG(4182, BCHG) = "01"
            DataTableCHG(4182, BCHG) = RSet(DataTable(4182, BCHG), Len(DataTableCHG(4182, BCHG)))
            DataTableCHG(4183, BCHG) = "01"
            DataTableCHG(4183, BCHG) = RSet(DataTable(4183, BCHG), Len(DataTableCHG(4183, BCHG)))
            wrk = DataTableCHG(4182, BCHG) & ":" & DataTableCHG(4183, BCHG)
            DataTableCHG(4182, BCHG) = "012345678"
            DataTableCHG(4182, BCHG) = RSet(wrk, Len(DataTableCHG(4182, BCHG)))
            ' Sixth and last pair of row one, 4184 and 4185. It prints at TAB(127) and ends at
            ' column 135, the right edge of every line this method writes.
            DataTableCHG(4184, BCHG) = "01"
            DataTableCHG(4184, BCHG) = RSet(DataTable(4184, BCHG), Len(DataTableCHG(4184, BCHG)))
            DataTableCHG(4185, BCHG) = "01"
            DataTableCHG(4185, BCHG) = RSet(DataTable(4185, BCHG), Len(DataTableCHG(4185, BCHG)))
            ' For hour "23" and minute "59", wrk is "23:59" and 4184 ends as "    23:59". For hour
            ' "" and minute "0", wrk is "  : 0".
            wrk = DataTableCHG(4184, BCHG) & ":" & DataTableCHG(4185, BCHG)
            DataTableCHG(4184, BCHG) = "012345678"
            DataTableCHG(4184, BCHG) = RSet(wrk, Len(DataTableCHG(4184, BCHG)))
            ' The row's 2-wide extra field sits outside the 16-index block, at 4331 for row one
            ' through 4338 for row eight. It prints at column 16, between the second and third
            ' fields.
            DataTableCHG(4331, BCHG) = "01"
            ' Row one's extra field comes from index 4331 and gets the same 2-wide treatment as
            ' base+1. An empty value prints as two spaces at columns 16 and 17. A value "ABC"
            ' prints as "AB".
            DataTableCHG(4331, BCHG) = RSet(DataTable(4331, BCHG), Len(DataTableCHG(4331, BCHG)))
            ' Row two repeats row one's layout 16 indices higher. The base is 10 wide, base+1 is 2
            ' wide, and base+2 and base+3 are 9 wide. Six hour/minute pairs follow, from base+4 to
            ' base+15. Rows three to eight follow the same pattern at bases 4202, 4218, 4234,
            ' 4250, 4266 and 4282.
            DataTableCHG(4186, BCHG) = "0123456789"
            ' Row two's first field is 10 wide and starts its line at column 1, because the
            ' previous PrintLine ended with a line break. A value "ABC" is stored as seven spaces
            ' then "ABC". A value of 11 or more characters keeps only its first 10.
            DataTableCHG(4186, BCHG) = RSet(DataTable(4186, BCHG), Len(DataTableCHG(4186, BCHG)))
            DataTableCHG(4187, BCHG) = "01"
            ' Index 4187 is row two's base+1. It is 2 wide and prints at TAB(11) on the second
            ' line.
            DataTableCHG(4187, BCHG) = RSet(DataTable(4187, BCHG), Len(DataTableCHG(4187, BCHG)))
            DataTableCHG(4188, BCHG) = "012345678"
            ' 4188 and 4189 are row two's base+2 and base+3. Each is 9 wide, and they print at
            ' TAB(18) and TAB(27).
            DataTableCHG(4188, BCHG) = RSet(DataTable(4188, BCHG), Len(DataTableCHG(4188, BCHG)))
            DataTableCHG(4189, BCHG) = "012345678"
            DataTableCHG(4189, BCHG) = RSet(DataTable(4189, BCHG), Len(DataTableCHG(4189, BCHG)))
            ' Row two's six pairs run from 4190/4191 to 4200/4201. In each pair the even index
            ' ends as the 9-wide time and the odd index keeps its 2-wide minute.
            DataTableCHG(4190, BCHG) = "01"
            DataTableCHG(4190, BCHG) = RSet(DataTable(4190, BCHG), Len(DataTableCHG(4190, BCHG)))
            DataTableCHG(4191, BCHG) = "01"
            DataTableCHG(4191, BCHG) = RSet(DataTable(4191, BCHG), Len(DataTableCHG(4191, BCHG)))
            ' For hour "8" and minute "45", wrk is " 8:45" and 4190 becomes "     8:45". This is
            ' the first time field of line two, at TAB(82).
            wrk = DataTableCHG(4190, BCHG) & ":" & DataTableCHG(4191, BCHG)
            DataTableCHG(4190, BCHG) = "012345678"
            DataTableCHG(4190, BCHG) = RSet(wrk, Len(DataTableCHG(4190, BCHG)))
            DataTableCHG(4192, BCHG) = "01"
            DataTableCHG(4192, BCHG) = RSet(DataTable(4192, BCHG), Len(DataTableCHG(4192, BCHG)))
            DataTableCHG(4193, BCHG) = "01"
            DataTableCHG(4193, BCHG) = RSet(DataTable(4193, BCHG), Len(DataTableCHG(4193, BCHG)))
            wrk = DataTableCHG(4192, BCHG) & ":" & DataTableCHG(4193, BCHG)
            DataTableCHG(4192, BCHG) = "012345678"
            DataTableCHG(4192, BCHG) = RSet(wrk, Len(DataTableCHG(4192, BCHG)))
            DataTableCHG(4194, BCHG) = "01"
            DataTableCHG(4194, BCHG) = RSet(DataTable(4194, BCHG), Len(DataTableCHG(4194, BCHG)))
            DataTableCHG(4195, BCHG) = "01"
            DataTableCHG(4195, BCHG) = RSet(DataTable(4195, BCHG), Len(DataTableCHG(4195, BCHG)))
            ' Row two's third pair, 4194/4195, fills columns 100 to 108 of the second line, the
            ' same columns as 4178 on line one.
            wrk = DataTableCHG(4194, BCHG) & ":" & DataTableCHG(4195, BCHG)
            DataTableCHG(4194, BCHG) = "012345678"
            DataTableCHG(4194, BCHG) = RSet(wrk, Len(DataTableCHG(4194, BCHG)))
            DataTableCHG(4196, BCHG) = "01"
            DataTableCHG(4196, BCHG) = RSet(DataTable(4196, BCHG), Len(DataTableCHG(4196, BCHG)))
            DataTableCHG(4197, BCHG) = "01"
            DataTableCHG(4197, BCHG) = RSet(DataTable(4197, BCHG), Len(DataTableCHG(4197, BCHG)))
            wrk = DataTableCHG(4196, BCHG) & ":" & DataTableCHG(4197, BCHG)
            DataTableCHG(4196, BCHG) = "012345678"
            DataTableCHG(4196, BCHG) = RSet(wrk, Len(DataTableCHG(4196, BCHG)))
            DataTableCHG(4198, BCHG) = "01"
            DataTableCHG(4198, BCHG) = RSet(DataTable(4198, BCHG), Len(DataTableCHG(4198, BCHG)))
            DataTableCHG(4199, BCHG) = "01"
            DataTableCHG(4199, BCHG) = RSet(DataTable(4199, BCHG), Len(DataTableCHG(4199, BCHG)))
            wrk = DataTableCHG(4198, BCHG) & ":" & DataTableCHG(4199, BCHG)
            DataTableCHG(4198, BCHG) = "012345678"
            DataTableCHG(4198, BCHG) = RSet(wrk, Len(DataTableCHG(4198, BCHG)))
            DataTableCHG(4200, BCHG) = "01"
            DataTableCHG(4200, BCHG) = RSet(DataTable(4200, BCHG), Len(DataTableCHG(4200, BCHG)))
            DataTableCHG(4201, BCHG) = "01"
            DataTableCHG(4201, BCHG) = RSet(DataTable(4201, BCHG), Len(DataTableCHG(4201, BCHG)))
            ' Row two's last pair, 4200/4201, prints at TAB(127). It is the final time field of
            ' the second line.
            wrk = DataTableCHG(4200, BCHG) & ":" & DataTableCHG(4201, BCHG)
            DataTableCHG(4200, BCHG) = "012345678"
            DataTableCHG(4200, BCHG) = RSet(wrk, Len(DataTableCHG(4200, BCHG)))
            ' Row two's extra field is 4332, one index after row one's 4331, while the block base
            ' moves by 16. Each row's extra index is therefore 4331 plus the row number minus one.
            DataTableCHG(4332, BCHG) = "01"
            DataTableCHG(4332, BCHG) = RSet(DataTable(4332, BCHG), Len(DataTableCHG(4332, BCHG)))
            ' Row three begins at 4202, which is 4170 + 2 × 16. The same offsets from the base
            ' hold here: base+1 is 2 wide, and base+2 and base+3 are 9 wide.
            DataTableCHG(4202, BCHG) = "0123456789"
            DataTableCHG(4202, BCHG) = RSet(DataTable(4202, BCHG), Len(DataTableCHG(4202, BCHG)))
            DataTableCHG(4203, BCHG) = "01"
            DataTableCHG(4203, BCHG) = RSet(DataTable(4203, BCHG), Len(DataTableCHG(4203, BCHG)))
            DataTableCHG(4204, BCHG) = "012345678"
            DataTableCHG(4204, BCHG) = RSet(DataTable(4204, BCHG), Len(DataTableCHG(4204, BCHG)))
            DataTableCHG(4205, BCHG) = "012345678"
            DataTableCHG(4205, BCHG) = RSet(DataTable(4205, BCHG), Len(DataTableCHG(4205, BCHG)))
            ' Row three's first pair is 4206/4207. Its time prints at TAB(82) on the third line,
            ' and the pairs continue up to 4216/4217.
            DataTableCHG(4206, BCHG) = "01"
            DataTableCHG(4206, BCHG) = RSet(DataTable(4206, BCHG), Len(DataTableCHG(4206, BCHG)))
            DataTableCHG(4207, BCHG) = "01"
            DataTableCHG(4207, BCHG) = RSet(DataTable(4207, BCHG), Len(DataTableCHG(4207, BCHG)))
            wrk = DataTableCHG(4206, BCHG) & ":" & DataTableCHG(4207, BCHG)
            DataTableCHG(4206, BCHG) = "012345678"
            DataTableCHG(4206, BCHG) = RSet(wrk, Len(DataTableCHG(4206, BCHG)))
            DataTableCHG(4208, BCHG) = "01"
            DataTableCHG(4208, BCHG) = RSet(DataTable(4208, BCHG), Len(DataTableCHG(4208, BCHG)))
            DataTableCHG(4209, BCHG) = "01"
            DataTableCHG(4209, BCHG) = RSet(DataTable(4209, BCHG), Len(DataTableCHG(4209, BCHG)))
            wrk = DataTableCHG(4208, BCHG) & ":" & DataTableCHG(4209, BCHG)
            DataTableCHG(4208, BCHG) = "012345678"
            DataTableCHG(4208, BCHG) = RSet(wrk, Len(DataTableCHG(4208, BCHG)))
            DataTableCHG(4210, BCHG) = "01"
            DataTableCHG(4210, BCHG) = RSet(DataTable(4210, BCHG), Len(DataTableCHG(4210, BCHG)))
            DataTableCHG(4211, BCHG) = "01"
            DataTableCHG(4211, BCHG) = RSet(DataTable(4211, BCHG), Len(DataTableCHG(4211, BCHG)))
            ' Row three's third pair, 4210/4211. Like every pair, the minute goes through RSet to
            ' width 2 before the join, so a minute of "5" shows as " 5", padded with a space, not
            ' a zero.
            wrk = DataTableCHG(4210, BCHG) & ":" & DataTableCHG(4211, BCHG)
            DataTableCHG(4210, BCHG) = "012345678"
            DataTableCHG(4210, BCHG) = RSet(wrk, Len(DataTableCHG(4210, BCHG)))
            DataTableCHG(4212, BCHG) = "01"
            DataTableCHG(4212, BCHG) = RSet(DataTable(4212, BCHG), Len(DataTableCHG(4212, BCHG)))
            DataTableCHG(4213, BCHG) = "01"
            DataTableCHG(4213, BCHG) = RSet(DataTable(4213, BCHG), Len(DataTableCHG(4213, BCHG)))
            wrk = DataTableCHG(4212, BCHG) & ":" & DataTableCHG(4213, BCHG)
            DataTableCHG(4212, BCHG) = "012345678"
            DataTableCHG(4212, BCHG) = RSet(wrk, Len(DataTableCHG(4212, BCHG)))
            DataTableCHG(4214, BCHG) = "01"
            DataTableCHG(4214, BCHG) = RSet(DataTable(4214, BCHG), Len(DataTableCHG(4214, BCHG)))
            DataTableCHG(4215, BCHG) = "01"
            DataTableCHG(4215, BCHG) = RSet(DataTable(4215, BCHG), Len(DataTableCHG(4215, BCHG)))
            wrk = DataTableCHG(4214, BCHG) & ":" & DataTableCHG(4215, BCHG)
            DataTableCHG(4214, BCHG) = "012345678"
            DataTableCHG(4214, BCHG) = RSet(wrk, Len(DataTableCHG(4214, BCHG)))
            DataTableCHG(4216, BCHG) = "01"
            DataTableCHG(4216, BCHG) = RSet(DataTable(4216, BCHG), Len(DataTableCHG(4216, BCHG)))
            DataTableCHG(4217, BCHG) = "01"
            DataTableCHG(4217, BCHG) = RSet(DataTable(4217, BCHG), Len(DataTableCHG(4217, BCHG)))
            wrk = DataTableCHG(4216, BCHG) & ":" & DataTableCHG(4217, BCHG)
            DataTableCHG(4216, BCHG) = "012345678"
            DataTableCHG(4216, BCHG) = RSet(wrk, Len(DataTableCHG(4216, BCHG)))
            ' Row three's extra field is 4333. It prints at TAB(16) of the third line.
            DataTableCHG(4333, BCHG) = "01"
            DataTableCHG(4333, BCHG) = RSet(DataTable(4333, BCHG), Len(DataTableCHG(4333, BCHG)))
            ' Row four begins at 4218, which is 4170 + 3 × 16. Its 10-wide base field is followed
            ' by 2-wide 4219 and 9-wide 4220 and 4221.
            DataTableCHG(4218, BCHG) = "0123456789"
            DataTableCHG(4218, BCHG) = RSet(DataTable(4218, BCHG), Len(DataTableCHG(4218, BCHG)))
            DataTableCHG(4219, BCHG) = "01"
            DataTableCHG(4219, BCHG) = RSet(DataTable(4219, BCHG), Len(DataTableCHG(4219, BCHG)))
            DataTableCHG(4220, BCHG) = "012345678"
            DataTableCHG(4220, BCHG) = RSet(DataTable(4220, BCHG), Len(DataTableCHG(4220, BCHG)))
            DataTableCHG(4221, BCHG) = "012345678"
            DataTableCHG(4221, BCHG) = RSet(DataTable(4221, BCHG), Len(DataTableCHG(4221, BCHG)))
            ' Row four's first pair is 4222/4223. The pairs run to 4232/4233, and the even indices
            ' 4222 through 4232 are the six time fields of the fourth line.
            DataTableCHG(4222, BCHG) = "01"
            DataTableCHG(4222, BCHG) = RSet(DataTable(4222, BCHG), Len(DataTableCHG(4222, BCHG)))
            DataTableCHG(4223, BCHG) = "01"
            DataTableCHG(4223, BCHG) = RSet(DataTable(4223, BCHG), Len(DataTableCHG(4223, BCHG)))
            wrk = DataTableCHG(4222, BCHG) & ":" & DataTableCHG(4223, BCHG)
            DataTableCHG(4222, BCHG) = "012345678"
            DataTableCHG(4222, BCHG) = RSet(wrk, Len(DataTableCHG(4222, BCHG)))
            DataTableCHG(4224, BCHG) = "01"
            DataTableCHG(4224, BCHG) = RSet(DataTable(4224, BCHG), Len(DataTableCHG(4224, BCHG)))
            DataTableCHG(4225, BCHG) = "01"
            DataTableCHG(4225, BCHG) = RSet(DataTable(4225, BCHG), Len(DataTableCHG(4225, BCHG)))
            wrk = DataTableCHG(4224, BCHG) & ":" & DataTableCHG(4225, BCHG)
            DataTableCHG(4224, BCHG) = "012345678"
            DataTableCHG(4224, BCHG) = RSet(wrk, Len(DataTableCHG(4224, BCHG)))
            DataTableCHG(4226, BCHG) = "01"
            DataTableCHG(4226, BCHG) = RSet(DataTable(4226, BCHG), Len(DataTableCHG(4226, BCHG)))
            DataTableCHG(4227, BCHG) = "01"
            DataTableCHG(4227, BCHG) = RSet(DataTable(4227, BCHG), Len(DataTableCHG(4227, BCHG)))
            wrk = DataTableCHG(4226, BCHG) & ":" & DataTableCHG(4227, BCHG)
            DataTableCHG(4226, BCHG) = "012345678"
            DataTableCHG(4226, BCHG) = RSet(wrk, Len(DataTableCHG(4226, BCHG)))
            DataTableCHG(4228, BCHG) = "01"
            DataTableCHG(4228, BCHG) = RSet(DataTable(4228, BCHG), Len(DataTableCHG(4228, BCHG)))
            DataTableCHG(4229, BCHG) = "01"
            DataTableCHG(4229, BCHG) = RSet(DataTable(4229, BCHG), Len(DataTableCHG(4229, BCHG)))
            wrk = DataTableCHG(4228, BCHG) & ":" & DataTableCHG(4229, BCHG)
            DataTableCHG(4228, BCHG) = "012345678"
            DataTableCHG(4228, BCHG) = RSet(wrk, Len(DataTableCHG(4228, BCHG)))
            DataTableCHG(4230, BCHG) = "01"
            DataTableCHG(4230, BCHG) = RSet(DataTable(4230, BCHG), Len(DataTableCHG(4230, BCHG)))
            DataTableCHG(4231, BCHG) = "01"
            DataTableCHG(4231, BCHG) = RSet(DataTable(4231, BCHG), Len(DataTableCHG(4231, BCHG)))
            wrk = DataTableCHG(4230, BCHG) & ":" & DataTableCHG(4231, BCHG)
            DataTableCHG(4230, BCHG) = "012345678"
            DataTableCHG(4230, BCHG) = RSet(wrk, Len(DataTableCHG(4230, BCHG)))
            DataTableCHG(4232, BCHG) = "01"
            DataTableCHG(4232, BCHG) = RSet(DataTable(4232, BCHG), Len(DataTableCHG(4232, BCHG)))
            DataTableCHG(4233, BCHG) = "01"
            DataTableCHG(4233, BCHG) = RSet(DataTable(4233, BCHG), Len(DataTableCHG(4233, BCHG)))
            wrk = DataTableCHG(4232, BCHG) & ":" & DataTableCHG(4233, BCHG)
            DataTableCHG(4232, BCHG) = "012345678"
            DataTableCHG(4232, BCHG) = RSet(wrk, Len(DataTableCHG(4232, BCHG)))
            ' Row four's extra field is 4334.
            DataTableCHG(4334, BCHG) = "01"
            DataTableCHG(4334, BCHG) = RSet(DataTable(4334, BCHG), Len(DataTableCHG(4334, BCHG)))
            ' Row five begins at 4234, which is 4170 + 4 × 16. Its last pair is 4248/4249.
            DataTableCHG(4234, BCHG) = "0123456789"
            DataTableCHG(4234, BCHG) = RSet(DataTable(4234, BCHG), Len(DataTableCHG(4234, BCHG)))
            DataTableCHG(4235, BCHG) = "01"
            DataTableCHG(4235, BCHG) = RSet(DataTable(4235, BCHG), Len(DataTableCHG(4235, BCHG)))
            DataTableCHG(4236, BCHG) = "012345678"
            DataTableCHG(4236, BCHG) = RSet(DataTable(4236, BCHG), Len(DataTableCHG(4236, BCHG)))
            DataTableCHG(4237, BCHG) = "012345678"
            DataTableCHG(4237, BCHG) = RSet(DataTable(4237, BCHG), Len(DataTableCHG(4237, BCHG)))
            DataTableCHG(4238, BCHG) = "01"
            DataTableCHG(4238, BCHG) = RSet(DataTable(4238, BCHG), Len(DataTableCHG(4238, BCHG)))
            DataTableCHG(4239, BCHG) = "01"
            DataTableCHG(4239, BCHG) = RSet(DataTable(4239, BCHG), Len(DataTableCHG(4239, BCHG)))
            wrk = DataTableCHG(4238, BCHG) & ":" & DataTableCHG(4239, BCHG)
            DataTableCHG(4238, BCHG) = "012345678"
            DataTableCHG(4238, BCHG) = RSet(wrk, Len(DataTableCHG(4238, BCHG)))
            DataTableCHG(4240, BCHG) = "01"
            DataTableCHG(4240, BCHG) = RSet(DataTable(4240, BCHG), Len(DataTableCHG(4240, BCHG)))
            DataTableCHG(4241, BCHG) = "01"
            DataTableCHG(4241, BCHG) = RSet(DataTable(4241, BCHG), Len(DataTableCHG(4241, BCHG)))
            wrk = DataTableCHG(4240, BCHG) & ":" & DataTableCHG(4241, BCHG)
            DataTableCHG(4240, BCHG) = "012345678"
            DataTableCHG(4240, BCHG) = RSet(wrk, Len(DataTableCHG(4240, BCHG)))
            DataTableCHG(4242, BCHG) = "01"
            DataTableCHG(4242, BCHG) = RSet(DataTable(4242, BCHG), Len(DataTableCHG(4242, BCHG)))
            DataTableCHG(4243, BCHG) = "01"
            DataTableCHG(4243, BCHG) = RSet(DataTable(4243, BCHG), Len(DataTableCHG(4243, BCHG)))
            ' Row five's third pair, 4242/4243. Hour "12" and minute "" give "12:  ", stored as "
            ' 12:  ".
            wrk = DataTableCHG(4242, BCHG) & ":" & DataTableCHG(4243, BCHG)
            DataTableCHG(4242, BCHG) = "012345678"
            DataTableCHG(4242, BCHG) = RSet(wrk, Len(DataTableCHG(4242, BCHG)))
            DataTableCHG(4244, BCHG) = "01"
            DataTableCHG(4244, BCHG) = RSet(DataTable(4244, BCHG), Len(DataTableCHG(4244, BCHG)))
            DataTableCHG(4245, BCHG) = "01"
            DataTableCHG(4245, BCHG) = RSet(DataTable(4245, BCHG), Len(DataTableCHG(4245, BCHG)))
            wrk = DataTableCHG(4244, BCHG) & ":" & DataTableCHG(4245, BCHG)
            DataTableCHG(4244, BCHG) = "012345678"
            DataTableCHG(4244, BCHG) = RSet(wrk, Len(DataTableCHG(4244, BCHG)))
            DataTableCHG(4246, BCHG) = "01"
            DataTableCHG(4246, BCHG) = RSet(DataTable(4246, BCHG), Len(DataTableCHG(4246, BCHG)))
            DataTableCHG(4247, BCHG) = "01"
            DataTableCHG(4247, BCHG) = RSet(DataTable(4247, BCHG), Len(DataTableCHG(4247, BCHG)))
            wrk = DataTableCHG(4246, BCHG) & ":" & DataTableCHG(4247, BCHG)
            DataTableCHG(4246, BCHG) = "012345678"
            DataTableCHG(4246, BCHG) = RSet(wrk, Len(DataTableCHG(4246, BCHG)))
            DataTableCHG(4248, BCHG) = "01"
            DataTableCHG(4248, BCHG) = RSet(DataTable(4248, BCHG), Len(DataTableCHG(4248, BCHG)))
            DataTableCHG(4249, BCHG) = "01"
            DataTableCHG(4249, BCHG) = RSet(DataTable(4249, BCHG), Len(DataTableCHG(4249, BCHG)))
            wrk = DataTableCHG(4248, BCHG) & ":" & DataTableCHG(4249, BCHG)
            DataTableCHG(4248, BCHG) = "012345678"
            DataTableCHG(4248, BCHG) = RSet(wrk, Len(DataTableCHG(4248, BCHG)))
            ' Row five's extra field is 4335.
            DataTableCHG(4335, BCHG) = "01"
            DataTableCHG(4335, BCHG) = RSet(DataTable(4335, BCHG), Len(DataTableCHG(4335, BCHG)))
            ' Row six begins at 4250, which is 4170 + 5 × 16. Its pairs run from 4254/4255 to
            ' 4264/4265.
            DataTableCHG(4250, BCHG) = "0123456789"
            DataTableCHG(4250, BCHG) = RSet(DataTable(4250, BCHG), Len(DataTableCHG(4250, BCHG)))
            DataTableCHG(4251, BCHG) = "01"
            DataTableCHG(4251, BCHG) = RSet(DataTable(4251, BCHG), Len(DataTableCHG(4251, BCHG)))
            DataTableCHG(4252, BCHG) = "012345678"
            DataTableCHG(4252, BCHG) = RSet(DataTable(4252, BCHG), Len(DataTableCHG(4252, BCHG)))
            DataTableCHG(4253, BCHG) = "012345678"
            DataTableCHG(4253, BCHG) = RSet(DataTable(4253, BCHG), Len(DataTableCHG(4253, BCHG)))
            DataTableCHG(4254, BCHG) = "01"
            DataTableCHG(4254, BCHG) = RSet(DataTable(4254, BCHG), Len(DataTableCHG(4254, BCHG)))
            DataTableCHG(4255, BCHG) = "01"
            DataTableCHG(4255, BCHG) = RSet(DataTable(4255, BCHG), Len(DataTableCHG(4255, BCHG)))
            wrk = DataTableCHG(4254, BCHG) & ":" & DataTableCHG(4255, BCHG)
            DataTableCHG(4254, BCHG) = "012345678"
            DataTableCHG(4254, BCHG) = RSet(wrk, Len(DataTableCHG(4254, BCHG)))
            DataTableCHG(4256, BCHG) = "01"
            DataTableCHG(4256, BCHG) = RSet(DataTable(4256, BCHG), Len(DataTableCHG(4256, BCHG)))
            DataTableCHG(4257, BCHG) = "01"
            DataTableCHG(4257, BCHG) = RSet(DataTable(4257, BCHG), Len(DataTableCHG(4257, BCHG)))
            wrk = DataTableCHG(4256, BCHG) & ":" & DataTableCHG(4257, BCHG)
            DataTableCHG(4256, BCHG) = "012345678"
            DataTableCHG(4256, BCHG) = RSet(wrk, Len(DataTableCHG(4256, BCHG)))
            DataTableCHG(4258, BCHG) = "01"
            DataTableCHG(4258, BCHG) = RSet(DataTable(4258, BCHG), Len(DataTableCHG(4258, BCHG)))
            DataTableCHG(4259, BCHG) = "01"
            DataTableCHG(4259, BCHG) = RSet(DataTable(4259, BCHG), Len(DataTableCHG(4259, BCHG)))
            ' Row six's third pair, 4258/4259. Its result prints at TAB(100) of the sixth line.
            wrk = DataTableCHG(4258, BCHG) & ":" & DataTableCHG(4259, BCHG)
            DataTableCHG(4258, BCHG) = "012345678"
            DataTableCHG(4258, BCHG) = RSet(wrk, Len(DataTableCHG(4258, BCHG)))
            DataTableCHG(4260, BCHG) = "01"
            DataTableCHG(4260, BCHG) = RSet(DataTable(4260, BCHG), Len(DataTableCHG(4260, BCHG)))
            DataTableCHG(4261, BCHG) = "01"
            DataTableCHG(4261, BCHG) = RSet(DataTable(4261, BCHG), Len(DataTableCHG(4261, BCHG)))
            wrk = DataTableCHG(4260, BCHG) & ":" & DataTableCHG(4261, BCHG)
            DataTableCHG(4260, BCHG) = "012345678"
            DataTableCHG(4260, BCHG) = RSet(wrk, Len(DataTableCHG(4260, BCHG)))
            DataTableCHG(4262, BCHG) = "01"
            DataTableCHG(4262, BCHG) = RSet(DataTable(4262, BCHG), Len(DataTableCHG(4262, BCHG)))
            DataTableCHG(4263, BCHG) = "01"
            DataTableCHG(4263, BCHG) = RSet(DataTable(4263, BCHG), Len(DataTableCHG(4263, BCHG)))
            wrk = DataTableCHG(4262, BCHG) & ":" & DataTableCHG(4263, BCHG)
            DataTableCHG(4262, BCHG) = "012345678"
            DataTableCHG(4262, BCHG) = RSet(wrk, Len(DataTableCHG(4262, BCHG)))
            DataTableCHG(4264, BCHG) = "01"
            DataTableCHG(4264, BCHG) = RSet(DataTable(4264, BCHG), Len(DataTableCHG(4264, BCHG)))
            DataTableCHG(4265, BCHG) = "01"
            DataTableCHG(4265, BCHG) = RSet(DataTable(4265, BCHG), Len(DataTableCHG(4265, BCHG)))
            wrk = DataTableCHG(4264, BCHG) & ":" & DataTableCHG(4265, BCHG)
            DataTableCHG(4264, BCHG) = "012345678"
            DataTableCHG(4264, BCHG) = RSet(wrk, Len(DataTableCHG(4264, BCHG)))
            ' Row six's extra field is 4336.
            DataTableCHG(4336, BCHG) = "01"
            DataTableCHG(4336, BCHG) = RSet(DataTable(4336, BCHG), Len(DataTableCHG(4336, BCHG)))
            ' Row seven begins at 4266, which is 4170 + 6 × 16. Its pairs run from 4270/4271 to
            ' 4280/4281.
            DataTableCHG(4266, BCHG) = "0123456789"
            DataTableCHG(4266, BCHG) = RSet(DataTable(4266, BCHG), Len(DataTableCHG(4266, BCHG)))
            DataTableCHG(4267, BCHG) = "01"
            DataTableCHG(4267, BCHG) = RSet(DataTable(4267, BCHG), Len(DataTableCHG(4267, BCHG)))
            DataTableCHG(4268, BCHG) = "012345678"
            DataTableCHG(4268, BCHG) = RSet(DataTable(4268, BCHG), Len(DataTableCHG(4268, BCHG)))
            DataTableCHG(4269, BCHG) = "012345678"
            DataTableCHG(4269, BCHG) = RSet(DataTable(4269, BCHG), Len(DataTableCHG(4269, BCHG)))
            DataTableCHG(4270, BCHG) = "01"
            DataTableCHG(4270, BCHG) = RSet(DataTable(4270, BCHG), Len(DataTableCHG(4270, BCHG)))
            DataTableCHG(4271, BCHG) = "01"
            DataTableCHG(4271, BCHG) = RSet(DataTable(4271, BCHG), Len(DataTableCHG(4271, BCHG)))
            wrk = DataTableCHG(4270, BCHG) & ":" & DataTableCHG(4271, BCHG)
            DataTableCHG(4270, BCHG) = "012345678"
            DataTableCHG(4270, BCHG) = RSet(wrk, Len(DataTableCHG(4270, BCHG)))
            DataTableCHG(4272, BCHG) = "01"
            DataTableCHG(4272, BCHG) = RSet(DataTable(4272, BCHG), Len(DataTableCHG(4272, BCHG)))
            DataTableCHG(4273, BCHG) = "01"
            DataTableCHG(4273, BCHG) = RSet(DataTable(4273, BCHG), Len(DataTableCHG(4273, BCHG)))
            wrk = DataTableCHG(4272, BCHG) & ":" & DataTableCHG(4273, BCHG)
            DataTableCHG(4272, BCHG) = "012345678"
            DataTableCHG(4272, BCHG) = RSet(wrk, Len(DataTableCHG(4272, BCHG)))
            DataTableCHG(4274, BCHG) = "01"
            DataTableCHG(4274, BCHG) = RSet(DataTable(4274, BCHG), Len(DataTableCHG(4274, BCHG)))
            DataTableCHG(4275, BCHG) = "01"
            DataTableCHG(4275, BCHG) = RSet(DataTable(4275, BCHG), Len(DataTableCHG(4275, BCHG)))
            ' Row seven's third pair, 4274/4275. An hour of "100" is cut to "10" at the 2-wide
            ' step, so the time still fits its 9 columns.
            wrk = DataTableCHG(4274, BCHG) & ":" & DataTableCHG(4275, BCHG)
            DataTableCHG(4274, BCHG) = "012345678"
            DataTableCHG(4274, BCHG) = RSet(wrk, Len(DataTableCHG(4274, BCHG)))
            DataTableCHG(4276, BCHG) = "01"
            DataTableCHG(4276, BCHG) = RSet(DataTable(4276, BCHG), Len(DataTableCHG(4276, BCHG)))
            DataTableCHG(4277, BCHG) = "01"
            DataTableCHG(4277, BCHG) = RSet(DataTable(4277, BCHG), Len(DataTableCHG(4277, BCHG)))
            wrk = DataTableCHG(4276, BCHG) & ":" & DataTableCHG(4277, BCHG)
            DataTableCHG(4276, BCHG) = "012345678"
            DataTableCHG(4276, BCHG) = RSet(wrk, Len(DataTableCHG(4276, BCHG)))
            DataTableCHG(4278, BCHG) = "01"
            DataTableCHG(4278, BCHG) = RSet(DataTable(4278, BCHG), Len(DataTableCHG(4278, BCHG)))
            DataTableCHG(4279, BCHG) = "01"
            DataTableCHG(4279, BCHG) = RSet(DataTable(4279, BCHG), Len(DataTableCHG(4279, BCHG)))
            wrk = DataTableCHG(4278, BCHG) & ":" & DataTableCHG(4279, BCHG)
            DataTableCHG(4278, BCHG) = "012345678"
            DataTableCHG(4278, BCHG) = RSet(wrk, Len(DataTableCHG(4278, BCHG)))
            DataTableCHG(4280, BCHG) = "01"
            DataTableCHG(4280, BCHG) = RSet(DataTable(4280, BCHG), Len(DataTableCHG(4280, BCHG)))
            DataTableCHG(4281, BCHG) = "01"
            DataTableCHG(4281, BCHG) = RSet(DataTable(4281, BCHG), Len(DataTableCHG(4281, BCHG)))
            wrk = DataTableCHG(4280, BCHG) & ":" & DataTableCHG(4281, BCHG)
            DataTableCHG(4280, BCHG) = "012345678"
            DataTableCHG(4280, BCHG) = RSet(wrk, Len(DataTableCHG(4280, BCHG)))
            ' Row seven's extra field is 4337.
            DataTableCHG(4337, BCHG) = "01"
            DataTableCHG(4337, BCHG) = RSet(DataTable(4337, BCHG), Len(DataTableCHG(4337, BCHG)))
            ' Row eight begins at 4282, which is 4170 + 7 × 16, and its block ends at 4297. In the
            ' DataTableCHG column BCHG, this method therefore writes indices 4170 to 4297 and 4331
            ' to 4338, and leaves 4298 to 4330 unchanged, the flag index among them.
            DataTableCHG(4282, BCHG) = "0123456789"
            DataTableCHG(4282, BCHG) = RSet(DataTable(4282, BCHG), Len(DataTableCHG(4282, BCHG)))
            DataTableCHG(4283, BCHG) = "01"
            DataTableCHG(4283, BCHG) = RSet(DataTable(4283, BCHG), Len(DataTableCHG(4283, BCHG)))
            DataTableCHG(4284, BCHG) = "012345678"
            DataTableCHG(4284, BCHG) = RSet(DataTable(4284, BCHG), Len(DataTableCHG(4284, BCHG)))
            DataTableCHG(4285, BCHG) = "012345678"
            DataTableCHG(4285, BCHG) = RSet(DataTable(4285, BCHG), Len(DataTableCHG(4285, BCHG)))
            DataTableCHG(4286, BCHG) = "01"
            DataTableCHG(4286, BCHG) = RSet(DataTable(4286, BCHG), Len(DataTableCHG(4286, BCHG)))
            DataTableCHG(4287, BCHG) = "01"
            DataTableCHG(4287, BCHG) = RSet(DataTable(4287, BCHG), Len(DataTableCHG(4287, BCHG)))
            wrk = DataTableCHG(4286, BCHG) & ":" & DataTableCHG(4287, BCHG)
            DataTableCHG(4286, BCHG) = "012345678"
            DataTableCHG(4286, BCHG) = RSet(wrk, Len(DataTableCHG(4286, BCHG)))
            DataTableCHG(4288, BCHG) = "01"
            DataTableCHG(4288, BCHG) = RSet(DataTable(4288, BCHG), Len(DataTableCHG(4288, BCHG)))
            DataTableCHG(4289, BCHG) = "01"
            DataTableCHG(4289, BCHG) = RSet(DataTable(4289, BCHG), Len(DataTableCHG(4289, BCHG)))
            wrk = DataTableCHG(4288, BCHG) & ":" & DataTableCHG(4289, BCHG)
            DataTableCHG(4288, BCHG) = "012345678"
            DataTableCHG(4288, BCHG) = RSet(wrk, Len(DataTableCHG(4288, BCHG)))
            DataTableCHG(4290, BCHG) = "01"
            DataTableCHG(4290, BCHG) = RSet(DataTable(4290, BCHG), Len(DataTableCHG(4290, BCHG)))
            DataTableCHG(4291, BCHG) = "01"
            DataTableCHG(4291, BCHG) = RSet(DataTable(4291, BCHG), Len(DataTableCHG(4291, BCHG)))
            ' Row eight's third pair, 4290/4291. It prints at TAB(100) on the last line.
            wrk = DataTableCHG(4290, BCHG) & ":" & DataTableCHG(4291, BCHG)
            DataTableCHG(4290, BCHG) = "012345678"
            DataTableCHG(4290, BCHG) = RSet(wrk, Len(DataTableCHG(4290, BCHG)))
            DataTableCHG(4292, BCHG) = "01"
            DataTableCHG(4292, BCHG) = RSet(DataTable(4292, BCHG), Len(DataTableCHG(4292, BCHG)))
            DataTableCHG(4293, BCHG) = "01"
            DataTableCHG(4293, BCHG) = RSet(DataTable(4293, BCHG), Len(DataTableCHG(4293, BCHG)))
            wrk = DataTableCHG(4292, BCHG) & ":" & DataTableCHG(4293, BCHG)
            DataTableCHG(4292, BCHG) = "012345678"
            DataTableCHG(4292, BCHG) = RSet(wrk, Len(DataTableCHG(4292, BCHG)))
            DataTableCHG(4294, BCHG) = "01"
            DataTableCHG(4294, BCHG) = RSet(DataTable(4294, BCHG), Len(DataTableCHG(4294, BCHG)))
            DataTableCHG(4295, BCHG) = "01"
            DataTableCHG(4295, BCHG) = RSet(DataTable(4295, BCHG), Len(DataTableCHG(4295, BCHG)))
            wrk = DataTableCHG(4294, BCHG) & ":" & DataTableCHG(4295, BCHG)
            DataTableCHG(4294, BCHG) = "012345678"
            DataTableCHG(4294, BCHG) = RSet(wrk, Len(DataTableCHG(4294, BCHG)))
            DataTableCHG(4296, BCHG) = "01"
            DataTableCHG(4296, BCHG) = RSet(DataTable(4296, BCHG), Len(DataTableCHG(4296, BCHG)))
            DataTableCHG(4297, BCHG) = "01"
            DataTableCHG(4297, BCHG) = RSet(DataTable(4297, BCHG), Len(DataTableCHG(4297, BCHG)))
            wrk = DataTableCHG(4296, BCHG) & ":" & DataTableCHG(4297, BCHG)
            DataTableCHG(4296, BCHG) = "012345678"
            DataTableCHG(4296, BCHG) = RSet(wrk, Len(DataTableCHG(4296, BCHG)))
            ' Row eight's extra field, 4338, is the last of the eight. Every padded value is set
            ' before the first PrintLine runs, so if a formatting step raises an error, none of
            ' the eight lines reaches the file.
            DataTableCHG(4338, BCHG) = "01"
            DataTableCHG(4338, BCHG) = RSet(DataTable(4338, BCHG), Len(DataTableCHG(4338, BCHG)))
            ' Each TAB stop starts exactly where the previous field ends:
            PrintLine(1, DataTableCHG(4170, BCHG), TAB(11), DataTableCHG(4171, BCHG), TAB(16), DataTableCHG(4331, BCHG), TAB(18), DataTableCHG(4172, BCHG), TAB(27), DataTableCHG(4173, BCHG), TAB(82), DataTableCHG(4174, BCHG), TAB(91), DataTableCHG(4176, BCHG), TAB(100), DataTableCHG(4178, BCHG), TAB(109), DataTableCHG(4180, BCHG), TAB(118), DataTableCHG(4182, BCHG), TAB(127), DataTableCHG(4184, BCHG))
            ' Rows two to eight use the same stops. Each call's argument order must stay base,
            ' base+1, extra field, base+2, base+3, then the six even time indices. A swap would
            ' put a field of a different width under a stop sized for another.
            PrintLine(1, DataTableCHG(4186, BCHG), TAB(11), DataTableCHG(4187, BCHG), TAB(16), DataTableCHG(4332, BCHG), TAB(18), DataTableCHG(4188, BCHG), TAB(27), DataTableCHG(4189, BCHG), TAB(82), DataTableCHG(4190, BCHG), TAB(91), DataTableCHG(4192, BCHG), TAB(100), DataTableCHG(4194, BCHG), TAB(109), DataTableCHG(4196, BCHG), TAB(118), DataTableCHG(4198, BCHG), TAB(127), DataTableCHG(4200, BCHG))
            ' The third line uses base 4202 and extra field 4333. Each PrintLine ends with a line
            ' break, so the eight calls write eight lines in a row, in row order. Between stops
            ' the padding is fixed by the widths: three spaces before TAB(16), since the second
            ' field ends at column 12, and 46 spaces before TAB(82), since the fourth field ends
            ' at column 35.
            PrintLine(1, DataTableCHG(4202, BCHG), TAB(11), DataTableCHG(4203, BCHG), TAB(16), DataTableCHG(4333, BCHG), TAB(18), DataTableCHG(4204, BCHG), TAB(27), DataTableCHG(4205, BCHG), TAB(82), DataTableCHG(4206, BCHG), TAB(91), DataTableCHG(4208, BCHG), TAB(100), DataTableCHG(4210, BCHG), TAB(109), DataTableCHG(4212, BCHG), TAB(118), DataTableCHG(4214, BCHG), TAB(127), DataTableCHG(4216, BCHG))
            ' The fourth line uses base 4218 and extra field 4334, with time fields 4222 through
            ' 4232 in steps of 2. If a field ever ran past its next stop, TAB would move to that
            ' column on a new line and split the record over two lines. The fixed RSet widths
            ' prevent that.
            PrintLine(1, DataTableCHG(4218, BCHG), TAB(11), DataTableCHG(4219, BCHG), TAB(16), DataTableCHG(4334, BCHG), TAB(18), DataTableCHG(4220, BCHG), TAB(27), DataTableCHG(4221, BCHG), TAB(82), DataTableCHG(4222, BCHG), TAB(91), DataTableCHG(4224, BCHG), TAB(100), DataTableCHG(4226, BCHG), TAB(109), DataTableCHG(4228, BCHG), TAB(118), DataTableCHG(4230, BCHG), TAB(127), DataTableCHG(4232, BCHG))
            ' The fifth line uses base 4234 and extra field 4335, with time fields 4238 through
            ' 4248.
            PrintLine(1, DataTableCHG(4234, BCHG), TAB(11), DataTableCHG(4235, BCHG), TAB(16), DataTableCHG(4335, BCHG), TAB(18), DataTableCHG(4236, BCHG), TAB(27), DataTableCHG(4237, BCHG), TAB(82), DataTableCHG(4238, BCHG), TAB(91), DataTableCHG(4240, BCHG), TAB(100), DataTableCHG(4242, BCHG), TAB(109), DataTableCHG(4244, BCHG), TAB(118), DataTableCHG(4246, BCHG), TAB(127), DataTableCHG(4248, BCHG))
            ' The sixth line uses base 4250 and extra field 4336, with time fields 4254 through
            ' 4264.
            PrintLine(1, DataTableCHG(4250, BCHG), TAB(11), DataTableCHG(4251, BCHG), TAB(16), DataTableCHG(4336, BCHG), TAB(18), DataTableCHG(4252, BCHG), TAB(27), DataTableCHG(4253, BCHG), TAB(82), DataTableCHG(4254, BCHG), TAB(91), DataTableCHG(4256, BCHG), TAB(100), DataTableCHG(4258, BCHG), TAB(109), DataTableCHG(4260, BCHG), TAB(118), DataTableCHG(4262, BCHG), TAB(127), DataTableCHG(4264, BCHG))
            ' The seventh line uses base 4266 and extra field 4337, with time fields 4270 through
            ' 4280.
            PrintLine(1, DataTableCHG(4266, BCHG), TAB(11), DataTableCHG(4267, BCHG), TAB(16), DataTableCHG(4337, BCHG), TAB(18), DataTableCHG(4268, BCHG), TAB(27), DataTableCHG(4269, BCHG), TAB(82), DataTableCHG(4270, BCHG), TAB(91), DataTableCHG(4272, BCHG), TAB(100), DataTableCHG(4274, BCHG), TAB(109), DataTableCHG(4276, BCHG), TAB(118), DataTableCHG(4278, BCHG), TAB(127), DataTableCHG(4280, BCHG))
            ' The eighth and last line uses base 4282 and extra field 4338, with time fields 4286
            ' through 4296. After it, the next output to file 1 starts at column 1 of a new line.
            ' The method does not close file 1.
            PrintLine(1, DataTableCHG(4282, BCHG), TAB(11), DataTableCHG(4283, BCHG), TAB(16), DataTableCHG(4338, BCHG), TAB(18), DataTableCHG(4284, BCHG), TAB(27), DataTableCHG(4285, BCHG), TAB(82), DataTableCHG(4286, BCHG), TAB(91), DataTableCHG(4288, BCHG), TAB(100), DataTableCHG(4290, BCHG), TAB(109), DataTableCHG(4292, BCHG), TAB(118), DataTableCHG(4294, BCHG), TAB(127), DataTableCHG(4296, BCHG))
        End If
	End Sub
End Module
