Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmCheckYN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the rows of column BCHG to file number 1 as fixed-width text. Each cell is first
    ''' formatted into the same slot of DataTableCHG, and the file is then written from those slots.
    ''' File number 1 must already be open for output, because this routine neither opens nor closes
    ''' it. DataTable is only read. The incremented counters exist only in DataTableCHG, so calling
    ''' this twice prints the same stored value plus one both times. There is no error handling
    ''' here. An exception raised partway through passes to the caller, and any lines already
    ''' written stay in the file.
    ''' </summary>
    Sub HozonFilm2()

        Dim j, k, kk As Integer
        ' d1, d2 and d3 are all String because they share one As clause. d1 is set once below and
        ' only read after that, so every second output line in both branches starts with the same
        ' 17-column margin.
        Dim d1, d2, d3 As String
        Dim i As Double
        Dim i1 As String
        Dim i2, i3 As String

        ' d1 starts every second line so that TAB(18) finds the print position at or before column
        ' 18. d1 must stay at most 17 characters. One more character would put the position at 19,
        ' and TAB(18) would then move to a new line, pushing that line's values one line down.
        d1 = "                 "

        ' Each row takes 17 consecutive indices. Offset 0 is a 10-wide identifier and offset 1 is
        ' a 2-wide field copied unchanged. Offsets 2 and 3 are 2-wide counters written as the
        ' stored value plus one, and offsets 4 to 16 are thirteen 9-wide values. Row n starts at
        ' 3441 + 17 * (n - 1), so row 9 ends at 3593 and row 10 ends at 3610. A value here that
        ' matches neither case writes nothing to the file and leaves DataTableCHG as it was.
        Select Case DataTable(3645, BCHG)
            ' Nine rows use indices 3441 to 3593 and produce eighteen lines. This branch does not
            ' touch indices 3594 to 3610, so those slots of DataTableCHG keep whatever an earlier
            ' ten-row call stored there.
            Case "9"
                ' Each cell is formatted in two steps. This literal only gives the cell its
                ' length, here 10, and its characters never reach the file because the next line
                ' replaces them. Without this step, Len would read whatever the cell held before,
                ' and the width would vary from call to call.
                DataTableCHG(3441, BCHG) = "0123456789"
                ' RSet right-aligns the value within the width. A shorter value is padded with
                ' spaces on the left, and a longer one keeps only its leftmost characters. For
                ' example, "AB12" becomes six spaces followed by "AB12", and the 11-character
                ' "12345678901" becomes "1234567890".
                DataTableCHG(3441, BCHG) = RSet(DataTable(3441, BCHG), Len(DataTableCHG(3441, BCHG)))
                ' This field is 2 wide and copied without change. A longer stored value keeps only
                ' its first two characters.
                DataTableCHG(3442, BCHG) = "01"
                ' For example, a stored "7" becomes " 7", an empty value becomes two spaces, and
                ' "ABC" becomes "AB". No Val call is made here, so text stays text. The
                ' identifier, this field and the two counters sit in columns 1 to 16 with no
                ' separator, so an identifier "ABCDEFGHIJ" followed by "XY" prints as
                ' "ABCDEFGHIJXY".
                DataTableCHG(3442, BCHG) = RSet(DataTable(3442, BCHG), Len(DataTableCHG(3442, BCHG)))
                ' The counter width is 2, set the same way as above.
                DataTableCHG(3443, BCHG) = "01"
                ' Val gives 0 for an empty or non-numeric string, so such a counter prints as "
                ' 1". Val reads only the leading number, so "7x" gives 7 + 1 = 8, which prints as
                ' " 8". A stored "99" becomes 100, and RSet keeps the leftmost two characters,
                ' "10". A fractional value such as 1.5 becomes 2.5 and is cut to its first two
                ' characters. The whole-number results print without decimals because CStr of a
                ' Double like 8 gives "8".
                DataTableCHG(3443, BCHG) = RSet(CStr(Val(DataTable(3443, BCHG)) + 1), Len(DataTableCHG(3443, BCHG)))
                ' This is the row's second counter, with the same increment, width and truncation
                ' rules as the first.
                DataTableCHG(3444, BCHG) = "01"
                ' The two counters touch each other at columns 13 to 16. For example, stored "3"
                ' and "" print as " 4 1". Stored "11" and "10" give 12 and 11, so those four
                ' columns read "1211" with no space between the two numbers.
                DataTableCHG(3444, BCHG) = RSet(CStr(Val(DataTable(3444, BCHG)) + 1), Len(DataTableCHG(3444, BCHG)))
                ' The thirteen 9-wide values follow at offsets 4 to 16. Values 1 to 3 and 10 to 13
                ' go on the row's first output line. Values 4 to 9 go on its second line. The
                ' output order is therefore not the index order.
                DataTableCHG(3445, BCHG) = "012345678"
                ' Index 3445 is offset 4, which is value 1 of row 1. It prints at columns 18 to 26
                ' of the row's first line. RSet keeps trailing spaces. A stored "5 " becomes seven
                ' spaces followed by "5 ", so the digit lands in column 25 and not 26.
                DataTableCHG(3445, BCHG) = RSet(DataTable(3445, BCHG), Len(DataTableCHG(3445, BCHG)))
                DataTableCHG(3446, BCHG) = "012345678"
                ' Index 3446 is value 2 and fills columns 27 to 35 of the first line. A stored
                ' "-1234.5" has seven characters. RSet therefore adds two spaces in front, and the
                ' minus sign sits at column 29.
                DataTableCHG(3446, BCHG) = RSet(DataTable(3446, BCHG), Len(DataTableCHG(3446, BCHG)))
                DataTableCHG(3447, BCHG) = "012345678"
                ' Index 3447 is value 3 and fills columns 36 to 44. It is the last value on the
                ' first line before that line continues with index 3454. Right-aligning with
                ' truncation drops characters from the right. A ten-character "1234567.89" prints
                ' as "1234567.8" and loses its last digit without raising any error.
                DataTableCHG(3447, BCHG) = RSet(DataTable(3447, BCHG), Len(DataTableCHG(3447, BCHG)))
                DataTableCHG(3448, BCHG) = "012345678"
                ' Index 3448 is value 4 and is the first value on the row's second line, at
                ' columns 18 to 26, directly below index 3445. It is formatted here with the other
                ' values but is printed only by the row's second PrintLine.
                DataTableCHG(3448, BCHG) = RSet(DataTable(3448, BCHG), Len(DataTableCHG(3448, BCHG)))
                DataTableCHG(3449, BCHG) = "012345678"
                ' Index 3449 is value 5 and prints on the second line at columns 27 to 35, below
                ' index 3446. An empty stored value becomes nine spaces, so the column stays
                ' aligned even when the cell holds no data.
                DataTableCHG(3449, BCHG) = RSet(DataTable(3449, BCHG), Len(DataTableCHG(3449, BCHG)))
                DataTableCHG(3450, BCHG) = "012345678"
                ' Index 3450 is value 6 and prints on the second line at columns 36 to 44, below
                ' index 3447.
                DataTableCHG(3450, BCHG) = RSet(DataTable(3450, BCHG), Len(DataTableCHG(3450, BCHG)))
                DataTableCHG(3451, BCHG) = "012345678"
                ' Index 3451 is value 7 and prints on the second line at columns 45 to 53. On the
                ' first line that span holds index 3454, so values 7 and 10 end up stacked in the
                ' same column.
                DataTableCHG(3451, BCHG) = RSet(DataTable(3451, BCHG), Len(DataTableCHG(3451, BCHG)))
                DataTableCHG(3452, BCHG) = "012345678"
                ' Index 3452 is value 8 and prints on the second line at columns 54 to 62, below
                ' index 3455.
                DataTableCHG(3452, BCHG) = RSet(DataTable(3452, BCHG), Len(DataTableCHG(3452, BCHG)))
                DataTableCHG(3453, BCHG) = "012345678"
                ' Index 3453 is value 9 and is the last item on the second line, at columns 63 to
                ' 71. The second line therefore ends at column 71, nine columns short of the first
                ' line's 80. Nothing pads it out to the full width.
                DataTableCHG(3453, BCHG) = RSet(DataTable(3453, BCHG), Len(DataTableCHG(3453, BCHG)))
                DataTableCHG(3454, BCHG) = "012345678"
                ' Index 3454 is value 10 and goes back on the first line, at columns 45 to 53,
                ' right after index 3447. Only the literal indices in the PrintLine argument lists
                ' link a slot to its place on the page. Reordering values therefore means changing
                ' those lists, not these statements.
                DataTableCHG(3454, BCHG) = RSet(DataTable(3454, BCHG), Len(DataTableCHG(3454, BCHG)))
                DataTableCHG(3455, BCHG) = "012345678"
                ' Index 3455 is value 11 and fills columns 54 to 62 of the first line.
                DataTableCHG(3455, BCHG) = RSet(DataTable(3455, BCHG), Len(DataTableCHG(3455, BCHG)))
                DataTableCHG(3456, BCHG) = "012345678"
                ' Index 3456 is value 12 and fills columns 63 to 71 of the first line.
                DataTableCHG(3456, BCHG) = RSet(DataTable(3456, BCHG), Len(DataTableCHG(3456, BCHG)))
                DataTableCHG(3457, BCHG) = "012345678"
                ' Index 3457 is value 13, at offset 16, and is the row's last slot. It fills
                ' columns 72 to 80. The next index, 3458, is offset 0 of row 2, because 3441 + 17
                ' = 3458.
                DataTableCHG(3457, BCHG) = RSet(DataTable(3457, BCHG), Len(DataTableCHG(3457, BCHG)))
                ' Row 2 starts 17 indices after row 1 and repeats the same widths. These are 10
                ' for the identifier, 2 for the copied field, 2 for each counter and 9 for each of
                ' the thirteen values.
                DataTableCHG(3458, BCHG) = "0123456789"
                ' Identifier cells are 10 wide. A 12-character "ABCDEFGHIJKL" prints as
                ' "ABCDEFGHIJ", so two identifiers that share their first ten characters look the
                ' same in the file.
                DataTableCHG(3458, BCHG) = RSet(DataTable(3458, BCHG), Len(DataTableCHG(3458, BCHG)))
                DataTableCHG(3459, BCHG) = "01"
                ' Index 3459 is row 2's copied field, at 3458 + 1. As in row 1 it is right-aligned
                ' in 2 columns, so a one-character value gets one leading space.
                DataTableCHG(3459, BCHG) = RSet(DataTable(3459, BCHG), Len(DataTableCHG(3459, BCHG)))
                DataTableCHG(3460, BCHG) = "01"
                ' Row 2's first counter is read from DataTable and written only to DataTableCHG.
                ' DataTable(3460, BCHG) keeps its old value after the call, which is why a repeat
                ' call prints the same incremented number again.
                DataTableCHG(3460, BCHG) = RSet(CStr(Val(DataTable(3460, BCHG)) + 1), Len(DataTableCHG(3460, BCHG)))
                DataTableCHG(3461, BCHG) = "01"
                DataTableCHG(3461, BCHG) = RSet(CStr(Val(DataTable(3461, BCHG)) + 1), Len(DataTableCHG(3461, BCHG)))
                DataTableCHG(3462, BCHG) = "012345678"
                ' Row 2's values start at index 3462, which is 3458 + 4. Row 1's output mapping
                ' applies with every index raised by 17. So 3462 prints at column 18 of row 2's
                ' first line, and 3465 prints at column 18 of its second line.
                DataTableCHG(3462, BCHG) = RSet(DataTable(3462, BCHG), Len(DataTableCHG(3462, BCHG)))
                DataTableCHG(3463, BCHG) = "012345678"
                DataTableCHG(3463, BCHG) = RSet(DataTable(3463, BCHG), Len(DataTableCHG(3463, BCHG)))
                DataTableCHG(3464, BCHG) = "012345678"
                DataTableCHG(3464, BCHG) = RSet(DataTable(3464, BCHG), Len(DataTableCHG(3464, BCHG)))
                DataTableCHG(3465, BCHG) = "012345678"
                DataTableCHG(3465, BCHG) = RSet(DataTable(3465, BCHG), Len(DataTableCHG(3465, BCHG)))
                DataTableCHG(3466, BCHG) = "012345678"
                DataTableCHG(3466, BCHG) = RSet(DataTable(3466, BCHG), Len(DataTableCHG(3466, BCHG)))
                DataTableCHG(3467, BCHG) = "012345678"
                DataTableCHG(3467, BCHG) = RSet(DataTable(3467, BCHG), Len(DataTableCHG(3467, BCHG)))
                DataTableCHG(3468, BCHG) = "012345678"
                DataTableCHG(3468, BCHG) = RSet(DataTable(3468, BCHG), Len(DataTableCHG(3468, BCHG)))
                DataTableCHG(3469, BCHG) = "012345678"
                DataTableCHG(3469, BCHG) = RSet(DataTable(3469, BCHG), Len(DataTableCHG(3469, BCHG)))
                DataTableCHG(3470, BCHG) = "012345678"
                DataTableCHG(3470, BCHG) = RSet(DataTable(3470, BCHG), Len(DataTableCHG(3470, BCHG)))
                DataTableCHG(3471, BCHG) = "012345678"
                DataTableCHG(3471, BCHG) = RSet(DataTable(3471, BCHG), Len(DataTableCHG(3471, BCHG)))
                DataTableCHG(3472, BCHG) = "012345678"
                DataTableCHG(3472, BCHG) = RSet(DataTable(3472, BCHG), Len(DataTableCHG(3472, BCHG)))
                DataTableCHG(3473, BCHG) = "012345678"
                DataTableCHG(3473, BCHG) = RSet(DataTable(3473, BCHG), Len(DataTableCHG(3473, BCHG)))
                DataTableCHG(3474, BCHG) = "012345678"
                DataTableCHG(3474, BCHG) = RSet(DataTable(3474, BCHG), Len(DataTableCHG(3474, BCHG)))
                ' Row 3 spans indices 3475 to 3491 and has the same widths and increments.
                DataTableCHG(3475, BCHG) = "0123456789"
                ' Row 3's identifier is at 3441 + 2 * 17 = 3475. Its other offsets follow from
                ' that start.
                DataTableCHG(3475, BCHG) = RSet(DataTable(3475, BCHG), Len(DataTableCHG(3475, BCHG)))
                DataTableCHG(3476, BCHG) = "01"
                DataTableCHG(3476, BCHG) = RSet(DataTable(3476, BCHG), Len(DataTableCHG(3476, BCHG)))
                DataTableCHG(3477, BCHG) = "01"
                ' Val also reads exponent notation. A stored "1e3" gives 1000, and adding one
                ' gives 1001. CStr then gives "1001", and RSet keeps only "10".
                DataTableCHG(3477, BCHG) = RSet(CStr(Val(DataTable(3477, BCHG)) + 1), Len(DataTableCHG(3477, BCHG)))
                DataTableCHG(3478, BCHG) = "01"
                DataTableCHG(3478, BCHG) = RSet(CStr(Val(DataTable(3478, BCHG)) + 1), Len(DataTableCHG(3478, BCHG)))
                DataTableCHG(3479, BCHG) = "012345678"
                DataTableCHG(3479, BCHG) = RSet(DataTable(3479, BCHG), Len(DataTableCHG(3479, BCHG)))
                DataTableCHG(3480, BCHG) = "012345678"
                DataTableCHG(3480, BCHG) = RSet(DataTable(3480, BCHG), Len(DataTableCHG(3480, BCHG)))
                DataTableCHG(3481, BCHG) = "012345678"
                DataTableCHG(3481, BCHG) = RSet(DataTable(3481, BCHG), Len(DataTableCHG(3481, BCHG)))
                DataTableCHG(3482, BCHG) = "012345678"
                DataTableCHG(3482, BCHG) = RSet(DataTable(3482, BCHG), Len(DataTableCHG(3482, BCHG)))
                DataTableCHG(3483, BCHG) = "012345678"
                DataTableCHG(3483, BCHG) = RSet(DataTable(3483, BCHG), Len(DataTableCHG(3483, BCHG)))
                DataTableCHG(3484, BCHG) = "012345678"
                DataTableCHG(3484, BCHG) = RSet(DataTable(3484, BCHG), Len(DataTableCHG(3484, BCHG)))
                DataTableCHG(3485, BCHG) = "012345678"
                DataTableCHG(3485, BCHG) = RSet(DataTable(3485, BCHG), Len(DataTableCHG(3485, BCHG)))
                DataTableCHG(3486, BCHG) = "012345678"
                DataTableCHG(3486, BCHG) = RSet(DataTable(3486, BCHG), Len(DataTableCHG(3486, BCHG)))
                DataTableCHG(3487, BCHG) = "012345678"
                DataTableCHG(3487, BCHG) = RSet(DataTable(3487, BCHG), Len(DataTableCHG(3487, BCHG)))
                DataTableCHG(3488, BCHG) = "012345678"
                DataTableCHG(3488, BCHG) = RSet(DataTable(3488, BCHG), Len(DataTableCHG(3488, BCHG)))
                DataTableCHG(3489, BCHG) = "012345678"
                DataTableCHG(3489, BCHG) = RSet(DataTable(3489, BCHG), Len(DataTableCHG(3489, BCHG)))
                DataTableCHG(3490, BCHG) = "012345678"
                DataTableCHG(3490, BCHG) = RSet(DataTable(3490, BCHG), Len(DataTableCHG(3490, BCHG)))
                DataTableCHG(3491, BCHG) = "012345678"
                DataTableCHG(3491, BCHG) = RSet(DataTable(3491, BCHG), Len(DataTableCHG(3491, BCHG)))
                ' Row 4 spans indices 3492 to 3508.
                DataTableCHG(3492, BCHG) = "0123456789"
                ' The identifier is right-aligned like every other field. A short one such as "A1"
                ' prints as eight spaces followed by "A1", so that row's first line begins with
                ' blanks rather than text.
                DataTableCHG(3492, BCHG) = RSet(DataTable(3492, BCHG), Len(DataTableCHG(3492, BCHG)))
                DataTableCHG(3493, BCHG) = "01"
                DataTableCHG(3493, BCHG) = RSet(DataTable(3493, BCHG), Len(DataTableCHG(3493, BCHG)))
                DataTableCHG(3494, BCHG) = "01"
                ' Val skips spaces inside the text. A stored " 1 2" reads as 12, and this counter
                ' prints "13".
                DataTableCHG(3494, BCHG) = RSet(CStr(Val(DataTable(3494, BCHG)) + 1), Len(DataTableCHG(3494, BCHG)))
                DataTableCHG(3495, BCHG) = "01"
                DataTableCHG(3495, BCHG) = RSet(CStr(Val(DataTable(3495, BCHG)) + 1), Len(DataTableCHG(3495, BCHG)))
                DataTableCHG(3496, BCHG) = "012345678"
                DataTableCHG(3496, BCHG) = RSet(DataTable(3496, BCHG), Len(DataTableCHG(3496, BCHG)))
                DataTableCHG(3497, BCHG) = "012345678"
                DataTableCHG(3497, BCHG) = RSet(DataTable(3497, BCHG), Len(DataTableCHG(3497, BCHG)))
                DataTableCHG(3498, BCHG) = "012345678"
                DataTableCHG(3498, BCHG) = RSet(DataTable(3498, BCHG), Len(DataTableCHG(3498, BCHG)))
                DataTableCHG(3499, BCHG) = "012345678"
                DataTableCHG(3499, BCHG) = RSet(DataTable(3499, BCHG), Len(DataTableCHG(3499, BCHG)))
                DataTableCHG(3500, BCHG) = "012345678"
                DataTableCHG(3500, BCHG) = RSet(DataTable(3500, BCHG), Len(DataTableCHG(3500, BCHG)))
                DataTableCHG(3501, BCHG) = "012345678"
                DataTableCHG(3501, BCHG) = RSet(DataTable(3501, BCHG), Len(DataTableCHG(3501, BCHG)))
                DataTableCHG(3502, BCHG) = "012345678"
                DataTableCHG(3502, BCHG) = RSet(DataTable(3502, BCHG), Len(DataTableCHG(3502, BCHG)))
                DataTableCHG(3503, BCHG) = "012345678"
                DataTableCHG(3503, BCHG) = RSet(DataTable(3503, BCHG), Len(DataTableCHG(3503, BCHG)))
                DataTableCHG(3504, BCHG) = "012345678"
                DataTableCHG(3504, BCHG) = RSet(DataTable(3504, BCHG), Len(DataTableCHG(3504, BCHG)))
                DataTableCHG(3505, BCHG) = "012345678"
                DataTableCHG(3505, BCHG) = RSet(DataTable(3505, BCHG), Len(DataTableCHG(3505, BCHG)))
                DataTableCHG(3506, BCHG) = "012345678"
                DataTableCHG(3506, BCHG) = RSet(DataTable(3506, BCHG), Len(DataTableCHG(3506, BCHG)))
                DataTableCHG(3507, BCHG) = "012345678"
                DataTableCHG(3507, BCHG) = RSet(DataTable(3507, BCHG), Len(DataTableCHG(3507, BCHG)))
                DataTableCHG(3508, BCHG) = "012345678"
                DataTableCHG(3508, BCHG) = RSet(DataTable(3508, BCHG), Len(DataTableCHG(3508, BCHG)))
                ' Row 5 spans indices 3509 to 3525.
                DataTableCHG(3509, BCHG) = "0123456789"
                ' Row 5's identifier is at 3441 + 4 * 17 = 3509.
                DataTableCHG(3509, BCHG) = RSet(DataTable(3509, BCHG), Len(DataTableCHG(3509, BCHG)))
                DataTableCHG(3510, BCHG) = "01"
                DataTableCHG(3510, BCHG) = RSet(DataTable(3510, BCHG), Len(DataTableCHG(3510, BCHG)))
                DataTableCHG(3511, BCHG) = "01"
                ' Val always treats "." as the decimal point, whatever the culture. A stored "2,5"
                ' therefore reads as 2 and prints " 3". CStr formats the sum with the current
                ' culture, so a fractional result such as 2.5 is cut to "2." or "2," depending on
                ' that culture's decimal separator.
                DataTableCHG(3511, BCHG) = RSet(CStr(Val(DataTable(3511, BCHG)) + 1), Len(DataTableCHG(3511, BCHG)))
                DataTableCHG(3512, BCHG) = "01"
                DataTableCHG(3512, BCHG) = RSet(CStr(Val(DataTable(3512, BCHG)) + 1), Len(DataTableCHG(3512, BCHG)))
                DataTableCHG(3513, BCHG) = "012345678"
                DataTableCHG(3513, BCHG) = RSet(DataTable(3513, BCHG), Len(DataTableCHG(3513, BCHG)))
                DataTableCHG(3514, BCHG) = "012345678"
                DataTableCHG(3514, BCHG) = RSet(DataTable(3514, BCHG), Len(DataTableCHG(3514, BCHG)))
                DataTableCHG(3515, BCHG) = "012345678"
                DataTableCHG(3515, BCHG) = RSet(DataTable(3515, BCHG), Len(DataTableCHG(3515, BCHG)))
                DataTableCHG(3516, BCHG) = "012345678"
                DataTableCHG(3516, BCHG) = RSet(DataTable(3516, BCHG), Len(DataTableCHG(3516, BCHG)))
                DataTableCHG(3517, BCHG) = "012345678"
                DataTableCHG(3517, BCHG) = RSet(DataTable(3517, BCHG), Len(DataTableCHG(3517, BCHG)))
                DataTableCHG(3518, BCHG) = "012345678"
                DataTableCHG(3518, BCHG) = RSet(DataTable(3518, BCHG), Len(DataTableCHG(3518, BCHG)))
                DataTableCHG(3519, BCHG) = "012345678"
                DataTableCHG(3519, BCHG) = RSet(DataTable(3519, BCHG), Len(DataTableCHG(3519, BCHG)))
                DataTableCHG(3520, BCHG) = "012345678"
                DataTableCHG(3520, BCHG) = RSet(DataTable(3520, BCHG), Len(DataTableCHG(3520, BCHG)))
                DataTableCHG(3521, BCHG) = "012345678"
                DataTableCHG(3521, BCHG) = RSet(DataTable(3521, BCHG), Len(DataTableCHG(3521, BCHG)))
                DataTableCHG(3522, BCHG) = "012345678"
                DataTableCHG(3522, BCHG) = RSet(DataTable(3522, BCHG), Len(DataTableCHG(3522, BCHG)))
                DataTableCHG(3523, BCHG) = "012345678"
                DataTableCHG(3523, BCHG) = RSet(DataTable(3523, BCHG), Len(DataTableCHG(3523, BCHG)))
                DataTableCHG(3524, BCHG) = "012345678"
                DataTableCHG(3524, BCHG) = RSet(DataTable(3524, BCHG), Len(DataTableCHG(3524, BCHG)))
                DataTableCHG(3525, BCHG) = "012345678"
                DataTableCHG(3525, BCHG) = RSet(DataTable(3525, BCHG), Len(DataTableCHG(3525, BCHG)))
                ' Row 6 spans indices 3526 to 3542.
                DataTableCHG(3526, BCHG) = "0123456789"
                DataTableCHG(3526, BCHG) = RSet(DataTable(3526, BCHG), Len(DataTableCHG(3526, BCHG)))
                DataTableCHG(3527, BCHG) = "01"
                DataTableCHG(3527, BCHG) = RSet(DataTable(3527, BCHG), Len(DataTableCHG(3527, BCHG)))
                DataTableCHG(3528, BCHG) = "01"
                ' Negative counters keep their sign. A stored "-5" gives -4, which prints as "-4".
                ' A stored "-15" gives -14, and RSet cuts that to "-1".
                DataTableCHG(3528, BCHG) = RSet(CStr(Val(DataTable(3528, BCHG)) + 1), Len(DataTableCHG(3528, BCHG)))
                DataTableCHG(3529, BCHG) = "01"
                DataTableCHG(3529, BCHG) = RSet(CStr(Val(DataTable(3529, BCHG)) + 1), Len(DataTableCHG(3529, BCHG)))
                DataTableCHG(3530, BCHG) = "012345678"
                DataTableCHG(3530, BCHG) = RSet(DataTable(3530, BCHG), Len(DataTableCHG(3530, BCHG)))
                DataTableCHG(3531, BCHG) = "012345678"
                DataTableCHG(3531, BCHG) = RSet(DataTable(3531, BCHG), Len(DataTableCHG(3531, BCHG)))
                DataTableCHG(3532, BCHG) = "012345678"
                DataTableCHG(3532, BCHG) = RSet(DataTable(3532, BCHG), Len(DataTableCHG(3532, BCHG)))
                DataTableCHG(3533, BCHG) = "012345678"
                DataTableCHG(3533, BCHG) = RSet(DataTable(3533, BCHG), Len(DataTableCHG(3533, BCHG)))
                DataTableCHG(3534, BCHG) = "012345678"
                DataTableCHG(3534, BCHG) = RSet(DataTable(3534, BCHG), Len(DataTableCHG(3534, BCHG)))
                DataTableCHG(3535, BCHG) = "012345678"
                DataTableCHG(3535, BCHG) = RSet(DataTable(3535, BCHG), Len(DataTableCHG(3535, BCHG)))
                DataTableCHG(3536, BCHG) = "012345678"
                DataTableCHG(3536, BCHG) = RSet(DataTable(3536, BCHG), Len(DataTableCHG(3536, BCHG)))
                DataTableCHG(3537, BCHG) = "012345678"
                DataTableCHG(3537, BCHG) = RSet(DataTable(3537, BCHG), Len(DataTableCHG(3537, BCHG)))
                DataTableCHG(3538, BCHG) = "012345678"
                DataTableCHG(3538, BCHG) = RSet(DataTable(3538, BCHG), Len(DataTableCHG(3538, BCHG)))
                DataTableCHG(3539, BCHG) = "012345678"
                DataTableCHG(3539, BCHG) = RSet(DataTable(3539, BCHG), Len(DataTableCHG(3539, BCHG)))
                DataTableCHG(3540, BCHG) = "012345678"
                DataTableCHG(3540, BCHG) = RSet(DataTable(3540, BCHG), Len(DataTableCHG(3540, BCHG)))
                DataTableCHG(3541, BCHG) = "012345678"
                DataTableCHG(3541, BCHG) = RSet(DataTable(3541, BCHG), Len(DataTableCHG(3541, BCHG)))
                DataTableCHG(3542, BCHG) = "012345678"
                DataTableCHG(3542, BCHG) = RSet(DataTable(3542, BCHG), Len(DataTableCHG(3542, BCHG)))
                ' Row 7 spans indices 3543 to 3559.
                DataTableCHG(3543, BCHG) = "0123456789"
                ' Row 7's identifier is at 3441 + 6 * 17 = 3543.
                DataTableCHG(3543, BCHG) = RSet(DataTable(3543, BCHG), Len(DataTableCHG(3543, BCHG)))
                DataTableCHG(3544, BCHG) = "01"
                DataTableCHG(3544, BCHG) = RSet(DataTable(3544, BCHG), Len(DataTableCHG(3544, BCHG)))
                DataTableCHG(3545, BCHG) = "01"
                ' CStr switches to exponent form for large Doubles. A stored value of 1E+20 plus
                ' one is still 1E+20 as a Double, CStr gives "1E+20", and RSet keeps "1E".
                DataTableCHG(3545, BCHG) = RSet(CStr(Val(DataTable(3545, BCHG)) + 1), Len(DataTableCHG(3545, BCHG)))
                DataTableCHG(3546, BCHG) = "01"
                DataTableCHG(3546, BCHG) = RSet(CStr(Val(DataTable(3546, BCHG)) + 1), Len(DataTableCHG(3546, BCHG)))
                DataTableCHG(3547, BCHG) = "012345678"
                DataTableCHG(3547, BCHG) = RSet(DataTable(3547, BCHG), Len(DataTableCHG(3547, BCHG)))
                DataTableCHG(3548, BCHG) = "012345678"
                DataTableCHG(3548, BCHG) = RSet(DataTable(3548, BCHG), Len(DataTableCHG(3548, BCHG)))
                DataTableCHG(3549, BCHG) = "012345678"
                DataTableCHG(3549, BCHG) = RSet(DataTable(3549, BCHG), Len(DataTableCHG(3549, BCHG)))
                DataTableCHG(3550, BCHG) = "012345678"
                DataTableCHG(3550, BCHG) = RSet(DataTable(3550, BCHG), Len(DataTableCHG(3550, BCHG)))
                DataTableCHG(3551, BCHG) = "012345678"
                DataTableCHG(3551, BCHG) = RSet(DataTable(3551, BCHG), Len(DataTableCHG(3551, BCHG)))
                DataTableCHG(3552, BCHG) = "012345678"
                DataTableCHG(3552, BCHG) = RSet(DataTable(3552, BCHG), Len(DataTableCHG(3552, BCHG)))
                DataTableCHG(3553, BCHG) = "012345678"
                DataTableCHG(3553, BCHG) = RSet(DataTable(3553, BCHG), Len(DataTableCHG(3553, BCHG)))
                DataTableCHG(3554, BCHG) = "012345678"
                DataTableCHG(3554, BCHG) = RSet(DataTable(3554, BCHG), Len(DataTableCHG(3554, BCHG)))
                DataTableCHG(3555, BCHG) = "012345678"
                DataTableCHG(3555, BCHG) = RSet(DataTable(3555, BCHG), Len(DataTableCHG(3555, BCHG)))
                DataTableCHG(3556, BCHG) = "012345678"
                DataTableCHG(3556, BCHG) = RSet(DataTable(3556, BCHG), Len(DataTableCHG(3556, BCHG)))
                DataTableCHG(3557, BCHG) = "012345678"
                DataTableCHG(3557, BCHG) = RSet(DataTable(3557, BCHG), Len(DataTableCHG(3557, BCHG)))
                DataTableCHG(3558, BCHG) = "012345678"
                DataTableCHG(3558, BCHG) = RSet(DataTable(3558, BCHG), Len(DataTableCHG(3558, BCHG)))
                DataTableCHG(3559, BCHG) = "012345678"
                DataTableCHG(3559, BCHG) = RSet(DataTable(3559, BCHG), Len(DataTableCHG(3559, BCHG)))
                ' Row 8 spans indices 3560 to 3576.
                DataTableCHG(3560, BCHG) = "0123456789"
                ' Row 8's identifier is at 3441 + 7 * 17 = 3560.
                DataTableCHG(3560, BCHG) = RSet(DataTable(3560, BCHG), Len(DataTableCHG(3560, BCHG)))
                DataTableCHG(3561, BCHG) = "01"
                DataTableCHG(3561, BCHG) = RSet(DataTable(3561, BCHG), Len(DataTableCHG(3561, BCHG)))
                DataTableCHG(3562, BCHG) = "01"
                DataTableCHG(3562, BCHG) = RSet(CStr(Val(DataTable(3562, BCHG)) + 1), Len(DataTableCHG(3562, BCHG)))
                DataTableCHG(3563, BCHG) = "01"
                DataTableCHG(3563, BCHG) = RSet(CStr(Val(DataTable(3563, BCHG)) + 1), Len(DataTableCHG(3563, BCHG)))
                DataTableCHG(3564, BCHG) = "012345678"
                DataTableCHG(3564, BCHG) = RSet(DataTable(3564, BCHG), Len(DataTableCHG(3564, BCHG)))
                DataTableCHG(3565, BCHG) = "012345678"
                DataTableCHG(3565, BCHG) = RSet(DataTable(3565, BCHG), Len(DataTableCHG(3565, BCHG)))
                DataTableCHG(3566, BCHG) = "012345678"
                DataTableCHG(3566, BCHG) = RSet(DataTable(3566, BCHG), Len(DataTableCHG(3566, BCHG)))
                DataTableCHG(3567, BCHG) = "012345678"
                DataTableCHG(3567, BCHG) = RSet(DataTable(3567, BCHG), Len(DataTableCHG(3567, BCHG)))
                DataTableCHG(3568, BCHG) = "012345678"
                DataTableCHG(3568, BCHG) = RSet(DataTable(3568, BCHG), Len(DataTableCHG(3568, BCHG)))
                DataTableCHG(3569, BCHG) = "012345678"
                DataTableCHG(3569, BCHG) = RSet(DataTable(3569, BCHG), Len(DataTableCHG(3569, BCHG)))
                DataTableCHG(3570, BCHG) = "012345678"
                DataTableCHG(3570, BCHG) = RSet(DataTable(3570, BCHG), Len(DataTableCHG(3570, BCHG)))
                DataTableCHG(3571, BCHG) = "012345678"
                DataTableCHG(3571, BCHG) = RSet(DataTable(3571, BCHG), Len(DataTableCHG(3571, BCHG)))
                DataTableCHG(3572, BCHG) = "012345678"
                DataTableCHG(3572, BCHG) = RSet(DataTable(3572, BCHG), Len(DataTableCHG(3572, BCHG)))
                DataTableCHG(3573, BCHG) = "012345678"
                DataTableCHG(3573, BCHG) = RSet(DataTable(3573, BCHG), Len(DataTableCHG(3573, BCHG)))
                DataTableCHG(3574, BCHG) = "012345678"
                DataTableCHG(3574, BCHG) = RSet(DataTable(3574, BCHG), Len(DataTableCHG(3574, BCHG)))
                DataTableCHG(3575, BCHG) = "012345678"
                DataTableCHG(3575, BCHG) = RSet(DataTable(3575, BCHG), Len(DataTableCHG(3575, BCHG)))
                DataTableCHG(3576, BCHG) = "012345678"
                DataTableCHG(3576, BCHG) = RSet(DataTable(3576, BCHG), Len(DataTableCHG(3576, BCHG)))
                ' Row 9 spans indices 3577 to 3593 and is the last row formatted in this branch.
                DataTableCHG(3577, BCHG) = "0123456789"
                ' Row 9's identifier is at 3441 + 8 * 17 = 3577, and its last value is at 3577 +
                ' 16 = 3593.
                DataTableCHG(3577, BCHG) = RSet(DataTable(3577, BCHG), Len(DataTableCHG(3577, BCHG)))
                DataTableCHG(3578, BCHG) = "01"
                DataTableCHG(3578, BCHG) = RSet(DataTable(3578, BCHG), Len(DataTableCHG(3578, BCHG)))
                DataTableCHG(3579, BCHG) = "01"
                DataTableCHG(3579, BCHG) = RSet(CStr(Val(DataTable(3579, BCHG)) + 1), Len(DataTableCHG(3579, BCHG)))
                DataTableCHG(3580, BCHG) = "01"
                DataTableCHG(3580, BCHG) = RSet(CStr(Val(DataTable(3580, BCHG)) + 1), Len(DataTableCHG(3580, BCHG)))
                DataTableCHG(3581, BCHG) = "012345678"
                DataTableCHG(3581, BCHG) = RSet(DataTable(3581, BCHG), Len(DataTableCHG(3581, BCHG)))
                DataTableCHG(3582, BCHG) = "012345678"
                DataTableCHG(3582, BCHG) = RSet(DataTable(3582, BCHG), Len(DataTableCHG(3582, BCHG)))
                DataTableCHG(3583, BCHG) = "012345678"
                DataTableCHG(3583, BCHG) = RSet(DataTable(3583, BCHG), Len(DataTableCHG(3583, BCHG)))
                DataTableCHG(3584, BCHG) = "012345678"
                DataTableCHG(3584, BCHG) = RSet(DataTable(3584, BCHG), Len(DataTableCHG(3584, BCHG)))
                DataTableCHG(3585, BCHG) = "012345678"
                DataTableCHG(3585, BCHG) = RSet(DataTable(3585, BCHG), Len(DataTableCHG(3585, BCHG)))
                DataTableCHG(3586, BCHG) = "012345678"
                DataTableCHG(3586, BCHG) = RSet(DataTable(3586, BCHG), Len(DataTableCHG(3586, BCHG)))
                DataTableCHG(3587, BCHG) = "012345678"
                DataTableCHG(3587, BCHG) = RSet(DataTable(3587, BCHG), Len(DataTableCHG(3587, BCHG)))
                DataTableCHG(3588, BCHG) = "012345678"
                DataTableCHG(3588, BCHG) = RSet(DataTable(3588, BCHG), Len(DataTableCHG(3588, BCHG)))
                DataTableCHG(3589, BCHG) = "012345678"
                DataTableCHG(3589, BCHG) = RSet(DataTable(3589, BCHG), Len(DataTableCHG(3589, BCHG)))
                DataTableCHG(3590, BCHG) = "012345678"
                DataTableCHG(3590, BCHG) = RSet(DataTable(3590, BCHG), Len(DataTableCHG(3590, BCHG)))
                DataTableCHG(3591, BCHG) = "012345678"
                DataTableCHG(3591, BCHG) = RSet(DataTable(3591, BCHG), Len(DataTableCHG(3591, BCHG)))
                DataTableCHG(3592, BCHG) = "012345678"
                DataTableCHG(3592, BCHG) = RSet(DataTable(3592, BCHG), Len(DataTableCHG(3592, BCHG)))
                DataTableCHG(3593, BCHG) = "012345678"
                ' This is the last formatting step of the nine-row branch. All 153 slots (9 rows
                ' of 17) are filled before the first PrintLine runs. An exception anywhere in the
                ' formatting therefore writes nothing to the file for this call, though the slots
                ' already formatted keep their new values.
                DataTableCHG(3593, BCHG) = RSet(DataTable(3593, BCHG), Len(DataTableCHG(3593, BCHG)))

                ' The first line of a row uses 1-based print columns. The identifier fills 1 to
                ' 10, the copied field 11 to 12, and the counters 13 to 14 and 15 to 16. Column 17
                ' is blank, and the 9-wide values start at 18, 27, 36, 45, 54, 63 and 72, so the
                ' line ends at column 80. Each TAB(n) lands where the previous field ended, as in
                ' 10 + 1 = 11 and 18 + 9 = 27. So TAB adds no spaces except the single one at
                ' column 17. The widths set above and these TAB columns must change together. A
                ' field wider than its slot puts the print position past the next TAB, and TAB
                ' then jumps to a new line, which breaks the two-lines-per-row layout.
                PrintLine(1, DataTableCHG(3441, BCHG), VB.TAB(11), DataTableCHG(3442, BCHG), VB.TAB(13), DataTableCHG(3443, BCHG), VB.TAB(15), DataTableCHG(3444, BCHG), VB.TAB(18), DataTableCHG(3445, BCHG), VB.TAB(27), DataTableCHG(3446, BCHG), VB.TAB(36), DataTableCHG(3447, BCHG), VB.TAB(45), DataTableCHG(3454, BCHG), VB.TAB(54), DataTableCHG(3455, BCHG), VB.TAB(63), DataTableCHG(3456, BCHG), VB.TAB(72), DataTableCHG(3457, BCHG))
                ' The second line of the row starts with d1 over columns 1 to 17. It then places
                ' values 4 to 9 (offsets 7 to 12) under the first six value columns of the line
                ' above, and column 72 stays empty. PrintLine ends each call with a newline, so
                ' every row is exactly two lines.
                PrintLine(1, d1, VB.TAB(18), DataTableCHG(3448, BCHG), VB.TAB(27), DataTableCHG(3449, BCHG), VB.TAB(36), DataTableCHG(3450, BCHG), VB.TAB(45), DataTableCHG(3451, BCHG), VB.TAB(54), DataTableCHG(3452, BCHG), VB.TAB(63), DataTableCHG(3453, BCHG))
                ' These are row 2's two lines, with the same layout and every index shifted by 17.
                PrintLine(1, DataTableCHG(3458, BCHG), VB.TAB(11), DataTableCHG(3459, BCHG), VB.TAB(13), DataTableCHG(3460, BCHG), VB.TAB(15), DataTableCHG(3461, BCHG), VB.TAB(18), DataTableCHG(3462, BCHG), VB.TAB(27), DataTableCHG(3463, BCHG), VB.TAB(36), DataTableCHG(3464, BCHG), VB.TAB(45), DataTableCHG(3471, BCHG), VB.TAB(54), DataTableCHG(3472, BCHG), VB.TAB(63), DataTableCHG(3473, BCHG), VB.TAB(72), DataTableCHG(3474, BCHG))
                ' Row 2's second line reads indices 3465 to 3470, which are 3458 + 7 to 3458 + 12.
                ' PrintLine writes strings without quotation marks or delimiters, so the file
                ' holds exactly the padded field text.
                PrintLine(1, d1, VB.TAB(18), DataTableCHG(3465, BCHG), VB.TAB(27), DataTableCHG(3466, BCHG), VB.TAB(36), DataTableCHG(3467, BCHG), VB.TAB(45), DataTableCHG(3468, BCHG), VB.TAB(54), DataTableCHG(3469, BCHG), VB.TAB(63), DataTableCHG(3470, BCHG))
                ' These are row 3's two lines.
                PrintLine(1, DataTableCHG(3475, BCHG), VB.TAB(11), DataTableCHG(3476, BCHG), VB.TAB(13), DataTableCHG(3477, BCHG), VB.TAB(15), DataTableCHG(3478, BCHG), VB.TAB(18), DataTableCHG(3479, BCHG), VB.TAB(27), DataTableCHG(3480, BCHG), VB.TAB(36), DataTableCHG(3481, BCHG), VB.TAB(45), DataTableCHG(3488, BCHG), VB.TAB(54), DataTableCHG(3489, BCHG), VB.TAB(63), DataTableCHG(3490, BCHG), VB.TAB(72), DataTableCHG(3491, BCHG))
                ' Row 3's second line starts at 3475 + 7 = 3482. If file number 1 is not open,
                ' this or any other PrintLine raises a run-time error instead of skipping the
                ' line.
                PrintLine(1, d1, VB.TAB(18), DataTableCHG(3482, BCHG), VB.TAB(27), DataTableCHG(3483, BCHG), VB.TAB(36), DataTableCHG(3484, BCHG), VB.TAB(45), DataTableCHG(3485, BCHG), VB.TAB(54), DataTableCHG(3486, BCHG), VB.TAB(63), DataTableCHG(3487, BCHG))
                ' These are row 4's two lines.
                PrintLine(1, DataTableCHG(3492, BCHG), VB.TAB(11), DataTableCHG(3493, BCHG), VB.TAB(13), DataTableCHG(3494, BCHG), VB.TAB(15), DataTableCHG(3495, BCHG), VB.TAB(18), DataTableCHG(3496, BCHG), VB.TAB(27), DataTableCHG(3497, BCHG), VB.TAB(36), DataTableCHG(3498, BCHG), VB.TAB(45), DataTableCHG(3505, BCHG), VB.TAB(54), DataTableCHG(3506, BCHG), VB.TAB(63), DataTableCHG(3507, BCHG), VB.TAB(72), DataTableCHG(3508, BCHG))
                ' Row 4's first line used 3496 to 3498 and 3505 to 3508. Its second line covers
                ' the six indices in between, 3499 to 3504.
                PrintLine(1, d1, VB.TAB(18), DataTableCHG(3499, BCHG), VB.TAB(27), DataTableCHG(3500, BCHG), VB.TAB(36), DataTableCHG(3501, BCHG), VB.TAB(45), DataTableCHG(3502, BCHG), VB.TAB(54), DataTableCHG(3503, BCHG), VB.TAB(63), DataTableCHG(3504, BCHG))
                ' These are row 5's two lines.
                PrintLine(1, DataTableCHG(3509, BCHG), VB.TAB(11), DataTableCHG(3510, BCHG), VB.TAB(13), DataTableCHG(3511, BCHG), VB.TAB(15), DataTableCHG(3512, BCHG), VB.TAB(18), DataTableCHG(3513, BCHG), VB.TAB(27), DataTableCHG(3514, BCHG), VB.TAB(36), DataTableCHG(3515, BCHG), VB.TAB(45), DataTableCHG(3522, BCHG), VB.TAB(54), DataTableCHG(3523, BCHG), VB.TAB(63), DataTableCHG(3524, BCHG), VB.TAB(72), DataTableCHG(3525, BCHG))
                ' Row 5's second line covers 3516 to 3521, which are 3509 + 7 to 3509 + 12.
                PrintLine(1, d1, VB.TAB(18), DataTableCHG(3516, BCHG), VB.TAB(27), DataTableCHG(3517, BCHG), VB.TAB(36), DataTableCHG(3518, BCHG), VB.TAB(45), DataTableCHG(3519, BCHG), VB.TAB(54), DataTableCHG(3520, BCHG), VB.TAB(63), DataTableCHG(3521, BCHG))
                ' These are row 6's two lines.
                PrintLine(1, DataTableCHG(3526, BCHG), VB.TAB(11), DataTableCHG(3527, BCHG), VB.TAB(13), DataTableCHG(3528, BCHG), VB.TAB(15), DataTableCHG(3529, BCHG), VB.TAB(18), DataTableCHG(3530, BCHG), VB.TAB(27), DataTableCHG(3531, BCHG), VB.TAB(36), DataTableCHG(3532, BCHG), VB.TAB(45), DataTableCHG(3539, BCHG), VB.TAB(54), DataTableCHG(3540, BCHG), VB.TAB(63), DataTableCHG(3541, BCHG), VB.TAB(72), DataTableCHG(3542, BCHG))
                ' Row 6's second line covers 3533 to 3538. Each PrintLine leaves the print
                ' position back at column 1, which is why d1 followed by TAB(18) lines up the same
                ' way on every second line.
                PrintLine(1, d1, VB.TAB(18), DataTableCHG(3533, BCHG), VB.TAB(27), DataTableCHG(3534, BCHG), VB.TAB(36), DataTableCHG(3535, BCHG), VB.TAB(45), DataTableCHG(3536, BCHG), VB.TAB(54), DataTableCHG(3537, BCHG), VB.TAB(63), DataTableCHG(3538, BCHG))
                ' These are row 7's two lines.
                PrintLine(1, DataTableCHG(3543, BCHG), VB.TAB(11), DataTableCHG(3544, BCHG), VB.TAB(13), DataTableCHG(3545, BCHG), VB.TAB(15), DataTableCHG(3546, BCHG), VB.TAB(18), DataTableCHG(3547, BCHG), VB.TAB(27), DataTableCHG(3548, BCHG), VB.TAB(36), DataTableCHG(3549, BCHG), VB.TAB(45), DataTableCHG(3556, BCHG), VB.TAB(54), DataTableCHG(3557, BCHG), VB.TAB(63), DataTableCHG(3558, BCHG), VB.TAB(72), DataTableCHG(3559, BCHG))
                ' Row 7's second line covers 3550 to 3555.
                PrintLine(1, d1, VB.TAB(18), DataTableCHG(3550, BCHG), VB.TAB(27), DataTableCHG(3551, BCHG), VB.TAB(36), DataTableCHG(3552, BCHG), VB.TAB(45), DataTableCHG(3553, BCHG), VB.TAB(54), DataTableCHG(3554, BCHG), VB.TAB(63), DataTableCHG(3555, BCHG))
                ' These are row 8's two lines.
                PrintLine(1, DataTableCHG(3560, BCHG), VB.TAB(11), DataTableCHG(3561, BCHG), VB.TAB(13), DataTableCHG(3562, BCHG), VB.TAB(15), DataTableCHG(3563, BCHG), VB.TAB(18), DataTableCHG(3564, BCHG), VB.TAB(27), DataTableCHG(3565, BCHG), VB.TAB(36), DataTableCHG(3566, BCHG), VB.TAB(45), DataTableCHG(3573, BCHG), VB.TAB(54), DataTableCHG(3574, BCHG), VB.TAB(63), DataTableCHG(3575, BCHG), VB.TAB(72), DataTableCHG(3576, BCHG))
                ' Row 8's second line covers 3567 to 3572.
                PrintLine(1, d1, VB.TAB(18), DataTableCHG(3567, BCHG), VB.TAB(27), DataTableCHG(3568, BCHG), VB.TAB(36), DataTableCHG(3569, BCHG), VB.TAB(45), DataTableCHG(3570, BCHG), VB.TAB(54), DataTableCHG(3571, BCHG), VB.TAB(63), DataTableCHG(3572, BCHG))
                ' These are row 9's two lines, which end this branch's eighteen lines of output.
                PrintLine(1, DataTableCHG(3577, BCHG), VB.TAB(11), DataTableCHG(3578, BCHG), VB.TAB(13), DataTableCHG(3579, BCHG), VB.TAB(15), DataTableCHG(3580, BCHG), VB.TAB(18), DataTableCHG(3581, BCHG), VB.TAB(27), DataTableCHG(3582, BCHG), VB.TAB(36), DataTableCHG(3583, BCHG), VB.TAB(45), DataTableCHG(3590, BCHG), VB.TAB(54), DataTableCHG(3591, BCHG), VB.TAB(63), DataTableCHG(3592, BCHG), VB.TAB(72), DataTableCHG(3593, BCHG))
                ' This is the last of the eighteen lines. After it control leaves the Select and
                ' the routine returns with file number 1 still open. The line has already ended,
                ' so whatever the caller writes next starts on a new line.
                PrintLine(1, d1, VB.TAB(18), DataTableCHG(3584, BCHG), VB.TAB(27), DataTableCHG(3585, BCHG), VB.TAB(36), DataTableCHG(3586, BCHG), VB.TAB(45), DataTableCHG(3587, BCHG), VB.TAB(54), DataTableCHG(3588, BCHG), VB.TAB(63), DataTableCHG(3589, BCHG))
            ' Ten rows use the nine-row formatting and layout plus a tenth row at indices 3594 to
            ' 3610, giving twenty lines in all. The two branches repeat the same statements. Any
            ' change to a width, an increment or a TAB column has to be made in both branches, or
            ' nine-row and ten-row files will differ in layout.
            Case "10"
                ' Rows 1 to 9 here use the same indices, widths and increments as the nine-row
                ' branch.
                DataTableCHG(3441, BCHG) = "0123456789"
                ' This branch formats rows 1 to 9 itself. A ten-row call therefore never relies on
                ' an earlier nine-row call having filled these slots, even though both branches
                ' write the same indices.
                DataTableCHG(3441, BCHG) = RSet(DataTable(3441, BCHG), Len(DataTableCHG(3441, BCHG)))
                DataTableCHG(3442, BCHG) = "01"
                DataTableCHG(3442, BCHG) = RSet(DataTable(3442, BCHG), Len(DataTableCHG(3442, BCHG)))
                DataTableCHG(3443, BCHG) = "01"
                ' Row 1's first counter follows the same Val and truncation rules as in the
                ' nine-row branch. For example, a stored "9" gives 10, which fits the 2 columns
                ' exactly as "10".
                DataTableCHG(3443, BCHG) = RSet(CStr(Val(DataTable(3443, BCHG)) + 1), Len(DataTableCHG(3443, BCHG)))
                DataTableCHG(3444, BCHG) = "01"
                ' A stored "-5" here prints as "-4", and an empty cell prints as " 1", exactly as
                ' in the nine-row branch.
                DataTableCHG(3444, BCHG) = RSet(CStr(Val(DataTable(3444, BCHG)) + 1), Len(DataTableCHG(3444, BCHG)))
                DataTableCHG(3445, BCHG) = "012345678"
                DataTableCHG(3445, BCHG) = RSet(DataTable(3445, BCHG), Len(DataTableCHG(3445, BCHG)))
                DataTableCHG(3446, BCHG) = "012345678"
                DataTableCHG(3446, BCHG) = RSet(DataTable(3446, BCHG), Len(DataTableCHG(3446, BCHG)))
                DataTableCHG(3447, BCHG) = "012345678"
                DataTableCHG(3447, BCHG) = RSet(DataTable(3447, BCHG), Len(DataTableCHG(3447, BCHG)))
                DataTableCHG(3448, BCHG) = "012345678"
                DataTableCHG(3448, BCHG) = RSet(DataTable(3448, BCHG), Len(DataTableCHG(3448, BCHG)))
                DataTableCHG(3449, BCHG) = "012345678"
                DataTableCHG(3449, BCHG) = RSet(DataTable(3449, BCHG), Len(DataTableCHG(3449, BCHG)))
                DataTableCHG(3450, BCHG) = "012345678"
                DataTableCHG(3450, BCHG) = RSet(DataTable(3450, BCHG), Len(DataTableCHG(3450, BCHG)))
                DataTableCHG(3451, BCHG) = "012345678"
                DataTableCHG(3451, BCHG) = RSet(DataTable(3451, BCHG), Len(DataTableCHG(3451, BCHG)))
                DataTableCHG(3452, BCHG) = "012345678"
                DataTableCHG(3452, BCHG) = RSet(DataTable(3452, BCHG), Len(DataTableCHG(3452, BCHG)))
                DataTableCHG(3453, BCHG) = "012345678"
                DataTableCHG(3453, BCHG) = RSet(DataTable(3453, BCHG), Len(DataTableCHG(3453, BCHG)))
                DataTableCHG(3454, BCHG) = "012345678"
                DataTableCHG(3454, BCHG) = RSet(DataTable(3454, BCHG), Len(DataTableCHG(3454, BCHG)))
                DataTableCHG(3455, BCHG) = "012345678"
                DataTableCHG(3455, BCHG) = RSet(DataTable(3455, BCHG), Len(DataTableCHG(3455, BCHG)))
                DataTableCHG(3456, BCHG) = "012345678"
                DataTableCHG(3456, BCHG) = RSet(DataTable(3456, BCHG), Len(DataTableCHG(3456, BCHG)))
                DataTableCHG(3457, BCHG) = "012345678"
                DataTableCHG(3457, BCHG) = RSet(DataTable(3457, BCHG), Len(DataTableCHG(3457, BCHG)))
                DataTableCHG(3458, BCHG) = "0123456789"
                ' Row 2 in this branch starts at 3458 again. Any change to how row 2 is formatted
                ' in the nine-row branch has to be made at the same index here as well.
                DataTableCHG(3458, BCHG) = RSet(DataTable(3458, BCHG), Len(DataTableCHG(3458, BCHG)))
                DataTableCHG(3459, BCHG) = "01"
                DataTableCHG(3459, BCHG) = RSet(DataTable(3459, BCHG), Len(DataTableCHG(3459, BCHG)))
                DataTableCHG(3460, BCHG) = "01"
                ' As in every row, only offsets 2 and 3 are incremented. Offset 1, just above, is
                ' copied unchanged.
                DataTableCHG(3460, BCHG) = RSet(CStr(Val(DataTable(3460, BCHG)) + 1), Len(DataTableCHG(3460, BCHG)))
                DataTableCHG(3461, BCHG) = "01"
                ' Row 2's second counter prints at columns 15 to 16, directly after the first
                ' counter at 13 to 14, with no blank between them.
                DataTableCHG(3461, BCHG) = RSet(CStr(Val(DataTable(3461, BCHG)) + 1), Len(DataTableCHG(3461, BCHG)))
                DataTableCHG(3462, BCHG) = "012345678"
                DataTableCHG(3462, BCHG) = RSet(DataTable(3462, BCHG), Len(DataTableCHG(3462, BCHG)))
                DataTableCHG(3463, BCHG) = "012345678"
                DataTableCHG(3463, BCHG) = RSet(DataTable(3463, BCHG), Len(DataTableCHG(3463, BCHG)))
                DataTableCHG(3464, BCHG) = "012345678"
                DataTableCHG(3464, BCHG) = RSet(DataTable(3464, BCHG), Len(DataTableCHG(3464, BCHG)))
                DataTableCHG(3465, BCHG) = "012345678"
                DataTableCHG(3465, BCHG) = RSet(DataTable(3465, BCHG), Len(DataTableCHG(3465, BCHG)))
                DataTableCHG(3466, BCHG) = "012345678"
                DataTableCHG(3466, BCHG) = RSet(DataTable(3466, BCHG), Len(DataTableCHG(3466, BCHG)))
                DataTableCHG(3467, BCHG) = "012345678"
                DataTableCHG(3467, BCHG) = RSet(DataTable(3467, BCHG), Len(DataTableCHG(3467, BCHG)))
                DataTableCHG(3468, BCHG) = "012345678"
                DataTableCHG(3468, BCHG) = RSet(DataTable(3468, BCHG), Len(DataTableCHG(3468, BCHG)))
                DataTableCHG(3469, BCHG) = "012345678"
                DataTableCHG(3469, BCHG) = RSet(DataTable(3469, BCHG), Len(DataTableCHG(3469, BCHG)))
                DataTableCHG(3470, BCHG) = "012345678"
                DataTableCHG(3470, BCHG) = RSet(DataTable(3470, BCHG), Len(DataTableCHG(3470, BCHG)))
                DataTableCHG(3471, BCHG) = "012345678"
                DataTableCHG(3471, BCHG) = RSet(DataTable(3471, BCHG), Len(DataTableCHG(3471, BCHG)))
                DataTableCHG(3472, BCHG) = "012345678"
                DataTableCHG(3472, BCHG) = RSet(DataTable(3472, BCHG), Len(DataTableCHG(3472, BCHG)))
                DataTableCHG(3473, BCHG) = "012345678"
                DataTableCHG(3473, BCHG) = RSet(DataTable(3473, BCHG), Len(DataTableCHG(3473, BCHG)))
                DataTableCHG(3474, BCHG) = "012345678"
                DataTableCHG(3474, BCHG) = RSet(DataTable(3474, BCHG), Len(DataTableCHG(3474, BCHG)))
                DataTableCHG(3475, BCHG) = "0123456789"
                ' Row 3 starts at 3475 here, as in the nine-row branch.
                DataTableCHG(3475, BCHG) = RSet(DataTable(3475, BCHG), Len(DataTableCHG(3475, BCHG)))
                DataTableCHG(3476, BCHG) = "01"
                DataTableCHG(3476, BCHG) = RSet(DataTable(3476, BCHG), Len(DataTableCHG(3476, BCHG)))
                DataTableCHG(3477, BCHG) = "01"
                DataTableCHG(3477, BCHG) = RSet(CStr(Val(DataTable(3477, BCHG)) + 1), Len(DataTableCHG(3477, BCHG)))
                DataTableCHG(3478, BCHG) = "01"
                ' Row 3's second counter, index 3478, is the last 2-wide slot before the row's
                ' thirteen 9-wide values begin at 3479.
                DataTableCHG(3478, BCHG) = RSet(CStr(Val(DataTable(3478, BCHG)) + 1), Len(DataTableCHG(3478, BCHG)))
                DataTableCHG(3479, BCHG) = "012345678"
                DataTableCHG(3479, BCHG) = RSet(DataTable(3479, BCHG), Len(DataTableCHG(3479, BCHG)))
                DataTableCHG(3480, BCHG) = "012345678"
                DataTableCHG(3480, BCHG) = RSet(DataTable(3480, BCHG), Len(DataTableCHG(3480, BCHG)))
                DataTableCHG(3481, BCHG) = "012345678"
                DataTableCHG(3481, BCHG) = RSet(DataTable(3481, BCHG), Len(DataTableCHG(3481, BCHG)))
                DataTableCHG(3482, BCHG) = "012345678"
                DataTableCHG(3482, BCHG) = RSet(DataTable(3482, BCHG), Len(DataTableCHG(3482, BCHG)))
                DataTableCHG(3483, BCHG) = "012345678"
                DataTableCHG(3483, BCHG) = RSet(DataTable(3483, BCHG), Len(DataTableCHG(3483, BCHG)))
                DataTableCHG(3484, BCHG) = "012345678"
                DataTableCHG(3484, BCHG) = RSet(DataTable(3484, BCHG), Len(DataTableCHG(3484, BCHG)))
                DataTableCHG(3485, BCHG) = "012345678"
                DataTableCHG(3485, BCHG) = RSet(DataTable(3485, BCHG), Len(DataTableCHG(3485, BCHG)))
                DataTableCHG(3486, BCHG) = "012345678"
                DataTableCHG(3486, BCHG) = RSet(DataTable(3486, BCHG), Len(DataTableCHG(3486, BCHG)))
                DataTableCHG(3487, BCHG) = "012345678"
                DataTableCHG(3487, BCHG) = RSet(DataTable(3487, BCHG), Len(DataTableCHG(3487, BCHG)))
                DataTableCHG(3488, BCHG) = "012345678"
                DataTableCHG(3488, BCHG) = RSet(DataTable(3488, BCHG), Len(DataTableCHG(3488, BCHG)))
                DataTableCHG(3489, BCHG) = "012345678"
                DataTableCHG(3489, BCHG) = RSet(DataTable(3489, BCHG), Len(DataTableCHG(3489, BCHG)))
                DataTableCHG(3490, BCHG) = "012345678"
                DataTableCHG(3490, BCHG) = RSet(DataTable(3490, BCHG), Len(DataTableCHG(3490, BCHG)))
                DataTableCHG(3491, BCHG) = "012345678"
                DataTableCHG(3491, BCHG) = RSet(DataTable(3491, BCHG), Len(DataTableCHG(3491, BCHG)))
                DataTableCHG(3492, BCHG) = "0123456789"
                ' Row 4 starts at 3492, which is 3441 + 3 * 17.
                DataTableCHG(3492, BCHG) = RSet(DataTable(3492, BCHG), Len(DataTableCHG(3492, BCHG)))
                DataTableCHG(3493, BCHG) = "01"
                DataTableCHG(3493, BCHG) = RSet(DataTable(3493, BCHG), Len(DataTableCHG(3493, BCHG)))
                DataTableCHG(3494, BCHG) = "01"
                ' Val reads hexadecimal prefixes too. A stored "&H10" gives 16, and this counter
                ' prints "17".
                DataTableCHG(3494, BCHG) = RSet(CStr(Val(DataTable(3494, BCHG)) + 1), Len(DataTableCHG(3494, BCHG)))
                DataTableCHG(3495, BCHG) = "01"
                DataTableCHG(3495, BCHG) = RSet(CStr(Val(DataTable(3495, BCHG)) + 1), Len(DataTableCHG(3495, BCHG)))
                DataTableCHG(3496, BCHG) = "012345678"
                DataTableCHG(3496, BCHG) = RSet(DataTable(3496, BCHG), Len(DataTableCHG(3496, BCHG)))
                DataTableCHG(3497, BCHG) = "012345678"
                DataTableCHG(3497, BCHG) = RSet(DataTable(3497, BCHG), Len(DataTableCHG(3497, BCHG)))
                DataTableCHG(3498, BCHG) = "012345678"
                DataTableCHG(3498, BCHG) = RSet(DataTable(3498, BCHG), Len(DataTableCHG(3498, BCHG)))
                DataTableCHG(3499, BCHG) = "012345678"
                DataTableCHG(3499, BCHG) = RSet(DataTable(3499, BCHG), Len(DataTableCHG(3499, BCHG)))
                DataTableCHG(3500, BCHG) = "012345678"
                DataTableCHG(3500, BCHG) = RSet(DataTable(3500, BCHG), Len(DataTableCHG(3500, BCHG)))
                DataTableCHG(3501, BCHG) = "012345678"
                DataTableCHG(3501, BCHG) = RSet(DataTable(3501, BCHG), Len(DataTableCHG(3501, BCHG)))
                DataTableCHG(3502, BCHG) = "012345678"
                DataTableCHG(3502, BCHG) = RSet(DataTable(3502, BCHG), Len(DataTableCHG(3502, BCHG)))
                DataTableCHG(3503, BCHG) = "012345678"
                DataTableCHG(3503, BCHG) = RSet(DataTable(3503, BCHG), Len(DataTableCHG(3503, BCHG)))
                DataTableCHG(3504, BCHG) = "012345678"
                DataTableCHG(3504, BCHG) = RSet(DataTable(3504, BCHG), Len(DataTableCHG(3504, BCHG)))
                DataTableCHG(3505, BCHG) = "012345678"
                DataTableCHG(3505, BCHG) = RSet(DataTable(3505, BCHG), Len(DataTableCHG(3505, BCHG)))
                DataTableCHG(3506, BCHG) = "012345678"
                DataTableCHG(3506, BCHG) = RSet(DataTable(3506, BCHG), Len(DataTableCHG(3506, BCHG)))
                DataTableCHG(3507, BCHG) = "012345678"
                DataTableCHG(3507, BCHG) = RSet(DataTable(3507, BCHG), Len(DataTableCHG(3507, BCHG)))
                DataTableCHG(3508, BCHG) = "012345678"
                DataTableCHG(3508, BCHG) = RSet(DataTable(3508, BCHG), Len(DataTableCHG(3508, BCHG)))
                DataTableCHG(3509, BCHG) = "0123456789"
                ' Row 5 starts at 3509 here as well.
                DataTableCHG(3509, BCHG) = RSet(DataTable(3509, BCHG), Len(DataTableCHG(3509, BCHG)))
                DataTableCHG(3510, BCHG) = "01"
                DataTableCHG(3510, BCHG) = RSet(DataTable(3510, BCHG), Len(DataTableCHG(3510, BCHG)))
                DataTableCHG(3511, BCHG) = "01"
                DataTableCHG(3511, BCHG) = RSet(CStr(Val(DataTable(3511, BCHG)) + 1), Len(DataTableCHG(3511, BCHG)))
                DataTableCHG(3512, BCHG) = "01"
                DataTableCHG(3512, BCHG) = RSet(CStr(Val(DataTable(3512, BCHG)) + 1), Len(DataTableCHG(3512, BCHG)))
                DataTableCHG(3513, BCHG) = "012345678"
                DataTableCHG(3513, BCHG) = RSet(DataTable(3513, BCHG), Len(DataTableCHG(3513, BCHG)))
                DataTableCHG(3514, BCHG) = "012345678"
                DataTableCHG(3514, BCHG) = RSet(DataTable(3514, BCHG), Len(DataTableCHG(3514, BCHG)))
                DataTableCHG(3515, BCHG) = "012345678"
                DataTableCHG(3515, BCHG) = RSet(DataTable(3515, BCHG), Len(DataTableCHG(3515, BCHG)))
                DataTableCHG(3516, BCHG) = "012345678"
                DataTableCHG(3516, BCHG) = RSet(DataTable(3516, BCHG), Len(DataTableCHG(3516, BCHG)))
                DataTableCHG(3517, BCHG) = "012345678"
                DataTableCHG(3517, BCHG) = RSet(DataTable(3517, BCHG), Len(DataTableCHG(3517, BCHG)))
                DataTableCHG(3518, BCHG) = "012345678"
                DataTableCHG(3518, BCHG) = RSet(DataTable(3518, BCHG), Len(DataTableCHG(3518, BCHG)))
                DataTableCHG(3519, BCHG) = "012345678"
                DataTableCHG(3519, BCHG) = RSet(DataTable(3519, BCHG), Len(DataTableCHG(3519, BCHG)))
                DataTableCHG(3520, BCHG) = "012345678"
                DataTableCHG(3520, BCHG) = RSet(DataTable(3520, BCHG), Len(DataTableCHG(3520, BCHG)))
                DataTableCHG(3521, BCHG) = "012345678"
                DataTableCHG(3521, BCHG) = RSet(DataTable(3521, BCHG), Len(DataTableCHG(3521, BCHG)))
                DataTableCHG(3522, BCHG) = "012345678"
                DataTableCHG(3522, BCHG) = RSet(DataTable(3522, BCHG), Len(DataTableCHG(3522, BCHG)))
                DataTableCHG(3523, BCHG) = "012345678"
                DataTableCHG(3523, BCHG) = RSet(DataTable(3523, BCHG), Len(DataTableCHG(3523, BCHG)))
                DataTableCHG(3524, BCHG) = "012345678"
                DataTableCHG(3524, BCHG) = RSet(DataTable(3524, BCHG), Len(DataTableCHG(3524, BCHG)))
                DataTableCHG(3525, BCHG) = "012345678"
                DataTableCHG(3525, BCHG) = RSet(DataTable(3525, BCHG), Len(DataTableCHG(3525, BCHG)))
                DataTableCHG(3526, BCHG) = "0123456789"
                ' Row 6 starts at 3526, which is 3441 + 5 * 17.
                DataTableCHG(3526, BCHG) = RSet(DataTable(3526, BCHG), Len(DataTableCHG(3526, BCHG)))
                DataTableCHG(3527, BCHG) = "01"
                DataTableCHG(3527, BCHG) = RSet(DataTable(3527, BCHG), Len(DataTableCHG(3527, BCHG)))
                DataTableCHG(3528, BCHG) = "01"
                DataTableCHG(3528, BCHG) = RSet(CStr(Val(DataTable(3528, BCHG)) + 1), Len(DataTableCHG(3528, BCHG)))
                DataTableCHG(3529, BCHG) = "01"
                DataTableCHG(3529, BCHG) = RSet(CStr(Val(DataTable(3529, BCHG)) + 1), Len(DataTableCHG(3529, BCHG)))
                DataTableCHG(3530, BCHG) = "012345678"
                DataTableCHG(3530, BCHG) = RSet(DataTable(3530, BCHG), Len(DataTableCHG(3530, BCHG)))
                DataTableCHG(3531, BCHG) = "012345678"
                DataTableCHG(3531, BCHG) = RSet(DataTable(3531, BCHG), Len(DataTableCHG(3531, BCHG)))
                DataTableCHG(3532, BCHG) = "012345678"
                DataTableCHG(3532, BCHG) = RSet(DataTable(3532, BCHG), Len(DataTableCHG(3532, BCHG)))
                DataTableCHG(3533, BCHG) = "012345678"
                DataTableCHG(3533, BCHG) = RSet(DataTable(3533, BCHG), Len(DataTableCHG(3533, BCHG)))
                DataTableCHG(3534, BCHG) = "012345678"
                DataTableCHG(3534, BCHG) = RSet(DataTable(3534, BCHG), Len(DataTableCHG(3534, BCHG)))
                DataTableCHG(3535, BCHG) = "012345678"
                DataTableCHG(3535, BCHG) = RSet(DataTable(3535, BCHG), Len(DataTableCHG(3535, BCHG)))
                DataTableCHG(3536, BCHG) = "012345678"
                DataTableCHG(3536, BCHG) = RSet(DataTable(3536, BCHG), Len(DataTableCHG(3536, BCHG)))
                DataTableCHG(3537, BCHG) = "012345678"
                DataTableCHG(3537, BCHG) = RSet(DataTable(3537, BCHG), Len(DataTableCHG(3537, BCHG)))
                DataTableCHG(3538, BCHG) = "012345678"
                DataTableCHG(3538, BCHG) = RSet(DataTable(3538, BCHG), Len(DataTableCHG(3538, BCHG)))
                DataTableCHG(3539, BCHG) = "012345678"
                DataTableCHG(3539, BCHG) = RSet(DataTable(3539, BCHG), Len(DataTableCHG(3539, BCHG)))
                DataTableCHG(3540, BCHG) = "012345678"
                DataTableCHG(3540, BCHG) = RSet(DataTable(3540, BCHG), Len(DataTableCHG(3540, BCHG)))
                DataTableCHG(3541, BCHG) = "012345678"
                DataTableCHG(3541, BCHG) = RSet(DataTable(3541, BCHG), Len(DataTableCHG(3541, BCHG)))
                DataTableCHG(3542, BCHG) = "012345678"
                DataTableCHG(3542, BCHG) = RSet(DataTable(3542, BCHG), Len(DataTableCHG(3542, BCHG)))
                DataTableCHG(3543, BCHG) = "0123456789"
                ' Row 7 starts at 3543.
                DataTableCHG(3543, BCHG) = RSet(DataTable(3543, BCHG), Len(DataTableCHG(3543, BCHG)))
                DataTableCHG(3544, BCHG) = "01"
                DataTableCHG(3544, BCHG) = RSet(DataTable(3544, BCHG), Len(DataTableCHG(3544, BCHG)))
                DataTableCHG(3545, BCHG) = "01"
                DataTableCHG(3545, BCHG) = RSet(CStr(Val(DataTable(3545, BCHG)) + 1), Len(DataTableCHG(3545, BCHG)))
                DataTableCHG(3546, BCHG) = "01"
                DataTableCHG(3546, BCHG) = RSet(CStr(Val(DataTable(3546, BCHG)) + 1), Len(DataTableCHG(3546, BCHG)))
                DataTableCHG(3547, BCHG) = "012345678"
                DataTableCHG(3547, BCHG) = RSet(DataTable(3547, BCHG), Len(DataTableCHG(3547, BCHG)))
                DataTableCHG(3548, BCHG) = "012345678"
                DataTableCHG(3548, BCHG) = RSet(DataTable(3548, BCHG), Len(DataTableCHG(3548, BCHG)))
                DataTableCHG(3549, BCHG) = "012345678"
                DataTableCHG(3549, BCHG) = RSet(DataTable(3549, BCHG), Len(DataTableCHG(3549, BCHG)))
                DataTableCHG(3550, BCHG) = "012345678"
                DataTableCHG(3550, BCHG) = RSet(DataTable(3550, BCHG), Len(DataTableCHG(3550, BCHG)))
                DataTableCHG(3551, BCHG) = "012345678"
                DataTableCHG(3551, BCHG) = RSet(DataTable(3551, BCHG), Len(DataTableCHG(3551, BCHG)))
                DataTableCHG(3552, BCHG) = "012345678"
                DataTableCHG(3552, BCHG) = RSet(DataTable(3552, BCHG), Len(DataTableCHG(3552, BCHG)))
                DataTableCHG(3553, BCHG) = "012345678"
                DataTableCHG(3553, BCHG) = RSet(DataTable(3553, BCHG), Len(DataTableCHG(3553, BCHG)))
                DataTableCHG(3554, BCHG) = "012345678"
                DataTableCHG(3554, BCHG) = RSet(DataTable(3554, BCHG), Len(DataTableCHG(3554, BCHG)))
                DataTableCHG(3555, BCHG) = "012345678"
                DataTableCHG(3555, BCHG) = RSet(DataTable(3555, BCHG), Len(DataTableCHG(3555, BCHG)))
                DataTableCHG(3556, BCHG) = "012345678"
                DataTableCHG(3556, BCHG) = RSet(DataTable(3556, BCHG), Len(DataTableCHG(3556, BCHG)))
                DataTableCHG(3557, BCHG) = "012345678"
                DataTableCHG(3557, BCHG) = RSet(DataTable(3557, BCHG), Len(DataTableCHG(3557, BCHG)))
                DataTableCHG(3558, BCHG) = "012345678"
                DataTableCHG(3558, BCHG) = RSet(DataTable(3558, BCHG), Len(DataTableCHG(3558, BCHG)))
                DataTableCHG(3559, BCHG) = "012345678"
                DataTableCHG(3559, BCHG) = RSet(DataTable(3559, BCHG), Len(DataTableCHG(3559, BCHG)))
                DataTableCHG(3560, BCHG) = "0123456789"
                ' Row 8 starts at 3560.
                DataTableCHG(3560, BCHG) = RSet(DataTable(3560, BCHG), Len(DataTableCHG(3560, BCHG)))
                DataTableCHG(3561, BCHG) = "01"
                DataTableCHG(3561, BCHG) = RSet(DataTable(3561, BCHG), Len(DataTableCHG(3561, BCHG)))
                DataTableCHG(3562, BCHG) = "01"
                DataTableCHG(3562, BCHG) = RSet(CStr(Val(DataTable(3562, BCHG)) + 1), Len(DataTableCHG(3562, BCHG)))
                DataTableCHG(3563, BCHG) = "01"
                DataTableCHG(3563, BCHG) = RSet(CStr(Val(DataTable(3563, BCHG)) + 1), Len(DataTableCHG(3563, BCHG)))
                DataTableCHG(3564, BCHG) = "012345678"
                DataTableCHG(3564, BCHG) = RSet(DataTable(3564, BCHG), Len(DataTableCHG(3564, BCHG)))
                DataTableCHG(3565, BCHG) = "012345678"
                DataTableCHG(3565, BCHG) = RSet(DataTable(3565, BCHG), Len(DataTableCHG(3565, BCHG)))
                DataTableCHG(3566, BCHG) = "012345678"
                DataTableCHG(3566, BCHG) = RSet(DataTable(3566, BCHG), Len(DataTableCHG(3566, BCHG)))
                DataTableCHG(3567, BCHG) = "012345678"
                DataTableCHG(3567, BCHG) = RSet(DataTable(3567, BCHG), Len(DataTableCHG(3567, BCHG)))
                DataTableCHG(3568, BCHG) = "012345678"
                DataTableCHG(3568, BCHG) = RSet(DataTable(3568, BCHG), Len(DataTableCHG(3568, BCHG)))
                DataTableCHG(3569, BCHG) = "012345678"
                DataTableCHG(3569, BCHG) = RSet(DataTable(3569, BCHG), Len(DataTableCHG(3569, BCHG)))
                DataTableCHG(3570, BCHG) = "012345678"
                DataTableCHG(3570, BCHG) = RSet(DataTable(3570, BCHG), Len(DataTableCHG(3570, BCHG)))
                DataTableCHG(3571, BCHG) = "012345678"
                DataTableCHG(3571, BCHG) = RSet(DataTable(3571, BCHG), Len(DataTableCHG(3571, BCHG)))
                DataTableCHG(3572, BCHG) = "012345678"
                DataTableCHG(3572, BCHG) = RSet(DataTable(3572, BCHG), Len(DataTableCHG(3572, BCHG)))
                DataTableCHG(3573, BCHG) = "012345678"
                DataTableCHG(3573, BCHG) = RSet(DataTable(3573, BCHG), Len(DataTableCHG(3573, BCHG)))
                DataTableCHG(3574, BCHG) = "012345678"
                DataTableCHG(3574, BCHG) = RSet(DataTable(3574, BCHG), Len(DataTableCHG(3574, BCHG)))
                DataTableCHG(3575, BCHG) = "012345678"
                DataTableCHG(3575, BCHG) = RSet(DataTable(3575, BCHG), Len(DataTableCHG(3575, BCHG)))
                DataTableCHG(3576, BCHG) = "012345678"
                DataTableCHG(3576, BCHG) = RSet(DataTable(3576, BCHG), Len(DataTableCHG(3576, BCHG)))
                DataTableCHG(3577, BCHG) = "0123456789"
                ' Row 9 starts at 3577. In this branch it is followed by a tenth row, so its slots
                ' are no longer the last ones formatted.
                DataTableCHG(3577, BCHG) = RSet(DataTable(3577, BCHG), Len(DataTableCHG(3577, BCHG)))
                DataTableCHG(3578, BCHG) = "01"
                DataTableCHG(3578, BCHG) = RSet(DataTable(3578, BCHG), Len(DataTableCHG(3578, BCHG)))
                DataTableCHG(3579, BCHG) = "01"
                DataTableCHG(3579, BCHG) = RSet(CStr(Val(DataTable(3579, BCHG)) + 1), Len(DataTableCHG(3579, BCHG)))
                DataTableCHG(3580, BCHG) = "01"
                DataTableCHG(3580, BCHG) = RSet(CStr(Val(DataTable(3580, BCHG)) + 1), Len(DataTableCHG(3580, BCHG)))
                DataTableCHG(3581, BCHG) = "012345678"
                DataTableCHG(3581, BCHG) = RSet(DataTable(3581, BCHG), Len(DataTableCHG(3581, BCHG)))
                DataTableCHG(3582, BCHG) = "012345678"
                DataTableCHG(3582, BCHG) = RSet(DataTable(3582, BCHG), Len(DataTableCHG(3582, BCHG)))
                DataTableCHG(3583, BCHG) = "012345678"
                DataTableCHG(3583, BCHG) = RSet(DataTable(3583, BCHG), Len(DataTableCHG(3583, BCHG)))
                DataTableCHG(3584, BCHG) = "012345678"
                DataTableCHG(3584, BCHG) = RSet(DataTable(3584, BCHG), Len(DataTableCHG(3584, BCHG)))
                DataTableCHG(3585, BCHG) = "012345678"
                DataTableCHG(3585, BCHG) = RSet(DataTable(3585, BCHG), Len(DataTableCHG(3585, BCHG)))
                DataTableCHG(3586, BCHG) = "012345678"
                DataTableCHG(3586, BCHG) = RSet(DataTable(3586, BCHG), Len(DataTableCHG(3586, BCHG)))
                DataTableCHG(3587, BCHG) = "012345678"
                DataTableCHG(3587, BCHG) = RSet(DataTable(3587, BCHG), Len(DataTableCHG(3587, BCHG)))
                DataTableCHG(3588, BCHG) = "012345678"
                DataTableCHG(3588, BCHG) = RSet(DataTable(3588, BCHG), Len(DataTableCHG(3588, BCHG)))
                DataTableCHG(3589, BCHG) = "012345678"
                DataTableCHG(3589, BCHG) = RSet(DataTable(3589, BCHG), Len(DataTableCHG(3589, BCHG)))
                DataTableCHG(3590, BCHG) = "012345678"
                DataTableCHG(3590, BCHG) = RSet(DataTable(3590, BCHG), Len(DataTableCHG(3590, BCHG)))
                DataTableCHG(3591, BCHG) = "012345678"
                DataTableCHG(3591, BCHG) = RSet(DataTable(3591, BCHG), Len(DataTableCHG(3591, BCHG)))
                DataTableCHG(3592, BCHG) = "012345678"
                DataTableCHG(3592, BCHG) = RSet(DataTable(3592, BCHG), Len(DataTableCHG(3592, BCHG)))
                DataTableCHG(3593, BCHG) = "012345678"
                ' In this branch formatting continues past index 3593 into row 10. All 170 slots
                ' (10 rows of 17) are filled before the first PrintLine runs.
                DataTableCHG(3593, BCHG) = RSet(DataTable(3593, BCHG), Len(DataTableCHG(3593, BCHG)))
                ' The tenth row spans indices 3594 to 3610 and is formatted only in this branch.
                DataTableCHG(3594, BCHG) = "0123456789"
                ' Row 10's identifier is at 3441 + 9 * 17 = 3594. It is 10 wide and right-aligned
                ' like the other identifiers.
                DataTableCHG(3594, BCHG) = RSet(DataTable(3594, BCHG), Len(DataTableCHG(3594, BCHG)))
                DataTableCHG(3595, BCHG) = "01"
                ' Row 10's copied field, index 3595, is 2 wide and goes through no Val call.
                DataTableCHG(3595, BCHG) = RSet(DataTable(3595, BCHG), Len(DataTableCHG(3595, BCHG)))
                DataTableCHG(3596, BCHG) = "01"
                ' The tenth row's counters follow the same rules. Empty or non-numeric input
                ' prints as " 1", and anything reaching three digits keeps its first two.
                DataTableCHG(3596, BCHG) = RSet(CStr(Val(DataTable(3596, BCHG)) + 1), Len(DataTableCHG(3596, BCHG)))
                DataTableCHG(3597, BCHG) = "01"
                ' Row 10's second counter, index 3597, prints at columns 15 to 16 of the row's
                ' first line.
                DataTableCHG(3597, BCHG) = RSet(CStr(Val(DataTable(3597, BCHG)) + 1), Len(DataTableCHG(3597, BCHG)))
                ' The tenth row's thirteen values are 9 wide and right-aligned, like those of the
                ' other rows.
                DataTableCHG(3598, BCHG) = "012345678"
                ' Index 3598 is 3594 + 4, which is value 1 of row 10. It prints at columns 18 to
                ' 26 of the row's first line.
                DataTableCHG(3598, BCHG) = RSet(DataTable(3598, BCHG), Len(DataTableCHG(3598, BCHG)))
                DataTableCHG(3599, BCHG) = "012345678"
                DataTableCHG(3599, BCHG) = RSet(DataTable(3599, BCHG), Len(DataTableCHG(3599, BCHG)))
                DataTableCHG(3600, BCHG) = "012345678"
                DataTableCHG(3600, BCHG) = RSet(DataTable(3600, BCHG), Len(DataTableCHG(3600, BCHG)))
                DataTableCHG(3601, BCHG) = "012345678"
                ' Index 3601 is 3594 + 7, which is value 4. It is the first value on row 10's
                ' second line, at columns 18 to 26.
                DataTableCHG(3601, BCHG) = RSet(DataTable(3601, BCHG), Len(DataTableCHG(3601, BCHG)))
                DataTableCHG(3602, BCHG) = "012345678"
                DataTableCHG(3602, BCHG) = RSet(DataTable(3602, BCHG), Len(DataTableCHG(3602, BCHG)))
                DataTableCHG(3603, BCHG) = "012345678"
                DataTableCHG(3603, BCHG) = RSet(DataTable(3603, BCHG), Len(DataTableCHG(3603, BCHG)))
                DataTableCHG(3604, BCHG) = "012345678"
                DataTableCHG(3604, BCHG) = RSet(DataTable(3604, BCHG), Len(DataTableCHG(3604, BCHG)))
                DataTableCHG(3605, BCHG) = "012345678"
                DataTableCHG(3605, BCHG) = RSet(DataTable(3605, BCHG), Len(DataTableCHG(3605, BCHG)))
                DataTableCHG(3606, BCHG) = "012345678"
                DataTableCHG(3606, BCHG) = RSet(DataTable(3606, BCHG), Len(DataTableCHG(3606, BCHG)))
                DataTableCHG(3607, BCHG) = "012345678"
                DataTableCHG(3607, BCHG) = RSet(DataTable(3607, BCHG), Len(DataTableCHG(3607, BCHG)))
                ' Index 3607 is 3594 + 13, which is value 10. It goes back on row 10's first line
                ' at columns 45 to 53.
                DataTableCHG(3608, BCHG) = "012345678"
                DataTableCHG(3608, BCHG) = RSet(DataTable(3608, BCHG), Len(DataTableCHG(3608, BCHG)))
                DataTableCHG(3609, BCHG) = "012345678"
                DataTableCHG(3609, BCHG) = RSet(DataTable(3609, BCHG), Len(DataTableCHG(3609, BCHG)))
                DataTableCHG(3610, BCHG) = "012345678"
                ' Index 3610 is the highest slot this routine formats. Both arrays must accept
                ' first subscripts up to 3610, and DataTable must also reach 3645 for the Select
                ' test. Otherwise an index-out-of-range error is raised before anything is
                ' written.
                DataTableCHG(3610, BCHG) = RSet(DataTable(3610, BCHG), Len(DataTableCHG(3610, BCHG)))

                ' Rows 1 to 9 are written exactly as in the nine-row branch, using the column
                ' layout described there.
                PrintLine(1, DataTableCHG(3441, BCHG), VB.TAB(11), DataTableCHG(3442, BCHG), VB.TAB(13), DataTableCHG(3443, BCHG), VB.TAB(15), DataTableCHG(3444, BCHG), VB.TAB(18), DataTableCHG(3445, BCHG), VB.TAB(27), DataTableCHG(3446, BCHG), VB.TAB(36), DataTableCHG(3447, BCHG), VB.TAB(45), DataTableCHG(3454, BCHG), VB.TAB(54), DataTableCHG(3455, BCHG), VB.TAB(63), DataTableCHG(3456, BCHG), VB.TAB(72), DataTableCHG(3457, BCHG))
                ' This is row 1's second line in the ten-row branch. It reads 3448 to 3453 and
                ' ends at column 71.
                PrintLine(1, d1, VB.TAB(18), DataTableCHG(3448, BCHG), VB.TAB(27), DataTableCHG(3449, BCHG), VB.TAB(36), DataTableCHG(3450, BCHG), VB.TAB(45), DataTableCHG(3451, BCHG), VB.TAB(54), DataTableCHG(3452, BCHG), VB.TAB(63), DataTableCHG(3453, BCHG))
                PrintLine(1, DataTableCHG(3458, BCHG), VB.TAB(11), DataTableCHG(3459, BCHG), VB.TAB(13), DataTableCHG(3460, BCHG), VB.TAB(15), DataTableCHG(3461, BCHG), VB.TAB(18), DataTableCHG(3462, BCHG), VB.TAB(27), DataTableCHG(3463, BCHG), VB.TAB(36), DataTableCHG(3464, BCHG), VB.TAB(45), DataTableCHG(3471, BCHG), VB.TAB(54), DataTableCHG(3472, BCHG), VB.TAB(63), DataTableCHG(3473, BCHG), VB.TAB(72), DataTableCHG(3474, BCHG))
                ' Row 2's second line covers 3465 to 3470, the same slots as in the nine-row
                ' branch.
                PrintLine(1, d1, VB.TAB(18), DataTableCHG(3465, BCHG), VB.TAB(27), DataTableCHG(3466, BCHG), VB.TAB(36), DataTableCHG(3467, BCHG), VB.TAB(45), DataTableCHG(3468, BCHG), VB.TAB(54), DataTableCHG(3469, BCHG), VB.TAB(63), DataTableCHG(3470, BCHG))
                PrintLine(1, DataTableCHG(3475, BCHG), VB.TAB(11), DataTableCHG(3476, BCHG), VB.TAB(13), DataTableCHG(3477, BCHG), VB.TAB(15), DataTableCHG(3478, BCHG), VB.TAB(18), DataTableCHG(3479, BCHG), VB.TAB(27), DataTableCHG(3480, BCHG), VB.TAB(36), DataTableCHG(3481, BCHG), VB.TAB(45), DataTableCHG(3488, BCHG), VB.TAB(54), DataTableCHG(3489, BCHG), VB.TAB(63), DataTableCHG(3490, BCHG), VB.TAB(72), DataTableCHG(3491, BCHG))
                PrintLine(1, d1, VB.TAB(18), DataTableCHG(3482, BCHG), VB.TAB(27), DataTableCHG(3483, BCHG), VB.TAB(36), DataTableCHG(3484, BCHG), VB.TAB(45), DataTableCHG(3485, BCHG), VB.TAB(54), DataTableCHG(3486, BCHG), VB.TAB(63), DataTableCHG(3487, BCHG))
                PrintLine(1, DataTableCHG(3492, BCHG), VB.TAB(11), DataTableCHG(3493, BCHG), VB.TAB(13), DataTableCHG(3494, BCHG), VB.TAB(15), DataTableCHG(3495, BCHG), VB.TAB(18), DataTableCHG(3496, BCHG), VB.TAB(27), DataTableCHG(3497, BCHG), VB.TAB(36), DataTableCHG(3498, BCHG), VB.TAB(45), DataTableCHG(3505, BCHG), VB.TAB(54), DataTableCHG(3506, BCHG), VB.TAB(63), DataTableCHG(3507, BCHG), VB.TAB(72), DataTableCHG(3508, BCHG))
                ' Row 4's second line covers 3499 to 3504.
                PrintLine(1, d1, VB.TAB(18), DataTableCHG(3499, BCHG), VB.TAB(27), DataTableCHG(3500, BCHG), VB.TAB(36), DataTableCHG(3501, BCHG), VB.TAB(45), DataTableCHG(3502, BCHG), VB.TAB(54), DataTableCHG(3503, BCHG), VB.TAB(63), DataTableCHG(3504, BCHG))
                PrintLine(1, DataTableCHG(3509, BCHG), VB.TAB(11), DataTableCHG(3510, BCHG), VB.TAB(13), DataTableCHG(3511, BCHG), VB.TAB(15), DataTableCHG(3512, BCHG), VB.TAB(18), DataTableCHG(3513, BCHG), VB.TAB(27), DataTableCHG(3514, BCHG), VB.TAB(36), DataTableCHG(3515, BCHG), VB.TAB(45), DataTableCHG(3522, BCHG), VB.TAB(54), DataTableCHG(3523, BCHG), VB.TAB(63), DataTableCHG(3524, BCHG), VB.TAB(72), DataTableCHG(3525, BCHG))
                PrintLine(1, d1, VB.TAB(18), DataTableCHG(3516, BCHG), VB.TAB(27), DataTableCHG(3517, BCHG), VB.TAB(36), DataTableCHG(3518, BCHG), VB.TAB(45), DataTableCHG(3519, BCHG), VB.TAB(54), DataTableCHG(3520, BCHG), VB.TAB(63), DataTableCHG(3521, BCHG))
                PrintLine(1, DataTableCHG(3526, BCHG), VB.TAB(11), DataTableCHG(3527, BCHG), VB.TAB(13), DataTableCHG(3528, BCHG), VB.TAB(15), DataTableCHG(3529, BCHG), VB.TAB(18), DataTableCHG(3530, BCHG), VB.TAB(27), DataTableCHG(3531, BCHG), VB.TAB(36), DataTableCHG(3532, BCHG), VB.TAB(45), DataTableCHG(3539, BCHG), VB.TAB(54), DataTableCHG(3540, BCHG), VB.TAB(63), DataTableCHG(3541, BCHG), VB.TAB(72), DataTableCHG(3542, BCHG))
                ' Row 6's second line covers 3533 to 3538.
                PrintLine(1, d1, VB.TAB(18), DataTableCHG(3533, BCHG), VB.TAB(27), DataTableCHG(3534, BCHG), VB.TAB(36), DataTableCHG(3535, BCHG), VB.TAB(45), DataTableCHG(3536, BCHG), VB.TAB(54), DataTableCHG(3537, BCHG), VB.TAB(63), DataTableCHG(3538, BCHG))
                PrintLine(1, DataTableCHG(3543, BCHG), VB.TAB(11), DataTableCHG(3544, BCHG), VB.TAB(13), DataTableCHG(3545, BCHG), VB.TAB(15), DataTableCHG(3546, BCHG), VB.TAB(18), DataTableCHG(3547, BCHG), VB.TAB(27), DataTableCHG(3548, BCHG), VB.TAB(36), DataTableCHG(3549, BCHG), VB.TAB(45), DataTableCHG(3556, BCHG), VB.TAB(54), DataTableCHG(3557, BCHG), VB.TAB(63), DataTableCHG(3558, BCHG), VB.TAB(72), DataTableCHG(3559, BCHG))
                PrintLine(1, d1, VB.TAB(18), DataTableCHG(3550, BCHG), VB.TAB(27), DataTableCHG(3551, BCHG), VB.TAB(36), DataTableCHG(3552, BCHG), VB.TAB(45), DataTableCHG(3553, BCHG), VB.TAB(54), DataTableCHG(3554, BCHG), VB.TAB(63), DataTableCHG(3555, BCHG))
                PrintLine(1, DataTableCHG(3560, BCHG), VB.TAB(11), DataTableCHG(3561, BCHG), VB.TAB(13), DataTableCHG(3562, BCHG), VB.TAB(15), DataTableCHG(3563, BCHG), VB.TAB(18), DataTableCHG(3564, BCHG), VB.TAB(27), DataTableCHG(3565, BCHG), VB.TAB(36), DataTableCHG(3566, BCHG), VB.TAB(45), DataTableCHG(3573, BCHG), VB.TAB(54), DataTableCHG(3574, BCHG), VB.TAB(63), DataTableCHG(3575, BCHG), VB.TAB(72), DataTableCHG(3576, BCHG))
                ' Row 8's second line covers 3567 to 3572.
                PrintLine(1, d1, VB.TAB(18), DataTableCHG(3567, BCHG), VB.TAB(27), DataTableCHG(3568, BCHG), VB.TAB(36), DataTableCHG(3569, BCHG), VB.TAB(45), DataTableCHG(3570, BCHG), VB.TAB(54), DataTableCHG(3571, BCHG), VB.TAB(63), DataTableCHG(3572, BCHG))
                PrintLine(1, DataTableCHG(3577, BCHG), VB.TAB(11), DataTableCHG(3578, BCHG), VB.TAB(13), DataTableCHG(3579, BCHG), VB.TAB(15), DataTableCHG(3580, BCHG), VB.TAB(18), DataTableCHG(3581, BCHG), VB.TAB(27), DataTableCHG(3582, BCHG), VB.TAB(36), DataTableCHG(3583, BCHG), VB.TAB(45), DataTableCHG(3590, BCHG), VB.TAB(54), DataTableCHG(3591, BCHG), VB.TAB(63), DataTableCHG(3592, BCHG), VB.TAB(72), DataTableCHG(3593, BCHG))
                ' This is row 9's second line. In the nine-row branch it ends the output, but here
                ' two more lines for row 10 follow.
                PrintLine(1, d1, VB.TAB(18), DataTableCHG(3584, BCHG), VB.TAB(27), DataTableCHG(3585, BCHG), VB.TAB(36), DataTableCHG(3586, BCHG), VB.TAB(45), DataTableCHG(3587, BCHG), VB.TAB(54), DataTableCHG(3588, BCHG), VB.TAB(63), DataTableCHG(3589, BCHG))
                ' The tenth row's two lines are written last, directly after row 9, with the same
                ' column layout.
                PrintLine(1, DataTableCHG(3594, BCHG), VB.TAB(11), DataTableCHG(3595, BCHG), VB.TAB(13), DataTableCHG(3596, BCHG), VB.TAB(15), DataTableCHG(3597, BCHG), VB.TAB(18), DataTableCHG(3598, BCHG), VB.TAB(27), DataTableCHG(3599, BCHG), VB.TAB(36), DataTableCHG(3600, BCHG), VB.TAB(45), DataTableCHG(3607, BCHG), VB.TAB(54), DataTableCHG(3608, BCHG), VB.TAB(63), DataTableCHG(3609, BCHG), VB.TAB(72), DataTableCHG(3610, BCHG))
                ' This is the twentieth and last line, covering row 10's values 4 to 9 at indices
                ' 3601 to 3606. After it the routine returns with file number 1 still open.
                PrintLine(1, d1, VB.TAB(18), DataTableCHG(3601, BCHG), VB.TAB(27), DataTableCHG(3602, BCHG), VB.TAB(36), DataTableCHG(3603, BCHG), VB.TAB(45), DataTableCHG(3604, BCHG), VB.TAB(54), DataTableCHG(3605, BCHG), VB.TAB(63), DataTableCHG(3606, BCHG))
        End Select

    End Sub
End Class
