' Writes the daily weather rows held in WeatherData to file number 1, which must be open before
' either method runs, as seven PrintLine calls per day in calendar order. ChangeWeather walks one
' or two date ranges built from the Tuki/Niti month and day values, parsed in the non-leap year
' 1998. ChangeWeather2 walks a whole year from 1 January to 31 December. Both step through the
' calendar by hand: when the day counter passes the month's length it moves to day 1 of the next
' month, and month 13 wraps to 1, so a range may run across the year end. Each loop stops on its
' end day and a trailing loop then writes that day, so both ends of a range are written.
Partial Module weather
    ''' <summary>
    ''' Set by ChangeWeather only when it moves the summer start back by YobiNisu days, so after an
    ''' unshifted run it still holds the date from an earlier call.
    ''' </summary>
    Public SummerDate1B As Date
    Public WinterDate1B As Date
    Public WeatherName
    ''' <summary>
    ''' The loops here index WeatherData as (month 1-12, day 1-31, row 1-7), so index 0 of each
    ''' dimension is never written out.
    ''' </summary>
    Public WeatherData(12, 31, 7), WeatherDataA(12, 31, 7) ' WeatherDataA = >キー(<)や降水(+)、濃さを表す文字（※、＋、#、＊）

    Public Sub ChangeWeather()
        Dim I, J, K, L, M As Short
        ' --------------------------------------------------------------------
        '  天候の変更
        ' --------------------------------------------------------------------
        If Tuki2 <> "" And Niti2 <> "" And Tuki3 <> "" And Niti3 <> "" And Tuki4 = 0 And Niti4 = 0 And Tuki5 = 0 And Niti5 = 0 Then
            Dim SummerDate1 As Date = CDate("1998," & Tuki2 & "," & Niti2)
            Dim SummerDate2 As Date = CDate("1998," & Tuki3 & "," & Niti3)
            ' When Tuki2A is 1 and Niti2A is 0 to 9, writing starts on the summer date itself.
            ' Otherwise it starts YobiNisu days earlier.
            If Tuki2A = 1 And (Niti2A = 0 Or Niti2A = 1 Or Niti2A = 2 Or Niti2A = 3 Or Niti2A = 4 Or Niti2A = 5 Or Niti2A = 6 Or Niti2A = 7 Or Niti2A = 8 Or Niti2A = 9) Then
                I = Month(SummerDate1)
                J = DateAndTime.Day(SummerDate1)
            Else
                ' Example: a summer start of 10 June with YobiNisu = 15 gives 26 May, so writing
                ' begins 15 days before the range.
                SummerDate1B = DateAdd(DateInterval.Day, -YobiNisu, SummerDate1)
                I = Month(SummerDate1B)
                J = DateAndTime.Day(SummerDate1B)
            End If
            K = Month(SummerDate2)
            L = DateAndTime.Day(SummerDate2)
            ' The end day is checked before it is written, so it is written by the loop after this
            ' one. If start and end are the same day, only that day is written, once.
            Do Until I = K And J = L
                For M = 1 To 7
                    PrintLine(1, WeatherData(I, J, M))
                Next
                J = J + 1
                ' February always ends at 28 here, which matches the 1998 year used to build the
                ' dates, so a 29 February row is never written.
                If I = 2 And J = 29 Then
                    I = 3
                    J = 1
                ElseIf (I = 4 Or I = 6 Or I = 9 Or I = 11) And J = 31 Then
                    I = I + 1
                    J = 1
                    ' Example: 31 December becomes day 32, moves to month 13 and wraps to 1
                    ' January, so a range such as 20 December to 10 January runs through the year
                    ' end.
                    If I = 13 Then I = 1
                ElseIf (I = 1 Or I = 3 Or I = 5 Or I = 7 Or I = 8 Or I = 10 Or I = 12) And J = 32 Then
                    I = I + 1
                    J = 1
                    If I = 13 Then I = 1
                End If
            Loop
            For M = 1 To 7
                PrintLine(1, WeatherData(K, L, M))
            Next
        ElseIf Tuki2 = 0 And Niti2 = 0 And Tuki3 = 0 And Niti3 = 0 And Tuki4 <> "" And Niti4 <> "" And Tuki5 <> "" And Niti5 <> "" Then
            Dim WinterDate1 As Date = CDate("1998," & Tuki4 & "," & Niti4)
            Dim WinterDate2 As Date = CDate("1998," & Tuki5 & "," & Niti5)
            If Tuki4A = 1 And (Niti4A = 0 Or Niti4A = 1 Or Niti4A = 2 Or Niti4A = 3 Or Niti4A = 4 Or Niti4A = 5 Or Niti4A = 6 Or Niti4A = 7 Or Niti4A = 8 Or Niti4A = 9) Then
                I = Month(WinterDate1)
                J = DateAndTime.Day(WinterDate1)
            Else
                WinterDate1B = DateAdd(DateInterval.Day, -YobiNisu, WinterDate1)
                I = Month(WinterDate1B)
                J = DateAndTime.Day(WinterDate1B)
            End If
            K = Month(WinterDate2)
            L = DateAndTime.Day(WinterDate2)
            Do Until I = K And J = L
                For M = 1 To 7
                    PrintLine(1, WeatherData(I, J, M))
                Next
                J = J + 1
                If I = 2 And J = 29 Then
                    I = 3
                    J = 1
                ElseIf (I = 4 Or I = 6 Or I = 9 Or I = 11) And J = 31 Then
                    I = I + 1
                    J = 1
                    If I = 13 Then I = 1
                ElseIf (I = 1 Or I = 3 Or I = 5 Or I = 7 Or I = 8 Or I = 10 Or I = 12) And J = 32 Then
                    I = I + 1
                    J = 1
                    If I = 13 Then I = 1
                End If
            Loop
            For M = 1 To 7
                PrintLine(1, WeatherData(K, L, M))
            Next
        Else
            ' In this branch the summer range is written first and the winter range directly after
            ' it, in the same file.
            Dim SummerDate1 As Date = CDate("1998," & Tuki2 & "," & Niti2)
            Dim SummerDate2 As Date = CDate("1998," & Tuki3 & "," & Niti3)
            ' If either the summer flag pair or the winter flag pair holds, the summer start is
            ' left unshifted.
            If Tuki2A = 1 And (Niti2A = 0 Or Niti2A = 1 Or Niti2A = 2 Or Niti2A = 3 Or Niti2A = 4 Or Niti2A = 5 Or Niti2A = 6 Or Niti2A = 7 Or Niti2A = 8 Or Niti2A = 9) Or Tuki4A = 1 And (Niti4A = 0 Or Niti4A = 1 Or Niti4A = 2 Or Niti4A = 3 Or Niti4A = 4 Or Niti4A = 5 Or Niti4A = 6 Or Niti4A = 7 Or Niti4A = 8 Or Niti4A = 9) Then
                I = Month(SummerDate1)
                J = DateAndTime.Day(SummerDate1)
            Else
                SummerDate1B = DateAdd(DateInterval.Day, -YobiNisu, SummerDate1)
                I = Month(SummerDate1B)
                J = DateAndTime.Day(SummerDate1B)
            End If
            K = Month(SummerDate2)
            L = DateAndTime.Day(SummerDate2)
            Do Until I = K And J = L
                For M = 1 To 7
                    PrintLine(1, WeatherData(I, J, M))
                Next
                J = J + 1
                If I = 2 And J = 29 Then
                    I = 3
                    J = 1
                ElseIf (I = 4 Or I = 6 Or I = 9 Or I = 11) And J = 31 Then
                    I = I + 1
                    J = 1
                    If I = 13 Then I = 1
                ElseIf (I = 1 Or I = 3 Or I = 5 Or I = 7 Or I = 8 Or I = 10 Or I = 12) And J = 32 Then
                    I = I + 1
                    J = 1
                    If I = 13 Then I = 1
                End If
            Loop
            For M = 1 To 7
                PrintLine(1, WeatherData(K, L, M))
            Next
            ' The winter start here is never moved back by YobiNisu, and WinterDate1B is left
            ' unchanged.
            Dim WinterDate1 As Date = CDate("1998," & Tuki4 & "," & Niti4)
            Dim WinterDate2 As Date = CDate("1998," & Tuki5 & "," & Niti5)
            I = Month(WinterDate1)
            J = DateAndTime.Day(WinterDate1)
            K = Month(WinterDate2)
            L = DateAndTime.Day(WinterDate2)
            Do Until I = K And J = L
                For M = 1 To 7
                    PrintLine(1, WeatherData(I, J, M))
                Next
                J = J + 1
                If I = 2 And J = 29 Then
                    I = 3
                    J = 1
                ElseIf (I = 4 Or I = 6 Or I = 9 Or I = 11) And J = 31 Then
                    I = I + 1
                    J = 1
                    If I = 13 Then I = 1
                ElseIf (I = 1 Or I = 3 Or I = 5 Or I = 7 Or I = 8 Or I = 10 Or I = 12) And J = 32 Then
                    I = I + 1
                    J = 1
                    If I = 13 Then I = 1
                End If
            Loop
            For M = 1 To 7
                PrintLine(1, WeatherData(K, L, M))
            Next
        End If
    End Sub

    ''' <summary>
    ''' Writes every day of one year from WeatherData, starting at 1 January. L, M and N are the
    ''' month, the day and the row.
    ''' </summary>
    Public Sub ChangeWeather2()
        Dim L, M, N As Short
        L = 1
        M = 1
        N = 1
        ' Leap years of Syurui 2, whose 29 February Weather2 reads, take the 366-day branch. Any
        ' other Nen2 or Syurui writes 365 days.
        If Syurui = 2 And (Nen2 Mod 4 = 0 And (Nen2 Mod 100 <> 0 Or Nen2 Mod 400 = 0)) Then

            ' The loop stops on 31 December before writing it, and the loop at the end of the
            ' method writes that day.
            Do Until L = 12 And M = 31

                For N = 1 To 7
                    PrintLine(1, WeatherData(L, M, N))
                Next
                M = M + 1

                ' February is allowed a 29th day here, because M reaches 30 before the month
                ' changes.
                If L = 2 And M = 30 Then
                    L = 3
                    M = 1
                ElseIf (L = 4 Or L = 6 Or L = 9 Or L = 11) And M = 31 Then
                    L = L + 1
                    M = 1
                    If L = 13 Then L = 1
                ElseIf (L = 1 Or L = 3 Or L = 5 Or L = 7 Or L = 8 Or L = 10 Or L = 12) And M = 32 Then
                    L = L + 1
                    M = 1
                    If L = 13 Then L = 1
                End If

            Loop

        Else
            Do Until L = 12 And M = 31

                For N = 1 To 7
                    PrintLine(1, WeatherData(L, M, N))
                Next
                M = M + 1

                ' In this branch February ends at 28, so the row stored for 29 February is
                ' skipped.
                If L = 2 And M = 29 Then
                    L = 3
                    M = 1
                ElseIf (L = 4 Or L = 6 Or L = 9 Or L = 11) And M = 31 Then
                    L = L + 1
                    M = 1
                    If L = 13 Then L = 1
                ElseIf (L = 1 Or L = 3 Or L = 5 Or L = 7 Or L = 8 Or L = 10 Or L = 12) And M = 32 Then
                    L = L + 1
                    M = 1
                    If L = 13 Then L = 1
                End If

            Loop

        End If

        ' This writes 31 December. In total the year is 365 × 7 = 2555 lines, or 366 × 7 = 2562
        ' lines in the leap-year branch.
        For N = 1 To 7
            PrintLine(1, WeatherData(L, M, N))
        Next
    End Sub
End Module
