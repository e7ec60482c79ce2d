' Loads one record's wall data into the control arrays of frmWetGaiheki, reading from the
' two-dimensional DataTable grid and from the GSW index arrays. TargetRec1 picks the record and
' must be set before GetWetGaihekiData is called, and frmWetGaiheki's controls must already exist.
' Twelve blocks of the same pattern fill control slots 0 to 11: block k reads DataTable rows
' 1875+14k to 1884+14k, and the four schedule combos read arrays suffixed k+1. A final row, 2043,
' goes to txtKazu. Option Strict Off lets the code compare the index arrays with "" and pass their
' values to SelectedIndex through implicit conversion.
Option Strict Off
Option Explicit On
Partial Friend Class frmKakuData
    Inherits System.Windows.Forms.Form
	
    ''' <summary>
    ''' All twelve slots are filled no matter what number ends up in txtKazu, since that value is
    ''' read last and limits nothing. The call also writes -1 back into any empty entry of the
    ''' forty-eight GSW index arrays for TargetRec1, so it changes shared state as well as the form.
    ''' </summary>
    Public Sub GetWetGaihekiData()

        ' Text cells are copied exactly as stored, with no trimming or checks, so an empty cell
        ' leaves the box empty. Rows 1875 and 1876 are the first two cells of the fourteen-row
        ' block for slot 0.
        frmWetGaiheki.txt1(0).Text = DataTable(1875, TargetRec1)
        frmWetGaiheki.txt2(0).Text = DataTable(1876, TargetRec1)

        ' CInt converts the cell to Integer and rounds half to even, so "2.5" gives 2 and "3.5"
        ' gives 4. An empty or non-numeric cell raises InvalidCastException. A result below -1 or
        ' past the last item raises ArgumentOutOfRangeException from SelectedIndex, and either
        ' exception stops every later slot and txtKazu from loading.
        frmWetGaiheki.cboHekitai(0).SelectedIndex = CInt(DataTable(1877, TargetRec1))

        ' Uses the same conversion and the same range rule as the combo above. Row 1878 is the
        ' fourth cell of slot 0's block.
        frmWetGaiheki.cboKage(0).SelectedIndex = CInt(DataTable(1878, TargetRec1))

        ' Rows 1879 to 1884 are six consecutive cells that feed txt3 through txt8 in order. Every
        ' later slot uses these same six offsets, shifted by 14 per slot.
        frmWetGaiheki.txt3(0).Text = DataTable(1879, TargetRec1)
        frmWetGaiheki.txt4(0).Text = DataTable(1880, TargetRec1)
        frmWetGaiheki.txt5(0).Text = DataTable(1881, TargetRec1)
        frmWetGaiheki.txt6(0).Text = DataTable(1882, TargetRec1)
        frmWetGaiheki.txt7(0).Text = DataTable(1883, TargetRec1)
        frmWetGaiheki.txt8(0).Text = DataTable(1884, TargetRec1)

        ' The four schedule combos take their values from the GSW index arrays, not from
        ' DataTable, so rows 1885 to 1888 of this block are not read here. A blank entry is
        ' replaced by -1 before use, because converting "" to Integer for SelectedIndex would
        ' raise InvalidCastException. The replacement is stored in the array itself, so a second
        ' call finds -1 rather than "".
        If GSWDOTIndex1(TargetRec1) = "" Then
            GSWDOTIndex1(TargetRec1) = -1
        End If
        ' A value of -1 clears the combo's selection in WinForms. Any other entry is converted
        ' implicitly and must be a valid item position, otherwise SelectedIndex raises
        ' ArgumentOutOfRangeException.
        frmWetGaiheki.cboHeijituStart(0).SelectedIndex = GSWDOTIndex1(TargetRec1)

        If GSWDCTIndex1(TargetRec1) = "" Then
            GSWDCTIndex1(TargetRec1) = -1
        End If
        ' Follows the same blank-to-minus-one rule as the combo above, but GSWDCTIndex1 is a
        ' separate array, so its blank state is checked on its own.
        frmWetGaiheki.cboHeijituEnd(0).SelectedIndex = GSWDCTIndex1(TargetRec1)

        If GSWEOTIndex1(TargetRec1) = "" Then
            GSWEOTIndex1(TargetRec1) = -1
        End If
        ' The check and the assignment stay together for each combo; moving the assignment above
        ' its check would let a blank entry reach SelectedIndex.
        frmWetGaiheki.cboSyumatuStart(0).SelectedIndex = GSWEOTIndex1(TargetRec1)

        If GSWECTIndex1(TargetRec1) = "" Then
            GSWECTIndex1(TargetRec1) = -1
        End If
        frmWetGaiheki.cboSyumatuEnd(0).SelectedIndex = GSWECTIndex1(TargetRec1)

        '1す目
        frmWetGaiheki.txt1(1).Text = DataTable(1889, TargetRec1)
        ' Slot 1's block starts at row 1889, which is 1875 plus one stride of 14. Each block has
        ' ten rows read here and four rows left unread.
        frmWetGaiheki.txt2(1).Text = DataTable(1890, TargetRec1)

        frmWetGaiheki.cboHekitai(1).SelectedIndex = CInt(DataTable(1891, TargetRec1))

        frmWetGaiheki.cboKage(1).SelectedIndex = CInt(DataTable(1892, TargetRec1))

        frmWetGaiheki.txt3(1).Text = DataTable(1893, TargetRec1)
        frmWetGaiheki.txt4(1).Text = DataTable(1894, TargetRec1)
        frmWetGaiheki.txt5(1).Text = DataTable(1895, TargetRec1)
        frmWetGaiheki.txt6(1).Text = DataTable(1896, TargetRec1)
        frmWetGaiheki.txt7(1).Text = DataTable(1897, TargetRec1)
        frmWetGaiheki.txt8(1).Text = DataTable(1898, TargetRec1)

        ' From this slot on, each array's numeric suffix is one greater than the control index:
        ' slot 1 reads the arrays suffixed 2, and slot 11 reads those suffixed 12. Pairing the
        ' wrong suffix with a slot would load another slot's values.
        If GSWDOTIndex2(TargetRec1) = "" Then
            GSWDOTIndex2(TargetRec1) = -1
        End If
        frmWetGaiheki.cboHeijituStart(1).SelectedIndex = GSWDOTIndex2(TargetRec1)

        If GSWDCTIndex2(TargetRec1) = "" Then
            GSWDCTIndex2(TargetRec1) = -1
        End If
        frmWetGaiheki.cboHeijituEnd(1).SelectedIndex = GSWDCTIndex2(TargetRec1)

        If GSWEOTIndex2(TargetRec1) = "" Then
            GSWEOTIndex2(TargetRec1) = -1
        End If
        frmWetGaiheki.cboSyumatuStart(1).SelectedIndex = GSWEOTIndex2(TargetRec1)

        If GSWECTIndex2(TargetRec1) = "" Then
            GSWECTIndex2(TargetRec1) = -1
        End If
        frmWetGaiheki.cboSyumatuEnd(1).SelectedIndex = GSWECTIndex2(TargetRec1)

        '2す目
        frmWetGaiheki.txt1(2).Text = DataTable(1903, TargetRec1)
        ' Slot 2 traced through the offsets: txt1 reads 1875 + 2×14 = 1903, txt2 reads 1904, the
        ' two combos read 1905 and 1906, and txt3 to txt8 read 1907 to 1912.
        frmWetGaiheki.txt2(2).Text = DataTable(1904, TargetRec1)

        ' If this conversion fails, slots 0 and 1 are already filled, while slots 3 onward and
        ' txtKazu keep whatever they held before.
        frmWetGaiheki.cboHekitai(2).SelectedIndex = CInt(DataTable(1905, TargetRec1))
        frmWetGaiheki.cboKage(2).SelectedIndex = CInt(DataTable(1906, TargetRec1))

        frmWetGaiheki.txt3(2).Text = DataTable(1907, TargetRec1)
        frmWetGaiheki.txt4(2).Text = DataTable(1908, TargetRec1)
        frmWetGaiheki.txt5(2).Text = DataTable(1909, TargetRec1)
        frmWetGaiheki.txt6(2).Text = DataTable(1910, TargetRec1)
        frmWetGaiheki.txt7(2).Text = DataTable(1911, TargetRec1)
        frmWetGaiheki.txt8(2).Text = DataTable(1912, TargetRec1)

        If GSWDOTIndex3(TargetRec1) = "" Then
            GSWDOTIndex3(TargetRec1) = -1
        End If
        frmWetGaiheki.cboHeijituStart(2).SelectedIndex = GSWDOTIndex3(TargetRec1)

        If GSWDCTIndex3(TargetRec1) = "" Then
            GSWDCTIndex3(TargetRec1) = -1
        End If
        frmWetGaiheki.cboHeijituEnd(2).SelectedIndex = GSWDCTIndex3(TargetRec1)

        If GSWEOTIndex3(TargetRec1) = "" Then
            GSWEOTIndex3(TargetRec1) = -1
        End If
        frmWetGaiheki.cboSyumatuStart(2).SelectedIndex = GSWEOTIndex3(TargetRec1)

        If GSWECTIndex3(TargetRec1) = "" Then
            GSWECTIndex3(TargetRec1) = -1
        End If
        frmWetGaiheki.cboSyumatuEnd(2).SelectedIndex = GSWECTIndex3(TargetRec1)

        '3す目
        frmWetGaiheki.txt1(3).Text = DataTable(1917, TargetRec1)
        ' Slot 3's block starts at 1917 = 1875 + 3×14, so txt2 is offset 1 of that block.
        frmWetGaiheki.txt2(3).Text = DataTable(1918, TargetRec1)

        ' Slot 3's combos read offsets 2 and 3 of the block, rows 1919 and 1920, with the same
        ' CInt rounding and the same failure cases as slot 0.
        frmWetGaiheki.cboHekitai(3).SelectedIndex = CInt(DataTable(1919, TargetRec1))
        frmWetGaiheki.cboKage(3).SelectedIndex = CInt(DataTable(1920, TargetRec1))

        frmWetGaiheki.txt3(3).Text = DataTable(1921, TargetRec1)
        frmWetGaiheki.txt4(3).Text = DataTable(1922, TargetRec1)
        frmWetGaiheki.txt5(3).Text = DataTable(1923, TargetRec1)
        frmWetGaiheki.txt6(3).Text = DataTable(1924, TargetRec1)
        frmWetGaiheki.txt7(3).Text = DataTable(1925, TargetRec1)
        frmWetGaiheki.txt8(3).Text = DataTable(1926, TargetRec1)

        ' Slot 3 is paired with the arrays suffixed 4.
        If GSWDOTIndex4(TargetRec1) = "" Then
            GSWDOTIndex4(TargetRec1) = -1
        End If
        frmWetGaiheki.cboHeijituStart(3).SelectedIndex = GSWDOTIndex4(TargetRec1)

        If GSWDCTIndex4(TargetRec1) = "" Then
            GSWDCTIndex4(TargetRec1) = -1
        End If
        frmWetGaiheki.cboHeijituEnd(3).SelectedIndex = GSWDCTIndex4(TargetRec1)

        If GSWEOTIndex4(TargetRec1) = "" Then
            GSWEOTIndex4(TargetRec1) = -1
        End If
        frmWetGaiheki.cboSyumatuStart(3).SelectedIndex = GSWEOTIndex4(TargetRec1)

        If GSWECTIndex4(TargetRec1) = "" Then
            GSWECTIndex4(TargetRec1) = -1
        End If
        frmWetGaiheki.cboSyumatuEnd(3).SelectedIndex = GSWECTIndex4(TargetRec1)

        '4す目
        frmWetGaiheki.txt1(4).Text = DataTable(1931, TargetRec1)
        ' Slot 4's block starts at 1931 = 1875 + 4×14. Rows 1941 to 1944 lie past txt8 and are not
        ' read.
        frmWetGaiheki.txt2(4).Text = DataTable(1932, TargetRec1)

        frmWetGaiheki.cboHekitai(4).SelectedIndex = CInt(DataTable(1933, TargetRec1))
        frmWetGaiheki.cboKage(4).SelectedIndex = CInt(DataTable(1934, TargetRec1))

        frmWetGaiheki.txt3(4).Text = DataTable(1935, TargetRec1)
        frmWetGaiheki.txt4(4).Text = DataTable(1936, TargetRec1)
        frmWetGaiheki.txt5(4).Text = DataTable(1937, TargetRec1)
        frmWetGaiheki.txt6(4).Text = DataTable(1938, TargetRec1)
        frmWetGaiheki.txt7(4).Text = DataTable(1939, TargetRec1)
        frmWetGaiheki.txt8(4).Text = DataTable(1940, TargetRec1)

        ' The blank guard is repeated for each of the four arrays rather than shared, so blanking
        ' one array's entry never changes the other three.
        If GSWDOTIndex5(TargetRec1) = "" Then
            GSWDOTIndex5(TargetRec1) = -1
        End If
        frmWetGaiheki.cboHeijituStart(4).SelectedIndex = GSWDOTIndex5(TargetRec1)

        If GSWDCTIndex5(TargetRec1) = "" Then
            GSWDCTIndex5(TargetRec1) = -1
        End If
        frmWetGaiheki.cboHeijituEnd(4).SelectedIndex = GSWDCTIndex5(TargetRec1)

        If GSWEOTIndex5(TargetRec1) = "" Then
            GSWEOTIndex5(TargetRec1) = -1
        End If
        frmWetGaiheki.cboSyumatuStart(4).SelectedIndex = GSWEOTIndex5(TargetRec1)

        If GSWECTIndex5(TargetRec1) = "" Then
            GSWECTIndex5(TargetRec1) = -1
        End If
        frmWetGaiheki.cboSyumatuEnd(4).SelectedIndex = GSWECTIndex5(TargetRec1)

        '5す目
        frmWetGaiheki.txt1(5).Text = DataTable(1945, TargetRec1)
        ' Slot 5's block starts at 1945 = 1875 + 5×14, and txt8 at offset 9 reads row 1954.
        frmWetGaiheki.txt2(5).Text = DataTable(1946, TargetRec1)

        frmWetGaiheki.cboHekitai(5).SelectedIndex = CInt(DataTable(1947, TargetRec1))
        frmWetGaiheki.cboKage(5).SelectedIndex = CInt(DataTable(1948, TargetRec1))

        frmWetGaiheki.txt3(5).Text = DataTable(1949, TargetRec1)
        frmWetGaiheki.txt4(5).Text = DataTable(1950, TargetRec1)
        frmWetGaiheki.txt5(5).Text = DataTable(1951, TargetRec1)
        frmWetGaiheki.txt6(5).Text = DataTable(1952, TargetRec1)
        frmWetGaiheki.txt7(5).Text = DataTable(1953, TargetRec1)
        frmWetGaiheki.txt8(5).Text = DataTable(1954, TargetRec1)

        ' Slot 5 is paired with the arrays suffixed 6.
        If GSWDOTIndex6(TargetRec1) = "" Then
            GSWDOTIndex6(TargetRec1) = -1
        End If
        frmWetGaiheki.cboHeijituStart(5).SelectedIndex = GSWDOTIndex6(TargetRec1)

        If GSWDCTIndex6(TargetRec1) = "" Then
            GSWDCTIndex6(TargetRec1) = -1
        End If
        frmWetGaiheki.cboHeijituEnd(5).SelectedIndex = GSWDCTIndex6(TargetRec1)

        If GSWEOTIndex6(TargetRec1) = "" Then
            GSWEOTIndex6(TargetRec1) = -1
        End If
        frmWetGaiheki.cboSyumatuStart(5).SelectedIndex = GSWEOTIndex6(TargetRec1)

        If GSWECTIndex6(TargetRec1) = "" Then
            GSWECTIndex6(TargetRec1) = -1
        End If
        frmWetGaiheki.cboSyumatuEnd(5).SelectedIndex = GSWECTIndex6(TargetRec1)

        '6す目
        frmWetGaiheki.txt1(6).Text = DataTable(1959, TargetRec1)
        ' Slot 6's block starts at 1959 = 1875 + 6×14, which places both combos on rows 1961 and
        ' 1962.
        frmWetGaiheki.txt2(6).Text = DataTable(1960, TargetRec1)

        frmWetGaiheki.cboHekitai(6).SelectedIndex = CInt(DataTable(1961, TargetRec1))
        frmWetGaiheki.cboKage(6).SelectedIndex = CInt(DataTable(1962, TargetRec1))

        frmWetGaiheki.txt3(6).Text = DataTable(1963, TargetRec1)
        frmWetGaiheki.txt4(6).Text = DataTable(1964, TargetRec1)
        frmWetGaiheki.txt5(6).Text = DataTable(1965, TargetRec1)
        frmWetGaiheki.txt6(6).Text = DataTable(1966, TargetRec1)
        frmWetGaiheki.txt7(6).Text = DataTable(1967, TargetRec1)
        frmWetGaiheki.txt8(6).Text = DataTable(1968, TargetRec1)

        ' Slot 6 is paired with the arrays suffixed 7. The -1 written here stays in the array for
        ' the rest of the run.
        If GSWDOTIndex7(TargetRec1) = "" Then
            GSWDOTIndex7(TargetRec1) = -1
        End If
        frmWetGaiheki.cboHeijituStart(6).SelectedIndex = GSWDOTIndex7(TargetRec1)

        If GSWDCTIndex7(TargetRec1) = "" Then
            GSWDCTIndex7(TargetRec1) = -1
        End If
        frmWetGaiheki.cboHeijituEnd(6).SelectedIndex = GSWDCTIndex7(TargetRec1)

        If GSWEOTIndex7(TargetRec1) = "" Then
            GSWEOTIndex7(TargetRec1) = -1
        End If
        frmWetGaiheki.cboSyumatuStart(6).SelectedIndex = GSWEOTIndex7(TargetRec1)

        If GSWECTIndex7(TargetRec1) = "" Then
            GSWECTIndex7(TargetRec1) = -1
        End If
        frmWetGaiheki.cboSyumatuEnd(6).SelectedIndex = GSWECTIndex7(TargetRec1)

        '7す目
        frmWetGaiheki.txt1(7).Text = DataTable(1973, TargetRec1)
        ' Slot 7's block starts at 1973 = 1875 + 7×14.
        frmWetGaiheki.txt2(7).Text = DataTable(1974, TargetRec1)

        frmWetGaiheki.cboHekitai(7).SelectedIndex = CInt(DataTable(1975, TargetRec1))
        frmWetGaiheki.cboKage(7).SelectedIndex = CInt(DataTable(1976, TargetRec1))

        frmWetGaiheki.txt3(7).Text = DataTable(1977, TargetRec1)
        frmWetGaiheki.txt4(7).Text = DataTable(1978, TargetRec1)
        frmWetGaiheki.txt5(7).Text = DataTable(1979, TargetRec1)
        frmWetGaiheki.txt6(7).Text = DataTable(1980, TargetRec1)
        frmWetGaiheki.txt7(7).Text = DataTable(1981, TargetRec1)
        frmWetGaiheki.txt8(7).Text = DataTable(1982, TargetRec1)

        ' Slot 7 is paired with the arrays suffixed 8.
        If GSWDOTIndex8(TargetRec1) = "" Then
            GSWDOTIndex8(TargetRec1) = -1
        End If
        frmWetGaiheki.cboHeijituStart(7).SelectedIndex = GSWDOTIndex8(TargetRec1)

        If GSWDCTIndex8(TargetRec1) = "" Then
            GSWDCTIndex8(TargetRec1) = -1
        End If
        frmWetGaiheki.cboHeijituEnd(7).SelectedIndex = GSWDCTIndex8(TargetRec1)

        If GSWEOTIndex8(TargetRec1) = "" Then
            GSWEOTIndex8(TargetRec1) = -1
        End If
        frmWetGaiheki.cboSyumatuStart(7).SelectedIndex = GSWEOTIndex8(TargetRec1)

        If GSWECTIndex8(TargetRec1) = "" Then
            GSWECTIndex8(TargetRec1) = -1
        End If
        frmWetGaiheki.cboSyumatuEnd(7).SelectedIndex = GSWECTIndex8(TargetRec1)

        '8す目
        frmWetGaiheki.txt1(8).Text = DataTable(1987, TargetRec1)
        ' Slot 8's block starts at 1987 = 1875 + 8×14, and txt3 to txt8 read rows 1991 to 1996.
        frmWetGaiheki.txt2(8).Text = DataTable(1988, TargetRec1)

        frmWetGaiheki.cboHekitai(8).SelectedIndex = CInt(DataTable(1989, TargetRec1))
        frmWetGaiheki.cboKage(8).SelectedIndex = CInt(DataTable(1990, TargetRec1))

        frmWetGaiheki.txt3(8).Text = DataTable(1991, TargetRec1)
        frmWetGaiheki.txt4(8).Text = DataTable(1992, TargetRec1)
        frmWetGaiheki.txt5(8).Text = DataTable(1993, TargetRec1)
        frmWetGaiheki.txt6(8).Text = DataTable(1994, TargetRec1)
        frmWetGaiheki.txt7(8).Text = DataTable(1995, TargetRec1)
        frmWetGaiheki.txt8(8).Text = DataTable(1996, TargetRec1)

        ' Slot 8 is paired with the arrays suffixed 9.
        If GSWDOTIndex9(TargetRec1) = "" Then
            GSWDOTIndex9(TargetRec1) = -1
        End If
        frmWetGaiheki.cboHeijituStart(8).SelectedIndex = GSWDOTIndex9(TargetRec1)

        If GSWDCTIndex9(TargetRec1) = "" Then
            GSWDCTIndex9(TargetRec1) = -1
        End If
        frmWetGaiheki.cboHeijituEnd(8).SelectedIndex = GSWDCTIndex9(TargetRec1)

        If GSWEOTIndex9(TargetRec1) = "" Then
            GSWEOTIndex9(TargetRec1) = -1
        End If
        frmWetGaiheki.cboSyumatuStart(8).SelectedIndex = GSWEOTIndex9(TargetRec1)

        If GSWECTIndex9(TargetRec1) = "" Then
            GSWECTIndex9(TargetRec1) = -1
        End If
        frmWetGaiheki.cboSyumatuEnd(8).SelectedIndex = GSWECTIndex9(TargetRec1)

        '9す目

        frmWetGaiheki.txt1(9).Text = DataTable(2001, TargetRec1)
        ' Slot 9's block starts at 2001 = 1875 + 9×14, the first block whose rows pass 2000.
        frmWetGaiheki.txt2(9).Text = DataTable(2002, TargetRec1)

        frmWetGaiheki.cboHekitai(9).SelectedIndex = CInt(DataTable(2003, TargetRec1))
        frmWetGaiheki.cboKage(9).SelectedIndex = CInt(DataTable(2004, TargetRec1))

        frmWetGaiheki.txt3(9).Text = DataTable(2005, TargetRec1)
        frmWetGaiheki.txt4(9).Text = DataTable(2006, TargetRec1)
        frmWetGaiheki.txt5(9).Text = DataTable(2007, TargetRec1)
        frmWetGaiheki.txt6(9).Text = DataTable(2008, TargetRec1)
        frmWetGaiheki.txt7(9).Text = DataTable(2009, TargetRec1)
        frmWetGaiheki.txt8(9).Text = DataTable(2010, TargetRec1)

        ' Slot 9 is paired with the arrays suffixed 10, the first two-digit suffix.
        If GSWDOTIndex10(TargetRec1) = "" Then
            GSWDOTIndex10(TargetRec1) = -1
        End If
        frmWetGaiheki.cboHeijituStart(9).SelectedIndex = GSWDOTIndex10(TargetRec1)

        If GSWDCTIndex10(TargetRec1) = "" Then
            GSWDCTIndex10(TargetRec1) = -1
        End If
        frmWetGaiheki.cboHeijituEnd(9).SelectedIndex = GSWDCTIndex10(TargetRec1)

        If GSWEOTIndex10(TargetRec1) = "" Then
            GSWEOTIndex10(TargetRec1) = -1
        End If
        frmWetGaiheki.cboSyumatuStart(9).SelectedIndex = GSWEOTIndex10(TargetRec1)

        If GSWECTIndex10(TargetRec1) = "" Then
            GSWECTIndex10(TargetRec1) = -1
        End If
        frmWetGaiheki.cboSyumatuEnd(9).SelectedIndex = GSWECTIndex10(TargetRec1)

        '10す目
        frmWetGaiheki.txt1(10).Text = DataTable(2015, TargetRec1)
        ' Slot 10's block starts at 2015 = 1875 + 10×14.
        frmWetGaiheki.txt2(10).Text = DataTable(2016, TargetRec1)

        frmWetGaiheki.cboHekitai(10).SelectedIndex = CInt(DataTable(2017, TargetRec1))
        frmWetGaiheki.cboKage(10).SelectedIndex = CInt(DataTable(2018, TargetRec1))

        frmWetGaiheki.txt3(10).Text = DataTable(2019, TargetRec1)
        frmWetGaiheki.txt4(10).Text = DataTable(2020, TargetRec1)
        frmWetGaiheki.txt5(10).Text = DataTable(2021, TargetRec1)
        frmWetGaiheki.txt6(10).Text = DataTable(2022, TargetRec1)
        frmWetGaiheki.txt7(10).Text = DataTable(2023, TargetRec1)
        frmWetGaiheki.txt8(10).Text = DataTable(2024, TargetRec1)

        ' Slot 10 is paired with the arrays suffixed 11.
        If GSWDOTIndex11(TargetRec1) = "" Then
            GSWDOTIndex11(TargetRec1) = -1
        End If
        frmWetGaiheki.cboHeijituStart(10).SelectedIndex = GSWDOTIndex11(TargetRec1)

        If GSWDCTIndex11(TargetRec1) = "" Then
            GSWDCTIndex11(TargetRec1) = -1
        End If
        frmWetGaiheki.cboHeijituEnd(10).SelectedIndex = GSWDCTIndex11(TargetRec1)

        If GSWEOTIndex11(TargetRec1) = "" Then
            GSWEOTIndex11(TargetRec1) = -1
        End If
        frmWetGaiheki.cboSyumatuStart(10).SelectedIndex = GSWEOTIndex11(TargetRec1)

        If GSWECTIndex11(TargetRec1) = "" Then
            GSWECTIndex11(TargetRec1) = -1
        End If
        frmWetGaiheki.cboSyumatuEnd(10).SelectedIndex = GSWECTIndex11(TargetRec1)

        '11す目
        frmWetGaiheki.txt1(11).Text = DataTable(2029, TargetRec1)
        ' Slot 11 is the last slot. Its block starts at 2029 = 1875 + 11×14, and its text cells
        ' end at row 2038.
        frmWetGaiheki.txt2(11).Text = DataTable(2030, TargetRec1)

        frmWetGaiheki.cboHekitai(11).SelectedIndex = CInt(DataTable(2031, TargetRec1))
        frmWetGaiheki.cboKage(11).SelectedIndex = CInt(DataTable(2032, TargetRec1))

        frmWetGaiheki.txt3(11).Text = DataTable(2033, TargetRec1)
        frmWetGaiheki.txt4(11).Text = DataTable(2034, TargetRec1)
        frmWetGaiheki.txt5(11).Text = DataTable(2035, TargetRec1)
        frmWetGaiheki.txt6(11).Text = DataTable(2036, TargetRec1)
        frmWetGaiheki.txt7(11).Text = DataTable(2037, TargetRec1)
        frmWetGaiheki.txt8(11).Text = DataTable(2038, TargetRec1)

        ' Slot 11 is paired with the arrays suffixed 12. Rows 2039 to 2042 of this block are not
        ' read.
        If GSWDOTIndex12(TargetRec1) = "" Then
            GSWDOTIndex12(TargetRec1) = -1
        End If
        frmWetGaiheki.cboHeijituStart(11).SelectedIndex = GSWDOTIndex12(TargetRec1)

        If GSWDCTIndex12(TargetRec1) = "" Then
            GSWDCTIndex12(TargetRec1) = -1
        End If
        frmWetGaiheki.cboHeijituEnd(11).SelectedIndex = GSWDCTIndex12(TargetRec1)

        If GSWEOTIndex12(TargetRec1) = "" Then
            GSWEOTIndex12(TargetRec1) = -1
        End If
        frmWetGaiheki.cboSyumatuStart(11).SelectedIndex = GSWEOTIndex12(TargetRec1)

        If GSWECTIndex12(TargetRec1) = "" Then
            GSWECTIndex12(TargetRec1) = -1
        End If
        ' This is the last combo filled. Every earlier slot has to load without an exception for
        ' execution to reach this line.
        frmWetGaiheki.cboSyumatuEnd(11).SelectedIndex = GSWECTIndex12(TargetRec1)

        ' Row 2043 equals 1875 + 12×14, the first row after the twelfth block. It is loaded after
        ' all slots, as plain text with no conversion, so an empty cell simply leaves txtKazu
        ' empty.
        frmWetGaiheki.txtKazu.Text = DataTable(2043, TargetRec1)

    End Sub

End Class
