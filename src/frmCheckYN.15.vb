' Formats twelve groups of 16 rows from DataTable into fixed-width text, stores each formatted
' value in the same slot of DataTableCHG, and writes the result to file number 1. The single
' method works on the column chosen by BCHG. It acts only when row 1536 of that column equals
' "12". The groups run from row 1344 up to 1535, and each is printed as two lines: a main line
' with eleven values and a continuation line with the remaining five. File number 1 must already
' be open for output when the method runs, because PrintLine writes straight to it.
Partial Friend Class frmCheckYN
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Reads rows 1344–1535 of DataTable for column BCHG, pads or cuts each value to a fixed width
    ''' with RSet, and stores the result in DataTableCHG at the same indices. It then prints 24
    ''' lines in row order. DataTable is never written here, so the +1 adjustments below exist only
    ''' in DataTableCHG and in the file. Calling the method twice prints the same numbers again; it
    ''' does not increment them twice. Every slot is formatted before the first PrintLine, and the
    ''' prints read DataTableCHG, not DataTable.
    ''' </summary>
    Public Sub Hozon20B()
        ' Lead-in for every continuation line. It fills the left columns so that TAB(18) places
        ' the first continuation value in the same column as the first nine-wide value of the main
        ' line. If Blank reached column 18 or beyond, TAB(18) would move to the next line and the
        ' two-line layout would break.
        Dim Blank As String
        Blank = "                 "

        ' Only a value equal to "12" selects the output. There is no Case Else, so any other value
        ' makes the method return without writing to the file or touching DataTableCHG.
        Select Case DataTable(1536, BCHG)
            Case "12"
                ' The ten-character literal is only a width template. The next line overwrites it,
                ' and only its Len of 10 is used, so changing this field's width means changing
                ' the literal's length. The same template-then-RSet pair is used for each of the
                ' 192 rows from 1344 to 1535.
                DataTableCHG(1344, BCHG) = "0123456789"
                ' RSet right-aligns the source within the template width and pads on the left with
                ' spaces, so "4711" becomes six spaces followed by "4711". A source longer than 10
                ' characters keeps only its leftmost 10, so the value can never push later columns
                ' to the right.
                DataTableCHG(1344, BCHG) = RSet(DataTable(1344, BCHG), Len(DataTableCHG(1344, BCHG)))
                ' Two-character slot, printed at column 11, directly after the ten-wide value ends
                ' at column 10.
                DataTableCHG(1345, BCHG) = "01"
                ' Copied as stored apart from alignment: "3" becomes " 3", and "123" is cut to
                ' "12".
                DataTableCHG(1345, BCHG) = RSet(DataTable(1345, BCHG), Len(DataTableCHG(1345, BCHG)))
                DataTableCHG(1346, BCHG) = "01"
                ' This slot and the next one are printed one higher than stored. Val reads the
                ' leading number, so "05" gives 6 and prints " 6". An empty or non-numeric entry
                ' gives 0 and prints " 1". A stored 99 becomes "100", which RSet cuts to "10".
                DataTableCHG(1346, BCHG) = RSet(CStr(Val(DataTable(1346, BCHG)) + 1), Len(DataTableCHG(1346, BCHG)))
                DataTableCHG(1347, BCHG) = "01"
                ' Same +1 rule as the row above. Both adjusted values live only in DataTableCHG,
                ' since the source row is read and never written back.
                DataTableCHG(1347, BCHG) = RSet(CStr(Val(DataTable(1347, BCHG)) + 1), Len(DataTableCHG(1347, BCHG)))
                ' Rows 1348 to 1359 are this group's twelve nine-wide values. The first seven
                ' (1348–1354) go on the main line, and the last five (1355–1359) go on the
                ' continuation line.
                DataTableCHG(1348, BCHG) = "012345678"
                ' Nine-wide right alignment turns "250" into six spaces followed by "250".
                ' Neighbouring nine-wide columns are exactly nine apart, so a value that fills all
                ' nine characters touches the next value with no space between them.
                DataTableCHG(1348, BCHG) = RSet(DataTable(1348, BCHG), Len(DataTableCHG(1348, BCHG)))
                DataTableCHG(1349, BCHG) = "012345678"
                DataTableCHG(1349, BCHG) = RSet(DataTable(1349, BCHG), Len(DataTableCHG(1349, BCHG)))
                DataTableCHG(1350, BCHG) = "012345678"
                ' Main-line columns step by nine, which equals this width. Changing any width
                ' therefore means moving every TAB that follows it in the PrintLine calls.
                DataTableCHG(1350, BCHG) = RSet(DataTable(1350, BCHG), Len(DataTableCHG(1350, BCHG)))
                DataTableCHG(1351, BCHG) = "012345678"
                DataTableCHG(1351, BCHG) = RSet(DataTable(1351, BCHG), Len(DataTableCHG(1351, BCHG)))
                DataTableCHG(1352, BCHG) = "012345678"
                DataTableCHG(1352, BCHG) = RSet(DataTable(1352, BCHG), Len(DataTableCHG(1352, BCHG)))
                DataTableCHG(1353, BCHG) = "012345678"
                ' 1353 and 1354 are the last two main-line values, printed at columns 63 and 72;
                ' 1354 ends at column 80.
                DataTableCHG(1353, BCHG) = RSet(DataTable(1353, BCHG), Len(DataTableCHG(1353, BCHG)))
                DataTableCHG(1354, BCHG) = "012345678"
                DataTableCHG(1354, BCHG) = RSet(DataTable(1354, BCHG), Len(DataTableCHG(1354, BCHG)))
                DataTableCHG(1355, BCHG) = "012345678"
                ' From 1355 on, the values move to the continuation line, lined up under
                ' 1348–1352.
                DataTableCHG(1355, BCHG) = RSet(DataTable(1355, BCHG), Len(DataTableCHG(1355, BCHG)))
                DataTableCHG(1356, BCHG) = "012345678"
                DataTableCHG(1356, BCHG) = RSet(DataTable(1356, BCHG), Len(DataTableCHG(1356, BCHG)))
                DataTableCHG(1357, BCHG) = "012345678"
                ' 1357 prints at column 36 of the continuation line, the same column that 1350
                ' uses on the main line.
                DataTableCHG(1357, BCHG) = RSet(DataTable(1357, BCHG), Len(DataTableCHG(1357, BCHG)))
                DataTableCHG(1358, BCHG) = "012345678"
                DataTableCHG(1358, BCHG) = RSet(DataTable(1358, BCHG), Len(DataTableCHG(1358, BCHG)))
                DataTableCHG(1359, BCHG) = "012345678"
                DataTableCHG(1359, BCHG) = RSet(DataTable(1359, BCHG), Len(DataTableCHG(1359, BCHG)))
                ' Second group, rows 1360–1375. It has the same 16-slot layout shifted by 16 rows
                ' and feeds the second pair of PrintLine calls. Group n, counting from 0, starts
                ' at row 1344 + 16n. The last group, n = 11, starts at 1520 and ends at 1535, just
                ' below the selector row 1536.
                DataTableCHG(1360, BCHG) = "0123456789"
                DataTableCHG(1360, BCHG) = RSet(DataTable(1360, BCHG), Len(DataTableCHG(1360, BCHG)))
                DataTableCHG(1361, BCHG) = "01"
                ' 1361 is the group's first two-wide value and, unlike the next two, is printed as
                ' stored.
                DataTableCHG(1361, BCHG) = RSet(DataTable(1361, BCHG), Len(DataTableCHG(1361, BCHG)))
                DataTableCHG(1362, BCHG) = "01"
                ' Val skips blanks before the number, so a stored " 4" gives 5 and prints " 5".
                DataTableCHG(1362, BCHG) = RSet(CStr(Val(DataTable(1362, BCHG)) + 1), Len(DataTableCHG(1362, BCHG)))
                DataTableCHG(1363, BCHG) = "01"
                DataTableCHG(1363, BCHG) = RSet(CStr(Val(DataTable(1363, BCHG)) + 1), Len(DataTableCHG(1363, BCHG)))
                DataTableCHG(1364, BCHG) = "012345678"
                DataTableCHG(1364, BCHG) = RSet(DataTable(1364, BCHG), Len(DataTableCHG(1364, BCHG)))
                DataTableCHG(1365, BCHG) = "012345678"
                DataTableCHG(1365, BCHG) = RSet(DataTable(1365, BCHG), Len(DataTableCHG(1365, BCHG)))
                DataTableCHG(1366, BCHG) = "012345678"
                DataTableCHG(1366, BCHG) = RSet(DataTable(1366, BCHG), Len(DataTableCHG(1366, BCHG)))
                DataTableCHG(1367, BCHG) = "012345678"
                DataTableCHG(1367, BCHG) = RSet(DataTable(1367, BCHG), Len(DataTableCHG(1367, BCHG)))
                DataTableCHG(1368, BCHG) = "012345678"
                DataTableCHG(1368, BCHG) = RSet(DataTable(1368, BCHG), Len(DataTableCHG(1368, BCHG)))
                DataTableCHG(1369, BCHG) = "012345678"
                DataTableCHG(1369, BCHG) = RSet(DataTable(1369, BCHG), Len(DataTableCHG(1369, BCHG)))
                DataTableCHG(1370, BCHG) = "012345678"
                DataTableCHG(1370, BCHG) = RSet(DataTable(1370, BCHG), Len(DataTableCHG(1370, BCHG)))
                DataTableCHG(1371, BCHG) = "012345678"
                ' 1371 is the first value on group 2's continuation line.
                DataTableCHG(1371, BCHG) = RSet(DataTable(1371, BCHG), Len(DataTableCHG(1371, BCHG)))
                DataTableCHG(1372, BCHG) = "012345678"
                DataTableCHG(1372, BCHG) = RSet(DataTable(1372, BCHG), Len(DataTableCHG(1372, BCHG)))
                DataTableCHG(1373, BCHG) = "012345678"
                DataTableCHG(1373, BCHG) = RSet(DataTable(1373, BCHG), Len(DataTableCHG(1373, BCHG)))
                DataTableCHG(1374, BCHG) = "012345678"
                DataTableCHG(1374, BCHG) = RSet(DataTable(1374, BCHG), Len(DataTableCHG(1374, BCHG)))
                DataTableCHG(1375, BCHG) = "012345678"
                DataTableCHG(1375, BCHG) = RSet(DataTable(1375, BCHG), Len(DataTableCHG(1375, BCHG)))
                ' Third group, rows 1376–1391, printed by the third pair of PrintLine calls.
                DataTableCHG(1376, BCHG) = "0123456789"
                DataTableCHG(1376, BCHG) = RSet(DataTable(1376, BCHG), Len(DataTableCHG(1376, BCHG)))
                DataTableCHG(1377, BCHG) = "01"
                DataTableCHG(1377, BCHG) = RSet(DataTable(1377, BCHG), Len(DataTableCHG(1377, BCHG)))
                DataTableCHG(1378, BCHG) = "01"
                ' A negative stored value keeps its sign: "-3" plus 1 gives -2 and prints as "-2",
                ' and "-10" gives "-9".
                DataTableCHG(1378, BCHG) = RSet(CStr(Val(DataTable(1378, BCHG)) + 1), Len(DataTableCHG(1378, BCHG)))
                DataTableCHG(1379, BCHG) = "01"
                DataTableCHG(1379, BCHG) = RSet(CStr(Val(DataTable(1379, BCHG)) + 1), Len(DataTableCHG(1379, BCHG)))
                DataTableCHG(1380, BCHG) = "012345678"
                DataTableCHG(1380, BCHG) = RSet(DataTable(1380, BCHG), Len(DataTableCHG(1380, BCHG)))
                DataTableCHG(1381, BCHG) = "012345678"
                DataTableCHG(1381, BCHG) = RSet(DataTable(1381, BCHG), Len(DataTableCHG(1381, BCHG)))
                DataTableCHG(1382, BCHG) = "012345678"
                DataTableCHG(1382, BCHG) = RSet(DataTable(1382, BCHG), Len(DataTableCHG(1382, BCHG)))
                DataTableCHG(1383, BCHG) = "012345678"
                DataTableCHG(1383, BCHG) = RSet(DataTable(1383, BCHG), Len(DataTableCHG(1383, BCHG)))
                DataTableCHG(1384, BCHG) = "012345678"
                DataTableCHG(1384, BCHG) = RSet(DataTable(1384, BCHG), Len(DataTableCHG(1384, BCHG)))
                DataTableCHG(1385, BCHG) = "012345678"
                DataTableCHG(1385, BCHG) = RSet(DataTable(1385, BCHG), Len(DataTableCHG(1385, BCHG)))
                DataTableCHG(1386, BCHG) = "012345678"
                DataTableCHG(1386, BCHG) = RSet(DataTable(1386, BCHG), Len(DataTableCHG(1386, BCHG)))
                DataTableCHG(1387, BCHG) = "012345678"
                DataTableCHG(1387, BCHG) = RSet(DataTable(1387, BCHG), Len(DataTableCHG(1387, BCHG)))
                DataTableCHG(1388, BCHG) = "012345678"
                DataTableCHG(1388, BCHG) = RSet(DataTable(1388, BCHG), Len(DataTableCHG(1388, BCHG)))
                DataTableCHG(1389, BCHG) = "012345678"
                DataTableCHG(1389, BCHG) = RSet(DataTable(1389, BCHG), Len(DataTableCHG(1389, BCHG)))
                DataTableCHG(1390, BCHG) = "012345678"
                DataTableCHG(1390, BCHG) = RSet(DataTable(1390, BCHG), Len(DataTableCHG(1390, BCHG)))
                DataTableCHG(1391, BCHG) = "012345678"
                DataTableCHG(1391, BCHG) = RSet(DataTable(1391, BCHG), Len(DataTableCHG(1391, BCHG)))
                ' Fourth group, rows 1392–1407. RSet pads but never trims, so leading spaces
                ' already in the source are kept: "  42" gains six more spaces on the left.
                DataTableCHG(1392, BCHG) = "0123456789"
                DataTableCHG(1392, BCHG) = RSet(DataTable(1392, BCHG), Len(DataTableCHG(1392, BCHG)))
                DataTableCHG(1393, BCHG) = "01"
                DataTableCHG(1393, BCHG) = RSet(DataTable(1393, BCHG), Len(DataTableCHG(1393, BCHG)))
                DataTableCHG(1394, BCHG) = "01"
                ' Val stops at the first character that cannot continue a number, so "7a" reads as
                ' 7 and prints " 8".
                DataTableCHG(1394, BCHG) = RSet(CStr(Val(DataTable(1394, BCHG)) + 1), Len(DataTableCHG(1394, BCHG)))
                DataTableCHG(1395, BCHG) = "01"
                DataTableCHG(1395, BCHG) = RSet(CStr(Val(DataTable(1395, BCHG)) + 1), Len(DataTableCHG(1395, BCHG)))
                DataTableCHG(1396, BCHG) = "012345678"
                DataTableCHG(1396, BCHG) = RSet(DataTable(1396, BCHG), Len(DataTableCHG(1396, BCHG)))
                DataTableCHG(1397, BCHG) = "012345678"
                DataTableCHG(1397, BCHG) = RSet(DataTable(1397, BCHG), Len(DataTableCHG(1397, BCHG)))
                DataTableCHG(1398, BCHG) = "012345678"
                DataTableCHG(1398, BCHG) = RSet(DataTable(1398, BCHG), Len(DataTableCHG(1398, BCHG)))
                DataTableCHG(1399, BCHG) = "012345678"
                DataTableCHG(1399, BCHG) = RSet(DataTable(1399, BCHG), Len(DataTableCHG(1399, BCHG)))
                DataTableCHG(1400, BCHG) = "012345678"
                DataTableCHG(1400, BCHG) = RSet(DataTable(1400, BCHG), Len(DataTableCHG(1400, BCHG)))
                DataTableCHG(1401, BCHG) = "012345678"
                DataTableCHG(1401, BCHG) = RSet(DataTable(1401, BCHG), Len(DataTableCHG(1401, BCHG)))
                DataTableCHG(1402, BCHG) = "012345678"
                DataTableCHG(1402, BCHG) = RSet(DataTable(1402, BCHG), Len(DataTableCHG(1402, BCHG)))
                DataTableCHG(1403, BCHG) = "012345678"
                DataTableCHG(1403, BCHG) = RSet(DataTable(1403, BCHG), Len(DataTableCHG(1403, BCHG)))
                DataTableCHG(1404, BCHG) = "012345678"
                DataTableCHG(1404, BCHG) = RSet(DataTable(1404, BCHG), Len(DataTableCHG(1404, BCHG)))
                DataTableCHG(1405, BCHG) = "012345678"
                DataTableCHG(1405, BCHG) = RSet(DataTable(1405, BCHG), Len(DataTableCHG(1405, BCHG)))
                DataTableCHG(1406, BCHG) = "012345678"
                DataTableCHG(1406, BCHG) = RSet(DataTable(1406, BCHG), Len(DataTableCHG(1406, BCHG)))
                DataTableCHG(1407, BCHG) = "012345678"
                DataTableCHG(1407, BCHG) = RSet(DataTable(1407, BCHG), Len(DataTableCHG(1407, BCHG)))
                ' Fifth group, rows 1408–1423.
                DataTableCHG(1408, BCHG) = "0123456789"
                DataTableCHG(1408, BCHG) = RSet(DataTable(1408, BCHG), Len(DataTableCHG(1408, BCHG)))
                DataTableCHG(1409, BCHG) = "01"
                DataTableCHG(1409, BCHG) = RSet(DataTable(1409, BCHG), Len(DataTableCHG(1409, BCHG)))
                DataTableCHG(1410, BCHG) = "01"
                ' A fractional stored value stays fractional after the +1. For example, "1.5"
                ' becomes 2.5, and RSet cuts its text to the first two characters: the digit and
                ' the decimal separator.
                DataTableCHG(1410, BCHG) = RSet(CStr(Val(DataTable(1410, BCHG)) + 1), Len(DataTableCHG(1410, BCHG)))
                DataTableCHG(1411, BCHG) = "01"
                DataTableCHG(1411, BCHG) = RSet(CStr(Val(DataTable(1411, BCHG)) + 1), Len(DataTableCHG(1411, BCHG)))
                DataTableCHG(1412, BCHG) = "012345678"
                DataTableCHG(1412, BCHG) = RSet(DataTable(1412, BCHG), Len(DataTableCHG(1412, BCHG)))
                DataTableCHG(1413, BCHG) = "012345678"
                DataTableCHG(1413, BCHG) = RSet(DataTable(1413, BCHG), Len(DataTableCHG(1413, BCHG)))
                DataTableCHG(1414, BCHG) = "012345678"
                DataTableCHG(1414, BCHG) = RSet(DataTable(1414, BCHG), Len(DataTableCHG(1414, BCHG)))
                DataTableCHG(1415, BCHG) = "012345678"
                DataTableCHG(1415, BCHG) = RSet(DataTable(1415, BCHG), Len(DataTableCHG(1415, BCHG)))
                DataTableCHG(1416, BCHG) = "012345678"
                DataTableCHG(1416, BCHG) = RSet(DataTable(1416, BCHG), Len(DataTableCHG(1416, BCHG)))
                DataTableCHG(1417, BCHG) = "012345678"
                DataTableCHG(1417, BCHG) = RSet(DataTable(1417, BCHG), Len(DataTableCHG(1417, BCHG)))
                DataTableCHG(1418, BCHG) = "012345678"
                DataTableCHG(1418, BCHG) = RSet(DataTable(1418, BCHG), Len(DataTableCHG(1418, BCHG)))
                DataTableCHG(1419, BCHG) = "012345678"
                DataTableCHG(1419, BCHG) = RSet(DataTable(1419, BCHG), Len(DataTableCHG(1419, BCHG)))
                DataTableCHG(1420, BCHG) = "012345678"
                DataTableCHG(1420, BCHG) = RSet(DataTable(1420, BCHG), Len(DataTableCHG(1420, BCHG)))
                DataTableCHG(1421, BCHG) = "012345678"
                DataTableCHG(1421, BCHG) = RSet(DataTable(1421, BCHG), Len(DataTableCHG(1421, BCHG)))
                DataTableCHG(1422, BCHG) = "012345678"
                DataTableCHG(1422, BCHG) = RSet(DataTable(1422, BCHG), Len(DataTableCHG(1422, BCHG)))
                DataTableCHG(1423, BCHG) = "012345678"
                DataTableCHG(1423, BCHG) = RSet(DataTable(1423, BCHG), Len(DataTableCHG(1423, BCHG)))
                ' Sixth group, rows 1424–1439.
                DataTableCHG(1424, BCHG) = "0123456789"
                DataTableCHG(1424, BCHG) = RSet(DataTable(1424, BCHG), Len(DataTableCHG(1424, BCHG)))
                DataTableCHG(1425, BCHG) = "01"
                DataTableCHG(1425, BCHG) = RSet(DataTable(1425, BCHG), Len(DataTableCHG(1425, BCHG)))
                DataTableCHG(1426, BCHG) = "01"
                ' A stored 9 becomes 10 and fills both characters. It then touches the 1427 value,
                ' which starts at column 15, with no space between them.
                DataTableCHG(1426, BCHG) = RSet(CStr(Val(DataTable(1426, BCHG)) + 1), Len(DataTableCHG(1426, BCHG)))
                DataTableCHG(1427, BCHG) = "01"
                DataTableCHG(1427, BCHG) = RSet(CStr(Val(DataTable(1427, BCHG)) + 1), Len(DataTableCHG(1427, BCHG)))
                DataTableCHG(1428, BCHG) = "012345678"
                DataTableCHG(1428, BCHG) = RSet(DataTable(1428, BCHG), Len(DataTableCHG(1428, BCHG)))
                DataTableCHG(1429, BCHG) = "012345678"
                DataTableCHG(1429, BCHG) = RSet(DataTable(1429, BCHG), Len(DataTableCHG(1429, BCHG)))
                DataTableCHG(1430, BCHG) = "012345678"
                DataTableCHG(1430, BCHG) = RSet(DataTable(1430, BCHG), Len(DataTableCHG(1430, BCHG)))
                DataTableCHG(1431, BCHG) = "012345678"
                DataTableCHG(1431, BCHG) = RSet(DataTable(1431, BCHG), Len(DataTableCHG(1431, BCHG)))
                DataTableCHG(1432, BCHG) = "012345678"
                DataTableCHG(1432, BCHG) = RSet(DataTable(1432, BCHG), Len(DataTableCHG(1432, BCHG)))
                DataTableCHG(1433, BCHG) = "012345678"
                DataTableCHG(1433, BCHG) = RSet(DataTable(1433, BCHG), Len(DataTableCHG(1433, BCHG)))
                DataTableCHG(1434, BCHG) = "012345678"
                DataTableCHG(1434, BCHG) = RSet(DataTable(1434, BCHG), Len(DataTableCHG(1434, BCHG)))
                DataTableCHG(1435, BCHG) = "012345678"
                DataTableCHG(1435, BCHG) = RSet(DataTable(1435, BCHG), Len(DataTableCHG(1435, BCHG)))
                DataTableCHG(1436, BCHG) = "012345678"
                DataTableCHG(1436, BCHG) = RSet(DataTable(1436, BCHG), Len(DataTableCHG(1436, BCHG)))
                DataTableCHG(1437, BCHG) = "012345678"
                DataTableCHG(1437, BCHG) = RSet(DataTable(1437, BCHG), Len(DataTableCHG(1437, BCHG)))
                DataTableCHG(1438, BCHG) = "012345678"
                DataTableCHG(1438, BCHG) = RSet(DataTable(1438, BCHG), Len(DataTableCHG(1438, BCHG)))
                DataTableCHG(1439, BCHG) = "012345678"
                DataTableCHG(1439, BCHG) = RSet(DataTable(1439, BCHG), Len(DataTableCHG(1439, BCHG)))
                ' Seventh group, rows 1440–1455.
                DataTableCHG(1440, BCHG) = "0123456789"
                DataTableCHG(1440, BCHG) = RSet(DataTable(1440, BCHG), Len(DataTableCHG(1440, BCHG)))
                DataTableCHG(1441, BCHG) = "01"
                DataTableCHG(1441, BCHG) = RSet(DataTable(1441, BCHG), Len(DataTableCHG(1441, BCHG)))
                DataTableCHG(1442, BCHG) = "01"
                DataTableCHG(1442, BCHG) = RSet(CStr(Val(DataTable(1442, BCHG)) + 1), Len(DataTableCHG(1442, BCHG)))
                DataTableCHG(1443, BCHG) = "01"
                DataTableCHG(1443, BCHG) = RSet(CStr(Val(DataTable(1443, BCHG)) + 1), Len(DataTableCHG(1443, BCHG)))
                DataTableCHG(1444, BCHG) = "012345678"
                DataTableCHG(1444, BCHG) = RSet(DataTable(1444, BCHG), Len(DataTableCHG(1444, BCHG)))
                DataTableCHG(1445, BCHG) = "012345678"
                DataTableCHG(1445, BCHG) = RSet(DataTable(1445, BCHG), Len(DataTableCHG(1445, BCHG)))
                DataTableCHG(1446, BCHG) = "012345678"
                DataTableCHG(1446, BCHG) = RSet(DataTable(1446, BCHG), Len(DataTableCHG(1446, BCHG)))
                DataTableCHG(1447, BCHG) = "012345678"
                DataTableCHG(1447, BCHG) = RSet(DataTable(1447, BCHG), Len(DataTableCHG(1447, BCHG)))
                DataTableCHG(1448, BCHG) = "012345678"
                DataTableCHG(1448, BCHG) = RSet(DataTable(1448, BCHG), Len(DataTableCHG(1448, BCHG)))
                DataTableCHG(1449, BCHG) = "012345678"
                DataTableCHG(1449, BCHG) = RSet(DataTable(1449, BCHG), Len(DataTableCHG(1449, BCHG)))
                DataTableCHG(1450, BCHG) = "012345678"
                DataTableCHG(1450, BCHG) = RSet(DataTable(1450, BCHG), Len(DataTableCHG(1450, BCHG)))
                DataTableCHG(1451, BCHG) = "012345678"
                DataTableCHG(1451, BCHG) = RSet(DataTable(1451, BCHG), Len(DataTableCHG(1451, BCHG)))
                DataTableCHG(1452, BCHG) = "012345678"
                DataTableCHG(1452, BCHG) = RSet(DataTable(1452, BCHG), Len(DataTableCHG(1452, BCHG)))
                DataTableCHG(1453, BCHG) = "012345678"
                DataTableCHG(1453, BCHG) = RSet(DataTable(1453, BCHG), Len(DataTableCHG(1453, BCHG)))
                DataTableCHG(1454, BCHG) = "012345678"
                DataTableCHG(1454, BCHG) = RSet(DataTable(1454, BCHG), Len(DataTableCHG(1454, BCHG)))
                DataTableCHG(1455, BCHG) = "012345678"
                DataTableCHG(1455, BCHG) = RSet(DataTable(1455, BCHG), Len(DataTableCHG(1455, BCHG)))
                ' Eighth group, rows 1456–1471.
                DataTableCHG(1456, BCHG) = "0123456789"
                DataTableCHG(1456, BCHG) = RSet(DataTable(1456, BCHG), Len(DataTableCHG(1456, BCHG)))
                DataTableCHG(1457, BCHG) = "01"
                DataTableCHG(1457, BCHG) = RSet(DataTable(1457, BCHG), Len(DataTableCHG(1457, BCHG)))
                DataTableCHG(1458, BCHG) = "01"
                DataTableCHG(1458, BCHG) = RSet(CStr(Val(DataTable(1458, BCHG)) + 1), Len(DataTableCHG(1458, BCHG)))
                DataTableCHG(1459, BCHG) = "01"
                DataTableCHG(1459, BCHG) = RSet(CStr(Val(DataTable(1459, BCHG)) + 1), Len(DataTableCHG(1459, BCHG)))
                DataTableCHG(1460, BCHG) = "012345678"
                DataTableCHG(1460, BCHG) = RSet(DataTable(1460, BCHG), Len(DataTableCHG(1460, BCHG)))
                DataTableCHG(1461, BCHG) = "012345678"
                DataTableCHG(1461, BCHG) = RSet(DataTable(1461, BCHG), Len(DataTableCHG(1461, BCHG)))
                DataTableCHG(1462, BCHG) = "012345678"
                DataTableCHG(1462, BCHG) = RSet(DataTable(1462, BCHG), Len(DataTableCHG(1462, BCHG)))
                DataTableCHG(1463, BCHG) = "012345678"
                DataTableCHG(1463, BCHG) = RSet(DataTable(1463, BCHG), Len(DataTableCHG(1463, BCHG)))
                DataTableCHG(1464, BCHG) = "012345678"
                DataTableCHG(1464, BCHG) = RSet(DataTable(1464, BCHG), Len(DataTableCHG(1464, BCHG)))
                DataTableCHG(1465, BCHG) = "012345678"
                DataTableCHG(1465, BCHG) = RSet(DataTable(1465, BCHG), Len(DataTableCHG(1465, BCHG)))
                DataTableCHG(1466, BCHG) = "012345678"
                DataTableCHG(1466, BCHG) = RSet(DataTable(1466, BCHG), Len(DataTableCHG(1466, BCHG)))
                DataTableCHG(1467, BCHG) = "012345678"
                DataTableCHG(1467, BCHG) = RSet(DataTable(1467, BCHG), Len(DataTableCHG(1467, BCHG)))
                DataTableCHG(1468, BCHG) = "012345678"
                DataTableCHG(1468, BCHG) = RSet(DataTable(1468, BCHG), Len(DataTableCHG(1468, BCHG)))
                DataTableCHG(1469, BCHG) = "012345678"
                DataTableCHG(1469, BCHG) = RSet(DataTable(1469, BCHG), Len(DataTableCHG(1469, BCHG)))
                DataTableCHG(1470, BCHG) = "012345678"
                DataTableCHG(1470, BCHG) = RSet(DataTable(1470, BCHG), Len(DataTableCHG(1470, BCHG)))
                DataTableCHG(1471, BCHG) = "012345678"
                DataTableCHG(1471, BCHG) = RSet(DataTable(1471, BCHG), Len(DataTableCHG(1471, BCHG)))
                ' Ninth group, rows 1472–1487.
                DataTableCHG(1472, BCHG) = "0123456789"
                DataTableCHG(1472, BCHG) = RSet(DataTable(1472, BCHG), Len(DataTableCHG(1472, BCHG)))
                DataTableCHG(1473, BCHG) = "01"
                DataTableCHG(1473, BCHG) = RSet(DataTable(1473, BCHG), Len(DataTableCHG(1473, BCHG)))
                DataTableCHG(1474, BCHG) = "01"
                DataTableCHG(1474, BCHG) = RSet(CStr(Val(DataTable(1474, BCHG)) + 1), Len(DataTableCHG(1474, BCHG)))
                DataTableCHG(1475, BCHG) = "01"
                DataTableCHG(1475, BCHG) = RSet(CStr(Val(DataTable(1475, BCHG)) + 1), Len(DataTableCHG(1475, BCHG)))
                DataTableCHG(1476, BCHG) = "012345678"
                DataTableCHG(1476, BCHG) = RSet(DataTable(1476, BCHG), Len(DataTableCHG(1476, BCHG)))
                DataTableCHG(1477, BCHG) = "012345678"
                DataTableCHG(1477, BCHG) = RSet(DataTable(1477, BCHG), Len(DataTableCHG(1477, BCHG)))
                DataTableCHG(1478, BCHG) = "012345678"
                DataTableCHG(1478, BCHG) = RSet(DataTable(1478, BCHG), Len(DataTableCHG(1478, BCHG)))
                DataTableCHG(1479, BCHG) = "012345678"
                DataTableCHG(1479, BCHG) = RSet(DataTable(1479, BCHG), Len(DataTableCHG(1479, BCHG)))
                DataTableCHG(1480, BCHG) = "012345678"
                DataTableCHG(1480, BCHG) = RSet(DataTable(1480, BCHG), Len(DataTableCHG(1480, BCHG)))
                DataTableCHG(1481, BCHG) = "012345678"
                DataTableCHG(1481, BCHG) = RSet(DataTable(1481, BCHG), Len(DataTableCHG(1481, BCHG)))
                DataTableCHG(1482, BCHG) = "012345678"
                DataTableCHG(1482, BCHG) = RSet(DataTable(1482, BCHG), Len(DataTableCHG(1482, BCHG)))
                DataTableCHG(1483, BCHG) = "012345678"
                DataTableCHG(1483, BCHG) = RSet(DataTable(1483, BCHG), Len(DataTableCHG(1483, BCHG)))
                DataTableCHG(1484, BCHG) = "012345678"
                DataTableCHG(1484, BCHG) = RSet(DataTable(1484, BCHG), Len(DataTableCHG(1484, BCHG)))
                DataTableCHG(1485, BCHG) = "012345678"
                DataTableCHG(1485, BCHG) = RSet(DataTable(1485, BCHG), Len(DataTableCHG(1485, BCHG)))
                DataTableCHG(1486, BCHG) = "012345678"
                DataTableCHG(1486, BCHG) = RSet(DataTable(1486, BCHG), Len(DataTableCHG(1486, BCHG)))
                DataTableCHG(1487, BCHG) = "012345678"
                DataTableCHG(1487, BCHG) = RSet(DataTable(1487, BCHG), Len(DataTableCHG(1487, BCHG)))
                ' Tenth group, rows 1488–1503.
                DataTableCHG(1488, BCHG) = "0123456789"
                DataTableCHG(1488, BCHG) = RSet(DataTable(1488, BCHG), Len(DataTableCHG(1488, BCHG)))
                DataTableCHG(1489, BCHG) = "01"
                DataTableCHG(1489, BCHG) = RSet(DataTable(1489, BCHG), Len(DataTableCHG(1489, BCHG)))
                DataTableCHG(1490, BCHG) = "01"
                DataTableCHG(1490, BCHG) = RSet(CStr(Val(DataTable(1490, BCHG)) + 1), Len(DataTableCHG(1490, BCHG)))
                DataTableCHG(1491, BCHG) = "01"
                DataTableCHG(1491, BCHG) = RSet(CStr(Val(DataTable(1491, BCHG)) + 1), Len(DataTableCHG(1491, BCHG)))
                DataTableCHG(1492, BCHG) = "012345678"
                DataTableCHG(1492, BCHG) = RSet(DataTable(1492, BCHG), Len(DataTableCHG(1492, BCHG)))
                DataTableCHG(1493, BCHG) = "012345678"
                DataTableCHG(1493, BCHG) = RSet(DataTable(1493, BCHG), Len(DataTableCHG(1493, BCHG)))
                DataTableCHG(1494, BCHG) = "012345678"
                DataTableCHG(1494, BCHG) = RSet(DataTable(1494, BCHG), Len(DataTableCHG(1494, BCHG)))
                DataTableCHG(1495, BCHG) = "012345678"
                DataTableCHG(1495, BCHG) = RSet(DataTable(1495, BCHG), Len(DataTableCHG(1495, BCHG)))
                DataTableCHG(1496, BCHG) = "012345678"
                DataTableCHG(1496, BCHG) = RSet(DataTable(1496, BCHG), Len(DataTableCHG(1496, BCHG)))
                DataTableCHG(1497, BCHG) = "012345678"
                DataTableCHG(1497, BCHG) = RSet(DataTable(1497, BCHG), Len(DataTableCHG(1497, BCHG)))
                DataTableCHG(1498, BCHG) = "012345678"
                DataTableCHG(1498, BCHG) = RSet(DataTable(1498, BCHG), Len(DataTableCHG(1498, BCHG)))
                DataTableCHG(1499, BCHG) = "012345678"
                DataTableCHG(1499, BCHG) = RSet(DataTable(1499, BCHG), Len(DataTableCHG(1499, BCHG)))
                DataTableCHG(1500, BCHG) = "012345678"
                DataTableCHG(1500, BCHG) = RSet(DataTable(1500, BCHG), Len(DataTableCHG(1500, BCHG)))
                DataTableCHG(1501, BCHG) = "012345678"
                DataTableCHG(1501, BCHG) = RSet(DataTable(1501, BCHG), Len(DataTableCHG(1501, BCHG)))
                DataTableCHG(1502, BCHG) = "012345678"
                DataTableCHG(1502, BCHG) = RSet(DataTable(1502, BCHG), Len(DataTableCHG(1502, BCHG)))
                DataTableCHG(1503, BCHG) = "012345678"
                DataTableCHG(1503, BCHG) = RSet(DataTable(1503, BCHG), Len(DataTableCHG(1503, BCHG)))
                ' Eleventh group, rows 1504–1519.
                DataTableCHG(1504, BCHG) = "0123456789"
                DataTableCHG(1504, BCHG) = RSet(DataTable(1504, BCHG), Len(DataTableCHG(1504, BCHG)))
                DataTableCHG(1505, BCHG) = "01"
                DataTableCHG(1505, BCHG) = RSet(DataTable(1505, BCHG), Len(DataTableCHG(1505, BCHG)))
                DataTableCHG(1506, BCHG) = "01"
                DataTableCHG(1506, BCHG) = RSet(CStr(Val(DataTable(1506, BCHG)) + 1), Len(DataTableCHG(1506, BCHG)))
                DataTableCHG(1507, BCHG) = "01"
                DataTableCHG(1507, BCHG) = RSet(CStr(Val(DataTable(1507, BCHG)) + 1), Len(DataTableCHG(1507, BCHG)))
                DataTableCHG(1508, BCHG) = "012345678"
                DataTableCHG(1508, BCHG) = RSet(DataTable(1508, BCHG), Len(DataTableCHG(1508, BCHG)))
                DataTableCHG(1509, BCHG) = "012345678"
                DataTableCHG(1509, BCHG) = RSet(DataTable(1509, BCHG), Len(DataTableCHG(1509, BCHG)))
                DataTableCHG(1510, BCHG) = "012345678"
                DataTableCHG(1510, BCHG) = RSet(DataTable(1510, BCHG), Len(DataTableCHG(1510, BCHG)))
                DataTableCHG(1511, BCHG) = "012345678"
                DataTableCHG(1511, BCHG) = RSet(DataTable(1511, BCHG), Len(DataTableCHG(1511, BCHG)))
                DataTableCHG(1512, BCHG) = "012345678"
                DataTableCHG(1512, BCHG) = RSet(DataTable(1512, BCHG), Len(DataTableCHG(1512, BCHG)))
                DataTableCHG(1513, BCHG) = "012345678"
                DataTableCHG(1513, BCHG) = RSet(DataTable(1513, BCHG), Len(DataTableCHG(1513, BCHG)))
                DataTableCHG(1514, BCHG) = "012345678"
                DataTableCHG(1514, BCHG) = RSet(DataTable(1514, BCHG), Len(DataTableCHG(1514, BCHG)))
                DataTableCHG(1515, BCHG) = "012345678"
                DataTableCHG(1515, BCHG) = RSet(DataTable(1515, BCHG), Len(DataTableCHG(1515, BCHG)))
                DataTableCHG(1516, BCHG) = "012345678"
                DataTableCHG(1516, BCHG) = RSet(DataTable(1516, BCHG), Len(DataTableCHG(1516, BCHG)))
                DataTableCHG(1517, BCHG) = "012345678"
                DataTableCHG(1517, BCHG) = RSet(DataTable(1517, BCHG), Len(DataTableCHG(1517, BCHG)))
                DataTableCHG(1518, BCHG) = "012345678"
                DataTableCHG(1518, BCHG) = RSet(DataTable(1518, BCHG), Len(DataTableCHG(1518, BCHG)))
                DataTableCHG(1519, BCHG) = "012345678"
                DataTableCHG(1519, BCHG) = RSet(DataTable(1519, BCHG), Len(DataTableCHG(1519, BCHG)))
                ' Twelfth and last group, rows 1520–1535. Row 1536, right after it, holds the code
                ' tested by Select Case and is not printed.
                DataTableCHG(1520, BCHG) = "0123456789"
                DataTableCHG(1520, BCHG) = RSet(DataTable(1520, BCHG), Len(DataTableCHG(1520, BCHG)))
                DataTableCHG(1521, BCHG) = "01"
                DataTableCHG(1521, BCHG) = RSet(DataTable(1521, BCHG), Len(DataTableCHG(1521, BCHG)))
                DataTableCHG(1522, BCHG) = "01"
                DataTableCHG(1522, BCHG) = RSet(CStr(Val(DataTable(1522, BCHG)) + 1), Len(DataTableCHG(1522, BCHG)))
                DataTableCHG(1523, BCHG) = "01"
                DataTableCHG(1523, BCHG) = RSet(CStr(Val(DataTable(1523, BCHG)) + 1), Len(DataTableCHG(1523, BCHG)))
                DataTableCHG(1524, BCHG) = "012345678"
                DataTableCHG(1524, BCHG) = RSet(DataTable(1524, BCHG), Len(DataTableCHG(1524, BCHG)))
                DataTableCHG(1525, BCHG) = "012345678"
                DataTableCHG(1525, BCHG) = RSet(DataTable(1525, BCHG), Len(DataTableCHG(1525, BCHG)))
                DataTableCHG(1526, BCHG) = "012345678"
                DataTableCHG(1526, BCHG) = RSet(DataTable(1526, BCHG), Len(DataTableCHG(1526, BCHG)))
                DataTableCHG(1527, BCHG) = "012345678"
                DataTableCHG(1527, BCHG) = RSet(DataTable(1527, BCHG), Len(DataTableCHG(1527, BCHG)))
                DataTableCHG(1528, BCHG) = "012345678"
                DataTableCHG(1528, BCHG) = RSet(DataTable(1528, BCHG), Len(DataTableCHG(1528, BCHG)))
                DataTableCHG(1529, BCHG) = "012345678"
                DataTableCHG(1529, BCHG) = RSet(DataTable(1529, BCHG), Len(DataTableCHG(1529, BCHG)))
                DataTableCHG(1530, BCHG) = "012345678"
                DataTableCHG(1530, BCHG) = RSet(DataTable(1530, BCHG), Len(DataTableCHG(1530, BCHG)))
                DataTableCHG(1531, BCHG) = "012345678"
                DataTableCHG(1531, BCHG) = RSet(DataTable(1531, BCHG), Len(DataTableCHG(1531, BCHG)))
                DataTableCHG(1532, BCHG) = "012345678"
                DataTableCHG(1532, BCHG) = RSet(DataTable(1532, BCHG), Len(DataTableCHG(1532, BCHG)))
                DataTableCHG(1533, BCHG) = "012345678"
                DataTableCHG(1533, BCHG) = RSet(DataTable(1533, BCHG), Len(DataTableCHG(1533, BCHG)))
                DataTableCHG(1534, BCHG) = "012345678"
                DataTableCHG(1534, BCHG) = RSet(DataTable(1534, BCHG), Len(DataTableCHG(1534, BCHG)))
                DataTableCHG(1535, BCHG) = "012345678"
                ' 1535 is the last formatted row. All 192 slots are filled at this point, so the
                ' PrintLine calls below only read DataTableCHG.
                DataTableCHG(1535, BCHG) = RSet(DataTable(1535, BCHG), Len(DataTableCHG(1535, BCHG)))

                ' Main line of group 1. TAB(n) moves the print position to column n. The ten-wide
                ' value fills columns 1–10, and the two-wide values sit at 11–12, 13–14 and 15–16.
                ' Column 17 stays blank. The seven nine-wide values start at 18, 27, 36, 45, 54,
                ' 63 and 72, and the last one ends at column 80. Each width matches the gap to the
                ' next TAB, so no TAB has to wrap to a new line.
                PrintLine(1, DataTableCHG(1344, BCHG), TAB(11), DataTableCHG(1345, BCHG), TAB(13), DataTableCHG(1346, BCHG), TAB(15), DataTableCHG(1347, BCHG), TAB(18), DataTableCHG(1348, BCHG), TAB(27), DataTableCHG(1349, BCHG), TAB(36), DataTableCHG(1350, BCHG), TAB(45), DataTableCHG(1351, BCHG), TAB(54), DataTableCHG(1352, BCHG), TAB(63), DataTableCHG(1353, BCHG), TAB(72), DataTableCHG(1354, BCHG))
                ' Continuation line of group 1. Blank fills the left columns, then values
                ' 1355–1359 print at columns 18, 27, 36, 45 and 54, directly under the first five
                ' nine-wide values of the main line. Columns 63–80 stay empty on this line.
                PrintLine(1, Blank, TAB(18), DataTableCHG(1355, BCHG), TAB(27), DataTableCHG(1356, BCHG), TAB(36), DataTableCHG(1357, BCHG), TAB(45), DataTableCHG(1358, BCHG), TAB(54), DataTableCHG(1359, BCHG))
                ' Group 2 main line. It uses the same column plan, with every index 16 higher than
                ' the main line two calls above.
                PrintLine(1, DataTableCHG(1360, BCHG), TAB(11), DataTableCHG(1361, BCHG), TAB(13), DataTableCHG(1362, BCHG), TAB(15), DataTableCHG(1363, BCHG), TAB(18), DataTableCHG(1364, BCHG), TAB(27), DataTableCHG(1365, BCHG), TAB(36), DataTableCHG(1366, BCHG), TAB(45), DataTableCHG(1367, BCHG), TAB(54), DataTableCHG(1368, BCHG), TAB(63), DataTableCHG(1369, BCHG), TAB(72), DataTableCHG(1370, BCHG))
                ' Group 2 continuation line, rows 1371–1375.
                PrintLine(1, Blank, TAB(18), DataTableCHG(1371, BCHG), TAB(27), DataTableCHG(1372, BCHG), TAB(36), DataTableCHG(1373, BCHG), TAB(45), DataTableCHG(1374, BCHG), TAB(54), DataTableCHG(1375, BCHG))
                ' Group 3 main line, rows 1376–1386. Each PrintLine call ends with a newline, so
                ' each call produces exactly one line of the file.
                PrintLine(1, DataTableCHG(1376, BCHG), TAB(11), DataTableCHG(1377, BCHG), TAB(13), DataTableCHG(1378, BCHG), TAB(15), DataTableCHG(1379, BCHG), TAB(18), DataTableCHG(1380, BCHG), TAB(27), DataTableCHG(1381, BCHG), TAB(36), DataTableCHG(1382, BCHG), TAB(45), DataTableCHG(1383, BCHG), TAB(54), DataTableCHG(1384, BCHG), TAB(63), DataTableCHG(1385, BCHG), TAB(72), DataTableCHG(1386, BCHG))
                ' Group 3 continuation line, rows 1387–1391.
                PrintLine(1, Blank, TAB(18), DataTableCHG(1387, BCHG), TAB(27), DataTableCHG(1388, BCHG), TAB(36), DataTableCHG(1389, BCHG), TAB(45), DataTableCHG(1390, BCHG), TAB(54), DataTableCHG(1391, BCHG))
                ' Group 4 main line, rows 1392–1402. Lines are written in group order, so the file
                ' lists the groups top to bottom by row number.
                PrintLine(1, DataTableCHG(1392, BCHG), TAB(11), DataTableCHG(1393, BCHG), TAB(13), DataTableCHG(1394, BCHG), TAB(15), DataTableCHG(1395, BCHG), TAB(18), DataTableCHG(1396, BCHG), TAB(27), DataTableCHG(1397, BCHG), TAB(36), DataTableCHG(1398, BCHG), TAB(45), DataTableCHG(1399, BCHG), TAB(54), DataTableCHG(1400, BCHG), TAB(63), DataTableCHG(1401, BCHG), TAB(72), DataTableCHG(1402, BCHG))
                ' Group 4 continuation line, rows 1403–1407.
                PrintLine(1, Blank, TAB(18), DataTableCHG(1403, BCHG), TAB(27), DataTableCHG(1404, BCHG), TAB(36), DataTableCHG(1405, BCHG), TAB(45), DataTableCHG(1406, BCHG), TAB(54), DataTableCHG(1407, BCHG))
                ' Group 5 main line, rows 1408–1418.
                PrintLine(1, DataTableCHG(1408, BCHG), TAB(11), DataTableCHG(1409, BCHG), TAB(13), DataTableCHG(1410, BCHG), TAB(15), DataTableCHG(1411, BCHG), TAB(18), DataTableCHG(1412, BCHG), TAB(27), DataTableCHG(1413, BCHG), TAB(36), DataTableCHG(1414, BCHG), TAB(45), DataTableCHG(1415, BCHG), TAB(54), DataTableCHG(1416, BCHG), TAB(63), DataTableCHG(1417, BCHG), TAB(72), DataTableCHG(1418, BCHG))
                ' Group 5 continuation line, rows 1419–1423.
                PrintLine(1, Blank, TAB(18), DataTableCHG(1419, BCHG), TAB(27), DataTableCHG(1420, BCHG), TAB(36), DataTableCHG(1421, BCHG), TAB(45), DataTableCHG(1422, BCHG), TAB(54), DataTableCHG(1423, BCHG))
                ' Group 6 main line, rows 1424–1434.
                PrintLine(1, DataTableCHG(1424, BCHG), TAB(11), DataTableCHG(1425, BCHG), TAB(13), DataTableCHG(1426, BCHG), TAB(15), DataTableCHG(1427, BCHG), TAB(18), DataTableCHG(1428, BCHG), TAB(27), DataTableCHG(1429, BCHG), TAB(36), DataTableCHG(1430, BCHG), TAB(45), DataTableCHG(1431, BCHG), TAB(54), DataTableCHG(1432, BCHG), TAB(63), DataTableCHG(1433, BCHG), TAB(72), DataTableCHG(1434, BCHG))
                ' Group 6 continuation line, rows 1435–1439.
                PrintLine(1, Blank, TAB(18), DataTableCHG(1435, BCHG), TAB(27), DataTableCHG(1436, BCHG), TAB(36), DataTableCHG(1437, BCHG), TAB(45), DataTableCHG(1438, BCHG), TAB(54), DataTableCHG(1439, BCHG))
                ' Group 7 main line, rows 1440–1450.
                PrintLine(1, DataTableCHG(1440, BCHG), TAB(11), DataTableCHG(1441, BCHG), TAB(13), DataTableCHG(1442, BCHG), TAB(15), DataTableCHG(1443, BCHG), TAB(18), DataTableCHG(1444, BCHG), TAB(27), DataTableCHG(1445, BCHG), TAB(36), DataTableCHG(1446, BCHG), TAB(45), DataTableCHG(1447, BCHG), TAB(54), DataTableCHG(1448, BCHG), TAB(63), DataTableCHG(1449, BCHG), TAB(72), DataTableCHG(1450, BCHG))
                ' Group 7 continuation line, rows 1451–1455.
                PrintLine(1, Blank, TAB(18), DataTableCHG(1451, BCHG), TAB(27), DataTableCHG(1452, BCHG), TAB(36), DataTableCHG(1453, BCHG), TAB(45), DataTableCHG(1454, BCHG), TAB(54), DataTableCHG(1455, BCHG))
                ' Group 8 main line, rows 1456–1466.
                PrintLine(1, DataTableCHG(1456, BCHG), TAB(11), DataTableCHG(1457, BCHG), TAB(13), DataTableCHG(1458, BCHG), TAB(15), DataTableCHG(1459, BCHG), TAB(18), DataTableCHG(1460, BCHG), TAB(27), DataTableCHG(1461, BCHG), TAB(36), DataTableCHG(1462, BCHG), TAB(45), DataTableCHG(1463, BCHG), TAB(54), DataTableCHG(1464, BCHG), TAB(63), DataTableCHG(1465, BCHG), TAB(72), DataTableCHG(1466, BCHG))
                ' Group 8 continuation line, rows 1467–1471.
                PrintLine(1, Blank, TAB(18), DataTableCHG(1467, BCHG), TAB(27), DataTableCHG(1468, BCHG), TAB(36), DataTableCHG(1469, BCHG), TAB(45), DataTableCHG(1470, BCHG), TAB(54), DataTableCHG(1471, BCHG))
                ' Group 9 main line, rows 1472–1482.
                PrintLine(1, DataTableCHG(1472, BCHG), TAB(11), DataTableCHG(1473, BCHG), TAB(13), DataTableCHG(1474, BCHG), TAB(15), DataTableCHG(1475, BCHG), TAB(18), DataTableCHG(1476, BCHG), TAB(27), DataTableCHG(1477, BCHG), TAB(36), DataTableCHG(1478, BCHG), TAB(45), DataTableCHG(1479, BCHG), TAB(54), DataTableCHG(1480, BCHG), TAB(63), DataTableCHG(1481, BCHG), TAB(72), DataTableCHG(1482, BCHG))
                ' Group 9 continuation line, rows 1483–1487.
                PrintLine(1, Blank, TAB(18), DataTableCHG(1483, BCHG), TAB(27), DataTableCHG(1484, BCHG), TAB(36), DataTableCHG(1485, BCHG), TAB(45), DataTableCHG(1486, BCHG), TAB(54), DataTableCHG(1487, BCHG))
                ' Group 10 main line, rows 1488–1498.
                PrintLine(1, DataTableCHG(1488, BCHG), TAB(11), DataTableCHG(1489, BCHG), TAB(13), DataTableCHG(1490, BCHG), TAB(15), DataTableCHG(1491, BCHG), TAB(18), DataTableCHG(1492, BCHG), TAB(27), DataTableCHG(1493, BCHG), TAB(36), DataTableCHG(1494, BCHG), TAB(45), DataTableCHG(1495, BCHG), TAB(54), DataTableCHG(1496, BCHG), TAB(63), DataTableCHG(1497, BCHG), TAB(72), DataTableCHG(1498, BCHG))
                ' Group 10 continuation line, rows 1499–1503.
                PrintLine(1, Blank, TAB(18), DataTableCHG(1499, BCHG), TAB(27), DataTableCHG(1500, BCHG), TAB(36), DataTableCHG(1501, BCHG), TAB(45), DataTableCHG(1502, BCHG), TAB(54), DataTableCHG(1503, BCHG))
                ' Group 11 main line, rows 1504–1514.
                PrintLine(1, DataTableCHG(1504, BCHG), TAB(11), DataTableCHG(1505, BCHG), TAB(13), DataTableCHG(1506, BCHG), TAB(15), DataTableCHG(1507, BCHG), TAB(18), DataTableCHG(1508, BCHG), TAB(27), DataTableCHG(1509, BCHG), TAB(36), DataTableCHG(1510, BCHG), TAB(45), DataTableCHG(1511, BCHG), TAB(54), DataTableCHG(1512, BCHG), TAB(63), DataTableCHG(1513, BCHG), TAB(72), DataTableCHG(1514, BCHG))
                ' Group 11 continuation line, rows 1515–1519.
                PrintLine(1, Blank, TAB(18), DataTableCHG(1515, BCHG), TAB(27), DataTableCHG(1516, BCHG), TAB(36), DataTableCHG(1517, BCHG), TAB(45), DataTableCHG(1518, BCHG), TAB(54), DataTableCHG(1519, BCHG))
                ' Group 12 main line, rows 1520–1530.
                PrintLine(1, DataTableCHG(1520, BCHG), TAB(11), DataTableCHG(1521, BCHG), TAB(13), DataTableCHG(1522, BCHG), TAB(15), DataTableCHG(1523, BCHG), TAB(18), DataTableCHG(1524, BCHG), TAB(27), DataTableCHG(1525, BCHG), TAB(36), DataTableCHG(1526, BCHG), TAB(45), DataTableCHG(1527, BCHG), TAB(54), DataTableCHG(1528, BCHG), TAB(63), DataTableCHG(1529, BCHG), TAB(72), DataTableCHG(1530, BCHG))
                ' Last line written: group 12 continuation, rows 1531–1535. The method does not
                ' close file number 1, so later output to that file number continues directly
                ' below this line.
                PrintLine(1, Blank, TAB(18), DataTableCHG(1531, BCHG), TAB(27), DataTableCHG(1532, BCHG), TAB(36), DataTableCHG(1533, BCHG), TAB(45), DataTableCHG(1534, BCHG), TAB(54), DataTableCHG(1535, BCHG))
        End Select
    End Sub
End Class
