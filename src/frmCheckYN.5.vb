' Writes a fixed-column text block for one record to the file opened as number 1. The number of
' lines is chosen by the text held in DataTable(1097, BCHG). Each cell is read from DataTable,
' right-aligned to a fixed width and stored back into the same slot of DataTableCHG, and only then
' are those DataTableCHG slots printed, five to a line. In every branch the first four lines come
' from slots 620 to 639, and the rest come from consecutive five-slot rows starting at 1262. The
' branches differ only in how far that second run reaches. BCHG must be set and file 1 open before
' the call, since both are used without checks.
Partial Class frmCheckYN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Formats and prints nine to twelve lines, and the number of lines written equals the selector
    ''' value. For example, "11" gives the four fixed lines plus seven rows from the run (1262 to
    ''' 1296). Any other value, including empty text, falls through every ElseIf, writes nothing and
    ''' leaves DataTableCHG untouched. Within a branch every field is rebuilt before the first
    ''' PrintLine, so an error while formatting stops the method before any of that branch's lines
    ''' reach the file.
    ''' </summary>
    Public Sub Hozon13A()
        ' Compares the selector text with "9". The four branches share the same handling of 620 to
        ' 639 and each adds one more five-slot row from the run: "9" ends at 1286, "10" at 1291,
        ' "11" at 1296 and "12" at 1301.
        If ((DataTable(1097, BCHG)) = "9") Then

            ' The literal is a width template, and only its length of 10 matters. The next line
            ' reads Len of this slot before overwriting it with the padded value. Without this
            ' assignment the width would depend on whatever the slot happened to hold before.
            DataTableCHG(620, BCHG) = "0123456789"
            ' RSet right-aligns the DataTable text in a string of exactly this width, padding on
            ' the left with spaces, so "4521" becomes six spaces followed by "4521". Text longer
            ' than ten characters is cut to ten. DataTable is only read, so it keeps the raw value
            ' while DataTableCHG holds the printable one.
            DataTableCHG(620, BCHG) = RSet(DataTable(620, BCHG), Len(DataTableCHG(620, BCHG)))

            ' Two-character template for the second field of the row. A one-character value such
            ' as "7" becomes " 7", so after TAB(11) it still ends at column 12.
            DataTableCHG(621, BCHG) = "01"
            DataTableCHG(621, BCHG) = RSet(DataTable(621, BCHG), Len(DataTableCHG(621, BCHG)))

            ' Also two wide. Printed at TAB(16), it fills columns 16 and 17 and ends exactly where
            ' the fourth field starts at TAB(18), leaving no gap between them.
            DataTableCHG(622, BCHG) = "01"
            DataTableCHG(622, BCHG) = RSet(DataTable(622, BCHG), Len(DataTableCHG(622, BCHG)))

            ' Nine-character template for the fourth field. Printed from column 18, it fills
            ' columns 18 to 26, well short of column 72, so TAB fills the space between with
            ' blanks.
            DataTableCHG(623, BCHG) = "012345678"
            DataTableCHG(623, BCHG) = RSet(DataTable(623, BCHG), Len(DataTableCHG(623, BCHG)))

            ' The fifth field is also nine wide and is printed at TAB(72), so it occupies columns
            ' 72 to 80 and every formatted line ends at column 80.
            DataTableCHG(624, BCHG) = "012345678"
            DataTableCHG(624, BCHG) = RSet(DataTable(624, BCHG), Len(DataTableCHG(624, BCHG)))

            ' Second row of the fixed block. Slots 625 to 629 repeat the 10, 2, 2, 9, 9 widths of
            ' 620 to 624, and the fixed block is consumed in groups of five consecutive slots, one
            ' group per printed line.
            DataTableCHG(625, BCHG) = "0123456789"
            DataTableCHG(625, BCHG) = RSet(DataTable(625, BCHG), Len(DataTableCHG(625, BCHG)))

            DataTableCHG(626, BCHG) = "01"
            DataTableCHG(626, BCHG) = RSet(DataTable(626, BCHG), Len(DataTableCHG(626, BCHG)))

            DataTableCHG(627, BCHG) = "01"
            DataTableCHG(627, BCHG) = RSet(DataTable(627, BCHG), Len(DataTableCHG(627, BCHG)))

            DataTableCHG(628, BCHG) = "012345678"
            DataTableCHG(628, BCHG) = RSet(DataTable(628, BCHG), Len(DataTableCHG(628, BCHG)))

            DataTableCHG(629, BCHG) = "012345678"
            DataTableCHG(629, BCHG) = RSet(DataTable(629, BCHG), Len(DataTableCHG(629, BCHG)))

            ' Third row, slots 630 to 634. Keeping the five widths identical across rows is what
            ' lets every PrintLine below use the same TAB stops.
            DataTableCHG(630, BCHG) = "0123456789"
            DataTableCHG(630, BCHG) = RSet(DataTable(630, BCHG), Len(DataTableCHG(630, BCHG)))

            DataTableCHG(631, BCHG) = "01"
            DataTableCHG(631, BCHG) = RSet(DataTable(631, BCHG), Len(DataTableCHG(631, BCHG)))

            DataTableCHG(632, BCHG) = "01"
            DataTableCHG(632, BCHG) = RSet(DataTable(632, BCHG), Len(DataTableCHG(632, BCHG)))

            DataTableCHG(633, BCHG) = "012345678"
            DataTableCHG(633, BCHG) = RSet(DataTable(633, BCHG), Len(DataTableCHG(633, BCHG)))

            DataTableCHG(634, BCHG) = "012345678"
            DataTableCHG(634, BCHG) = RSet(DataTable(634, BCHG), Len(DataTableCHG(634, BCHG)))


            ' Fourth and last row of the fixed block (635 to 639). After it the slot numbers jump
            ' to 1262, and slots 640 to 1261 are neither read nor written by this method.
            DataTableCHG(635, BCHG) = "0123456789"
            DataTableCHG(635, BCHG) = RSet(DataTable(635, BCHG), Len(DataTableCHG(635, BCHG)))

            DataTableCHG(636, BCHG) = "01"
            DataTableCHG(636, BCHG) = RSet(DataTable(636, BCHG), Len(DataTableCHG(636, BCHG)))

            DataTableCHG(637, BCHG) = "01"
            DataTableCHG(637, BCHG) = RSet(DataTable(637, BCHG), Len(DataTableCHG(637, BCHG)))

            DataTableCHG(638, BCHG) = "012345678"
            DataTableCHG(638, BCHG) = RSet(DataTable(638, BCHG), Len(DataTableCHG(638, BCHG)))

            DataTableCHG(639, BCHG) = "012345678"
            DataTableCHG(639, BCHG) = RSet(DataTable(639, BCHG), Len(DataTableCHG(639, BCHG)))


            ' Start of the variable run, where 1262 to 1266 form the first row after the fixed
            ' block. In this branch the run covers five rows, ending at 1286.
            DataTableCHG(1262, BCHG) = "0123456789"
            DataTableCHG(1262, BCHG) = RSet(DataTable(1262, BCHG), Len(DataTableCHG(1262, BCHG)))

            DataTableCHG(1263, BCHG) = "01"
            DataTableCHG(1263, BCHG) = RSet(DataTable(1263, BCHG), Len(DataTableCHG(1263, BCHG)))

            DataTableCHG(1264, BCHG) = "01"
            DataTableCHG(1264, BCHG) = RSet(DataTable(1264, BCHG), Len(DataTableCHG(1264, BCHG)))

            DataTableCHG(1265, BCHG) = "012345678"
            DataTableCHG(1265, BCHG) = RSet(DataTable(1265, BCHG), Len(DataTableCHG(1265, BCHG)))

            DataTableCHG(1266, BCHG) = "012345678"
            DataTableCHG(1266, BCHG) = RSet(DataTable(1266, BCHG), Len(DataTableCHG(1266, BCHG)))


            ' Each run row begins at 1262 + 5k, so the row with index k (counting from zero) uses
            ' slots 1262+5k to 1266+5k. This row is k = 1: 1267 to 1271.
            DataTableCHG(1267, BCHG) = "0123456789"
            DataTableCHG(1267, BCHG) = RSet(DataTable(1267, BCHG), Len(DataTableCHG(1267, BCHG)))

            DataTableCHG(1268, BCHG) = "01"
            DataTableCHG(1268, BCHG) = RSet(DataTable(1268, BCHG), Len(DataTableCHG(1268, BCHG)))

            DataTableCHG(1269, BCHG) = "01"
            DataTableCHG(1269, BCHG) = RSet(DataTable(1269, BCHG), Len(DataTableCHG(1269, BCHG)))

            DataTableCHG(1270, BCHG) = "012345678"
            DataTableCHG(1270, BCHG) = RSet(DataTable(1270, BCHG), Len(DataTableCHG(1270, BCHG)))

            DataTableCHG(1271, BCHG) = "012345678"
            DataTableCHG(1271, BCHG) = RSet(DataTable(1271, BCHG), Len(DataTableCHG(1271, BCHG)))


            ' Row k = 2: 1262 + 10 = 1272 through 1276, with the same five widths as every other
            ' row.
            DataTableCHG(1272, BCHG) = "0123456789"
            DataTableCHG(1272, BCHG) = RSet(DataTable(1272, BCHG), Len(DataTableCHG(1272, BCHG)))

            DataTableCHG(1273, BCHG) = "01"
            DataTableCHG(1273, BCHG) = RSet(DataTable(1273, BCHG), Len(DataTableCHG(1273, BCHG)))

            DataTableCHG(1274, BCHG) = "01"
            DataTableCHG(1274, BCHG) = RSet(DataTable(1274, BCHG), Len(DataTableCHG(1274, BCHG)))

            DataTableCHG(1275, BCHG) = "012345678"
            DataTableCHG(1275, BCHG) = RSet(DataTable(1275, BCHG), Len(DataTableCHG(1275, BCHG)))

            DataTableCHG(1276, BCHG) = "012345678"
            DataTableCHG(1276, BCHG) = RSet(DataTable(1276, BCHG), Len(DataTableCHG(1276, BCHG)))

            ' Row k = 3: 1277 through 1281.
            DataTableCHG(1277, BCHG) = "0123456789"
            DataTableCHG(1277, BCHG) = RSet(DataTable(1277, BCHG), Len(DataTableCHG(1277, BCHG)))

            DataTableCHG(1278, BCHG) = "01"
            DataTableCHG(1278, BCHG) = RSet(DataTable(1278, BCHG), Len(DataTableCHG(1278, BCHG)))

            DataTableCHG(1279, BCHG) = "01"
            DataTableCHG(1279, BCHG) = RSet(DataTable(1279, BCHG), Len(DataTableCHG(1279, BCHG)))

            DataTableCHG(1280, BCHG) = "012345678"
            DataTableCHG(1280, BCHG) = RSet(DataTable(1280, BCHG), Len(DataTableCHG(1280, BCHG)))

            DataTableCHG(1281, BCHG) = "012345678"
            DataTableCHG(1281, BCHG) = RSet(DataTable(1281, BCHG), Len(DataTableCHG(1281, BCHG)))


            ' Row k = 4: 1282 through 1286, the last row formatted when the selector is "9". The
            ' four fixed rows plus these five give the nine lines printed below.
            DataTableCHG(1282, BCHG) = "0123456789"
            DataTableCHG(1282, BCHG) = RSet(DataTable(1282, BCHG), Len(DataTableCHG(1282, BCHG)))

            DataTableCHG(1283, BCHG) = "01"
            DataTableCHG(1283, BCHG) = RSet(DataTable(1283, BCHG), Len(DataTableCHG(1283, BCHG)))

            DataTableCHG(1284, BCHG) = "01"
            DataTableCHG(1284, BCHG) = RSet(DataTable(1284, BCHG), Len(DataTableCHG(1284, BCHG)))

            DataTableCHG(1285, BCHG) = "012345678"
            DataTableCHG(1285, BCHG) = RSet(DataTable(1285, BCHG), Len(DataTableCHG(1285, BCHG)))

            DataTableCHG(1286, BCHG) = "012345678"
            DataTableCHG(1286, BCHG) = RSet(DataTable(1286, BCHG), Len(DataTableCHG(1286, BCHG)))

            ' Writes to file number 1 through the Visual Basic file functions, so a file must
            ' already be open under that number. For example, a 10-wide value fills columns 1 to
            ' 10 and TAB(11) places the 2-wide field at 11–12. TAB(16) then places the next at
            ' 16–17, TAB(18) the 9-wide field at 18–26 and TAB(72) the last at 72–80, after which
            ' PrintLine ends the line.
            PrintLine(1, DataTableCHG(620, BCHG), TAB(11), DataTableCHG(621, BCHG), TAB(16), DataTableCHG(622, BCHG), TAB(18), DataTableCHG(623, BCHG), TAB(72), DataTableCHG(624, BCHG))
            ' TAB moves to the next line when the print position is already past the requested
            ' column, so the templates must not grow. An 11-wide first field, for example, would
            ' end at column 11, leave the position at 12, and push the second field onto a new
            ' line.
            PrintLine(1, DataTableCHG(625, BCHG), TAB(11), DataTableCHG(626, BCHG), TAB(16), DataTableCHG(627, BCHG), TAB(18), DataTableCHG(628, BCHG), TAB(72), DataTableCHG(629, BCHG))
            ' Lines are written in the order of these calls, so the file rows follow the slot
            ' order 620, 625, 630, 635.
            PrintLine(1, DataTableCHG(630, BCHG), TAB(11), DataTableCHG(631, BCHG), TAB(16), DataTableCHG(632, BCHG), TAB(18), DataTableCHG(633, BCHG), TAB(72), DataTableCHG(634, BCHG))
            PrintLine(1, DataTableCHG(635, BCHG), TAB(11), DataTableCHG(636, BCHG), TAB(16), DataTableCHG(637, BCHG), TAB(18), DataTableCHG(638, BCHG), TAB(72), DataTableCHG(639, BCHG))

            ' Lines from the variable run follow the four fixed lines in slot order, one call per
            ' five-slot row formatted above.
            PrintLine(1, DataTableCHG(1262, BCHG), TAB(11), DataTableCHG(1263, BCHG), TAB(16), DataTableCHG(1264, BCHG), TAB(18), DataTableCHG(1265, BCHG), TAB(72), DataTableCHG(1266, BCHG))
            PrintLine(1, DataTableCHG(1267, BCHG), TAB(11), DataTableCHG(1268, BCHG), TAB(16), DataTableCHG(1269, BCHG), TAB(18), DataTableCHG(1270, BCHG), TAB(72), DataTableCHG(1271, BCHG))
            PrintLine(1, DataTableCHG(1272, BCHG), TAB(11), DataTableCHG(1273, BCHG), TAB(16), DataTableCHG(1274, BCHG), TAB(18), DataTableCHG(1275, BCHG), TAB(72), DataTableCHG(1276, BCHG))
            PrintLine(1, DataTableCHG(1277, BCHG), TAB(11), DataTableCHG(1278, BCHG), TAB(16), DataTableCHG(1279, BCHG), TAB(18), DataTableCHG(1280, BCHG), TAB(72), DataTableCHG(1281, BCHG))
            ' Ninth and final line for "9". Each branch's PrintLine calls must match the rows it
            ' formatted, because a row printed without being formatted would show whatever
            ' DataTableCHG held from earlier.
            PrintLine(1, DataTableCHG(1282, BCHG), TAB(11), DataTableCHG(1283, BCHG), TAB(16), DataTableCHG(1284, BCHG), TAB(18), DataTableCHG(1285, BCHG), TAB(72), DataTableCHG(1286, BCHG))
        ElseIf ((DataTable(1097, BCHG)) = "10") Then
            ' Branch for "10". It repeats the formatting of 620 to 639 and 1262 to 1286 and adds
            ' one further row, 1287 to 1291, for ten lines in all.
            DataTableCHG(620, BCHG) = "0123456789"
            DataTableCHG(620, BCHG) = RSet(DataTable(620, BCHG), Len(DataTableCHG(620, BCHG)))

            DataTableCHG(621, BCHG) = "01"
            DataTableCHG(621, BCHG) = RSet(DataTable(621, BCHG), Len(DataTableCHG(621, BCHG)))

            DataTableCHG(622, BCHG) = "01"
            DataTableCHG(622, BCHG) = RSet(DataTable(622, BCHG), Len(DataTableCHG(622, BCHG)))

            DataTableCHG(623, BCHG) = "012345678"
            DataTableCHG(623, BCHG) = RSet(DataTable(623, BCHG), Len(DataTableCHG(623, BCHG)))

            DataTableCHG(624, BCHG) = "012345678"
            DataTableCHG(624, BCHG) = RSet(DataTable(624, BCHG), Len(DataTableCHG(624, BCHG)))

            DataTableCHG(625, BCHG) = "0123456789"
            DataTableCHG(625, BCHG) = RSet(DataTable(625, BCHG), Len(DataTableCHG(625, BCHG)))

            DataTableCHG(626, BCHG) = "01"
            DataTableCHG(626, BCHG) = RSet(DataTable(626, BCHG), Len(DataTableCHG(626, BCHG)))

            DataTableCHG(627, BCHG) = "01"
            DataTableCHG(627, BCHG) = RSet(DataTable(627, BCHG), Len(DataTableCHG(627, BCHG)))

            DataTableCHG(628, BCHG) = "012345678"
            DataTableCHG(628, BCHG) = RSet(DataTable(628, BCHG), Len(DataTableCHG(628, BCHG)))

            DataTableCHG(629, BCHG) = "012345678"
            DataTableCHG(629, BCHG) = RSet(DataTable(629, BCHG), Len(DataTableCHG(629, BCHG)))

            DataTableCHG(630, BCHG) = "0123456789"
            DataTableCHG(630, BCHG) = RSet(DataTable(630, BCHG), Len(DataTableCHG(630, BCHG)))

            DataTableCHG(631, BCHG) = "01"
            DataTableCHG(631, BCHG) = RSet(DataTable(631, BCHG), Len(DataTableCHG(631, BCHG)))

            DataTableCHG(632, BCHG) = "01"
            DataTableCHG(632, BCHG) = RSet(DataTable(632, BCHG), Len(DataTableCHG(632, BCHG)))

            DataTableCHG(633, BCHG) = "012345678"
            DataTableCHG(633, BCHG) = RSet(DataTable(633, BCHG), Len(DataTableCHG(633, BCHG)))

            DataTableCHG(634, BCHG) = "012345678"
            DataTableCHG(634, BCHG) = RSet(DataTable(634, BCHG), Len(DataTableCHG(634, BCHG)))


            DataTableCHG(635, BCHG) = "0123456789"
            DataTableCHG(635, BCHG) = RSet(DataTable(635, BCHG), Len(DataTableCHG(635, BCHG)))

            DataTableCHG(636, BCHG) = "01"
            DataTableCHG(636, BCHG) = RSet(DataTable(636, BCHG), Len(DataTableCHG(636, BCHG)))

            DataTableCHG(637, BCHG) = "01"
            DataTableCHG(637, BCHG) = RSet(DataTable(637, BCHG), Len(DataTableCHG(637, BCHG)))

            DataTableCHG(638, BCHG) = "012345678"
            DataTableCHG(638, BCHG) = RSet(DataTable(638, BCHG), Len(DataTableCHG(638, BCHG)))

            DataTableCHG(639, BCHG) = "012345678"
            DataTableCHG(639, BCHG) = RSet(DataTable(639, BCHG), Len(DataTableCHG(639, BCHG)))


            ' As in the "9" branch, the run rows are rebuilt inside this branch rather than
            ' shared. A change to a width or slot here has to be made in every branch to keep the
            ' outputs aligned.
            DataTableCHG(1262, BCHG) = "0123456789"
            DataTableCHG(1262, BCHG) = RSet(DataTable(1262, BCHG), Len(DataTableCHG(1262, BCHG)))

            DataTableCHG(1263, BCHG) = "01"
            DataTableCHG(1263, BCHG) = RSet(DataTable(1263, BCHG), Len(DataTableCHG(1263, BCHG)))

            DataTableCHG(1264, BCHG) = "01"
            DataTableCHG(1264, BCHG) = RSet(DataTable(1264, BCHG), Len(DataTableCHG(1264, BCHG)))

            DataTableCHG(1265, BCHG) = "012345678"
            DataTableCHG(1265, BCHG) = RSet(DataTable(1265, BCHG), Len(DataTableCHG(1265, BCHG)))

            DataTableCHG(1266, BCHG) = "012345678"
            DataTableCHG(1266, BCHG) = RSet(DataTable(1266, BCHG), Len(DataTableCHG(1266, BCHG)))


            DataTableCHG(1267, BCHG) = "0123456789"
            DataTableCHG(1267, BCHG) = RSet(DataTable(1267, BCHG), Len(DataTableCHG(1267, BCHG)))

            DataTableCHG(1268, BCHG) = "01"
            DataTableCHG(1268, BCHG) = RSet(DataTable(1268, BCHG), Len(DataTableCHG(1268, BCHG)))

            DataTableCHG(1269, BCHG) = "01"
            DataTableCHG(1269, BCHG) = RSet(DataTable(1269, BCHG), Len(DataTableCHG(1269, BCHG)))

            DataTableCHG(1270, BCHG) = "012345678"
            DataTableCHG(1270, BCHG) = RSet(DataTable(1270, BCHG), Len(DataTableCHG(1270, BCHG)))

            DataTableCHG(1271, BCHG) = "012345678"
            DataTableCHG(1271, BCHG) = RSet(DataTable(1271, BCHG), Len(DataTableCHG(1271, BCHG)))


            DataTableCHG(1272, BCHG) = "0123456789"
            DataTableCHG(1272, BCHG) = RSet(DataTable(1272, BCHG), Len(DataTableCHG(1272, BCHG)))

            DataTableCHG(1273, BCHG) = "01"
            DataTableCHG(1273, BCHG) = RSet(DataTable(1273, BCHG), Len(DataTableCHG(1273, BCHG)))

            DataTableCHG(1274, BCHG) = "01"
            DataTableCHG(1274, BCHG) = RSet(DataTable(1274, BCHG), Len(DataTableCHG(1274, BCHG)))

            DataTableCHG(1275, BCHG) = "012345678"
            DataTableCHG(1275, BCHG) = RSet(DataTable(1275, BCHG), Len(DataTableCHG(1275, BCHG)))

            DataTableCHG(1276, BCHG) = "012345678"
            DataTableCHG(1276, BCHG) = RSet(DataTable(1276, BCHG), Len(DataTableCHG(1276, BCHG)))

            DataTableCHG(1277, BCHG) = "0123456789"
            DataTableCHG(1277, BCHG) = RSet(DataTable(1277, BCHG), Len(DataTableCHG(1277, BCHG)))

            DataTableCHG(1278, BCHG) = "01"
            DataTableCHG(1278, BCHG) = RSet(DataTable(1278, BCHG), Len(DataTableCHG(1278, BCHG)))

            DataTableCHG(1279, BCHG) = "01"
            DataTableCHG(1279, BCHG) = RSet(DataTable(1279, BCHG), Len(DataTableCHG(1279, BCHG)))

            DataTableCHG(1280, BCHG) = "012345678"
            DataTableCHG(1280, BCHG) = RSet(DataTable(1280, BCHG), Len(DataTableCHG(1280, BCHG)))

            DataTableCHG(1281, BCHG) = "012345678"
            DataTableCHG(1281, BCHG) = RSet(DataTable(1281, BCHG), Len(DataTableCHG(1281, BCHG)))

            DataTableCHG(1282, BCHG) = "0123456789"
            DataTableCHG(1282, BCHG) = RSet(DataTable(1282, BCHG), Len(DataTableCHG(1282, BCHG)))

            DataTableCHG(1283, BCHG) = "01"
            DataTableCHG(1283, BCHG) = RSet(DataTable(1283, BCHG), Len(DataTableCHG(1283, BCHG)))

            DataTableCHG(1284, BCHG) = "01"
            DataTableCHG(1284, BCHG) = RSet(DataTable(1284, BCHG), Len(DataTableCHG(1284, BCHG)))

            DataTableCHG(1285, BCHG) = "012345678"
            DataTableCHG(1285, BCHG) = RSet(DataTable(1285, BCHG), Len(DataTableCHG(1285, BCHG)))

            DataTableCHG(1286, BCHG) = "012345678"
            DataTableCHG(1286, BCHG) = RSet(DataTable(1286, BCHG), Len(DataTableCHG(1286, BCHG)))


            ' The extra row for this branch, k = 5: 1262 + 25 = 1287 through 1291.
            DataTableCHG(1287, BCHG) = "0123456789"
            DataTableCHG(1287, BCHG) = RSet(DataTable(1287, BCHG), Len(DataTableCHG(1287, BCHG)))

            DataTableCHG(1288, BCHG) = "01"
            DataTableCHG(1288, BCHG) = RSet(DataTable(1288, BCHG), Len(DataTableCHG(1288, BCHG)))

            DataTableCHG(1289, BCHG) = "01"
            DataTableCHG(1289, BCHG) = RSet(DataTable(1289, BCHG), Len(DataTableCHG(1289, BCHG)))

            DataTableCHG(1290, BCHG) = "012345678"
            DataTableCHG(1290, BCHG) = RSet(DataTable(1290, BCHG), Len(DataTableCHG(1290, BCHG)))

            DataTableCHG(1291, BCHG) = "012345678"
            DataTableCHG(1291, BCHG) = RSet(DataTable(1291, BCHG), Len(DataTableCHG(1291, BCHG)))

            ' Prints the same four fixed lines with the same TAB stops as the "9" branch, so the
            ' first four lines of the block look identical whatever the selector.
            PrintLine(1, DataTableCHG(620, BCHG), TAB(11), DataTableCHG(621, BCHG), TAB(16), DataTableCHG(622, BCHG), TAB(18), DataTableCHG(623, BCHG), TAB(72), DataTableCHG(624, BCHG))
            PrintLine(1, DataTableCHG(625, BCHG), TAB(11), DataTableCHG(626, BCHG), TAB(16), DataTableCHG(627, BCHG), TAB(18), DataTableCHG(628, BCHG), TAB(72), DataTableCHG(629, BCHG))
            PrintLine(1, DataTableCHG(630, BCHG), TAB(11), DataTableCHG(631, BCHG), TAB(16), DataTableCHG(632, BCHG), TAB(18), DataTableCHG(633, BCHG), TAB(72), DataTableCHG(634, BCHG))
            PrintLine(1, DataTableCHG(635, BCHG), TAB(11), DataTableCHG(636, BCHG), TAB(16), DataTableCHG(637, BCHG), TAB(18), DataTableCHG(638, BCHG), TAB(72), DataTableCHG(639, BCHG))

            PrintLine(1, DataTableCHG(1262, BCHG), TAB(11), DataTableCHG(1263, BCHG), TAB(16), DataTableCHG(1264, BCHG), TAB(18), DataTableCHG(1265, BCHG), TAB(72), DataTableCHG(1266, BCHG))
            PrintLine(1, DataTableCHG(1267, BCHG), TAB(11), DataTableCHG(1268, BCHG), TAB(16), DataTableCHG(1269, BCHG), TAB(18), DataTableCHG(1270, BCHG), TAB(72), DataTableCHG(1271, BCHG))
            PrintLine(1, DataTableCHG(1272, BCHG), TAB(11), DataTableCHG(1273, BCHG), TAB(16), DataTableCHG(1274, BCHG), TAB(18), DataTableCHG(1275, BCHG), TAB(72), DataTableCHG(1276, BCHG))
            PrintLine(1, DataTableCHG(1277, BCHG), TAB(11), DataTableCHG(1278, BCHG), TAB(16), DataTableCHG(1279, BCHG), TAB(18), DataTableCHG(1280, BCHG), TAB(72), DataTableCHG(1281, BCHG))
            PrintLine(1, DataTableCHG(1282, BCHG), TAB(11), DataTableCHG(1283, BCHG), TAB(16), DataTableCHG(1284, BCHG), TAB(18), DataTableCHG(1285, BCHG), TAB(72), DataTableCHG(1286, BCHG))
            ' Tenth line, taken from the row that only this branch and the two after it format.
            PrintLine(1, DataTableCHG(1287, BCHG), TAB(11), DataTableCHG(1288, BCHG), TAB(16), DataTableCHG(1289, BCHG), TAB(18), DataTableCHG(1290, BCHG), TAB(72), DataTableCHG(1291, BCHG))
        ElseIf ((DataTable(1097, BCHG)) = "11") Then
            ' Branch for "11". It formats the same rows as "10" plus 1292 to 1296, giving eleven
            ' lines.
            DataTableCHG(620, BCHG) = "0123456789"
            DataTableCHG(620, BCHG) = RSet(DataTable(620, BCHG), Len(DataTableCHG(620, BCHG)))

            DataTableCHG(621, BCHG) = "01"
            DataTableCHG(621, BCHG) = RSet(DataTable(621, BCHG), Len(DataTableCHG(621, BCHG)))

            DataTableCHG(622, BCHG) = "01"
            DataTableCHG(622, BCHG) = RSet(DataTable(622, BCHG), Len(DataTableCHG(622, BCHG)))

            DataTableCHG(623, BCHG) = "012345678"
            DataTableCHG(623, BCHG) = RSet(DataTable(623, BCHG), Len(DataTableCHG(623, BCHG)))

            DataTableCHG(624, BCHG) = "012345678"
            DataTableCHG(624, BCHG) = RSet(DataTable(624, BCHG), Len(DataTableCHG(624, BCHG)))

            DataTableCHG(625, BCHG) = "0123456789"
            DataTableCHG(625, BCHG) = RSet(DataTable(625, BCHG), Len(DataTableCHG(625, BCHG)))

            DataTableCHG(626, BCHG) = "01"
            DataTableCHG(626, BCHG) = RSet(DataTable(626, BCHG), Len(DataTableCHG(626, BCHG)))

            DataTableCHG(627, BCHG) = "01"
            DataTableCHG(627, BCHG) = RSet(DataTable(627, BCHG), Len(DataTableCHG(627, BCHG)))

            DataTableCHG(628, BCHG) = "012345678"
            DataTableCHG(628, BCHG) = RSet(DataTable(628, BCHG), Len(DataTableCHG(628, BCHG)))

            DataTableCHG(629, BCHG) = "012345678"
            DataTableCHG(629, BCHG) = RSet(DataTable(629, BCHG), Len(DataTableCHG(629, BCHG)))

            DataTableCHG(630, BCHG) = "0123456789"
            DataTableCHG(630, BCHG) = RSet(DataTable(630, BCHG), Len(DataTableCHG(630, BCHG)))

            DataTableCHG(631, BCHG) = "01"
            DataTableCHG(631, BCHG) = RSet(DataTable(631, BCHG), Len(DataTableCHG(631, BCHG)))

            DataTableCHG(632, BCHG) = "01"
            DataTableCHG(632, BCHG) = RSet(DataTable(632, BCHG), Len(DataTableCHG(632, BCHG)))

            DataTableCHG(633, BCHG) = "012345678"
            DataTableCHG(633, BCHG) = RSet(DataTable(633, BCHG), Len(DataTableCHG(633, BCHG)))

            DataTableCHG(634, BCHG) = "012345678"
            DataTableCHG(634, BCHG) = RSet(DataTable(634, BCHG), Len(DataTableCHG(634, BCHG)))


            DataTableCHG(635, BCHG) = "0123456789"
            DataTableCHG(635, BCHG) = RSet(DataTable(635, BCHG), Len(DataTableCHG(635, BCHG)))

            DataTableCHG(636, BCHG) = "01"
            DataTableCHG(636, BCHG) = RSet(DataTable(636, BCHG), Len(DataTableCHG(636, BCHG)))

            DataTableCHG(637, BCHG) = "01"
            DataTableCHG(637, BCHG) = RSet(DataTable(637, BCHG), Len(DataTableCHG(637, BCHG)))

            DataTableCHG(638, BCHG) = "012345678"
            DataTableCHG(638, BCHG) = RSet(DataTable(638, BCHG), Len(DataTableCHG(638, BCHG)))

            DataTableCHG(639, BCHG) = "012345678"
            DataTableCHG(639, BCHG) = RSet(DataTable(639, BCHG), Len(DataTableCHG(639, BCHG)))


            ' The run again starts at 1262 with the 10, 2, 2, 9, 9 widths, so every run line
            ' shares its column layout with the fixed lines.
            DataTableCHG(1262, BCHG) = "0123456789"
            DataTableCHG(1262, BCHG) = RSet(DataTable(1262, BCHG), Len(DataTableCHG(1262, BCHG)))

            DataTableCHG(1263, BCHG) = "01"
            DataTableCHG(1263, BCHG) = RSet(DataTable(1263, BCHG), Len(DataTableCHG(1263, BCHG)))

            DataTableCHG(1264, BCHG) = "01"
            DataTableCHG(1264, BCHG) = RSet(DataTable(1264, BCHG), Len(DataTableCHG(1264, BCHG)))

            DataTableCHG(1265, BCHG) = "012345678"
            DataTableCHG(1265, BCHG) = RSet(DataTable(1265, BCHG), Len(DataTableCHG(1265, BCHG)))

            DataTableCHG(1266, BCHG) = "012345678"
            DataTableCHG(1266, BCHG) = RSet(DataTable(1266, BCHG), Len(DataTableCHG(1266, BCHG)))


            DataTableCHG(1267, BCHG) = "0123456789"
            DataTableCHG(1267, BCHG) = RSet(DataTable(1267, BCHG), Len(DataTableCHG(1267, BCHG)))

            DataTableCHG(1268, BCHG) = "01"
            DataTableCHG(1268, BCHG) = RSet(DataTable(1268, BCHG), Len(DataTableCHG(1268, BCHG)))

            DataTableCHG(1269, BCHG) = "01"
            DataTableCHG(1269, BCHG) = RSet(DataTable(1269, BCHG), Len(DataTableCHG(1269, BCHG)))

            DataTableCHG(1270, BCHG) = "012345678"
            DataTableCHG(1270, BCHG) = RSet(DataTable(1270, BCHG), Len(DataTableCHG(1270, BCHG)))

            DataTableCHG(1271, BCHG) = "012345678"
            DataTableCHG(1271, BCHG) = RSet(DataTable(1271, BCHG), Len(DataTableCHG(1271, BCHG)))


            DataTableCHG(1272, BCHG) = "0123456789"
            DataTableCHG(1272, BCHG) = RSet(DataTable(1272, BCHG), Len(DataTableCHG(1272, BCHG)))

            DataTableCHG(1273, BCHG) = "01"
            DataTableCHG(1273, BCHG) = RSet(DataTable(1273, BCHG), Len(DataTableCHG(1273, BCHG)))

            DataTableCHG(1274, BCHG) = "01"
            DataTableCHG(1274, BCHG) = RSet(DataTable(1274, BCHG), Len(DataTableCHG(1274, BCHG)))

            DataTableCHG(1275, BCHG) = "012345678"
            DataTableCHG(1275, BCHG) = RSet(DataTable(1275, BCHG), Len(DataTableCHG(1275, BCHG)))

            DataTableCHG(1276, BCHG) = "012345678"
            DataTableCHG(1276, BCHG) = RSet(DataTable(1276, BCHG), Len(DataTableCHG(1276, BCHG)))

            DataTableCHG(1277, BCHG) = "0123456789"
            DataTableCHG(1277, BCHG) = RSet(DataTable(1277, BCHG), Len(DataTableCHG(1277, BCHG)))

            DataTableCHG(1278, BCHG) = "01"
            DataTableCHG(1278, BCHG) = RSet(DataTable(1278, BCHG), Len(DataTableCHG(1278, BCHG)))

            DataTableCHG(1279, BCHG) = "01"
            DataTableCHG(1279, BCHG) = RSet(DataTable(1279, BCHG), Len(DataTableCHG(1279, BCHG)))

            DataTableCHG(1280, BCHG) = "012345678"
            DataTableCHG(1280, BCHG) = RSet(DataTable(1280, BCHG), Len(DataTableCHG(1280, BCHG)))

            DataTableCHG(1281, BCHG) = "012345678"
            DataTableCHG(1281, BCHG) = RSet(DataTable(1281, BCHG), Len(DataTableCHG(1281, BCHG)))

            DataTableCHG(1282, BCHG) = "0123456789"
            DataTableCHG(1282, BCHG) = RSet(DataTable(1282, BCHG), Len(DataTableCHG(1282, BCHG)))

            DataTableCHG(1283, BCHG) = "01"
            DataTableCHG(1283, BCHG) = RSet(DataTable(1283, BCHG), Len(DataTableCHG(1283, BCHG)))

            DataTableCHG(1284, BCHG) = "01"
            DataTableCHG(1284, BCHG) = RSet(DataTable(1284, BCHG), Len(DataTableCHG(1284, BCHG)))

            DataTableCHG(1285, BCHG) = "012345678"
            DataTableCHG(1285, BCHG) = RSet(DataTable(1285, BCHG), Len(DataTableCHG(1285, BCHG)))

            DataTableCHG(1286, BCHG) = "012345678"
            DataTableCHG(1286, BCHG) = RSet(DataTable(1286, BCHG), Len(DataTableCHG(1286, BCHG)))


            DataTableCHG(1287, BCHG) = "0123456789"
            DataTableCHG(1287, BCHG) = RSet(DataTable(1287, BCHG), Len(DataTableCHG(1287, BCHG)))

            DataTableCHG(1288, BCHG) = "01"
            DataTableCHG(1288, BCHG) = RSet(DataTable(1288, BCHG), Len(DataTableCHG(1288, BCHG)))

            DataTableCHG(1289, BCHG) = "01"
            DataTableCHG(1289, BCHG) = RSet(DataTable(1289, BCHG), Len(DataTableCHG(1289, BCHG)))

            DataTableCHG(1290, BCHG) = "012345678"
            DataTableCHG(1290, BCHG) = RSet(DataTable(1290, BCHG), Len(DataTableCHG(1290, BCHG)))

            DataTableCHG(1291, BCHG) = "012345678"
            DataTableCHG(1291, BCHG) = RSet(DataTable(1291, BCHG), Len(DataTableCHG(1291, BCHG)))

            ' Row k = 6: 1262 + 30 = 1292 through 1296, the row that distinguishes this branch
            ' from "10".
            DataTableCHG(1292, BCHG) = "0123456789"
            DataTableCHG(1292, BCHG) = RSet(DataTable(1292, BCHG), Len(DataTableCHG(1292, BCHG)))

            DataTableCHG(1293, BCHG) = "01"
            DataTableCHG(1293, BCHG) = RSet(DataTable(1293, BCHG), Len(DataTableCHG(1293, BCHG)))

            DataTableCHG(1294, BCHG) = "01"
            DataTableCHG(1294, BCHG) = RSet(DataTable(1294, BCHG), Len(DataTableCHG(1294, BCHG)))

            DataTableCHG(1295, BCHG) = "012345678"
            DataTableCHG(1295, BCHG) = RSet(DataTable(1295, BCHG), Len(DataTableCHG(1295, BCHG)))

            DataTableCHG(1296, BCHG) = "012345678"
            DataTableCHG(1296, BCHG) = RSet(DataTable(1296, BCHG), Len(DataTableCHG(1296, BCHG)))

            ' Eleven PrintLine calls follow: four for the fixed block and seven for the run from
            ' 1262 to 1296.
            PrintLine(1, DataTableCHG(620, BCHG), TAB(11), DataTableCHG(621, BCHG), TAB(16), DataTableCHG(622, BCHG), TAB(18), DataTableCHG(623, BCHG), TAB(72), DataTableCHG(624, BCHG))
            PrintLine(1, DataTableCHG(625, BCHG), TAB(11), DataTableCHG(626, BCHG), TAB(16), DataTableCHG(627, BCHG), TAB(18), DataTableCHG(628, BCHG), TAB(72), DataTableCHG(629, BCHG))
            PrintLine(1, DataTableCHG(630, BCHG), TAB(11), DataTableCHG(631, BCHG), TAB(16), DataTableCHG(632, BCHG), TAB(18), DataTableCHG(633, BCHG), TAB(72), DataTableCHG(634, BCHG))
            PrintLine(1, DataTableCHG(635, BCHG), TAB(11), DataTableCHG(636, BCHG), TAB(16), DataTableCHG(637, BCHG), TAB(18), DataTableCHG(638, BCHG), TAB(72), DataTableCHG(639, BCHG))

            PrintLine(1, DataTableCHG(1262, BCHG), TAB(11), DataTableCHG(1263, BCHG), TAB(16), DataTableCHG(1264, BCHG), TAB(18), DataTableCHG(1265, BCHG), TAB(72), DataTableCHG(1266, BCHG))
            PrintLine(1, DataTableCHG(1267, BCHG), TAB(11), DataTableCHG(1268, BCHG), TAB(16), DataTableCHG(1269, BCHG), TAB(18), DataTableCHG(1270, BCHG), TAB(72), DataTableCHG(1271, BCHG))
            PrintLine(1, DataTableCHG(1272, BCHG), TAB(11), DataTableCHG(1273, BCHG), TAB(16), DataTableCHG(1274, BCHG), TAB(18), DataTableCHG(1275, BCHG), TAB(72), DataTableCHG(1276, BCHG))
            PrintLine(1, DataTableCHG(1277, BCHG), TAB(11), DataTableCHG(1278, BCHG), TAB(16), DataTableCHG(1279, BCHG), TAB(18), DataTableCHG(1280, BCHG), TAB(72), DataTableCHG(1281, BCHG))
            PrintLine(1, DataTableCHG(1282, BCHG), TAB(11), DataTableCHG(1283, BCHG), TAB(16), DataTableCHG(1284, BCHG), TAB(18), DataTableCHG(1285, BCHG), TAB(72), DataTableCHG(1286, BCHG))
            PrintLine(1, DataTableCHG(1287, BCHG), TAB(11), DataTableCHG(1288, BCHG), TAB(16), DataTableCHG(1289, BCHG), TAB(18), DataTableCHG(1290, BCHG), TAB(72), DataTableCHG(1291, BCHG))
            ' Final line of this branch, printed from the row formatted just before the print
            ' calls began.
            PrintLine(1, DataTableCHG(1292, BCHG), TAB(11), DataTableCHG(1293, BCHG), TAB(16), DataTableCHG(1294, BCHG), TAB(18), DataTableCHG(1295, BCHG), TAB(72), DataTableCHG(1296, BCHG))
        ElseIf ((DataTable(1097, BCHG)) = "12") Then
            ' Branch for "12", the largest value handled. It formats everything from "11" plus
            ' 1297 to 1301, for twelve lines, and a value beyond "12" matches no branch and prints
            ' nothing.
            DataTableCHG(620, BCHG) = "0123456789"
            DataTableCHG(620, BCHG) = RSet(DataTable(620, BCHG), Len(DataTableCHG(620, BCHG)))

            DataTableCHG(621, BCHG) = "01"
            DataTableCHG(621, BCHG) = RSet(DataTable(621, BCHG), Len(DataTableCHG(621, BCHG)))

            DataTableCHG(622, BCHG) = "01"
            DataTableCHG(622, BCHG) = RSet(DataTable(622, BCHG), Len(DataTableCHG(622, BCHG)))

            DataTableCHG(623, BCHG) = "012345678"
            DataTableCHG(623, BCHG) = RSet(DataTable(623, BCHG), Len(DataTableCHG(623, BCHG)))

            DataTableCHG(624, BCHG) = "012345678"
            DataTableCHG(624, BCHG) = RSet(DataTable(624, BCHG), Len(DataTableCHG(624, BCHG)))

            DataTableCHG(625, BCHG) = "0123456789"
            DataTableCHG(625, BCHG) = RSet(DataTable(625, BCHG), Len(DataTableCHG(625, BCHG)))

            DataTableCHG(626, BCHG) = "01"
            DataTableCHG(626, BCHG) = RSet(DataTable(626, BCHG), Len(DataTableCHG(626, BCHG)))

            DataTableCHG(627, BCHG) = "01"
            DataTableCHG(627, BCHG) = RSet(DataTable(627, BCHG), Len(DataTableCHG(627, BCHG)))

            DataTableCHG(628, BCHG) = "012345678"
            DataTableCHG(628, BCHG) = RSet(DataTable(628, BCHG), Len(DataTableCHG(628, BCHG)))

            DataTableCHG(629, BCHG) = "012345678"
            DataTableCHG(629, BCHG) = RSet(DataTable(629, BCHG), Len(DataTableCHG(629, BCHG)))

            DataTableCHG(630, BCHG) = "0123456789"
            DataTableCHG(630, BCHG) = RSet(DataTable(630, BCHG), Len(DataTableCHG(630, BCHG)))

            DataTableCHG(631, BCHG) = "01"
            DataTableCHG(631, BCHG) = RSet(DataTable(631, BCHG), Len(DataTableCHG(631, BCHG)))

            DataTableCHG(632, BCHG) = "01"
            DataTableCHG(632, BCHG) = RSet(DataTable(632, BCHG), Len(DataTableCHG(632, BCHG)))

            DataTableCHG(633, BCHG) = "012345678"
            DataTableCHG(633, BCHG) = RSet(DataTable(633, BCHG), Len(DataTableCHG(633, BCHG)))

            DataTableCHG(634, BCHG) = "012345678"
            DataTableCHG(634, BCHG) = RSet(DataTable(634, BCHG), Len(DataTableCHG(634, BCHG)))


            DataTableCHG(635, BCHG) = "0123456789"
            DataTableCHG(635, BCHG) = RSet(DataTable(635, BCHG), Len(DataTableCHG(635, BCHG)))

            DataTableCHG(636, BCHG) = "01"
            DataTableCHG(636, BCHG) = RSet(DataTable(636, BCHG), Len(DataTableCHG(636, BCHG)))

            DataTableCHG(637, BCHG) = "01"
            DataTableCHG(637, BCHG) = RSet(DataTable(637, BCHG), Len(DataTableCHG(637, BCHG)))

            DataTableCHG(638, BCHG) = "012345678"
            DataTableCHG(638, BCHG) = RSet(DataTable(638, BCHG), Len(DataTableCHG(638, BCHG)))

            DataTableCHG(639, BCHG) = "012345678"
            DataTableCHG(639, BCHG) = RSet(DataTable(639, BCHG), Len(DataTableCHG(639, BCHG)))


            ' Same run layout as the other branches. Only the number of rows after 1286 changes
            ' from branch to branch.
            DataTableCHG(1262, BCHG) = "0123456789"
            DataTableCHG(1262, BCHG) = RSet(DataTable(1262, BCHG), Len(DataTableCHG(1262, BCHG)))

            DataTableCHG(1263, BCHG) = "01"
            DataTableCHG(1263, BCHG) = RSet(DataTable(1263, BCHG), Len(DataTableCHG(1263, BCHG)))

            DataTableCHG(1264, BCHG) = "01"
            DataTableCHG(1264, BCHG) = RSet(DataTable(1264, BCHG), Len(DataTableCHG(1264, BCHG)))

            DataTableCHG(1265, BCHG) = "012345678"
            DataTableCHG(1265, BCHG) = RSet(DataTable(1265, BCHG), Len(DataTableCHG(1265, BCHG)))

            DataTableCHG(1266, BCHG) = "012345678"
            DataTableCHG(1266, BCHG) = RSet(DataTable(1266, BCHG), Len(DataTableCHG(1266, BCHG)))


            DataTableCHG(1267, BCHG) = "0123456789"
            DataTableCHG(1267, BCHG) = RSet(DataTable(1267, BCHG), Len(DataTableCHG(1267, BCHG)))

            DataTableCHG(1268, BCHG) = "01"
            DataTableCHG(1268, BCHG) = RSet(DataTable(1268, BCHG), Len(DataTableCHG(1268, BCHG)))

            DataTableCHG(1269, BCHG) = "01"
            DataTableCHG(1269, BCHG) = RSet(DataTable(1269, BCHG), Len(DataTableCHG(1269, BCHG)))

            DataTableCHG(1270, BCHG) = "012345678"
            DataTableCHG(1270, BCHG) = RSet(DataTable(1270, BCHG), Len(DataTableCHG(1270, BCHG)))

            DataTableCHG(1271, BCHG) = "012345678"
            DataTableCHG(1271, BCHG) = RSet(DataTable(1271, BCHG), Len(DataTableCHG(1271, BCHG)))


            DataTableCHG(1272, BCHG) = "0123456789"
            DataTableCHG(1272, BCHG) = RSet(DataTable(1272, BCHG), Len(DataTableCHG(1272, BCHG)))

            DataTableCHG(1273, BCHG) = "01"
            DataTableCHG(1273, BCHG) = RSet(DataTable(1273, BCHG), Len(DataTableCHG(1273, BCHG)))

            DataTableCHG(1274, BCHG) = "01"
            DataTableCHG(1274, BCHG) = RSet(DataTable(1274, BCHG), Len(DataTableCHG(1274, BCHG)))

            DataTableCHG(1275, BCHG) = "012345678"
            DataTableCHG(1275, BCHG) = RSet(DataTable(1275, BCHG), Len(DataTableCHG(1275, BCHG)))

            DataTableCHG(1276, BCHG) = "012345678"
            DataTableCHG(1276, BCHG) = RSet(DataTable(1276, BCHG), Len(DataTableCHG(1276, BCHG)))

            DataTableCHG(1277, BCHG) = "0123456789"
            DataTableCHG(1277, BCHG) = RSet(DataTable(1277, BCHG), Len(DataTableCHG(1277, BCHG)))

            DataTableCHG(1278, BCHG) = "01"
            DataTableCHG(1278, BCHG) = RSet(DataTable(1278, BCHG), Len(DataTableCHG(1278, BCHG)))

            DataTableCHG(1279, BCHG) = "01"
            DataTableCHG(1279, BCHG) = RSet(DataTable(1279, BCHG), Len(DataTableCHG(1279, BCHG)))

            DataTableCHG(1280, BCHG) = "012345678"
            DataTableCHG(1280, BCHG) = RSet(DataTable(1280, BCHG), Len(DataTableCHG(1280, BCHG)))

            DataTableCHG(1281, BCHG) = "012345678"
            DataTableCHG(1281, BCHG) = RSet(DataTable(1281, BCHG), Len(DataTableCHG(1281, BCHG)))

            DataTableCHG(1282, BCHG) = "0123456789"
            DataTableCHG(1282, BCHG) = RSet(DataTable(1282, BCHG), Len(DataTableCHG(1282, BCHG)))

            DataTableCHG(1283, BCHG) = "01"
            DataTableCHG(1283, BCHG) = RSet(DataTable(1283, BCHG), Len(DataTableCHG(1283, BCHG)))

            DataTableCHG(1284, BCHG) = "01"
            DataTableCHG(1284, BCHG) = RSet(DataTable(1284, BCHG), Len(DataTableCHG(1284, BCHG)))

            DataTableCHG(1285, BCHG) = "012345678"
            DataTableCHG(1285, BCHG) = RSet(DataTable(1285, BCHG), Len(DataTableCHG(1285, BCHG)))

            DataTableCHG(1286, BCHG) = "012345678"
            DataTableCHG(1286, BCHG) = RSet(DataTable(1286, BCHG), Len(DataTableCHG(1286, BCHG)))


            DataTableCHG(1287, BCHG) = "0123456789"
            DataTableCHG(1287, BCHG) = RSet(DataTable(1287, BCHG), Len(DataTableCHG(1287, BCHG)))

            DataTableCHG(1288, BCHG) = "01"
            DataTableCHG(1288, BCHG) = RSet(DataTable(1288, BCHG), Len(DataTableCHG(1288, BCHG)))

            DataTableCHG(1289, BCHG) = "01"
            DataTableCHG(1289, BCHG) = RSet(DataTable(1289, BCHG), Len(DataTableCHG(1289, BCHG)))

            DataTableCHG(1290, BCHG) = "012345678"
            DataTableCHG(1290, BCHG) = RSet(DataTable(1290, BCHG), Len(DataTableCHG(1290, BCHG)))

            DataTableCHG(1291, BCHG) = "012345678"
            DataTableCHG(1291, BCHG) = RSet(DataTable(1291, BCHG), Len(DataTableCHG(1291, BCHG)))

            DataTableCHG(1292, BCHG) = "0123456789"
            DataTableCHG(1292, BCHG) = RSet(DataTable(1292, BCHG), Len(DataTableCHG(1292, BCHG)))

            DataTableCHG(1293, BCHG) = "01"
            DataTableCHG(1293, BCHG) = RSet(DataTable(1293, BCHG), Len(DataTableCHG(1293, BCHG)))

            DataTableCHG(1294, BCHG) = "01"
            DataTableCHG(1294, BCHG) = RSet(DataTable(1294, BCHG), Len(DataTableCHG(1294, BCHG)))

            DataTableCHG(1295, BCHG) = "012345678"
            DataTableCHG(1295, BCHG) = RSet(DataTable(1295, BCHG), Len(DataTableCHG(1295, BCHG)))

            DataTableCHG(1296, BCHG) = "012345678"
            DataTableCHG(1296, BCHG) = RSet(DataTable(1296, BCHG), Len(DataTableCHG(1296, BCHG)))


            ' Row k = 7: 1262 + 35 = 1297 through 1301, the highest slot this method reads or
            ' writes.
            DataTableCHG(1297, BCHG) = "0123456789"
            DataTableCHG(1297, BCHG) = RSet(DataTable(1297, BCHG), Len(DataTableCHG(1297, BCHG)))

            DataTableCHG(1298, BCHG) = "01"
            DataTableCHG(1298, BCHG) = RSet(DataTable(1298, BCHG), Len(DataTableCHG(1298, BCHG)))

            DataTableCHG(1299, BCHG) = "01"
            DataTableCHG(1299, BCHG) = RSet(DataTable(1299, BCHG), Len(DataTableCHG(1299, BCHG)))

            DataTableCHG(1300, BCHG) = "012345678"
            DataTableCHG(1300, BCHG) = RSet(DataTable(1300, BCHG), Len(DataTableCHG(1300, BCHG)))

            DataTableCHG(1301, BCHG) = "012345678"
            DataTableCHG(1301, BCHG) = RSet(DataTable(1301, BCHG), Len(DataTableCHG(1301, BCHG)))

            ' Twelve lines follow, four fixed and then eight from the run, each ending at column
            ' 80 when every field fits its template.
            PrintLine(1, DataTableCHG(620, BCHG), TAB(11), DataTableCHG(621, BCHG), TAB(16), DataTableCHG(622, BCHG), TAB(18), DataTableCHG(623, BCHG), TAB(72), DataTableCHG(624, BCHG))
            PrintLine(1, DataTableCHG(625, BCHG), TAB(11), DataTableCHG(626, BCHG), TAB(16), DataTableCHG(627, BCHG), TAB(18), DataTableCHG(628, BCHG), TAB(72), DataTableCHG(629, BCHG))
            PrintLine(1, DataTableCHG(630, BCHG), TAB(11), DataTableCHG(631, BCHG), TAB(16), DataTableCHG(632, BCHG), TAB(18), DataTableCHG(633, BCHG), TAB(72), DataTableCHG(634, BCHG))
            PrintLine(1, DataTableCHG(635, BCHG), TAB(11), DataTableCHG(636, BCHG), TAB(16), DataTableCHG(637, BCHG), TAB(18), DataTableCHG(638, BCHG), TAB(72), DataTableCHG(639, BCHG))

            PrintLine(1, DataTableCHG(1262, BCHG), TAB(11), DataTableCHG(1263, BCHG), TAB(16), DataTableCHG(1264, BCHG), TAB(18), DataTableCHG(1265, BCHG), TAB(72), DataTableCHG(1266, BCHG))
            PrintLine(1, DataTableCHG(1267, BCHG), TAB(11), DataTableCHG(1268, BCHG), TAB(16), DataTableCHG(1269, BCHG), TAB(18), DataTableCHG(1270, BCHG), TAB(72), DataTableCHG(1271, BCHG))
            PrintLine(1, DataTableCHG(1272, BCHG), TAB(11), DataTableCHG(1273, BCHG), TAB(16), DataTableCHG(1274, BCHG), TAB(18), DataTableCHG(1275, BCHG), TAB(72), DataTableCHG(1276, BCHG))
            PrintLine(1, DataTableCHG(1277, BCHG), TAB(11), DataTableCHG(1278, BCHG), TAB(16), DataTableCHG(1279, BCHG), TAB(18), DataTableCHG(1280, BCHG), TAB(72), DataTableCHG(1281, BCHG))
            PrintLine(1, DataTableCHG(1282, BCHG), TAB(11), DataTableCHG(1283, BCHG), TAB(16), DataTableCHG(1284, BCHG), TAB(18), DataTableCHG(1285, BCHG), TAB(72), DataTableCHG(1286, BCHG))
            PrintLine(1, DataTableCHG(1287, BCHG), TAB(11), DataTableCHG(1288, BCHG), TAB(16), DataTableCHG(1289, BCHG), TAB(18), DataTableCHG(1290, BCHG), TAB(72), DataTableCHG(1291, BCHG))
            PrintLine(1, DataTableCHG(1292, BCHG), TAB(11), DataTableCHG(1293, BCHG), TAB(16), DataTableCHG(1294, BCHG), TAB(18), DataTableCHG(1295, BCHG), TAB(72), DataTableCHG(1296, BCHG))
            ' Last line of the longest branch. After it control leaves the If block, and the
            ' method writes nothing further.
            PrintLine(1, DataTableCHG(1297, BCHG), TAB(11), DataTableCHG(1298, BCHG), TAB(16), DataTableCHG(1299, BCHG), TAB(18), DataTableCHG(1300, BCHG), TAB(72), DataTableCHG(1301, BCHG))

        End If
    End Sub
End Class
