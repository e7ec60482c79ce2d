' Records one more entry for the current row of the shared Module1.DataTable by cutting
' fixed-position pieces out of the string oldfilechange.Bui and writing them to a five-column
' group picked by how many entries that row already holds. The per-row counter
' oldfilechange.MajiKazu, indexed by oldfilechange.SpaceDataKazu, is raised first, and its new
' value chooses the group: entries 1 to 4 go to columns 600 to 619, and entries 5 to 12 go to
' columns 1104 to 1143. The caller must set Bui, BuiNumber and SpaceDataKazu before each call,
' since Maji reads them as they stand and takes no parameters. Every entry also keeps its parsed
' number from positions 13 and 14 in the matching Module11.Maji2Heki array, so later code can read
' it without parsing Bui again.
Partial Class frmTiiki2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each call fills at most one group and never clears older ones, so calling it twice for the
    ''' same Bui gives two entries. Once the counter passes 12, no branch matches: only the count in
    ''' column 1096 and the flag in column 1076 change, and Bui is dropped.
    ''' </summary>
    Public Sub Maji()
        ' The increment must come before the branch test, because the branches are keyed on the
        ' new count. If the counter for this row starts at 0, the first call lands in entry 1.
        ' Resetting a row to start again means setting this element back to 0.
        oldfilechange.MajiKazu(oldfilechange.SpaceDataKazu) += 1
        ' Column 1096 mirrors the counter, so the entry count for this row is also stored in the
        ' table. It is written on every call, even past 12, so it can exceed the number of filled
        ' groups.
        Module1.DataTable(1096, oldfilechange.SpaceDataKazu) = oldfilechange.MajiKazu(oldfilechange.SpaceDataKazu)
        ' Column 1076 is set to "1" on every call, before any branch, so it is set even when the
        ' counter is past 12 and nothing else is stored.
        Module1.DataTable(1076, oldfilechange.SpaceDataKazu) = "1"
        ' Every branch writes the same five fields in order: Bui positions 1 to 10, BuiNumber, the
        ' number at positions 13 and 14 minus one, a code from position 17, and positions 18 to
        ' 26. Positions 11, 12, 15 and 16 are never read. Mid counts from 1, and it returns a
        ' shorter or empty string when Bui ends early, so a short Bui leaves fields short or blank
        ' without raising an error.
        If oldfilechange.MajiKazu(oldfilechange.SpaceDataKazu) = 1 Then
            ' Takes the first ten characters. If Bui were "ABCDEFGHIJKL…", this column would get
            ' "ABCDEFGHIJ".
            Module1.DataTable(600, oldfilechange.SpaceDataKazu) = Mid(oldfilechange.Bui, 1, 10)
            ' BuiNumber is copied as it is. It is the only one of the five fields that does not
            ' come from Bui.
            Module1.DataTable(601, oldfilechange.SpaceDataKazu) = oldfilechange.BuiNumber
            ' Val reads the leading number in the two characters: "07" gives 7, "3X" gives 3, and
            ' blanks or letters give 0. The result is stored here before the table is written, and
            ' each entry number has its own array, Maji2Heki1 through Maji2Heki12.
            Module11.Maji2Heki1(oldfilechange.SpaceDataKazu) = Val(Mid(oldfilechange.Bui, 13, 2))
            ' The table gets the stored value minus one, so "07" gives 6 and a non-numeric pair
            ' gives -1. The Module11 array keeps the number without the minus one.
            Module1.DataTable(602, oldfilechange.SpaceDataKazu) = Module11.Maji2Heki1(oldfilechange.SpaceDataKazu) - 1
            ' Position 17 is read as one hexadecimal digit: A to F become "10" to "15", and any
            ' other character is copied as it is, so "7" stays "7" and a blank stays blank. Under
            ' VB's default binary comparison, a lowercase "a" to "f" falls through to Case Else
            ' and is stored as the letter.
            Select Case Mid(oldfilechange.Bui, 17, 1)
                Case "A"
                    Module1.DataTable(603, oldfilechange.SpaceDataKazu) = "10"
                Case "B"
                    Module1.DataTable(603, oldfilechange.SpaceDataKazu) = "11"
                Case "C"
                    Module1.DataTable(603, oldfilechange.SpaceDataKazu) = "12"
                Case "D"
                    Module1.DataTable(603, oldfilechange.SpaceDataKazu) = "13"
                Case "E"
                    Module1.DataTable(603, oldfilechange.SpaceDataKazu) = "14"
                Case "F"
                    Module1.DataTable(603, oldfilechange.SpaceDataKazu) = "15"
                ' Case Else also covers a Bui shorter than 17 characters. Mid then returns an
                ' empty string, so this column is left blank.
                Case Else
                    Module1.DataTable(603, oldfilechange.SpaceDataKazu) = Mid(oldfilechange.Bui, 17, 1)
            End Select
            ' Nine characters from position 18, so positions 18 to 26. If Bui ends before that,
            ' only the characters present are stored.
            Module1.DataTable(604, oldfilechange.SpaceDataKazu) = Mid(oldfilechange.Bui, 18, 9)
        ElseIf oldfilechange.MajiKazu(oldfilechange.SpaceDataKazu) = 2 Then
            Module1.DataTable(605, oldfilechange.SpaceDataKazu) = Mid(oldfilechange.Bui, 1, 10)
            Module1.DataTable(606, oldfilechange.SpaceDataKazu) = oldfilechange.BuiNumber
            ' Same Val parsing as entry 1. Each entry writes to its own Maji2Heki array, so
            ' earlier entries on this row are not overwritten.
            Module11.Maji2Heki2(oldfilechange.SpaceDataKazu) = Val(Mid(oldfilechange.Bui, 13, 2))
            Module1.DataTable(607, oldfilechange.SpaceDataKazu) = Module11.Maji2Heki2(oldfilechange.SpaceDataKazu) - 1
            ' Same A to F decoding as entry 1. A change to the decoding has to be made in all
            ' twelve copies of this Select block.
            Select Case Mid(oldfilechange.Bui, 17, 1)
                Case "A"
                    Module1.DataTable(608, oldfilechange.SpaceDataKazu) = "10"
                Case "B"
                    Module1.DataTable(608, oldfilechange.SpaceDataKazu) = "11"
                Case "C"
                    Module1.DataTable(608, oldfilechange.SpaceDataKazu) = "12"
                Case "D"
                    Module1.DataTable(608, oldfilechange.SpaceDataKazu) = "13"
                Case "E"
                    Module1.DataTable(608, oldfilechange.SpaceDataKazu) = "14"
                Case "F"
                    Module1.DataTable(608, oldfilechange.SpaceDataKazu) = "15"
                Case Else
                    Module1.DataTable(608, oldfilechange.SpaceDataKazu) = Mid(oldfilechange.Bui, 17, 1)
            End Select
            Module1.DataTable(609, oldfilechange.SpaceDataKazu) = Mid(oldfilechange.Bui, 18, 9)
        ElseIf oldfilechange.MajiKazu(oldfilechange.SpaceDataKazu) = 3 Then
            Module1.DataTable(610, oldfilechange.SpaceDataKazu) = Mid(oldfilechange.Bui, 1, 10)
            Module1.DataTable(611, oldfilechange.SpaceDataKazu) = oldfilechange.BuiNumber
            Module11.Maji2Heki3(oldfilechange.SpaceDataKazu) = Val(Mid(oldfilechange.Bui, 13, 2))
            Module1.DataTable(612, oldfilechange.SpaceDataKazu) = Module11.Maji2Heki3(oldfilechange.SpaceDataKazu) - 1
            Select Case Mid(oldfilechange.Bui, 17, 1)
                Case "A"
                    Module1.DataTable(613, oldfilechange.SpaceDataKazu) = "10"
                Case "B"
                    Module1.DataTable(613, oldfilechange.SpaceDataKazu) = "11"
                Case "C"
                    Module1.DataTable(613, oldfilechange.SpaceDataKazu) = "12"
                Case "D"
                    Module1.DataTable(613, oldfilechange.SpaceDataKazu) = "13"
                Case "E"
                    Module1.DataTable(613, oldfilechange.SpaceDataKazu) = "14"
                Case "F"
                    Module1.DataTable(613, oldfilechange.SpaceDataKazu) = "15"
                Case Else
                    Module1.DataTable(613, oldfilechange.SpaceDataKazu) = Mid(oldfilechange.Bui, 17, 1)
            End Select
            Module1.DataTable(614, oldfilechange.SpaceDataKazu) = Mid(oldfilechange.Bui, 18, 9)
        ElseIf oldfilechange.MajiKazu(oldfilechange.SpaceDataKazu) = 4 Then
            Module1.DataTable(615, oldfilechange.SpaceDataKazu) = Mid(oldfilechange.Bui, 1, 10)
            Module1.DataTable(616, oldfilechange.SpaceDataKazu) = oldfilechange.BuiNumber
            Module11.Maji2Heki4(oldfilechange.SpaceDataKazu) = Val(Mid(oldfilechange.Bui, 13, 2))
            Module1.DataTable(617, oldfilechange.SpaceDataKazu) = Module11.Maji2Heki4(oldfilechange.SpaceDataKazu) - 1
            Select Case Mid(oldfilechange.Bui, 17, 1)
                Case "A"
                    Module1.DataTable(618, oldfilechange.SpaceDataKazu) = "10"
                Case "B"
                    Module1.DataTable(618, oldfilechange.SpaceDataKazu) = "11"
                Case "C"
                    Module1.DataTable(618, oldfilechange.SpaceDataKazu) = "12"
                Case "D"
                    Module1.DataTable(618, oldfilechange.SpaceDataKazu) = "13"
                Case "E"
                    Module1.DataTable(618, oldfilechange.SpaceDataKazu) = "14"
                Case "F"
                    Module1.DataTable(618, oldfilechange.SpaceDataKazu) = "15"
                Case Else
                    Module1.DataTable(618, oldfilechange.SpaceDataKazu) = Mid(oldfilechange.Bui, 17, 1)
            End Select
            Module1.DataTable(619, oldfilechange.SpaceDataKazu) = Mid(oldfilechange.Bui, 18, 9)
        ElseIf oldfilechange.MajiKazu(oldfilechange.SpaceDataKazu) = 5 Then
            Module1.DataTable(1104, oldfilechange.SpaceDataKazu) = Mid(oldfilechange.Bui, 1, 10)
            Module1.DataTable(1105, oldfilechange.SpaceDataKazu) = oldfilechange.BuiNumber
            ' Entries 5 to 12 keep their numbers in Maji2Heki5 through Maji2Heki12, one array per
            ' entry, just as the first four do.
            Module11.Maji2Heki5(oldfilechange.SpaceDataKazu) = Val(Mid(oldfilechange.Bui, 13, 2))
            Module1.DataTable(1106, oldfilechange.SpaceDataKazu) = Module11.Maji2Heki5(oldfilechange.SpaceDataKazu) - 1
            Select Case Mid(oldfilechange.Bui, 17, 1)
                Case "A"
                    Module1.DataTable(1107, oldfilechange.SpaceDataKazu) = "10"
                Case "B"
                    Module1.DataTable(1107, oldfilechange.SpaceDataKazu) = "11"
                Case "C"
                    Module1.DataTable(1107, oldfilechange.SpaceDataKazu) = "12"
                Case "D"
                    Module1.DataTable(1107, oldfilechange.SpaceDataKazu) = "13"
                Case "E"
                    Module1.DataTable(1107, oldfilechange.SpaceDataKazu) = "14"
                Case "F"
                    Module1.DataTable(1107, oldfilechange.SpaceDataKazu) = "15"
                Case Else
                    Module1.DataTable(1107, oldfilechange.SpaceDataKazu) = Mid(oldfilechange.Bui, 17, 1)
            End Select
            Module1.DataTable(1108, oldfilechange.SpaceDataKazu) = Mid(oldfilechange.Bui, 18, 9)
        ElseIf oldfilechange.MajiKazu(oldfilechange.SpaceDataKazu) = 6 Then
            Module1.DataTable(1109, oldfilechange.SpaceDataKazu) = Mid(oldfilechange.Bui, 1, 10)
            Module1.DataTable(1110, oldfilechange.SpaceDataKazu) = oldfilechange.BuiNumber
            Module11.Maji2Heki6(oldfilechange.SpaceDataKazu) = Val(Mid(oldfilechange.Bui, 13, 2))
            Module1.DataTable(1111, oldfilechange.SpaceDataKazu) = Module11.Maji2Heki6(oldfilechange.SpaceDataKazu) - 1
            Select Case Mid(oldfilechange.Bui, 17, 1)
                Case "A"
                    Module1.DataTable(1112, oldfilechange.SpaceDataKazu) = "10"
                Case "B"
                    Module1.DataTable(1112, oldfilechange.SpaceDataKazu) = "11"
                Case "C"
                    Module1.DataTable(1112, oldfilechange.SpaceDataKazu) = "12"
                Case "D"
                    Module1.DataTable(1112, oldfilechange.SpaceDataKazu) = "13"
                Case "E"
                    Module1.DataTable(1112, oldfilechange.SpaceDataKazu) = "14"
                Case "F"
                    Module1.DataTable(1112, oldfilechange.SpaceDataKazu) = "15"
                Case Else
                    Module1.DataTable(1112, oldfilechange.SpaceDataKazu) = Mid(oldfilechange.Bui, 17, 1)
            End Select
            Module1.DataTable(1113, oldfilechange.SpaceDataKazu) = Mid(oldfilechange.Bui, 18, 9)
        ElseIf oldfilechange.MajiKazu(oldfilechange.SpaceDataKazu) = 7 Then
            Module1.DataTable(1114, oldfilechange.SpaceDataKazu) = Mid(oldfilechange.Bui, 1, 10)
            Module1.DataTable(1115, oldfilechange.SpaceDataKazu) = oldfilechange.BuiNumber
            Module11.Maji2Heki7(oldfilechange.SpaceDataKazu) = Val(Mid(oldfilechange.Bui, 13, 2))
            Module1.DataTable(1116, oldfilechange.SpaceDataKazu) = Module11.Maji2Heki7(oldfilechange.SpaceDataKazu) - 1
            Select Case Mid(oldfilechange.Bui, 17, 1)
                Case "A"
                    Module1.DataTable(1117, oldfilechange.SpaceDataKazu) = "10"
                Case "B"
                    Module1.DataTable(1117, oldfilechange.SpaceDataKazu) = "11"
                Case "C"
                    Module1.DataTable(1117, oldfilechange.SpaceDataKazu) = "12"
                Case "D"
                    Module1.DataTable(1117, oldfilechange.SpaceDataKazu) = "13"
                Case "E"
                    Module1.DataTable(1117, oldfilechange.SpaceDataKazu) = "14"
                Case "F"
                    Module1.DataTable(1117, oldfilechange.SpaceDataKazu) = "15"
                Case Else
                    Module1.DataTable(1117, oldfilechange.SpaceDataKazu) = Mid(oldfilechange.Bui, 17, 1)
            End Select
            Module1.DataTable(1118, oldfilechange.SpaceDataKazu) = Mid(oldfilechange.Bui, 18, 9)
        ElseIf oldfilechange.MajiKazu(oldfilechange.SpaceDataKazu) = 8 Then
            Module1.DataTable(1119, oldfilechange.SpaceDataKazu) = Mid(oldfilechange.Bui, 1, 10)
            Module1.DataTable(1120, oldfilechange.SpaceDataKazu) = oldfilechange.BuiNumber
            Module11.Maji2Heki8(oldfilechange.SpaceDataKazu) = Val(Mid(oldfilechange.Bui, 13, 2))
            Module1.DataTable(1121, oldfilechange.SpaceDataKazu) = Module11.Maji2Heki8(oldfilechange.SpaceDataKazu) - 1
            Select Case Mid(oldfilechange.Bui, 17, 1)
                Case "A"
                    Module1.DataTable(1122, oldfilechange.SpaceDataKazu) = "10"
                Case "B"
                    Module1.DataTable(1122, oldfilechange.SpaceDataKazu) = "11"
                Case "C"
                    Module1.DataTable(1122, oldfilechange.SpaceDataKazu) = "12"
                Case "D"
                    Module1.DataTable(1122, oldfilechange.SpaceDataKazu) = "13"
                Case "E"
                    Module1.DataTable(1122, oldfilechange.SpaceDataKazu) = "14"
                Case "F"
                    Module1.DataTable(1122, oldfilechange.SpaceDataKazu) = "15"
                Case Else
                    Module1.DataTable(1122, oldfilechange.SpaceDataKazu) = Mid(oldfilechange.Bui, 17, 1)
            End Select
            Module1.DataTable(1123, oldfilechange.SpaceDataKazu) = Mid(oldfilechange.Bui, 18, 9)
        ElseIf oldfilechange.MajiKazu(oldfilechange.SpaceDataKazu) = 9 Then
            Module1.DataTable(1124, oldfilechange.SpaceDataKazu) = Mid(oldfilechange.Bui, 1, 10)
            Module1.DataTable(1125, oldfilechange.SpaceDataKazu) = oldfilechange.BuiNumber
            Module11.Maji2Heki9(oldfilechange.SpaceDataKazu) = Val(Mid(oldfilechange.Bui, 13, 2))
            Module1.DataTable(1126, oldfilechange.SpaceDataKazu) = Module11.Maji2Heki9(oldfilechange.SpaceDataKazu) - 1
            Select Case Mid(oldfilechange.Bui, 17, 1)
                Case "A"
                    Module1.DataTable(1127, oldfilechange.SpaceDataKazu) = "10"
                Case "B"
                    Module1.DataTable(1127, oldfilechange.SpaceDataKazu) = "11"
                Case "C"
                    Module1.DataTable(1127, oldfilechange.SpaceDataKazu) = "12"
                Case "D"
                    Module1.DataTable(1127, oldfilechange.SpaceDataKazu) = "13"
                Case "E"
                    Module1.DataTable(1127, oldfilechange.SpaceDataKazu) = "14"
                Case "F"
                    Module1.DataTable(1127, oldfilechange.SpaceDataKazu) = "15"
                Case Else
                    Module1.DataTable(1127, oldfilechange.SpaceDataKazu) = Mid(oldfilechange.Bui, 17, 1)
            End Select
            Module1.DataTable(1128, oldfilechange.SpaceDataKazu) = Mid(oldfilechange.Bui, 18, 9)
        ElseIf oldfilechange.MajiKazu(oldfilechange.SpaceDataKazu) = 10 Then
            Module1.DataTable(1129, oldfilechange.SpaceDataKazu) = Mid(oldfilechange.Bui, 1, 10)
            Module1.DataTable(1130, oldfilechange.SpaceDataKazu) = oldfilechange.BuiNumber
            Module11.Maji2Heki10(oldfilechange.SpaceDataKazu) = Val(Mid(oldfilechange.Bui, 13, 2))
            Module1.DataTable(1131, oldfilechange.SpaceDataKazu) = Module11.Maji2Heki10(oldfilechange.SpaceDataKazu) - 1
            Select Case Mid(oldfilechange.Bui, 17, 1)
                Case "A"
                    Module1.DataTable(1132, oldfilechange.SpaceDataKazu) = "10"
                Case "B"
                    Module1.DataTable(1132, oldfilechange.SpaceDataKazu) = "11"
                Case "C"
                    Module1.DataTable(1132, oldfilechange.SpaceDataKazu) = "12"
                Case "D"
                    Module1.DataTable(1132, oldfilechange.SpaceDataKazu) = "13"
                Case "E"
                    Module1.DataTable(1132, oldfilechange.SpaceDataKazu) = "14"
                Case "F"
                    Module1.DataTable(1132, oldfilechange.SpaceDataKazu) = "15"
                Case Else
                    Module1.DataTable(1132, oldfilechange.SpaceDataKazu) = Mid(oldfilechange.Bui, 17, 1)
            End Select
            Module1.DataTable(1133, oldfilechange.SpaceDataKazu) = Mid(oldfilechange.Bui, 18, 9)
        ElseIf oldfilechange.MajiKazu(oldfilechange.SpaceDataKazu) = 11 Then
            Module1.DataTable(1134, oldfilechange.SpaceDataKazu) = Mid(oldfilechange.Bui, 1, 10)
            Module1.DataTable(1135, oldfilechange.SpaceDataKazu) = oldfilechange.BuiNumber
            Module11.Maji2Heki11(oldfilechange.SpaceDataKazu) = Val(Mid(oldfilechange.Bui, 13, 2))
            Module1.DataTable(1136, oldfilechange.SpaceDataKazu) = Module11.Maji2Heki11(oldfilechange.SpaceDataKazu) - 1
            Select Case Mid(oldfilechange.Bui, 17, 1)
                Case "A"
                    Module1.DataTable(1137, oldfilechange.SpaceDataKazu) = "10"
                Case "B"
                    Module1.DataTable(1137, oldfilechange.SpaceDataKazu) = "11"
                Case "C"
                    Module1.DataTable(1137, oldfilechange.SpaceDataKazu) = "12"
                Case "D"
                    Module1.DataTable(1137, oldfilechange.SpaceDataKazu) = "13"
                Case "E"
                    Module1.DataTable(1137, oldfilechange.SpaceDataKazu) = "14"
                Case "F"
                    Module1.DataTable(1137, oldfilechange.SpaceDataKazu) = "15"
                Case Else
                    Module1.DataTable(1137, oldfilechange.SpaceDataKazu) = Mid(oldfilechange.Bui, 17, 1)
            End Select
            Module1.DataTable(1138, oldfilechange.SpaceDataKazu) = Mid(oldfilechange.Bui, 18, 9)
        ElseIf oldfilechange.MajiKazu(oldfilechange.SpaceDataKazu) = 12 Then
            Module1.DataTable(1139, oldfilechange.SpaceDataKazu) = Mid(oldfilechange.Bui, 1, 10)
            Module1.DataTable(1140, oldfilechange.SpaceDataKazu) = oldfilechange.BuiNumber
            Module11.Maji2Heki12(oldfilechange.SpaceDataKazu) = Val(Mid(oldfilechange.Bui, 13, 2))
            Module1.DataTable(1141, oldfilechange.SpaceDataKazu) = Module11.Maji2Heki12(oldfilechange.SpaceDataKazu) - 1
            Select Case Mid(oldfilechange.Bui, 17, 1)
                Case "A"
                    Module1.DataTable(1142, oldfilechange.SpaceDataKazu) = "10"
                Case "B"
                    Module1.DataTable(1142, oldfilechange.SpaceDataKazu) = "11"
                Case "C"
                    Module1.DataTable(1142, oldfilechange.SpaceDataKazu) = "12"
                Case "D"
                    Module1.DataTable(1142, oldfilechange.SpaceDataKazu) = "13"
                Case "E"
                    Module1.DataTable(1142, oldfilechange.SpaceDataKazu) = "14"
                Case "F"
                    Module1.DataTable(1142, oldfilechange.SpaceDataKazu) = "15"
                Case Else
                    Module1.DataTable(1142, oldfilechange.SpaceDataKazu) = Mid(oldfilechange.Bui, 17, 1)
            End Select
            ' This is the last field written for a row. Later calls for the same row change only
            ' columns 1096 and 1076 until the counter is reset.
            Module1.DataTable(1143, oldfilechange.SpaceDataKazu) = Mid(oldfilechange.Bui, 18, 9)
        End If
    End Sub
End Class
