' Writes Situgai and Situnai for each index as one line to file number 1, which must already be
' open.
Partial Module Module4

    Public Sub HozonIso17()
        Dim i As Integer

        ' If maxrec is Nothing, only index 1 is written.
        If IsNothing(maxrec) Then
            For i = 1 To 1
                Write(1, Situgai(i))
                WriteLine(1, Situnai(i))
            Next i
        Else
            For i = 1 To maxrec
                Write(1, Situgai(i))
                WriteLine(1, Situnai(i))
            Next i
        End If

    End Sub

End Module
