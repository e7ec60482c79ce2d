' Writes the same run of 24 DataTable columns, 3706 through 3729, for each record in turn, to file
' number 1. MaxRec1 sets the record count. The order of the Write calls fixes the order of the
' fields in the file.
Partial Module Module4
    ''' <summary>
    ''' File number 1 must already be open for output. Each Write adds comma-separated fields to it.
    ''' </summary>
    Public Sub HozonIso13()
        Dim RecCount1 As Short

        'No.1 配管符号
        If IsNothing(MaxRec1) Then
            ' When no record count is set, record 1 is still written, so the file always gets at
            ' least one record's fields.
            For RecCount1 = 1 To 1
                Write(1, DataTable(3706, RecCount1))
                Write(1, DataTable(3707, RecCount1))
                Write(1, DataTable(3708, RecCount1))
                Write(1, DataTable(3709, RecCount1))
                Write(1, DataTable(3710, RecCount1))
                Write(1, DataTable(3711, RecCount1))
                Write(1, DataTable(3712, RecCount1))
                Write(1, DataTable(3713, RecCount1))
                Write(1, DataTable(3714, RecCount1))
                Write(1, DataTable(3715, RecCount1))

                Write(1, DataTable(3716, RecCount1))
                Write(1, DataTable(3717, RecCount1))
                Write(1, DataTable(3718, RecCount1))
                Write(1, DataTable(3719, RecCount1))
                Write(1, DataTable(3720, RecCount1))
                Write(1, DataTable(3721, RecCount1))
                Write(1, DataTable(3722, RecCount1))
                Write(1, DataTable(3723, RecCount1))
                Write(1, DataTable(3724, RecCount1))
                Write(1, DataTable(3725, RecCount1))

                Write(1, DataTable(3726, RecCount1))
                Write(1, DataTable(3727, RecCount1))
                Write(1, DataTable(3728, RecCount1))
                Write(1, DataTable(3729, RecCount1))
            Next
        Else
            ' Writes records 1 through MaxRec1. For example, MaxRec1 = 3 writes 72 fields: columns
            ' 3706 to 3729 of record 1, then of record 2, then of record 3. A value of 0 writes
            ' nothing, and CShort throws for counts above 32767.
            For RecCount1 = 1 To CShort(MaxRec1)
                Write(1, DataTable(3706, RecCount1))
                Write(1, DataTable(3707, RecCount1))
                Write(1, DataTable(3708, RecCount1))
                Write(1, DataTable(3709, RecCount1))
                Write(1, DataTable(3710, RecCount1))
                Write(1, DataTable(3711, RecCount1))
                Write(1, DataTable(3712, RecCount1))
                Write(1, DataTable(3713, RecCount1))
                Write(1, DataTable(3714, RecCount1))
                Write(1, DataTable(3715, RecCount1))

                Write(1, DataTable(3716, RecCount1))
                Write(1, DataTable(3717, RecCount1))
                Write(1, DataTable(3718, RecCount1))
                Write(1, DataTable(3719, RecCount1))
                Write(1, DataTable(3720, RecCount1))
                Write(1, DataTable(3721, RecCount1))
                Write(1, DataTable(3722, RecCount1))
                Write(1, DataTable(3723, RecCount1))
                Write(1, DataTable(3724, RecCount1))
                Write(1, DataTable(3725, RecCount1))

                ' Column 3729 ends each record, and the next record's fields follow straight after
                ' it.
                Write(1, DataTable(3726, RecCount1))
                Write(1, DataTable(3727, RecCount1))
                Write(1, DataTable(3728, RecCount1))
                Write(1, DataTable(3729, RecCount1))
            Next
        End If

    End Sub

End Module
