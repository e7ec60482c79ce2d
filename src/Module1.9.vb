Partial Module Module1
    ''' <summary>
    ''' Formats the cells of column BCHG from DataTable into DataTableCHG and writes nine
    ''' fixed-column lines. Each call reassigns the same DataTableCHG cells for that column, so the
    ''' previous formatted values are replaced.
    ''' </summary>
    Public Sub TypeSukima3Hozon15C()

        ' Only the value "9" produces output. For any other value nothing is formatted and no line
        ' reaches the file for this record.
        If DataTable(4330, BCHG) = "9" Then
            ' Every field uses the same two steps. A literal is stored first only so that Len of
            ' it fixes the width, 10 here. RSet then replaces it entirely, so the literal's digits
            ' never appear in the output. Keep the literal and the RSet together, or the width
            ' falls back to whatever the cell held before.
            DataTableCHG(4170, BCHG) = "0123456789"
            ' RSet always returns exactly the target width. It adds leading spaces to short values
            ' and keeps only the leftmost characters of long ones. So "AB" becomes 8 spaces plus
            ' "AB", and a 12-character value loses its last 2 characters.
            DataTableCHG(4170, BCHG) = RSet(CStr(DataTable(4170, BCHG)), Len(DataTableCHG(4170, BCHG))) 'NO1永久 パスNO
            ' Width 2, so a 3-character value is cut to its first 2 characters.
            DataTableCHG(4171, BCHG) = "01"
            ' The result is always two characters and is printed at column 11 of the first line. A
            ' one-character value gets one leading space, so "7" prints as " 7" in columns 11 and
            ' 12, and an empty value prints as two spaces. Len and RSet count characters, not
            ' bytes, so a full-width character counts as one, the same as a digit. The next item
            ' is TAB(16), so this field could grow to five characters, ending at column 15, before
            ' its output would move onto a new line.
            DataTableCHG(4171, BCHG) = RSet(CStr(DataTable(4171, BCHG)), Len(DataTableCHG(4171, BCHG))) 'NO2永久 機械名称
            ' Width 9. This cell and 4173 print at columns 18 and 27 of the first line.
            DataTableCHG(4172, BCHG) = "012345678"
            ' Right alignment makes values of different lengths end in the same column. For
            ' example, "12345" becomes four spaces followed by "12345", so its last digit lands in
            ' column 26. This field has the same width 9 on all nine lines, so its right edge is
            ' at column 26 on every line.
            DataTableCHG(4172, BCHG) = RSet(CStr(DataTable(4172, BCHG)), Len(DataTableCHG(4172, BCHG))) 'OPNO
            ' 4173 also gets width 9. It starts at column 27 and ends at column 35. The next item
            ' on the line is TAB(82), so this slot has room for up to 55 characters, columns 27 to
            ' 81. Only at 56 characters would the print position pass column 82, and TAB(82) would
            ' then send the rest of the line onto a new line.
            DataTableCHG(4173, BCHG) = "012345678"
            DataTableCHG(4173, BCHG) = RSet(CStr(DataTable(4173, BCHG)), Len(DataTableCHG(4173, BCHG))) '運送番号
            DataTableCHG(4174, BCHG) = "012345678"
            DataTableCHG(4174, BCHG) = RSet(CStr(DataTable(4174, BCHG)), Len(DataTableCHG(4174, BCHG))) '現在地座標
            DataTableCHG(4175, BCHG) = "012345678"
            DataTableCHG(4175, BCHG) = RSet(CStr(DataTable(4175, BCHG)), Len(DataTableCHG(4175, BCHG))) '現在地座標
            DataTableCHG(4176, BCHG) = "012345678"
            DataTableCHG(4176, BCHG) = RSet(CStr(DataTable(4176, BCHG)), Len(DataTableCHG(4176, BCHG))) '配置位置
            DataTableCHG(4177, BCHG) = "012345678"
            DataTableCHG(4177, BCHG) = RSet(CStr(DataTable(4177, BCHG)), Len(DataTableCHG(4177, BCHG))) '配置位置
            DataTableCHG(4178, BCHG) = "01"
            DataTableCHG(4178, BCHG) = RSet(CStr(DataTable(4178, BCHG)), Len(DataTableCHG(4178, BCHG))) '1Bｽﾍ-ｽ
            ' From here 4174 and 4175 are handled as the two 2-character halves of one joined pair
            ' for the slot at column 82.
            DataTableCHG(4174, BCHG) = "01"
            ' The half is taken from the raw DataTable cell, not from what 4174 holds at this
            ' point, so any padding already stored in this cell has no effect on the join. For
            ' example, a raw "ABC" becomes "AB", and a raw empty value becomes two spaces.
            DataTableCHG(4174, BCHG) = RSet(CStr(DataTable(4174, BCHG)), Len(DataTableCHG(4174, BCHG))) '次送り先設備名称
            DataTableCHG(4175, BCHG) = "01"
            ' Each half is cut on its own, before the colon is added. An over-long value therefore
            ' loses characters from its own end and never runs into its partner. With raw "XYZ"
            ' and "123", the halves are "XY" and "12", and the joined text below becomes "XY:12".
            DataTableCHG(4175, BCHG) = RSet(CStr(DataTable(4175, BCHG)), Len(DataTableCHG(4175, BCHG))) '次設備名称
            ' Both halves are padded to 2 before joining, so the colon is always the 3rd of 5
            ' characters, whatever the raw lengths. For example, "A" and "12" give " A" and "12",
            ' so text is " A:12".
            Dim text As String = DataTableCHG(4174, BCHG) & ":" & DataTableCHG(4175, BCHG)
            ' The width literal must be stored only after text has been built, because this line
            ' overwrites the first half that text was made from. Text is always 5 characters, so
            ' RSet to 9 never cuts it. " A:12" becomes four spaces followed by " A:12", which puts
            ' the colon in the 7th character of the slot, column 88 here.
            DataTableCHG(4174, BCHG) = "012345678"
            ' Only the first cell of each pair, 4174 here, is printed. The second cell, 4175,
            ' keeps its padded half and is not written out.
            DataTableCHG(4174, BCHG) = RSet(CStr(text), Len(DataTableCHG(4174, BCHG))) '2Bｽﾍ-ｽ
            ' Both halves must be padded before the join reads them. If the raw values were joined
            ' first, the colon would drift. For example, "A" and "BC" would give "A:BC", with the
            ' colon as the 2nd character instead of the 3rd, and the slot would come out
            ' misaligned with the other lines.
            DataTableCHG(4176, BCHG) = "01"
            DataTableCHG(4176, BCHG) = RSet(CStr(DataTable(4176, BCHG)), Len(DataTableCHG(4176, BCHG))) '到着元名称
            DataTableCHG(4177, BCHG) = "01"
            DataTableCHG(4177, BCHG) = RSet(CStr(DataTable(4177, BCHG)), Len(DataTableCHG(4177, BCHG))) '到着先名称
            ' Pair 4176/4177 is joined the same way and prints in the slot at column 91.
            text = DataTableCHG(4176, BCHG) & ":" & DataTableCHG(4177, BCHG)
            ' text is a single variable reused for every pair. Each join must be used by the RSet
            ' on the next line before the next pair reassigns text. If this RSet were moved below
            ' a later join, it would print that later pair's halves in this slot.
            DataTableCHG(4176, BCHG) = "012345678"
            ' A worked column example for the slot at 91. Raw "B" and "C" give " B" and " C", so
            ' text is " B: C". RSet to 9 adds four spaces, giving "     B: C". That puts the colon
            ' at column 97 and "C" at column 99, the slot's last column.
            DataTableCHG(4176, BCHG) = RSet(CStr(text), Len(DataTableCHG(4176, BCHG))) '3Bｽﾍ-ｽ
            ' Empty input still prints the separator. If both raw cells for this pair are empty,
            ' the halves are two spaces each, text is "  :  ", and the slot at column 100 becomes
            ' six spaces, the colon at column 106, then two spaces.
            DataTableCHG(4178, BCHG) = "01"
            DataTableCHG(4178, BCHG) = RSet(CStr(DataTable(4178, BCHG)), Len(DataTableCHG(4178, BCHG))) '中継元設備名称
            DataTableCHG(4179, BCHG) = "01"
            DataTableCHG(4179, BCHG) = RSet(CStr(DataTable(4179, BCHG)), Len(DataTableCHG(4179, BCHG))) '中継先設備名称
            ' Pair 4178/4179 is padded from DataTable again here, then joined for the slot at
            ' column 100.
            text = DataTableCHG(4178, BCHG) & ":" & DataTableCHG(4179, BCHG)
            DataTableCHG(4178, BCHG) = "012345678"
            DataTableCHG(4178, BCHG) = RSet(CStr(text), Len(DataTableCHG(4178, BCHG))) '4Bｽﾍ-ｽ
            ' This pair fills the slot at column 109. With two full-width halves such as "12" and
            ' "34", text is "12:34". The slot then prints four spaces followed by "12:34", so
            ' columns 113 to 117 are filled and the colon sits at column 115.
            DataTableCHG(4180, BCHG) = "01"
            DataTableCHG(4180, BCHG) = RSet(CStr(DataTable(4180, BCHG)), Len(DataTableCHG(4180, BCHG))) '終端到着済知らせ
            DataTableCHG(4181, BCHG) = "01"
            DataTableCHG(4181, BCHG) = RSet(CStr(DataTable(4181, BCHG)), Len(DataTableCHG(4181, BCHG))) '終端到着済知らせ
            ' Pair 4180/4181 is joined for the slot at column 109.
            text = DataTableCHG(4180, BCHG) & ":" & DataTableCHG(4181, BCHG)
            DataTableCHG(4180, BCHG) = "012345678"
            DataTableCHG(4180, BCHG) = RSet(CStr(text), Len(DataTableCHG(4180, BCHG))) '5Bｽﾍ-ｽ
            ' This pair fills the slot at column 118. A one-sided pair still shows its colon. For
            ' example, "5" and an empty value give " 5" and "  ", so text is " 5:  ". The slot
            ' then has "5" at column 123, the colon at 124 and spaces at 125 and 126.
            DataTableCHG(4182, BCHG) = "01"
            DataTableCHG(4182, BCHG) = RSet(CStr(DataTable(4182, BCHG)), Len(DataTableCHG(4182, BCHG))) '6Bｽﾍ-ｽ指示
            DataTableCHG(4183, BCHG) = "01"
            DataTableCHG(4183, BCHG) = RSet(CStr(DataTable(4183, BCHG)), Len(DataTableCHG(4183, BCHG))) '6Bｽﾍ-ｽ指示
            ' Pair 4182/4183 is joined for the slot at column 118.
            text = DataTableCHG(4182, BCHG) & ":" & DataTableCHG(4183, BCHG)
            DataTableCHG(4182, BCHG) = "012345678"
            DataTableCHG(4182, BCHG) = RSet(CStr(text), Len(DataTableCHG(4182, BCHG))) '7Bｽﾍ-ｽ
            ' The printed cell of each pair is always the even-numbered one. Here that is 4174,
            ' 4176 and so on up to 4184. The same holds in every later group, because each group's
            ' base is 4170 plus a multiple of 16, which is even. The odd partner serves only as
            ' the second half of the join.
            DataTableCHG(4184, BCHG) = "01"
            DataTableCHG(4184, BCHG) = RSet(CStr(DataTable(4184, BCHG)), Len(DataTableCHG(4184, BCHG))) '7Bｽﾍ-ｽ指示
            DataTableCHG(4185, BCHG) = "01"
            DataTableCHG(4185, BCHG) = RSet(CStr(DataTable(4185, BCHG)), Len(DataTableCHG(4185, BCHG))) '7Bｽﾍ-ｽ指示
            ' This is the last pair of the first line. Its slot starts at column 127, and RSet
            ' always returns nine characters. So whatever the data, every printed line ends
            ' exactly at column 135, just before the line break that PrintLine adds.
            text = DataTableCHG(4184, BCHG) & ":" & DataTableCHG(4185, BCHG)
            DataTableCHG(4184, BCHG) = "012345678"
            DataTableCHG(4184, BCHG) = RSet(CStr(text), Len(DataTableCHG(4184, BCHG))) '8Bｽﾍ-ｽ
            'ここから5430インプット
            DataTableCHG(4331, BCHG) = "01"
            DataTableCHG(4331, BCHG) = RSet(CStr(DataTable(4331, BCHG)), Len(DataTableCHG(4331, BCHG))) '棚位置１(第１表示面)
            ' The second line's cells start here. Each line n from 2 to 9 reads sixteen
            ' consecutive cells from base b = 4170 + 16(n−1): b at width 10, b+1 at width 2, b+2
            ' and b+3 at width 9, then six pairs from b+4/b+5 to b+14/b+15. For n = 2, b = 4186,
            ' so the pairs run from 4190/4191 to 4200/4201.
            DataTableCHG(4186, BCHG) = "0123456789"
            DataTableCHG(4186, BCHG) = RSet(CStr(DataTable(4186, BCHG)), Len(DataTableCHG(4186, BCHG))) '機械名称
            DataTableCHG(4187, BCHG) = "01"
            DataTableCHG(4187, BCHG) = RSet(CStr(DataTable(4187, BCHG)), Len(DataTableCHG(4187, BCHG))) 'NO1永久
            ' 4188 and 4189 print at columns 18 and 27 of the second line. They use the same width
            ' 9 as 4172 and 4173 on the first line, so these two columns stay aligned down all
            ' nine lines.
            DataTableCHG(4188, BCHG) = "012345678"
            DataTableCHG(4188, BCHG) = RSet(CStr(DataTable(4188, BCHG)), Len(DataTableCHG(4188, BCHG))) 'NO2永久
            DataTableCHG(4189, BCHG) = "012345678"
            DataTableCHG(4189, BCHG) = RSet(CStr(DataTable(4189, BCHG)), Len(DataTableCHG(4189, BCHG))) 'OPNO
            ' In this group and every later one, each pair half is padded once, directly from
            ' DataTable, to width 2. The slot layout and colon position are therefore the same as
            ' on the first line.
            DataTableCHG(4190, BCHG) = "01"
            DataTableCHG(4190, BCHG) = RSet(CStr(DataTable(4190, BCHG)), Len(DataTableCHG(4190, BCHG))) '運送番号
            DataTableCHG(4191, BCHG) = "01"
            DataTableCHG(4191, BCHG) = RSet(CStr(DataTable(4191, BCHG)), Len(DataTableCHG(4191, BCHG))) '運送番号
            text = DataTableCHG(4190, BCHG) & ":" & DataTableCHG(4191, BCHG)
            DataTableCHG(4190, BCHG) = "012345678"
            ' A worked example for the second line's slot at column 82. "3" and an empty value
            ' give " 3" and "  ", so text is " 3:  ". RSet to 9 turns this into five spaces, then
            ' "3", the colon at column 88, and two trailing spaces.
            DataTableCHG(4190, BCHG) = RSet(CStr(text), Len(DataTableCHG(4190, BCHG))) '現在地座標
            DataTableCHG(4192, BCHG) = "01"
            DataTableCHG(4192, BCHG) = RSet(CStr(DataTable(4192, BCHG)), Len(DataTableCHG(4192, BCHG))) '現在地座標
            DataTableCHG(4193, BCHG) = "01"
            DataTableCHG(4193, BCHG) = RSet(CStr(DataTable(4193, BCHG)), Len(DataTableCHG(4193, BCHG))) 'N先送り先設備名称
            text = DataTableCHG(4192, BCHG) & ":" & DataTableCHG(4193, BCHG)
            DataTableCHG(4192, BCHG) = "012345678"
            DataTableCHG(4192, BCHG) = RSet(CStr(text), Len(DataTableCHG(4192, BCHG))) '配置位置
            DataTableCHG(4194, BCHG) = "01"
            DataTableCHG(4194, BCHG) = RSet(CStr(DataTable(4194, BCHG)), Len(DataTableCHG(4194, BCHG))) '次送り先設備名称
            DataTableCHG(4195, BCHG) = "01"
            DataTableCHG(4195, BCHG) = RSet(CStr(DataTable(4195, BCHG)), Len(DataTableCHG(4195, BCHG))) '次設備名称
            text = DataTableCHG(4194, BCHG) & ":" & DataTableCHG(4195, BCHG)
            DataTableCHG(4194, BCHG) = "012345678"
            DataTableCHG(4194, BCHG) = RSet(CStr(text), Len(DataTableCHG(4194, BCHG))) '1Bｽﾍ-ｽ指示
            DataTableCHG(4196, BCHG) = "01"
            DataTableCHG(4196, BCHG) = RSet(CStr(DataTable(4196, BCHG)), Len(DataTableCHG(4196, BCHG))) '到着元名称
            DataTableCHG(4197, BCHG) = "01"
            DataTableCHG(4197, BCHG) = RSet(CStr(DataTable(4197, BCHG)), Len(DataTableCHG(4197, BCHG))) '到着先名称
            text = DataTableCHG(4196, BCHG) & ":" & DataTableCHG(4197, BCHG)
            DataTableCHG(4196, BCHG) = "012345678"
            DataTableCHG(4196, BCHG) = RSet(CStr(text), Len(DataTableCHG(4196, BCHG))) '2Bｽﾍ-ｽ指示
            DataTableCHG(4198, BCHG) = "01"
            DataTableCHG(4198, BCHG) = RSet(CStr(DataTable(4198, BCHG)), Len(DataTableCHG(4198, BCHG))) '中継元設備名称
            DataTableCHG(4199, BCHG) = "01"
            DataTableCHG(4199, BCHG) = RSet(CStr(DataTable(4199, BCHG)), Len(DataTableCHG(4199, BCHG))) '中継先設備名称
            text = DataTableCHG(4198, BCHG) & ":" & DataTableCHG(4199, BCHG)
            DataTableCHG(4198, BCHG) = "012345678"
            DataTableCHG(4198, BCHG) = RSet(CStr(text), Len(DataTableCHG(4198, BCHG))) '3Bｽﾍ-ｽ指示
            DataTableCHG(4200, BCHG) = "01"
            DataTableCHG(4200, BCHG) = RSet(CStr(DataTable(4200, BCHG)), Len(DataTableCHG(4200, BCHG))) '終端到着済知らせ
            DataTableCHG(4201, BCHG) = "01"
            DataTableCHG(4201, BCHG) = RSet(CStr(DataTable(4201, BCHG)), Len(DataTableCHG(4201, BCHG))) '終端到着済知らせ
            text = DataTableCHG(4200, BCHG) & ":" & DataTableCHG(4201, BCHG)
            DataTableCHG(4200, BCHG) = "012345678"
            DataTableCHG(4200, BCHG) = RSet(CStr(text), Len(DataTableCHG(4200, BCHG))) '4Bｽﾍ-ｽ指示
            ' 4332 is the column-16 field of the second line. On the printed line it sits between
            ' 4187 in columns 11 to 12 and 4188, which starts at column 18.
            DataTableCHG(4332, BCHG) = "01"
            DataTableCHG(4332, BCHG) = RSet(CStr(DataTable(4332, BCHG)), Len(DataTableCHG(4332, BCHG))) '棚位置2(第1表示面)
            ' The third line's cells start here. The base is b = 4202, so the pairs run from
            ' 4206/4207 to 4216/4217, and the column-16 field comes from 4333.
            DataTableCHG(4202, BCHG) = "0123456789"
            DataTableCHG(4202, BCHG) = RSet(CStr(DataTable(4202, BCHG)), Len(DataTableCHG(4202, BCHG))) '機械名称
            DataTableCHG(4203, BCHG) = "01"
            DataTableCHG(4203, BCHG) = RSet(CStr(DataTable(4203, BCHG)), Len(DataTableCHG(4203, BCHG))) 'NO1永久
            DataTableCHG(4204, BCHG) = "012345678"
            DataTableCHG(4204, BCHG) = RSet(CStr(DataTable(4204, BCHG)), Len(DataTableCHG(4204, BCHG))) 'NO2永久
            DataTableCHG(4205, BCHG) = "012345678"
            DataTableCHG(4205, BCHG) = RSet(CStr(DataTable(4205, BCHG)), Len(DataTableCHG(4205, BCHG))) 'OPNO
            DataTableCHG(4206, BCHG) = "01"
            DataTableCHG(4206, BCHG) = RSet(CStr(DataTable(4206, BCHG)), Len(DataTableCHG(4206, BCHG))) '運送番号
            DataTableCHG(4207, BCHG) = "01"
            DataTableCHG(4207, BCHG) = RSet(CStr(DataTable(4207, BCHG)), Len(DataTableCHG(4207, BCHG))) '運送番号
            text = DataTableCHG(4206, BCHG) & ":" & DataTableCHG(4207, BCHG)
            DataTableCHG(4206, BCHG) = "012345678"
            DataTableCHG(4206, BCHG) = RSet(CStr(text), Len(DataTableCHG(4206, BCHG))) '現在地座標
            DataTableCHG(4208, BCHG) = "01"
            DataTableCHG(4208, BCHG) = RSet(CStr(DataTable(4208, BCHG)), Len(DataTableCHG(4208, BCHG))) '現在地座標
            DataTableCHG(4209, BCHG) = "01"
            DataTableCHG(4209, BCHG) = RSet(CStr(DataTable(4209, BCHG)), Len(DataTableCHG(4209, BCHG))) 'N先送り先設備名称
            text = DataTableCHG(4208, BCHG) & ":" & DataTableCHG(4209, BCHG)
            DataTableCHG(4208, BCHG) = "012345678"
            ' As on every line, the slot at column 91 receives the joined text of the second pair,
            ' here 4208 and 4209. With "AB" and "CD", the slot reads four spaces then "AB:CD",
            ' ending at column 99.
            DataTableCHG(4208, BCHG) = RSet(CStr(text), Len(DataTableCHG(4208, BCHG))) '配置位置
            DataTableCHG(4210, BCHG) = "01"
            DataTableCHG(4210, BCHG) = RSet(CStr(DataTable(4210, BCHG)), Len(DataTableCHG(4210, BCHG))) '次送り先設備名称
            DataTableCHG(4211, BCHG) = "01"
            DataTableCHG(4211, BCHG) = RSet(CStr(DataTable(4211, BCHG)), Len(DataTableCHG(4211, BCHG))) '次設備名称
            text = DataTableCHG(4210, BCHG) & ":" & DataTableCHG(4211, BCHG)
            DataTableCHG(4210, BCHG) = "012345678"
            DataTableCHG(4210, BCHG) = RSet(CStr(text), Len(DataTableCHG(4210, BCHG))) '1Bｽﾍ-ｽ指示
            DataTableCHG(4212, BCHG) = "01"
            DataTableCHG(4212, BCHG) = RSet(CStr(DataTable(4212, BCHG)), Len(DataTableCHG(4212, BCHG))) '到着元名称
            DataTableCHG(4213, BCHG) = "01"
            DataTableCHG(4213, BCHG) = RSet(CStr(DataTable(4213, BCHG)), Len(DataTableCHG(4213, BCHG))) '到着先名称
            text = DataTableCHG(4212, BCHG) & ":" & DataTableCHG(4213, BCHG)
            DataTableCHG(4212, BCHG) = "012345678"
            DataTableCHG(4212, BCHG) = RSet(CStr(text), Len(DataTableCHG(4212, BCHG))) '2Bｽﾍ-ｽ指示
            DataTableCHG(4214, BCHG) = "01"
            DataTableCHG(4214, BCHG) = RSet(CStr(DataTable(4214, BCHG)), Len(DataTableCHG(4214, BCHG))) '中継元設備名称
            DataTableCHG(4215, BCHG) = "01"
            DataTableCHG(4215, BCHG) = RSet(CStr(DataTable(4215, BCHG)), Len(DataTableCHG(4215, BCHG))) '中継先設備名称
            text = DataTableCHG(4214, BCHG) & ":" & DataTableCHG(4215, BCHG)
            DataTableCHG(4214, BCHG) = "012345678"
            DataTableCHG(4214, BCHG) = RSet(CStr(text), Len(DataTableCHG(4214, BCHG))) '3Bｽﾍ-ｽ指示
            DataTableCHG(4216, BCHG) = "01"
            DataTableCHG(4216, BCHG) = RSet(CStr(DataTable(4216, BCHG)), Len(DataTableCHG(4216, BCHG))) '終端到着済知らせ
            DataTableCHG(4217, BCHG) = "01"
            DataTableCHG(4217, BCHG) = RSet(CStr(DataTable(4217, BCHG)), Len(DataTableCHG(4217, BCHG))) '終端到着済知らせ
            text = DataTableCHG(4216, BCHG) & ":" & DataTableCHG(4217, BCHG)
            DataTableCHG(4216, BCHG) = "012345678"
            DataTableCHG(4216, BCHG) = RSet(CStr(text), Len(DataTableCHG(4216, BCHG))) '4Bｽﾍ-ｽ指示
            ' If 4333 is empty it prints as two spaces. Columns 13 to 15 are always blank, so
            ' columns 13 to 17 of the third line then show five spaces between the field ending at
            ' column 12 and the one starting at 18.
            DataTableCHG(4333, BCHG) = "01"
            DataTableCHG(4333, BCHG) = RSet(CStr(DataTable(4333, BCHG)), Len(DataTableCHG(4333, BCHG))) '棚位置３(第1表示面)
            ' The fourth line's cells start here. The base is b = 4218, the pairs run from
            ' 4222/4223 to 4232/4233, and the column-16 field is 4334.
            DataTableCHG(4218, BCHG) = "0123456789"
            DataTableCHG(4218, BCHG) = RSet(CStr(DataTable(4218, BCHG)), Len(DataTableCHG(4218, BCHG))) '機械名称
            DataTableCHG(4219, BCHG) = "01"
            DataTableCHG(4219, BCHG) = RSet(CStr(DataTable(4219, BCHG)), Len(DataTableCHG(4219, BCHG))) 'NO１永久
            DataTableCHG(4220, BCHG) = "012345678"
            DataTableCHG(4220, BCHG) = RSet(CStr(DataTable(4220, BCHG)), Len(DataTableCHG(4220, BCHG))) 'NO２永久
            DataTableCHG(4221, BCHG) = "012345678"
            DataTableCHG(4221, BCHG) = RSet(CStr(DataTable(4221, BCHG)), Len(DataTableCHG(4221, BCHG))) 'OPNO
            DataTableCHG(4222, BCHG) = "01"
            DataTableCHG(4222, BCHG) = RSet(CStr(DataTable(4222, BCHG)), Len(DataTableCHG(4222, BCHG))) '運送番号
            DataTableCHG(4223, BCHG) = "01"
            DataTableCHG(4223, BCHG) = RSet(CStr(DataTable(4223, BCHG)), Len(DataTableCHG(4223, BCHG))) '運送番号
            text = DataTableCHG(4222, BCHG) & ":" & DataTableCHG(4223, BCHG)
            DataTableCHG(4222, BCHG) = "012345678"
            ' The fourth line's slot at column 82 comes from 4222 and 4223. With raw "10" and
            ' "20", text is "10:20", and the slot prints four spaces then "10:20", with the colon
            ' at column 88.
            DataTableCHG(4222, BCHG) = RSet(CStr(text), Len(DataTableCHG(4222, BCHG))) '現在地座標
            DataTableCHG(4224, BCHG) = "01"
            DataTableCHG(4224, BCHG) = RSet(CStr(DataTable(4224, BCHG)), Len(DataTableCHG(4224, BCHG))) '現在地座標
            DataTableCHG(4225, BCHG) = "01"
            DataTableCHG(4225, BCHG) = RSet(CStr(DataTable(4225, BCHG)), Len(DataTableCHG(4225, BCHG))) 'N先送り先設備名称
            text = DataTableCHG(4224, BCHG) & ":" & DataTableCHG(4225, BCHG)
            DataTableCHG(4224, BCHG) = "012345678"
            DataTableCHG(4224, BCHG) = RSet(CStr(text), Len(DataTableCHG(4224, BCHG))) '配置位置
            DataTableCHG(4226, BCHG) = "01"
            DataTableCHG(4226, BCHG) = RSet(CStr(DataTable(4226, BCHG)), Len(DataTableCHG(4226, BCHG))) '次送り先設備名称
            DataTableCHG(4227, BCHG) = "01"
            DataTableCHG(4227, BCHG) = RSet(CStr(DataTable(4227, BCHG)), Len(DataTableCHG(4227, BCHG))) '次設備名称
            text = DataTableCHG(4226, BCHG) & ":" & DataTableCHG(4227, BCHG)
            DataTableCHG(4226, BCHG) = "012345678"
            DataTableCHG(4226, BCHG) = RSet(CStr(text), Len(DataTableCHG(4226, BCHG))) '1Bｽﾍ-ｽ指示
            DataTableCHG(4228, BCHG) = "01"
            DataTableCHG(4228, BCHG) = RSet(CStr(DataTable(4228, BCHG)), Len(DataTableCHG(4228, BCHG))) '到着元名称
            DataTableCHG(4229, BCHG) = "01"
            DataTableCHG(4229, BCHG) = RSet(CStr(DataTable(4229, BCHG)), Len(DataTableCHG(4229, BCHG))) '到着先名称
            text = DataTableCHG(4228, BCHG) & ":" & DataTableCHG(4229, BCHG)
            DataTableCHG(4228, BCHG) = "012345678"
            DataTableCHG(4228, BCHG) = RSet(CStr(text), Len(DataTableCHG(4228, BCHG))) '2Bｽﾍ-ｽ指示
            DataTableCHG(4230, BCHG) = "01"
            DataTableCHG(4230, BCHG) = RSet(CStr(DataTable(4230, BCHG)), Len(DataTableCHG(4230, BCHG))) '中継元設備名称
            DataTableCHG(4231, BCHG) = "01"
            DataTableCHG(4231, BCHG) = RSet(CStr(DataTable(4231, BCHG)), Len(DataTableCHG(4231, BCHG))) '中継先設備名称
            text = DataTableCHG(4230, BCHG) & ":" & DataTableCHG(4231, BCHG)
            DataTableCHG(4230, BCHG) = "012345678"
            DataTableCHG(4230, BCHG) = RSet(CStr(text), Len(DataTableCHG(4230, BCHG))) '3Bｽﾍ-ｽ指示
            DataTableCHG(4232, BCHG) = "01"
            DataTableCHG(4232, BCHG) = RSet(CStr(DataTable(4232, BCHG)), Len(DataTableCHG(4232, BCHG))) '終端到着済知らせ
            DataTableCHG(4233, BCHG) = "01"
            DataTableCHG(4233, BCHG) = RSet(CStr(DataTable(4233, BCHG)), Len(DataTableCHG(4233, BCHG))) '終端到着済知らせ
            text = DataTableCHG(4232, BCHG) & ":" & DataTableCHG(4233, BCHG)
            DataTableCHG(4232, BCHG) = "012345678"
            DataTableCHG(4232, BCHG) = RSet(CStr(text), Len(DataTableCHG(4232, BCHG))) '4Bｽﾍ-ｽ指示
            DataTableCHG(4334, BCHG) = "01"
            DataTableCHG(4334, BCHG) = RSet(CStr(DataTable(4334, BCHG)), Len(DataTableCHG(4334, BCHG))) '外段/中段(第1表示面)
            ' The fifth line's cells start here. The base is b = 4234, the pairs run from
            ' 4238/4239 to 4248/4249, and the column-16 field is 4335.
            DataTableCHG(4234, BCHG) = "0123456789"
            DataTableCHG(4234, BCHG) = RSet(CStr(DataTable(4234, BCHG)), Len(DataTableCHG(4234, BCHG))) '天井機械名称
            DataTableCHG(4235, BCHG) = "01"
            DataTableCHG(4235, BCHG) = RSet(CStr(DataTable(4235, BCHG)), Len(DataTableCHG(4235, BCHG))) 'NO1永久
            DataTableCHG(4236, BCHG) = "012345678"
            DataTableCHG(4236, BCHG) = RSet(CStr(DataTable(4236, BCHG)), Len(DataTableCHG(4236, BCHG))) 'NO2永久
            DataTableCHG(4237, BCHG) = "012345678"
            DataTableCHG(4237, BCHG) = RSet(CStr(DataTable(4237, BCHG)), Len(DataTableCHG(4237, BCHG))) 'OPNO
            DataTableCHG(4238, BCHG) = "01"
            DataTableCHG(4238, BCHG) = RSet(CStr(DataTable(4238, BCHG)), Len(DataTableCHG(4238, BCHG))) '運送番号
            DataTableCHG(4239, BCHG) = "01"
            DataTableCHG(4239, BCHG) = RSet(CStr(DataTable(4239, BCHG)), Len(DataTableCHG(4239, BCHG))) '運送番号
            text = DataTableCHG(4238, BCHG) & ":" & DataTableCHG(4239, BCHG)
            DataTableCHG(4238, BCHG) = "012345678"
            DataTableCHG(4238, BCHG) = RSet(CStr(text), Len(DataTableCHG(4238, BCHG))) '現在地座標
            DataTableCHG(4240, BCHG) = "01"
            DataTableCHG(4240, BCHG) = RSet(CStr(DataTable(4240, BCHG)), Len(DataTableCHG(4240, BCHG))) '現在地座標
            DataTableCHG(4241, BCHG) = "01"
            DataTableCHG(4241, BCHG) = RSet(CStr(DataTable(4241, BCHG)), Len(DataTableCHG(4241, BCHG))) 'N先送り先設備名称
            text = DataTableCHG(4240, BCHG) & ":" & DataTableCHG(4241, BCHG)
            DataTableCHG(4240, BCHG) = "012345678"
            ' The fifth line's slot at column 91 is built from 4240 and 4241. As in every slot, a
            ' long raw value keeps only its first two characters: "XYZ" and "1" give "XY: 1".
            DataTableCHG(4240, BCHG) = RSet(CStr(text), Len(DataTableCHG(4240, BCHG))) '配置位置
            DataTableCHG(4242, BCHG) = "01"
            DataTableCHG(4242, BCHG) = RSet(CStr(DataTable(4242, BCHG)), Len(DataTableCHG(4242, BCHG))) '次送り先設備名称
            DataTableCHG(4243, BCHG) = "01"
            DataTableCHG(4243, BCHG) = RSet(CStr(DataTable(4243, BCHG)), Len(DataTableCHG(4243, BCHG))) '次設備名称
            text = DataTableCHG(4242, BCHG) & ":" & DataTableCHG(4243, BCHG)
            DataTableCHG(4242, BCHG) = "012345678"
            DataTableCHG(4242, BCHG) = RSet(CStr(text), Len(DataTableCHG(4242, BCHG))) '1Bｽﾍ-ｽ指示
            DataTableCHG(4244, BCHG) = "01"
            DataTableCHG(4244, BCHG) = RSet(CStr(DataTable(4244, BCHG)), Len(DataTableCHG(4244, BCHG))) '到着元名称
            DataTableCHG(4245, BCHG) = "01"
            DataTableCHG(4245, BCHG) = RSet(CStr(DataTable(4245, BCHG)), Len(DataTableCHG(4245, BCHG))) '到着先名称
            text = DataTableCHG(4244, BCHG) & ":" & DataTableCHG(4245, BCHG)
            DataTableCHG(4244, BCHG) = "012345678"
            DataTableCHG(4244, BCHG) = RSet(CStr(text), Len(DataTableCHG(4244, BCHG))) '2Bｽﾍ-ｽ指示
            DataTableCHG(4246, BCHG) = "01"
            DataTableCHG(4246, BCHG) = RSet(CStr(DataTable(4246, BCHG)), Len(DataTableCHG(4246, BCHG))) '中継元設備名称
            DataTableCHG(4247, BCHG) = "01"
            DataTableCHG(4247, BCHG) = RSet(CStr(DataTable(4247, BCHG)), Len(DataTableCHG(4247, BCHG))) '中継先設備名称
            text = DataTableCHG(4246, BCHG) & ":" & DataTableCHG(4247, BCHG)
            DataTableCHG(4246, BCHG) = "012345678"
            DataTableCHG(4246, BCHG) = RSet(CStr(text), Len(DataTableCHG(4246, BCHG))) '3Bｽﾍ-ｽ指示
            DataTableCHG(4248, BCHG) = "01"
            DataTableCHG(4248, BCHG) = RSet(CStr(DataTable(4248, BCHG)), Len(DataTableCHG(4248, BCHG))) '終端到着済知らせ
            DataTableCHG(4249, BCHG) = "01"
            DataTableCHG(4249, BCHG) = RSet(CStr(DataTable(4249, BCHG)), Len(DataTableCHG(4249, BCHG))) '終端到着済知らせ
            text = DataTableCHG(4248, BCHG) & ":" & DataTableCHG(4249, BCHG)
            DataTableCHG(4248, BCHG) = "012345678"
            DataTableCHG(4248, BCHG) = RSet(CStr(text), Len(DataTableCHG(4248, BCHG))) '4Bｽﾍ-ｽ指示
            DataTableCHG(4335, BCHG) = "01"
            DataTableCHG(4335, BCHG) = RSet(CStr(DataTable(4335, BCHG)), Len(DataTableCHG(4335, BCHG))) '外段/中段(第一表示面)
            ' The sixth line's cells start here. The base is b = 4250, the pairs run from
            ' 4254/4255 to 4264/4265, and the column-16 field is 4336.
            DataTableCHG(4250, BCHG) = "0123456789"
            DataTableCHG(4250, BCHG) = RSet(CStr(DataTable(4250, BCHG)), Len(DataTableCHG(4250, BCHG))) '天井機械名称
            DataTableCHG(4251, BCHG) = "01"
            DataTableCHG(4251, BCHG) = RSet(CStr(DataTable(4251, BCHG)), Len(DataTableCHG(4251, BCHG))) 'OP-NO
            DataTableCHG(4252, BCHG) = "012345678"
            DataTableCHG(4252, BCHG) = RSet(CStr(DataTable(4252, BCHG)), Len(DataTableCHG(4252, BCHG))) 'NO-1
            DataTableCHG(4253, BCHG) = "012345678"
            DataTableCHG(4253, BCHG) = RSet(CStr(DataTable(4253, BCHG)), Len(DataTableCHG(4253, BCHG))) 'NO-2
            DataTableCHG(4254, BCHG) = "01"
            DataTableCHG(4254, BCHG) = RSet(CStr(DataTable(4254, BCHG)), Len(DataTableCHG(4254, BCHG))) '運送番号
            DataTableCHG(4255, BCHG) = "01"
            DataTableCHG(4255, BCHG) = RSet(CStr(DataTable(4255, BCHG)), Len(DataTableCHG(4255, BCHG))) '運送番号
            text = DataTableCHG(4254, BCHG) & ":" & DataTableCHG(4255, BCHG)
            DataTableCHG(4254, BCHG) = "012345678"
            DataTableCHG(4254, BCHG) = RSet(CStr(text), Len(DataTableCHG(4254, BCHG))) '現在地座標
            DataTableCHG(4256, BCHG) = "01"
            DataTableCHG(4256, BCHG) = RSet(CStr(DataTable(4256, BCHG)), Len(DataTableCHG(4256, BCHG))) '現在地座標
            DataTableCHG(4257, BCHG) = "01"
            DataTableCHG(4257, BCHG) = RSet(CStr(DataTable(4257, BCHG)), Len(DataTableCHG(4257, BCHG))) 'N先送り先設備名称
            text = DataTableCHG(4256, BCHG) & ":" & DataTableCHG(4257, BCHG)
            DataTableCHG(4256, BCHG) = "012345678"
            ' The sixth line's slot at column 91 is built from 4256 and 4257. If both are empty,
            ' the slot is six spaces, a colon at column 97, then two spaces.
            DataTableCHG(4256, BCHG) = RSet(CStr(text), Len(DataTableCHG(4256, BCHG))) '配置位置
            DataTableCHG(4258, BCHG) = "01"
            DataTableCHG(4258, BCHG) = RSet(CStr(DataTable(4258, BCHG)), Len(DataTableCHG(4258, BCHG))) '次送り先設備名称
            DataTableCHG(4259, BCHG) = "01"
            DataTableCHG(4259, BCHG) = RSet(CStr(DataTable(4259, BCHG)), Len(DataTableCHG(4259, BCHG))) '次設備名称
            text = DataTableCHG(4258, BCHG) & ":" & DataTableCHG(4259, BCHG)
            DataTableCHG(4258, BCHG) = "012345678"
            DataTableCHG(4258, BCHG) = RSet(CStr(text), Len(DataTableCHG(4258, BCHG))) '1Bｽﾍ-ｽ指示
            DataTableCHG(4260, BCHG) = "01"
            DataTableCHG(4260, BCHG) = RSet(CStr(DataTable(4260, BCHG)), Len(DataTableCHG(4260, BCHG))) '到着元名称
            DataTableCHG(4261, BCHG) = "01"
            DataTableCHG(4261, BCHG) = RSet(CStr(DataTable(4261, BCHG)), Len(DataTableCHG(4261, BCHG))) '到着先名称
            text = DataTableCHG(4260, BCHG) & ":" & DataTableCHG(4261, BCHG)
            DataTableCHG(4260, BCHG) = "012345678"
            DataTableCHG(4260, BCHG) = RSet(CStr(text), Len(DataTableCHG(4260, BCHG))) '2Bｽﾍ-ｽ指示
            DataTableCHG(4262, BCHG) = "01"
            DataTableCHG(4262, BCHG) = RSet(CStr(DataTable(4262, BCHG)), Len(DataTableCHG(4262, BCHG))) '中継元設備名称
            DataTableCHG(4263, BCHG) = "01"
            DataTableCHG(4263, BCHG) = RSet(CStr(DataTable(4263, BCHG)), Len(DataTableCHG(4263, BCHG))) '中継先設備名称
            text = DataTableCHG(4262, BCHG) & ":" & DataTableCHG(4263, BCHG)
            DataTableCHG(4262, BCHG) = "012345678"
            DataTableCHG(4262, BCHG) = RSet(CStr(text), Len(DataTableCHG(4262, BCHG))) '3Bｽﾍ-ｽ指示
            DataTableCHG(4264, BCHG) = "01"
            DataTableCHG(4264, BCHG) = RSet(CStr(DataTable(4264, BCHG)), Len(DataTableCHG(4264, BCHG))) '終端到着済知らせ
            DataTableCHG(4265, BCHG) = "01"
            DataTableCHG(4265, BCHG) = RSet(CStr(DataTable(4265, BCHG)), Len(DataTableCHG(4265, BCHG))) '終端到着済知らせ
            text = DataTableCHG(4264, BCHG) & ":" & DataTableCHG(4265, BCHG)
            DataTableCHG(4264, BCHG) = "012345678"
            DataTableCHG(4264, BCHG) = RSet(CStr(text), Len(DataTableCHG(4264, BCHG))) '4Bｽﾍ-ｽ指示
            DataTableCHG(4336, BCHG) = "01"
            DataTableCHG(4336, BCHG) = RSet(CStr(DataTable(4336, BCHG)), Len(DataTableCHG(4336, BCHG))) '外段/中段(第1表示面)
            ' The seventh line's cells start here. The base is b = 4266, the pairs run from
            ' 4270/4271 to 4280/4281, and the column-16 field is 4337.
            DataTableCHG(4266, BCHG) = "0123456789"
            DataTableCHG(4266, BCHG) = RSet(CStr(DataTable(4266, BCHG)), Len(DataTableCHG(4266, BCHG))) '機械名称
            DataTableCHG(4267, BCHG) = "01"
            DataTableCHG(4267, BCHG) = RSet(CStr(DataTable(4267, BCHG)), Len(DataTableCHG(4267, BCHG))) 'OP-NO
            DataTableCHG(4268, BCHG) = "012345678"
            DataTableCHG(4268, BCHG) = RSet(CStr(DataTable(4268, BCHG)), Len(DataTableCHG(4268, BCHG))) 'NO-1
            DataTableCHG(4269, BCHG) = "012345678"
            DataTableCHG(4269, BCHG) = RSet(CStr(DataTable(4269, BCHG)), Len(DataTableCHG(4269, BCHG))) 'NO-2
            DataTableCHG(4270, BCHG) = "01"
            DataTableCHG(4270, BCHG) = RSet(CStr(DataTable(4270, BCHG)), Len(DataTableCHG(4270, BCHG))) '運送番号
            DataTableCHG(4271, BCHG) = "01"
            DataTableCHG(4271, BCHG) = RSet(CStr(DataTable(4271, BCHG)), Len(DataTableCHG(4271, BCHG))) '運送番号
            text = DataTableCHG(4270, BCHG) & ":" & DataTableCHG(4271, BCHG)
            DataTableCHG(4270, BCHG) = "012345678"
            DataTableCHG(4270, BCHG) = RSet(CStr(text), Len(DataTableCHG(4270, BCHG))) '現在地座標
            DataTableCHG(4272, BCHG) = "01"
            DataTableCHG(4272, BCHG) = RSet(CStr(DataTable(4272, BCHG)), Len(DataTableCHG(4272, BCHG))) '現在地座標
            DataTableCHG(4273, BCHG) = "01"
            DataTableCHG(4273, BCHG) = RSet(CStr(DataTable(4273, BCHG)), Len(DataTableCHG(4273, BCHG))) 'N先送り先設備名称
            text = DataTableCHG(4272, BCHG) & ":" & DataTableCHG(4273, BCHG)
            DataTableCHG(4272, BCHG) = "012345678"
            ' The seventh line's slot at column 91 comes from 4272 and 4273. Only 4272 is passed
            ' to PrintLine, and it now holds the full nine-character slot.
            DataTableCHG(4272, BCHG) = RSet(CStr(text), Len(DataTableCHG(4272, BCHG))) '配置位置
            DataTableCHG(4274, BCHG) = "01"
            DataTableCHG(4274, BCHG) = RSet(CStr(DataTable(4274, BCHG)), Len(DataTableCHG(4274, BCHG))) '次送り先設備名称
            DataTableCHG(4275, BCHG) = "01"
            DataTableCHG(4275, BCHG) = RSet(CStr(DataTable(4275, BCHG)), Len(DataTableCHG(4275, BCHG))) '次設備名称
            text = DataTableCHG(4274, BCHG) & ":" & DataTableCHG(4275, BCHG)
            DataTableCHG(4274, BCHG) = "012345678"
            DataTableCHG(4274, BCHG) = RSet(CStr(text), Len(DataTableCHG(4274, BCHG))) '1Bｽﾍ-ｽ指示
            DataTableCHG(4276, BCHG) = "01"
            DataTableCHG(4276, BCHG) = RSet(CStr(DataTable(4276, BCHG)), Len(DataTableCHG(4276, BCHG))) '到着元名称
            DataTableCHG(4277, BCHG) = "01"
            DataTableCHG(4277, BCHG) = RSet(CStr(DataTable(4277, BCHG)), Len(DataTableCHG(4277, BCHG))) '到着先名称
            text = DataTableCHG(4276, BCHG) & ":" & DataTableCHG(4277, BCHG)
            DataTableCHG(4276, BCHG) = "012345678"
            DataTableCHG(4276, BCHG) = RSet(CStr(text), Len(DataTableCHG(4276, BCHG))) '2Bｽﾍ-ｽ指示
            DataTableCHG(4278, BCHG) = "01"
            DataTableCHG(4278, BCHG) = RSet(CStr(DataTable(4278, BCHG)), Len(DataTableCHG(4278, BCHG))) '中継元設備名称
            DataTableCHG(4279, BCHG) = "01"
            DataTableCHG(4279, BCHG) = RSet(CStr(DataTable(4279, BCHG)), Len(DataTableCHG(4279, BCHG))) '中継先設備名称
            text = DataTableCHG(4278, BCHG) & ":" & DataTableCHG(4279, BCHG)
            DataTableCHG(4278, BCHG) = "012345678"
            DataTableCHG(4278, BCHG) = RSet(CStr(text), Len(DataTableCHG(4278, BCHG))) '3Bｽﾍ-ｽ指示
            DataTableCHG(4280, BCHG) = "01"
            DataTableCHG(4280, BCHG) = RSet(CStr(DataTable(4280, BCHG)), Len(DataTableCHG(4280, BCHG))) '終端到着済知らせ
            DataTableCHG(4281, BCHG) = "01"
            DataTableCHG(4281, BCHG) = RSet(CStr(DataTable(4281, BCHG)), Len(DataTableCHG(4281, BCHG))) '終端到着済知らせ
            text = DataTableCHG(4280, BCHG) & ":" & DataTableCHG(4281, BCHG)
            DataTableCHG(4280, BCHG) = "012345678"
            DataTableCHG(4280, BCHG) = RSet(CStr(text), Len(DataTableCHG(4280, BCHG))) '4Bｽﾍ-ｽ指示
            DataTableCHG(4337, BCHG) = "01"
            DataTableCHG(4337, BCHG) = RSet(CStr(DataTable(4337, BCHG)), Len(DataTableCHG(4337, BCHG))) '外段/中段(第1表示面)
            ' The eighth line's cells start here. The base is b = 4282, the pairs run from
            ' 4286/4287 to 4296/4297, and the column-16 field is 4338.
            DataTableCHG(4282, BCHG) = "0123456789"
            DataTableCHG(4282, BCHG) = RSet(CStr(DataTable(4282, BCHG)), Len(DataTableCHG(4282, BCHG))) '機械名称
            DataTableCHG(4283, BCHG) = "01"
            DataTableCHG(4283, BCHG) = RSet(CStr(DataTable(4283, BCHG)), Len(DataTableCHG(4283, BCHG))) 'OP-NO
            DataTableCHG(4284, BCHG) = "012345678"
            DataTableCHG(4284, BCHG) = RSet(CStr(DataTable(4284, BCHG)), Len(DataTableCHG(4284, BCHG))) 'NO-1
            DataTableCHG(4285, BCHG) = "012345678"
            DataTableCHG(4285, BCHG) = RSet(CStr(DataTable(4285, BCHG)), Len(DataTableCHG(4285, BCHG))) 'NO-2
            DataTableCHG(4286, BCHG) = "01"
            DataTableCHG(4286, BCHG) = RSet(CStr(DataTable(4286, BCHG)), Len(DataTableCHG(4286, BCHG))) '運送番号
            DataTableCHG(4287, BCHG) = "01"
            DataTableCHG(4287, BCHG) = RSet(CStr(DataTable(4287, BCHG)), Len(DataTableCHG(4287, BCHG))) '運送番号
            text = DataTableCHG(4286, BCHG) & ":" & DataTableCHG(4287, BCHG)
            DataTableCHG(4286, BCHG) = "012345678"
            DataTableCHG(4286, BCHG) = RSet(CStr(text), Len(DataTableCHG(4286, BCHG))) '現在地座標
            DataTableCHG(4288, BCHG) = "01"
            DataTableCHG(4288, BCHG) = RSet(CStr(DataTable(4288, BCHG)), Len(DataTableCHG(4288, BCHG))) '現在地座標
            DataTableCHG(4289, BCHG) = "01"
            DataTableCHG(4289, BCHG) = RSet(CStr(DataTable(4289, BCHG)), Len(DataTableCHG(4289, BCHG))) 'N先送り先設備名称
            text = DataTableCHG(4288, BCHG) & ":" & DataTableCHG(4289, BCHG)
            DataTableCHG(4288, BCHG) = "012345678"
            ' The eighth line's slot at column 91 comes from 4288 and 4289. Its nine characters
            ' end exactly at column 99, so TAB(100) continues on the same line.
            DataTableCHG(4288, BCHG) = RSet(CStr(text), Len(DataTableCHG(4288, BCHG))) '配置位置
            DataTableCHG(4290, BCHG) = "01"
            DataTableCHG(4290, BCHG) = RSet(CStr(DataTable(4290, BCHG)), Len(DataTableCHG(4290, BCHG))) '次送り先設備名称
            DataTableCHG(4291, BCHG) = "01"
            DataTableCHG(4291, BCHG) = RSet(CStr(DataTable(4291, BCHG)), Len(DataTableCHG(4291, BCHG))) '次設備名称
            text = DataTableCHG(4290, BCHG) & ":" & DataTableCHG(4291, BCHG)
            DataTableCHG(4290, BCHG) = "012345678"
            DataTableCHG(4290, BCHG) = RSet(CStr(text), Len(DataTableCHG(4290, BCHG))) '1Bｽﾍ-ｽ指示
            DataTableCHG(4292, BCHG) = "01"
            DataTableCHG(4292, BCHG) = RSet(CStr(DataTable(4292, BCHG)), Len(DataTableCHG(4292, BCHG))) '到着元名称
            DataTableCHG(4293, BCHG) = "01"
            DataTableCHG(4293, BCHG) = RSet(CStr(DataTable(4293, BCHG)), Len(DataTableCHG(4293, BCHG))) '到着先名称
            text = DataTableCHG(4292, BCHG) & ":" & DataTableCHG(4293, BCHG)
            DataTableCHG(4292, BCHG) = "012345678"
            DataTableCHG(4292, BCHG) = RSet(CStr(text), Len(DataTableCHG(4292, BCHG))) '2Bｽﾍ-ｽ指示
            DataTableCHG(4294, BCHG) = "01"
            DataTableCHG(4294, BCHG) = RSet(CStr(DataTable(4294, BCHG)), Len(DataTableCHG(4294, BCHG))) '中継元設備名称
            DataTableCHG(4295, BCHG) = "01"
            DataTableCHG(4295, BCHG) = RSet(CStr(DataTable(4295, BCHG)), Len(DataTableCHG(4295, BCHG))) '中継先設備名称
            text = DataTableCHG(4294, BCHG) & ":" & DataTableCHG(4295, BCHG)
            DataTableCHG(4294, BCHG) = "012345678"
            DataTableCHG(4294, BCHG) = RSet(CStr(text), Len(DataTableCHG(4294, BCHG))) '3Bｽﾍ-ｽ指示
            DataTableCHG(4296, BCHG) = "01"
            DataTableCHG(4296, BCHG) = RSet(CStr(DataTable(4296, BCHG)), Len(DataTableCHG(4296, BCHG))) '終端到着済知らせ
            DataTableCHG(4297, BCHG) = "01"
            DataTableCHG(4297, BCHG) = RSet(CStr(DataTable(4297, BCHG)), Len(DataTableCHG(4297, BCHG))) '終端到着済知らせ
            text = DataTableCHG(4296, BCHG) & ":" & DataTableCHG(4297, BCHG)
            DataTableCHG(4296, BCHG) = "012345678"
            DataTableCHG(4296, BCHG) = RSet(CStr(text), Len(DataTableCHG(4296, BCHG))) '4Bｽﾍ-ｽ指示
            DataTableCHG(4338, BCHG) = "01"
            DataTableCHG(4338, BCHG) = RSet(CStr(DataTable(4338, BCHG)), Len(DataTableCHG(4338, BCHG))) '外段/中段(第1表示面)
            ' The ninth and last line's cells start here. The base is b = 4298, the pairs run from
            ' 4302/4303 to 4312/4313, and the column-16 field is 4339.
            DataTableCHG(4298, BCHG) = "0123456789"
            DataTableCHG(4298, BCHG) = RSet(CStr(DataTable(4298, BCHG)), Len(DataTableCHG(4298, BCHG))) '機械名称
            DataTableCHG(4299, BCHG) = "01"
            DataTableCHG(4299, BCHG) = RSet(CStr(DataTable(4299, BCHG)), Len(DataTableCHG(4299, BCHG))) 'OP-NO
            DataTableCHG(4300, BCHG) = "012345678"
            DataTableCHG(4300, BCHG) = RSet(CStr(DataTable(4300, BCHG)), Len(DataTableCHG(4300, BCHG))) 'NO-1
            DataTableCHG(4301, BCHG) = "012345678"
            DataTableCHG(4301, BCHG) = RSet(CStr(DataTable(4301, BCHG)), Len(DataTableCHG(4301, BCHG))) 'NO-2
            DataTableCHG(4302, BCHG) = "01"
            DataTableCHG(4302, BCHG) = RSet(CStr(DataTable(4302, BCHG)), Len(DataTableCHG(4302, BCHG))) '運送番号
            DataTableCHG(4303, BCHG) = "01"
            DataTableCHG(4303, BCHG) = RSet(CStr(DataTable(4303, BCHG)), Len(DataTableCHG(4303, BCHG))) '運送番号
            text = DataTableCHG(4302, BCHG) & ":" & DataTableCHG(4303, BCHG)
            DataTableCHG(4302, BCHG) = "012345678"
            DataTableCHG(4302, BCHG) = RSet(CStr(text), Len(DataTableCHG(4302, BCHG))) '現在地座標
            DataTableCHG(4304, BCHG) = "01"
            DataTableCHG(4304, BCHG) = RSet(CStr(DataTable(4304, BCHG)), Len(DataTableCHG(4304, BCHG))) '現在地座標
            DataTableCHG(4305, BCHG) = "01"
            DataTableCHG(4305, BCHG) = RSet(CStr(DataTable(4305, BCHG)), Len(DataTableCHG(4305, BCHG))) 'N先送り先設備名称
            text = DataTableCHG(4304, BCHG) & ":" & DataTableCHG(4305, BCHG)
            DataTableCHG(4304, BCHG) = "012345678"
            ' The ninth line's slot at column 91 comes from 4304 and 4305. The same 2 + 1 + 2
            ' layout puts its colon at column 97, matching the eight lines above.
            DataTableCHG(4304, BCHG) = RSet(CStr(text), Len(DataTableCHG(4304, BCHG))) '配置位置
            DataTableCHG(4306, BCHG) = "01"
            DataTableCHG(4306, BCHG) = RSet(CStr(DataTable(4306, BCHG)), Len(DataTableCHG(4306, BCHG))) '次送り先設備名称
            DataTableCHG(4307, BCHG) = "01"
            DataTableCHG(4307, BCHG) = RSet(CStr(DataTable(4307, BCHG)), Len(DataTableCHG(4307, BCHG))) '次設備名称
            text = DataTableCHG(4306, BCHG) & ":" & DataTableCHG(4307, BCHG)
            DataTableCHG(4306, BCHG) = "012345678"
            DataTableCHG(4306, BCHG) = RSet(CStr(text), Len(DataTableCHG(4306, BCHG))) '1Bｽﾍ-ｽ指示
            DataTableCHG(4308, BCHG) = "01"
            DataTableCHG(4308, BCHG) = RSet(CStr(DataTable(4308, BCHG)), Len(DataTableCHG(4308, BCHG))) '到着元名称
            DataTableCHG(4309, BCHG) = "01"
            DataTableCHG(4309, BCHG) = RSet(CStr(DataTable(4309, BCHG)), Len(DataTableCHG(4309, BCHG))) '到着先名称
            text = DataTableCHG(4308, BCHG) & ":" & DataTableCHG(4309, BCHG)
            DataTableCHG(4308, BCHG) = "012345678"
            DataTableCHG(4308, BCHG) = RSet(CStr(text), Len(DataTableCHG(4308, BCHG))) '2Bｽﾍ-ｽ指示
            DataTableCHG(4310, BCHG) = "01"
            DataTableCHG(4310, BCHG) = RSet(CStr(DataTable(4310, BCHG)), Len(DataTableCHG(4310, BCHG))) '中継元設備名称
            DataTableCHG(4311, BCHG) = "01"
            DataTableCHG(4311, BCHG) = RSet(CStr(DataTable(4311, BCHG)), Len(DataTableCHG(4311, BCHG))) '中継先設備名称
            text = DataTableCHG(4310, BCHG) & ":" & DataTableCHG(4311, BCHG)
            DataTableCHG(4310, BCHG) = "012345678"
            DataTableCHG(4310, BCHG) = RSet(CStr(text), Len(DataTableCHG(4310, BCHG))) '3Bｽﾍ-ｽ指示
            DataTableCHG(4312, BCHG) = "01"
            DataTableCHG(4312, BCHG) = RSet(CStr(DataTable(4312, BCHG)), Len(DataTableCHG(4312, BCHG))) '終端到着済知らせ
            DataTableCHG(4313, BCHG) = "01"
            DataTableCHG(4313, BCHG) = RSet(CStr(DataTable(4313, BCHG)), Len(DataTableCHG(4313, BCHG))) '終端到着済知らせ
            text = DataTableCHG(4312, BCHG) & ":" & DataTableCHG(4313, BCHG)
            DataTableCHG(4312, BCHG) = "012345678"
            ' This is the ninth line's last slot, at column 127, built from 4312 and 4313. Like
            ' every final slot, it ends the line at column 135.
            DataTableCHG(4312, BCHG) = RSet(CStr(text), Len(DataTableCHG(4312, BCHG))) '4Bｽﾍ-ｽ指示
            DataTableCHG(4339, BCHG) = "01"
            ' 4339 is the last cell formatted. After this assignment, every cell read by the nine
            ' PrintLine calls holds its final padded value. The odd pair halves, such as 4313,
            ' keep their own two-character values in DataTableCHG.
            DataTableCHG(4339, BCHG) = RSet(CStr(DataTable(4339, BCHG)), Len(DataTableCHG(4339, BCHG))) '外段/中段(第1表示面)
            ' Each PrintLine writes to file number 1, which the caller must already have open for
            ' output, and ends with a line break, so one call makes one report line. The columns
            ' (1-based) are fixed: 1–10, 11–12, 16–17, 18–26, 27–35, then six 9-wide slots
            ' starting at 82, 91, 100, 109, 118 and 127. Columns 13–15 and 36–81 are left as
            ' spaces. Every field width exactly fills the space up to the next TAB. TAB to a
            ' column the print position has already passed moves to that column on the next line.
            ' So widening any field without also moving the TAB after it splits one record across
            ' two lines.
            PrintLine(1, DataTableCHG(4170, BCHG), TAB(11), DataTableCHG(4171, BCHG), TAB(16), DataTableCHG(4331, BCHG), TAB(18), DataTableCHG(4172, BCHG), TAB(27), DataTableCHG(4173, BCHG), TAB(82), DataTableCHG(4174, BCHG), TAB(91), DataTableCHG(4176, BCHG), TAB(100), DataTableCHG(4178, BCHG), TAB(109), DataTableCHG(4180, BCHG), TAB(118), DataTableCHG(4182, BCHG), TAB(127), DataTableCHG(4184, BCHG))
            ' Line n of the group prints base 4170 + 16(n−1) at column 1 and cell 4330 + n at
            ' column 16. Here n = 2, so the base is 4186 and the cell is 4332. The odd partners
            ' 4191 to 4201 reach the file only through the joined text held in the even cells.
            PrintLine(1, DataTableCHG(4186, BCHG), TAB(11), DataTableCHG(4187, BCHG), TAB(16), DataTableCHG(4332, BCHG), TAB(18), DataTableCHG(4188, BCHG), TAB(27), DataTableCHG(4189, BCHG), TAB(82), DataTableCHG(4190, BCHG), TAB(91), DataTableCHG(4192, BCHG), TAB(100), DataTableCHG(4194, BCHG), TAB(109), DataTableCHG(4196, BCHG), TAB(118), DataTableCHG(4198, BCHG), TAB(127), DataTableCHG(4200, BCHG))
            ' The third line uses base 4202 and cell 4333. If any PrintLine raises an exception,
            ' for example because file number 1 is not open, every cell has already been
            ' reformatted and the earlier lines are already written. The file can then hold fewer
            ' than nine lines for this record.
            PrintLine(1, DataTableCHG(4202, BCHG), TAB(11), DataTableCHG(4203, BCHG), TAB(16), DataTableCHG(4333, BCHG), TAB(18), DataTableCHG(4204, BCHG), TAB(27), DataTableCHG(4205, BCHG), TAB(82), DataTableCHG(4206, BCHG), TAB(91), DataTableCHG(4208, BCHG), TAB(100), DataTableCHG(4210, BCHG), TAB(109), DataTableCHG(4212, BCHG), TAB(118), DataTableCHG(4214, BCHG), TAB(127), DataTableCHG(4216, BCHG))
            ' The fourth line uses base 4218 and cell 4334. Its six slots are 4222 to 4232 in
            ' steps of two.
            PrintLine(1, DataTableCHG(4218, BCHG), TAB(11), DataTableCHG(4219, BCHG), TAB(16), DataTableCHG(4334, BCHG), TAB(18), DataTableCHG(4220, BCHG), TAB(27), DataTableCHG(4221, BCHG), TAB(82), DataTableCHG(4222, BCHG), TAB(91), DataTableCHG(4224, BCHG), TAB(100), DataTableCHG(4226, BCHG), TAB(109), DataTableCHG(4228, BCHG), TAB(118), DataTableCHG(4230, BCHG), TAB(127), DataTableCHG(4232, BCHG))
            ' The fifth line uses base 4234 and cell 4335. Its six slots are 4238 to 4248 in steps
            ' of two.
            PrintLine(1, DataTableCHG(4234, BCHG), TAB(11), DataTableCHG(4235, BCHG), TAB(16), DataTableCHG(4335, BCHG), TAB(18), DataTableCHG(4236, BCHG), TAB(27), DataTableCHG(4237, BCHG), TAB(82), DataTableCHG(4238, BCHG), TAB(91), DataTableCHG(4240, BCHG), TAB(100), DataTableCHG(4242, BCHG), TAB(109), DataTableCHG(4244, BCHG), TAB(118), DataTableCHG(4246, BCHG), TAB(127), DataTableCHG(4248, BCHG))
            ' The sixth line uses base 4250 and cell 4336. Its six slots are 4254 to 4264 in steps
            ' of two.
            PrintLine(1, DataTableCHG(4250, BCHG), TAB(11), DataTableCHG(4251, BCHG), TAB(16), DataTableCHG(4336, BCHG), TAB(18), DataTableCHG(4252, BCHG), TAB(27), DataTableCHG(4253, BCHG), TAB(82), DataTableCHG(4254, BCHG), TAB(91), DataTableCHG(4256, BCHG), TAB(100), DataTableCHG(4258, BCHG), TAB(109), DataTableCHG(4260, BCHG), TAB(118), DataTableCHG(4262, BCHG), TAB(127), DataTableCHG(4264, BCHG))
            ' The seventh line uses base 4266 and cell 4337. Its six slots are 4270 to 4280 in
            ' steps of two.
            PrintLine(1, DataTableCHG(4266, BCHG), TAB(11), DataTableCHG(4267, BCHG), TAB(16), DataTableCHG(4337, BCHG), TAB(18), DataTableCHG(4268, BCHG), TAB(27), DataTableCHG(4269, BCHG), TAB(82), DataTableCHG(4270, BCHG), TAB(91), DataTableCHG(4272, BCHG), TAB(100), DataTableCHG(4274, BCHG), TAB(109), DataTableCHG(4276, BCHG), TAB(118), DataTableCHG(4278, BCHG), TAB(127), DataTableCHG(4280, BCHG))
            ' The eighth line uses base 4282 and cell 4338. Its six slots are 4286 to 4296 in
            ' steps of two.
            PrintLine(1, DataTableCHG(4282, BCHG), TAB(11), DataTableCHG(4283, BCHG), TAB(16), DataTableCHG(4338, BCHG), TAB(18), DataTableCHG(4284, BCHG), TAB(27), DataTableCHG(4285, BCHG), TAB(82), DataTableCHG(4286, BCHG), TAB(91), DataTableCHG(4288, BCHG), TAB(100), DataTableCHG(4290, BCHG), TAB(109), DataTableCHG(4292, BCHG), TAB(118), DataTableCHG(4294, BCHG), TAB(127), DataTableCHG(4296, BCHG))
            ' Last of the nine lines. The row order in the file follows the order of these calls.
            PrintLine(1, DataTableCHG(4298, BCHG), TAB(11), DataTableCHG(4299, BCHG), TAB(16), DataTableCHG(4339, BCHG), TAB(18), DataTableCHG(4300, BCHG), TAB(27), DataTableCHG(4301, BCHG), TAB(82), DataTableCHG(4302, BCHG), TAB(91), DataTableCHG(4304, BCHG), TAB(100), DataTableCHG(4306, BCHG), TAB(109), DataTableCHG(4308, BCHG), TAB(118), DataTableCHG(4310, BCHG), TAB(127), DataTableCHG(4312, BCHG))
        End If

    End Sub

End Module
