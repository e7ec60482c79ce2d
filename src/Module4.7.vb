' Writes a fixed sequence of module-level values to the sequential file already open as file
' number 1: header fields, a list of PSD records, then a list of Kage rows. Write emits a
' comma-separated field and WriteLine also ends the line, so the order of the calls and where each
' line breaks make up the file layout, and a loader must read the fields back in the same order.
' The caller must open file 1 for output before calling and close it afterwards, since nothing
' here opens or closes it. Each list is preceded by its count line (maxrec, then Max) so a reader
' knows how many rows follow.
Partial Module Module4
    Public Sub HozonIso()
        ' The header takes four lines: this one ends with Namae, the next with Keido, then two
        ' lines each holding two date triples, and finally the line ending with Hyoji.
        Write(1, Timei)
        Write(1, Tatemono)
        Write(1, Nen)
        Write(1, Tuki)
        Write(1, Niti)
        WriteLine(1, Namae)
        Write(1, SpaceKazu)
        Write(1, Ido)
        WriteLine(1, Keido)
        Write(1, Nen2)
        Write(1, Tuki2)
        Write(1, Niti2)
        Write(1, Nen3)
        Write(1, Tuki3)
        WriteLine(1, Niti3)
        Write(1, Nen4)
        Write(1, Tuki4)
        Write(1, Niti4)
        Write(1, Nen5)
        Write(1, Tuki5)
        WriteLine(1, Niti5)
        Write(1, Nisu)
        Write(1, YobiNisu)
        Write(1, Syurui)
        WriteLine(1, Hyoji)
        ' An unset check value is stored back into the module variable as 0 before it is written,
        ' so the field is never empty. Chk1A to Chk13A share one line and Chk14A gets a line of
        ' its own.
        If IsNothing(Chk1A) = True Then Chk1A = 0
        Write(1, Chk1A)
        If IsNothing(Chk2A) = True Then Chk2A = 0
        Write(1, Chk2A)
        If IsNothing(Chk3A) = True Then Chk3A = 0
        Write(1, Chk3A)
        If IsNothing(Chk4A) = True Then Chk4A = 0
        Write(1, Chk4A)
        If IsNothing(Chk5A) = True Then Chk5A = 0
        Write(1, Chk5A)
        If IsNothing(Chk6A) = True Then Chk6A = 0
        Write(1, Chk6A)
        If IsNothing(Chk7A) = True Then Chk7A = 0
        Write(1, Chk7A)
        If IsNothing(Chk8A) = True Then Chk8A = 0
        Write(1, Chk8A)
        If IsNothing(Chk9A) = True Then Chk9A = 0
        Write(1, Chk9A)
        If IsNothing(Chk10A) = True Then Chk10A = 0
        Write(1, Chk10A)
        If IsNothing(Chk11A) = True Then Chk11A = 0
        Write(1, Chk11A)
        If IsNothing(Chk12A) = True Then Chk12A = 0
        Write(1, Chk12A)
        If IsNothing(Chk13A) = True Then Chk13A = 0
        WriteLine(1, Chk13A)
        If IsNothing(Chk14A) = True Then Chk14A = 0
        WriteLine(1, Chk14A)
        ' maxrec goes on its own line as the count of PSD records that follow.
        WriteLine(1, maxrec)
        Dim j As Object, i As Object
        ' When maxrec is unset, one record with index 1 is still written, so the list always has
        ' at least one 10-line entry.
        If IsNothing(maxrec) = True Then
            For i = 1 To 1 Step 1
                Write(1, PSD(1, i))
                Write(1, PSD(2, i))
                ' The record number comes from the loop counter, not from stored data, and is
                ' placed after the first two PSD fields.
                WriteLine(1, i)
                ' PSD fields 3 to 34 follow as eight lines of four values each.
                Write(1, PSD(3, i))
                Write(1, PSD(4, i))
                Write(1, PSD(5, i))
                WriteLine(1, PSD(6, i))
                Write(1, PSD(7, i))
                Write(1, PSD(8, i))
                Write(1, PSD(9, i))
                WriteLine(1, PSD(10, i))
                Write(1, PSD(11, i))
                Write(1, PSD(12, i))
                Write(1, PSD(13, i))
                WriteLine(1, PSD(14, i))
                Write(1, PSD(15, i))
                Write(1, PSD(16, i))
                Write(1, PSD(17, i))
                WriteLine(1, PSD(18, i))
                Write(1, PSD(19, i))
                Write(1, PSD(20, i))
                Write(1, PSD(21, i))
                WriteLine(1, PSD(22, i))
                Write(1, PSD(23, i))
                Write(1, PSD(24, i))
                Write(1, PSD(25, i))
                WriteLine(1, PSD(26, i))
                Write(1, PSD(27, i))
                Write(1, PSD(28, i))
                Write(1, PSD(29, i))
                WriteLine(1, PSD(30, i))
                Write(1, PSD(31, i))
                Write(1, PSD(32, i))
                Write(1, PSD(33, i))
                WriteLine(1, PSD(34, i))
                ' Situgai and Situnai for the record make up its tenth and last line.
                Write(1, Situgai(i))
                WriteLine(1, Situnai(i))
            Next
        Else
            ' For example, maxrec = 3 writes records 1, 2 and 3 (30 lines in all), while maxrec =
            ' 0 writes none.
            For i = 1 To maxrec Step 1
                Write(1, PSD(1, i))
                Write(1, PSD(2, i))
                WriteLine(1, i)
                Write(1, PSD(3, i))
                Write(1, PSD(4, i))
                Write(1, PSD(5, i))
                WriteLine(1, PSD(6, i))
                Write(1, PSD(7, i))
                Write(1, PSD(8, i))
                Write(1, PSD(9, i))
                WriteLine(1, PSD(10, i))
                Write(1, PSD(11, i))
                Write(1, PSD(12, i))
                Write(1, PSD(13, i))
                WriteLine(1, PSD(14, i))
                Write(1, PSD(15, i))
                Write(1, PSD(16, i))
                Write(1, PSD(17, i))
                WriteLine(1, PSD(18, i))
                Write(1, PSD(19, i))
                Write(1, PSD(20, i))
                Write(1, PSD(21, i))
                WriteLine(1, PSD(22, i))
                Write(1, PSD(23, i))
                Write(1, PSD(24, i))
                Write(1, PSD(25, i))
                WriteLine(1, PSD(26, i))
                Write(1, PSD(27, i))
                Write(1, PSD(28, i))
                Write(1, PSD(29, i))
                WriteLine(1, PSD(30, i))
                Write(1, PSD(31, i))
                Write(1, PSD(32, i))
                Write(1, PSD(33, i))
                WriteLine(1, PSD(34, i))
                Write(1, Situgai(i))
                WriteLine(1, Situnai(i))
            Next
        End If
        ' An empty Max is replaced by 0 and stored back, so the count line is never blank.
        If Max = vbNullString Then Max = 0
        WriteLine(1, Max)
        If IsNothing(Max) = True Then
            For j = 1 To 1 Step 1
                Write(1, Kage(1, j))
                Write(1, Kage(2, j))
                Write(1, Kage(3, j))
                Write(1, Kage(4, j))
                Write(1, Kage(5, j))
                Write(1, Kage(6, j))
                Write(1, Kage(7, j))
                Write(1, Kage(8, j))
                Write(1, Kage(9, j))
                Write(1, Kage(10, j))
                Write(1, Kage(11, j))
                ' Kage row 12 is not part of the layout. Each line holds Kage rows 1 to 11, then
                ' row 13, then HG and K, making 14 values.
                Write(1, Kage(13, j))
                Write(1, HG(j))
                WriteLine(1, K(j))
            Next
        Else
            ' Max = 2 writes two Kage lines, for j = 1 and j = 2.
            For j = 1 To Max Step 1
                Write(1, Kage(1, j))
                Write(1, Kage(2, j))
                Write(1, Kage(3, j))
                Write(1, Kage(4, j))
                Write(1, Kage(5, j))
                Write(1, Kage(6, j))
                Write(1, Kage(7, j))
                Write(1, Kage(8, j))
                Write(1, Kage(9, j))
                Write(1, Kage(10, j))
                Write(1, Kage(11, j))
                Write(1, Kage(13, j))
                Write(1, HG(j))
                WriteLine(1, K(j))
            Next
        End If
    End Sub
End Module
