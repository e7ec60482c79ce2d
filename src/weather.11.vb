Option Explicit On
Imports System.Math
Imports VB = Microsoft.VisualBasic
Partial Module weather
    ''' <summary>
    ''' Fills month index 7 of WeatherData with 31 days of seven fields each by making 217
    ''' consecutive LineInput calls on file number 1 (31 times 7), and returns nothing. Its only
    ''' effects are the overwritten array slots and the advanced read position of file 1. A caller
    ''' that reads several months from one file must call it exactly when the file is positioned at
    ''' the first line of this month's block.
    ''' </summary>
    Sub Weather7()

        ' File number 1 must already be open for sequential input before this runs. Each LineInput
        ' call returns the next line without its line terminator. At end of file it throws, so a
        ' short file leaves the month partly filled: slots before the failing read hold new text,
        ' and later slots keep whatever they held before.
        WeatherData(7, 1, 1) = VB.FileSystem.LineInput(1)
        ' The first index is the literal 7 in every assignment, and nothing else in the routine
        ' selects the month. A copy of this routine meant for another month has to change that
        ' index in all 217 statements, or it will silently overwrite month 7.
        WeatherData(7, 1, 2) = VB.FileSystem.LineInput(1)
        WeatherData(7, 1, 3) = VB.FileSystem.LineInput(1)
        WeatherData(7, 1, 4) = VB.FileSystem.LineInput(1)
        WeatherData(7, 1, 5) = VB.FileSystem.LineInput(1)
        WeatherData(7, 1, 6) = VB.FileSystem.LineInput(1)
        ' This read completes day 1. The next LineInput belongs to day 2, field 1. The fixed block
        ' size of seven is the only thing that maps a line's position in the file to its day and
        ' field.
        WeatherData(7, 1, 7) = VB.FileSystem.LineInput(1)

        ' Every day block repeats the same seven positions in the same order, so a given third
        ' index is the same field on every day. Swapping two lines inside one block swaps those
        ' fields for that day only, and the file's layout would no longer match.
        WeatherData(7, 2, 1) = VB.FileSystem.LineInput(1)
        ' Day d, field f is the ((d - 1) * 7 + f)th line read after entry. For day 2, field 1 that
        ' is (1 * 7) + 1 = 8, so the eighth line of this month's block lands here.
        WeatherData(7, 2, 2) = VB.FileSystem.LineInput(1)
        WeatherData(7, 2, 3) = VB.FileSystem.LineInput(1)
        WeatherData(7, 2, 4) = VB.FileSystem.LineInput(1)
        WeatherData(7, 2, 5) = VB.FileSystem.LineInput(1)
        WeatherData(7, 2, 6) = VB.FileSystem.LineInput(1)
        WeatherData(7, 2, 7) = VB.FileSystem.LineInput(1)

        ' Day 3 starts at (2 * 7) + 1 = 15, the fifteenth line of the block, directly after the
        ' fourteen lines consumed by days 1 and 2.
        WeatherData(7, 3, 1) = VB.FileSystem.LineInput(1)
        WeatherData(7, 3, 2) = VB.FileSystem.LineInput(1)
        WeatherData(7, 3, 3) = VB.FileSystem.LineInput(1)
        WeatherData(7, 3, 4) = VB.FileSystem.LineInput(1)
        WeatherData(7, 3, 5) = VB.FileSystem.LineInput(1)
        WeatherData(7, 3, 6) = VB.FileSystem.LineInput(1)
        WeatherData(7, 3, 7) = VB.FileSystem.LineInput(1)

        ' All indexes are literals, so WeatherData must allow at least 7 in its first dimension,
        ' 31 in its second and 7 in its third. If any bound is smaller, the routine throws when it
        ' reaches the first slot outside the array, and slots written before that keep their new
        ' text.
        WeatherData(7, 4, 1) = VB.FileSystem.LineInput(1)
        WeatherData(7, 4, 2) = VB.FileSystem.LineInput(1)
        WeatherData(7, 4, 3) = VB.FileSystem.LineInput(1)
        WeatherData(7, 4, 4) = VB.FileSystem.LineInput(1)
        WeatherData(7, 4, 5) = VB.FileSystem.LineInput(1)
        WeatherData(7, 4, 6) = VB.FileSystem.LineInput(1)
        WeatherData(7, 4, 7) = VB.FileSystem.LineInput(1)

        ' No line is checked for content before it is stored. If the file holds a field in the
        ' wrong position, that value is placed in the slot for this position without any error.
        WeatherData(7, 5, 1) = VB.FileSystem.LineInput(1)
        WeatherData(7, 5, 2) = VB.FileSystem.LineInput(1)
        WeatherData(7, 5, 3) = VB.FileSystem.LineInput(1)
        WeatherData(7, 5, 4) = VB.FileSystem.LineInput(1)
        WeatherData(7, 5, 5) = VB.FileSystem.LineInput(1)
        WeatherData(7, 5, 6) = VB.FileSystem.LineInput(1)
        WeatherData(7, 5, 7) = VB.FileSystem.LineInput(1)

        ' Values are stored as the raw line text in Object slots, with no parsing or trimming.
        ' Numeric conversion, and handling of blank or malformed lines, is left to whoever reads
        ' WeatherData.
        WeatherData(7, 6, 1) = VB.FileSystem.LineInput(1)
        ' The third index and the statement order have to agree. If one index is edited and the
        ' order is not, for example by writing field 3 twice in a block, one slot takes two
        ' successive lines and another slot of that day is left unchanged.
        WeatherData(7, 6, 2) = VB.FileSystem.LineInput(1)
        WeatherData(7, 6, 3) = VB.FileSystem.LineInput(1)
        WeatherData(7, 6, 4) = VB.FileSystem.LineInput(1)
        WeatherData(7, 6, 5) = VB.FileSystem.LineInput(1)
        WeatherData(7, 6, 6) = VB.FileSystem.LineInput(1)
        WeatherData(7, 6, 7) = VB.FileSystem.LineInput(1)

        ' Day 7 starts at (6 * 7) + 1 = 43, the forty-third line of the block.
        WeatherData(7, 7, 1) = VB.FileSystem.LineInput(1)
        WeatherData(7, 7, 2) = VB.FileSystem.LineInput(1)
        WeatherData(7, 7, 3) = VB.FileSystem.LineInput(1)
        WeatherData(7, 7, 4) = VB.FileSystem.LineInput(1)
        WeatherData(7, 7, 5) = VB.FileSystem.LineInput(1)
        WeatherData(7, 7, 6) = VB.FileSystem.LineInput(1)
        WeatherData(7, 7, 7) = VB.FileSystem.LineInput(1)

        WeatherData(7, 8, 1) = VB.FileSystem.LineInput(1)
        WeatherData(7, 8, 2) = VB.FileSystem.LineInput(1)
        WeatherData(7, 8, 3) = VB.FileSystem.LineInput(1)
        WeatherData(7, 8, 4) = VB.FileSystem.LineInput(1)
        WeatherData(7, 8, 5) = VB.FileSystem.LineInput(1)
        WeatherData(7, 8, 6) = VB.FileSystem.LineInput(1)
        WeatherData(7, 8, 7) = VB.FileSystem.LineInput(1)

        WeatherData(7, 9, 1) = VB.FileSystem.LineInput(1)
        WeatherData(7, 9, 2) = VB.FileSystem.LineInput(1)
        WeatherData(7, 9, 3) = VB.FileSystem.LineInput(1)
        WeatherData(7, 9, 4) = VB.FileSystem.LineInput(1)
        WeatherData(7, 9, 5) = VB.FileSystem.LineInput(1)
        WeatherData(7, 9, 6) = VB.FileSystem.LineInput(1)
        WeatherData(7, 9, 7) = VB.FileSystem.LineInput(1)

        ' As a traced example, day 10, field 3 is line (9 * 7) + 3 = 66 of the block, which is the
        ' third read in this group.
        WeatherData(7, 10, 1) = VB.FileSystem.LineInput(1)
        WeatherData(7, 10, 2) = VB.FileSystem.LineInput(1)
        WeatherData(7, 10, 3) = VB.FileSystem.LineInput(1)
        WeatherData(7, 10, 4) = VB.FileSystem.LineInput(1)
        WeatherData(7, 10, 5) = VB.FileSystem.LineInput(1)
        WeatherData(7, 10, 6) = VB.FileSystem.LineInput(1)
        WeatherData(7, 10, 7) = VB.FileSystem.LineInput(1)

        WeatherData(7, 11, 1) = VB.FileSystem.LineInput(1)
        WeatherData(7, 11, 2) = VB.FileSystem.LineInput(1)
        WeatherData(7, 11, 3) = VB.FileSystem.LineInput(1)
        WeatherData(7, 11, 4) = VB.FileSystem.LineInput(1)
        WeatherData(7, 11, 5) = VB.FileSystem.LineInput(1)
        WeatherData(7, 11, 6) = VB.FileSystem.LineInput(1)
        WeatherData(7, 11, 7) = VB.FileSystem.LineInput(1)

        ' The routine has no error handling of its own. Any exception from LineInput or from an
        ' array store leaves the routine at once and goes to the caller, which decides whether the
        ' partly refreshed month may still be used.
        WeatherData(7, 12, 1) = VB.FileSystem.LineInput(1)
        WeatherData(7, 12, 2) = VB.FileSystem.LineInput(1)
        WeatherData(7, 12, 3) = VB.FileSystem.LineInput(1)
        WeatherData(7, 12, 4) = VB.FileSystem.LineInput(1)
        WeatherData(7, 12, 5) = VB.FileSystem.LineInput(1)
        WeatherData(7, 12, 6) = VB.FileSystem.LineInput(1)
        WeatherData(7, 12, 7) = VB.FileSystem.LineInput(1)

        WeatherData(7, 13, 1) = VB.FileSystem.LineInput(1)
        WeatherData(7, 13, 2) = VB.FileSystem.LineInput(1)
        WeatherData(7, 13, 3) = VB.FileSystem.LineInput(1)
        WeatherData(7, 13, 4) = VB.FileSystem.LineInput(1)
        WeatherData(7, 13, 5) = VB.FileSystem.LineInput(1)
        WeatherData(7, 13, 6) = VB.FileSystem.LineInput(1)
        WeatherData(7, 13, 7) = VB.FileSystem.LineInput(1)

        WeatherData(7, 14, 1) = VB.FileSystem.LineInput(1)
        WeatherData(7, 14, 2) = VB.FileSystem.LineInput(1)
        WeatherData(7, 14, 3) = VB.FileSystem.LineInput(1)
        WeatherData(7, 14, 4) = VB.FileSystem.LineInput(1)
        WeatherData(7, 14, 5) = VB.FileSystem.LineInput(1)
        WeatherData(7, 14, 6) = VB.FileSystem.LineInput(1)
        WeatherData(7, 14, 7) = VB.FileSystem.LineInput(1)

        WeatherData(7, 15, 1) = VB.FileSystem.LineInput(1)
        WeatherData(7, 15, 2) = VB.FileSystem.LineInput(1)
        WeatherData(7, 15, 3) = VB.FileSystem.LineInput(1)
        WeatherData(7, 15, 4) = VB.FileSystem.LineInput(1)
        WeatherData(7, 15, 5) = VB.FileSystem.LineInput(1)
        WeatherData(7, 15, 6) = VB.FileSystem.LineInput(1)
        WeatherData(7, 15, 7) = VB.FileSystem.LineInput(1)

        ' Day 16 begins at (15 * 7) + 1 = 106, close to the midpoint of the 217 lines this routine
        ' consumes.
        WeatherData(7, 16, 1) = VB.FileSystem.LineInput(1)
        WeatherData(7, 16, 2) = VB.FileSystem.LineInput(1)
        WeatherData(7, 16, 3) = VB.FileSystem.LineInput(1)
        WeatherData(7, 16, 4) = VB.FileSystem.LineInput(1)
        WeatherData(7, 16, 5) = VB.FileSystem.LineInput(1)
        WeatherData(7, 16, 6) = VB.FileSystem.LineInput(1)
        WeatherData(7, 16, 7) = VB.FileSystem.LineInput(1)

        WeatherData(7, 17, 1) = VB.FileSystem.LineInput(1)
        WeatherData(7, 17, 2) = VB.FileSystem.LineInput(1)
        WeatherData(7, 17, 3) = VB.FileSystem.LineInput(1)
        WeatherData(7, 17, 4) = VB.FileSystem.LineInput(1)
        WeatherData(7, 17, 5) = VB.FileSystem.LineInput(1)
        WeatherData(7, 17, 6) = VB.FileSystem.LineInput(1)
        WeatherData(7, 17, 7) = VB.FileSystem.LineInput(1)

        WeatherData(7, 18, 1) = VB.FileSystem.LineInput(1)
        WeatherData(7, 18, 2) = VB.FileSystem.LineInput(1)
        WeatherData(7, 18, 3) = VB.FileSystem.LineInput(1)
        WeatherData(7, 18, 4) = VB.FileSystem.LineInput(1)
        WeatherData(7, 18, 5) = VB.FileSystem.LineInput(1)
        WeatherData(7, 18, 6) = VB.FileSystem.LineInput(1)
        WeatherData(7, 18, 7) = VB.FileSystem.LineInput(1)

        ' The file number is the literal 1 in every call, so these reads take from whatever file
        ' the caller opened under that number. Moving this month's source to another number means
        ' changing all 217 calls together.
        WeatherData(7, 19, 1) = VB.FileSystem.LineInput(1)
        WeatherData(7, 19, 2) = VB.FileSystem.LineInput(1)
        WeatherData(7, 19, 3) = VB.FileSystem.LineInput(1)
        WeatherData(7, 19, 4) = VB.FileSystem.LineInput(1)
        WeatherData(7, 19, 5) = VB.FileSystem.LineInput(1)
        WeatherData(7, 19, 6) = VB.FileSystem.LineInput(1)
        WeatherData(7, 19, 7) = VB.FileSystem.LineInput(1)

        WeatherData(7, 20, 1) = VB.FileSystem.LineInput(1)
        WeatherData(7, 20, 2) = VB.FileSystem.LineInput(1)
        WeatherData(7, 20, 3) = VB.FileSystem.LineInput(1)
        WeatherData(7, 20, 4) = VB.FileSystem.LineInput(1)
        WeatherData(7, 20, 5) = VB.FileSystem.LineInput(1)
        WeatherData(7, 20, 6) = VB.FileSystem.LineInput(1)
        WeatherData(7, 20, 7) = VB.FileSystem.LineInput(1)

        WeatherData(7, 21, 1) = VB.FileSystem.LineInput(1)
        WeatherData(7, 21, 2) = VB.FileSystem.LineInput(1)
        WeatherData(7, 21, 3) = VB.FileSystem.LineInput(1)
        WeatherData(7, 21, 4) = VB.FileSystem.LineInput(1)
        WeatherData(7, 21, 5) = VB.FileSystem.LineInput(1)
        WeatherData(7, 21, 6) = VB.FileSystem.LineInput(1)
        WeatherData(7, 21, 7) = VB.FileSystem.LineInput(1)

        ' Nothing runs between two reads except the store into WeatherData, so within this routine
        ' the lines go to slots strictly in file order.
        WeatherData(7, 22, 1) = VB.FileSystem.LineInput(1)
        WeatherData(7, 22, 2) = VB.FileSystem.LineInput(1)
        WeatherData(7, 22, 3) = VB.FileSystem.LineInput(1)
        WeatherData(7, 22, 4) = VB.FileSystem.LineInput(1)
        WeatherData(7, 22, 5) = VB.FileSystem.LineInput(1)
        WeatherData(7, 22, 6) = VB.FileSystem.LineInput(1)
        WeatherData(7, 22, 7) = VB.FileSystem.LineInput(1)

        WeatherData(7, 23, 1) = VB.FileSystem.LineInput(1)
        WeatherData(7, 23, 2) = VB.FileSystem.LineInput(1)
        WeatherData(7, 23, 3) = VB.FileSystem.LineInput(1)
        WeatherData(7, 23, 4) = VB.FileSystem.LineInput(1)
        WeatherData(7, 23, 5) = VB.FileSystem.LineInput(1)
        WeatherData(7, 23, 6) = VB.FileSystem.LineInput(1)
        WeatherData(7, 23, 7) = VB.FileSystem.LineInput(1)

        WeatherData(7, 24, 1) = VB.FileSystem.LineInput(1)
        WeatherData(7, 24, 2) = VB.FileSystem.LineInput(1)
        WeatherData(7, 24, 3) = VB.FileSystem.LineInput(1)
        WeatherData(7, 24, 4) = VB.FileSystem.LineInput(1)
        WeatherData(7, 24, 5) = VB.FileSystem.LineInput(1)
        WeatherData(7, 24, 6) = VB.FileSystem.LineInput(1)
        WeatherData(7, 24, 7) = VB.FileSystem.LineInput(1)

        WeatherData(7, 25, 1) = VB.FileSystem.LineInput(1)
        WeatherData(7, 25, 2) = VB.FileSystem.LineInput(1)
        WeatherData(7, 25, 3) = VB.FileSystem.LineInput(1)
        WeatherData(7, 25, 4) = VB.FileSystem.LineInput(1)
        WeatherData(7, 25, 5) = VB.FileSystem.LineInput(1)
        WeatherData(7, 25, 6) = VB.FileSystem.LineInput(1)
        WeatherData(7, 25, 7) = VB.FileSystem.LineInput(1)

        WeatherData(7, 26, 1) = VB.FileSystem.LineInput(1)
        WeatherData(7, 26, 2) = VB.FileSystem.LineInput(1)
        WeatherData(7, 26, 3) = VB.FileSystem.LineInput(1)
        WeatherData(7, 26, 4) = VB.FileSystem.LineInput(1)
        WeatherData(7, 26, 5) = VB.FileSystem.LineInput(1)
        WeatherData(7, 26, 6) = VB.FileSystem.LineInput(1)
        WeatherData(7, 26, 7) = VB.FileSystem.LineInput(1)

        WeatherData(7, 27, 1) = VB.FileSystem.LineInput(1)
        WeatherData(7, 27, 2) = VB.FileSystem.LineInput(1)
        WeatherData(7, 27, 3) = VB.FileSystem.LineInput(1)
        WeatherData(7, 27, 4) = VB.FileSystem.LineInput(1)
        WeatherData(7, 27, 5) = VB.FileSystem.LineInput(1)
        WeatherData(7, 27, 6) = VB.FileSystem.LineInput(1)
        WeatherData(7, 27, 7) = VB.FileSystem.LineInput(1)

        ' Day 28 is the last day that every month has. Its lines are 190 through 196 of the block,
        ' since (27 * 7) + 1 = 190.
        WeatherData(7, 28, 1) = VB.FileSystem.LineInput(1)
        WeatherData(7, 28, 2) = VB.FileSystem.LineInput(1)
        WeatherData(7, 28, 3) = VB.FileSystem.LineInput(1)
        WeatherData(7, 28, 4) = VB.FileSystem.LineInput(1)
        WeatherData(7, 28, 5) = VB.FileSystem.LineInput(1)
        WeatherData(7, 28, 6) = VB.FileSystem.LineInput(1)
        WeatherData(7, 28, 7) = VB.FileSystem.LineInput(1)

        ' Days 29, 30 and 31 are read unconditionally like every other day. The file must
        ' therefore carry seven lines for each of them even when a month has fewer days. A missing
        ' line shifts every later value into the wrong slot, including those of any month read
        ' afterwards.
        WeatherData(7, 29, 1) = VB.FileSystem.LineInput(1)
        WeatherData(7, 29, 2) = VB.FileSystem.LineInput(1)
        WeatherData(7, 29, 3) = VB.FileSystem.LineInput(1)
        WeatherData(7, 29, 4) = VB.FileSystem.LineInput(1)
        WeatherData(7, 29, 5) = VB.FileSystem.LineInput(1)
        WeatherData(7, 29, 6) = VB.FileSystem.LineInput(1)
        WeatherData(7, 29, 7) = VB.FileSystem.LineInput(1)

        WeatherData(7, 30, 1) = VB.FileSystem.LineInput(1)
        WeatherData(7, 30, 2) = VB.FileSystem.LineInput(1)
        WeatherData(7, 30, 3) = VB.FileSystem.LineInput(1)
        WeatherData(7, 30, 4) = VB.FileSystem.LineInput(1)
        WeatherData(7, 30, 5) = VB.FileSystem.LineInput(1)
        WeatherData(7, 30, 6) = VB.FileSystem.LineInput(1)
        WeatherData(7, 30, 7) = VB.FileSystem.LineInput(1)

        ' This is the last group this routine reads. Adding or removing a read anywhere above
        ' changes how many lines are consumed and misaligns everything read from file number 1
        ' afterwards.
        WeatherData(7, 31, 1) = VB.FileSystem.LineInput(1)
        WeatherData(7, 31, 2) = VB.FileSystem.LineInput(1)
        WeatherData(7, 31, 3) = VB.FileSystem.LineInput(1)
        WeatherData(7, 31, 4) = VB.FileSystem.LineInput(1)
        WeatherData(7, 31, 5) = VB.FileSystem.LineInput(1)
        WeatherData(7, 31, 6) = VB.FileSystem.LineInput(1)
        ' The routine returns after this read without closing file 1. The caller therefore keeps
        ' ownership of that file number and is responsible for closing it.
        WeatherData(7, 31, 7) = VB.FileSystem.LineInput(1)

    End Sub

End Module
