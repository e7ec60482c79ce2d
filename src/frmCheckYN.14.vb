' Writes one fixed-column text record to the file already open as file number 1, for the column of
' the shared tables selected by BCHG. Values come from DataTable and the ON/OFF time arrays, and
' padded copies are staged in the matching CHG arrays before printing. The record is a blank line,
' a four-field header line, and three condition lines labeled NATSU, FUYU and MIDDL. For each
' condition, three temperatures are paired with three relative humidities and converted to a
' humidity ratio, which is printed and also stored in shared fields such as SummerSitudo. The
' caller must open file 1 and set BCHG before calling Hozon2.
Partial Friend Class frmCheckYN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every field uses the same two steps. A template string is assigned only to fix a width, then
    ''' RSet overwrites it with the source value at that width. RSet pads shorter text with leading
    ''' spaces and keeps only the leftmost characters of longer text. Each field therefore has
    ''' exactly the template's length, so the TAB columns below line up whatever the input length.
    ''' </summary>
    Public Sub Hozon2()
        ' Starts the record with an empty line; file number 1 must already be open for output
        ' here.
        PrintLine(1)
        ' The template's content does not matter, only its length of 2. A value "5" becomes " 5"
        ' and "123" becomes "12".
        DataTableCHG(1, BCHG) = "01"
        DataTableCHG(1, BCHG) = RSet(DataTable(1, BCHG), Len(DataTableCHG(1, BCHG)))
        DataTableCHG(2, BCHG) = "01"
        DataTableCHG(2, BCHG) = RSet(DataTable(2, BCHG), Len(DataTableCHG(2, BCHG)))
        ' Width-22 template; a longer source keeps only its first 22 characters.
        DataTableCHG(3, BCHG) = "1234567890123456789012"
        DataTableCHG(3, BCHG) = RSet(DataTable(3, BCHG), Len(DataTableCHG(3, BCHG)))
        DataTableCHG(4, BCHG) = "0123456789"
        DataTableCHG(4, BCHG) = RSet(DataTable(4, BCHG), Len(DataTableCHG(4, BCHG)))
        ' The TAB positions match the template widths: columns 1-2, 3-4, 5-26 and 27-36, so the
        ' four header fields sit edge to edge. Widening a template without moving the following
        ' TAB pushes the next field onto a new line, because TAB(n) wraps when the print position
        ' is already past n.
        PrintLine(1, DataTableCHG(1, BCHG), TAB(3), DataTableCHG(2, BCHG), TAB(5), DataTableCHG(3, BCHG), TAB(27), DataTableCHG(4, BCHG))
        ' Rows 5-7 hold the first condition's three temperatures. Their padded text is printed as
        ' is, while Val of the raw DataTable text feeds the humidity calculation below.
        DataTableCHG(5, BCHG) = "01234"
        DataTableCHG(5, BCHG) = RSet(DataTable(5, BCHG), Len(DataTableCHG(5, BCHG)))
        DataTableCHG(6, BCHG) = "01234"
        DataTableCHG(6, BCHG) = RSet(DataTable(6, BCHG), Len(DataTableCHG(6, BCHG)))
        DataTableCHG(7, BCHG) = "01234"
        DataTableCHG(7, BCHG) = RSet(DataTable(7, BCHG), Len(DataTableCHG(7, BCHG)))


        ' Declared without a type, so situdotuki, Esw and situdo are Object variables. All nine
        ' humidity conversions in this method reuse them, and each block overwrites them before
        ' use.
        Dim situdotuki
        ' Computes the base-10 logarithm of the saturation vapor pressure over water in
        ' hectopascals. The Celsius temperature is converted to kelvin with 273.16 and compared to
        ' 373.16, and log10 of 1013.246 is added at the end. Val returns 0 for empty or
        ' non-numeric text, so a blank temperature counts as 0 degrees. Example at 20 degrees: the
        ' terms sum to about 1.3687.
        situdotuki = -7.90298 * (373.16 / (273.16 + Val(DataTable(5, BCHG))) - 1) _
      + 5.02808 * (Math.Log(373.16 / (273.16 + Val(DataTable(5, BCHG)))) / Math.Log(10)) _
    - 0.00000013816 * 10 ^ (11.344 * (1 - (273.16 + Val(DataTable(5, BCHG))) / 373.16) - 1) + 0.0081328 * (10 ^ (-3.49149 * (373.16 / (273.16 + Val(DataTable(5, BCHG))) - 1)) - 1) _
    + (Math.Log(1013.246) / Math.Log(10))
        Dim Esw
        Dim situdo
        ' Undoes the logarithm; for 20 degrees this gives about 23.4.
        Esw = 10 ^ (situdotuki)
        ' Row 8 holds the relative humidity in percent for the row 5 temperature, and this line
        ' scales the saturation value by it. For example, 50 percent of 23.4 is about 11.7.
        situdo = (Esw * Val(DataTable(8, BCHG))) / 100
        ' Applies 0.622*e/(1033-e)*1000. Continuing the example, 0.622*11.7/(1033-11.7)*1000 is
        ' about 7.1. A humidity of 0 gives 0.
        SummerSitudo = 0.622 * situdo / (1033 - situdo) * 1000
        ' The printed row 8 field shows this computed ratio, not the humidity read from DataTable
        ' row 8. RSet turns the Double into text and keeps the first five characters, so 7.1234
        ' prints as 7.123.
        DataTableCHG(8, BCHG) = "01234"
        DataTableCHG(8, BCHG) = RSet(SummerSitudo, Len(DataTableCHG(8, BCHG)))


        ' Same conversion for the row 6 temperature paired with the row 9 humidity. The result
        ' goes to SummerMaxSitudo and the row 9 field.
        situdotuki = -7.90298 * (373.16 / (273.16 + Val(DataTable(6, BCHG))) - 1) _
      + 5.02808 * (Math.Log(373.16 / (273.16 + Val(DataTable(6, BCHG)))) / Math.Log(10)) _
    - 0.00000013816 * 10 ^ (11.344 * (1 - (273.16 + Val(DataTable(6, BCHG))) / 373.16) - 1) + 0.0081328 * (10 ^ (-3.49149 * (373.16 / (273.16 + Val(DataTable(6, BCHG))) - 1)) - 1) _
    + (Math.Log(1013.246) / Math.Log(10))
        Esw = 10 ^ (situdotuki)
        situdo = (Esw * Val(DataTable(9, BCHG))) / 100
        SummerMaxSitudo = 0.622 * situdo / (1033 - situdo) * 1000
        DataTableCHG(9, BCHG) = "01234"
        DataTableCHG(9, BCHG) = RSet(SummerMaxSitudo, Len(DataTableCHG(9, BCHG)))


        ' Third pairing: the row 7 temperature with the row 10 humidity, stored in SummerMinSitudo
        ' and printed in the row 10 field.
        situdotuki = -7.90298 * (373.16 / (273.16 + Val(DataTable(7, BCHG))) - 1) _
      + 5.02808 * (Math.Log(373.16 / (273.16 + Val(DataTable(7, BCHG)))) / Math.Log(10)) _
    - 0.00000013816 * 10 ^ (11.344 * (1 - (273.16 + Val(DataTable(7, BCHG))) / 373.16) - 1) + 0.0081328 * (10 ^ (-3.49149 * (373.16 / (273.16 + Val(DataTable(7, BCHG))) - 1)) - 1) _
    + (Math.Log(1013.246) / Math.Log(10))
        Esw = 10 ^ (situdotuki)
        situdo = (Esw * Val(DataTable(10, BCHG))) / 100
        SummerMinSitudo = 0.622 * situdo / (1033 - situdo) * 1000
        DataTableCHG(10, BCHG) = "01234"
        DataTableCHG(10, BCHG) = RSet(SummerMinSitudo, Len(DataTableCHG(10, BCHG)))

        ' Row 11 is a three-character field printed at column 39, after a gap following the sixth
        ' five-character field, which ends at column 35.
        DataTableCHG(11, BCHG) = "012"
        DataTableCHG(11, BCHG) = RSet(DataTable(11, BCHG), Len(DataTableCHG(11, BCHG)))

        ' Weekday on and off values for periods 1-6, each two characters wide. A single digit such
        ' as 8 is padded to " 8".
        ON1CHG(BCHG) = "01"
        ON1CHG(BCHG) = RSet(ON1(BCHG), Len(ON1CHG(BCHG)))
        OFF1CHG(BCHG) = "01"
        OFF1CHG(BCHG) = RSet(OFF1(BCHG), Len(OFF1CHG(BCHG)))
        ON2CHG(BCHG) = "01"
        ON2CHG(BCHG) = RSet(ON2(BCHG), Len(ON2CHG(BCHG)))
        OFF2CHG(BCHG) = "01"
        OFF2CHG(BCHG) = RSet(OFF2(BCHG), Len(OFF2CHG(BCHG)))
        ON3CHG(BCHG) = "01"
        ON3CHG(BCHG) = RSet(ON3(BCHG), Len(ON3CHG(BCHG)))
        OFF3CHG(BCHG) = "01"
        OFF3CHG(BCHG) = RSet(OFF3(BCHG), Len(OFF3CHG(BCHG)))
        ON4CHG(BCHG) = "01"
        ON4CHG(BCHG) = RSet(ON4(BCHG), Len(ON4CHG(BCHG)))
        OFF4CHG(BCHG) = "01"
        OFF4CHG(BCHG) = RSet(OFF4(BCHG), Len(OFF4CHG(BCHG)))
        ON5CHG(BCHG) = "01"
        ON5CHG(BCHG) = RSet(ON5(BCHG), Len(ON5CHG(BCHG)))
        OFF5CHG(BCHG) = "01"
        OFF5CHG(BCHG) = RSet(OFF5(BCHG), Len(OFF5CHG(BCHG)))
        ON6CHG(BCHG) = "01"
        ON6CHG(BCHG) = RSet(ON6(BCHG), Len(ON6CHG(BCHG)))
        OFF6CHG(BCHG) = "01"
        OFF6CHG(BCHG) = RSet(OFF6(BCHG), Len(OFF6CHG(BCHG)))

        ' Same two-character padding for the Sat arrays of periods 1-6.
        ON1SatCHG(BCHG) = "01"
        ON1SatCHG(BCHG) = RSet(ON1Sat(BCHG), Len(ON1SatCHG(BCHG)))
        OFF1SatCHG(BCHG) = "01"
        OFF1SatCHG(BCHG) = RSet(OFF1Sat(BCHG), Len(OFF1SatCHG(BCHG)))
        ON2SatCHG(BCHG) = "01"
        ON2SatCHG(BCHG) = RSet(ON2Sat(BCHG), Len(ON2SatCHG(BCHG)))
        OFF2SatCHG(BCHG) = "01"
        OFF2SatCHG(BCHG) = RSet(OFF2Sat(BCHG), Len(OFF2SatCHG(BCHG)))
        ON3SatCHG(BCHG) = "01"
        ON3SatCHG(BCHG) = RSet(ON3Sat(BCHG), Len(ON3SatCHG(BCHG)))
        OFF3SatCHG(BCHG) = "01"
        OFF3SatCHG(BCHG) = RSet(OFF3Sat(BCHG), Len(OFF3SatCHG(BCHG)))
        ON4SatCHG(BCHG) = "01"
        ON4SatCHG(BCHG) = RSet(ON4Sat(BCHG), Len(ON4SatCHG(BCHG)))
        OFF4SatCHG(BCHG) = "01"
        OFF4SatCHG(BCHG) = RSet(OFF4Sat(BCHG), Len(OFF4SatCHG(BCHG)))
        ON5SatCHG(BCHG) = "01"
        ON5SatCHG(BCHG) = RSet(ON5Sat(BCHG), Len(ON5SatCHG(BCHG)))
        OFF5SatCHG(BCHG) = "01"
        OFF5SatCHG(BCHG) = RSet(OFF5Sat(BCHG), Len(OFF5SatCHG(BCHG)))
        ON6SatCHG(BCHG) = "01"
        ON6SatCHG(BCHG) = RSet(ON6Sat(BCHG), Len(ON6SatCHG(BCHG)))
        OFF6SatCHG(BCHG) = "01"
        OFF6SatCHG(BCHG) = RSet(OFF6Sat(BCHG), Len(OFF6SatCHG(BCHG)))

        ' Same two-character padding for the Sun arrays of periods 1-6.
        ON1SunCHG(BCHG) = "01"
        ON1SunCHG(BCHG) = RSet(ON1Sun(BCHG), Len(ON1SunCHG(BCHG)))
        OFF1SunCHG(BCHG) = "01"
        OFF1SunCHG(BCHG) = RSet(OFF1Sun(BCHG), Len(OFF1SunCHG(BCHG)))
        ON2SunCHG(BCHG) = "01"
        ON2SunCHG(BCHG) = RSet(ON2Sun(BCHG), Len(ON2SunCHG(BCHG)))
        OFF2SunCHG(BCHG) = "01"
        OFF2SunCHG(BCHG) = RSet(OFF2Sun(BCHG), Len(OFF2SunCHG(BCHG)))
        ON3SunCHG(BCHG) = "01"
        ON3SunCHG(BCHG) = RSet(ON3Sun(BCHG), Len(ON3SunCHG(BCHG)))
        OFF3SunCHG(BCHG) = "01"
        OFF3SunCHG(BCHG) = RSet(OFF3Sun(BCHG), Len(OFF3SunCHG(BCHG)))
        ON4SunCHG(BCHG) = "01"
        ON4SunCHG(BCHG) = RSet(ON4Sun(BCHG), Len(ON4SunCHG(BCHG)))
        OFF4SunCHG(BCHG) = "01"
        OFF4SunCHG(BCHG) = RSet(OFF4Sun(BCHG), Len(OFF4SunCHG(BCHG)))
        ON5SunCHG(BCHG) = "01"
        ON5SunCHG(BCHG) = RSet(ON5Sun(BCHG), Len(ON5SunCHG(BCHG)))
        OFF5SunCHG(BCHG) = "01"
        OFF5SunCHG(BCHG) = RSet(OFF5Sun(BCHG), Len(OFF5SunCHG(BCHG)))
        ON6SunCHG(BCHG) = "01"
        ON6SunCHG(BCHG) = RSet(ON6Sun(BCHG), Len(ON6SunCHG(BCHG)))
        OFF6SunCHG(BCHG) = "01"
        OFF6SunCHG(BCHG) = RSet(OFF6Sun(BCHG), Len(OFF6SunCHG(BCHG)))




        ' The label fills columns 1-5, and six five-character fields start every 5 columns from
        ' column 6; row 11 sits at column 39. Then come three groups of six ON:OFF pairs. Each
        ' pair spans 6 columns: on at n, a colon at n+2, and off at n+3 to n+4. The plain, Sat and
        ' Sun groups start at columns 43, 79 and 115, and the line ends at column 148.
        PrintLine(1, "NATSU", TAB(6), DataTableCHG(5, BCHG), TAB(11), DataTableCHG(6, BCHG), TAB(16), DataTableCHG(7, BCHG), TAB(21), DataTableCHG(8, BCHG), TAB(26), DataTableCHG(9, BCHG), TAB(31), DataTableCHG(10, BCHG), TAB(39), DataTableCHG(11, BCHG),
                  TAB(43), ON1CHG(BCHG), TAB(45), ":", TAB(46), OFF1CHG(BCHG), TAB(49), ON2CHG(BCHG), TAB(51), ":", TAB(52), OFF2CHG(BCHG), TAB(55), ON3CHG(BCHG), TAB(57), ":", TAB(58), OFF3CHG(BCHG), TAB(61), ON4CHG(BCHG), TAB(63), ":", TAB(64), OFF4CHG(BCHG), TAB(67), ON5CHG(BCHG), TAB(69), ":", TAB(70), OFF5CHG(BCHG), TAB(73), ON6CHG(BCHG), TAB(75), ":", TAB(76), OFF6CHG(BCHG),
                  TAB(79), ON1SatCHG(BCHG), TAB(81), ":", TAB(82), OFF1SatCHG(BCHG), TAB(85), ON2SatCHG(BCHG), TAB(87), ":", TAB(88), OFF2SatCHG(BCHG), TAB(91), ON3SatCHG(BCHG), TAB(93), ":", TAB(94), OFF3SatCHG(BCHG), TAB(97), ON4SatCHG(BCHG), TAB(99), ":", TAB(100), OFF4SatCHG(BCHG), TAB(103), ON5SatCHG(BCHG), TAB(105), ":", TAB(106), OFF5SatCHG(BCHG), TAB(109), ON6SatCHG(BCHG), TAB(111), ":", TAB(112), OFF6SatCHG(BCHG),
                  TAB(115), ON1SunCHG(BCHG), TAB(117), ":", TAB(118), OFF1SunCHG(BCHG), TAB(121), ON2SunCHG(BCHG), TAB(123), ":", TAB(124), OFF2SunCHG(BCHG), TAB(127), ON3SunCHG(BCHG), TAB(129), ":", TAB(130), OFF3SunCHG(BCHG), TAB(133), ON4SunCHG(BCHG), TAB(135), ":", TAB(136), OFF4SunCHG(BCHG), TAB(139), ON5SunCHG(BCHG), TAB(141), ":", TAB(142), OFF5SunCHG(BCHG), TAB(145), ON6SunCHG(BCHG), TAB(147), ":", TAB(148), OFF6SunCHG(BCHG))



        ' Rows 24-26 hold the second condition's three temperatures, mirroring rows 5-7 at an
        ' offset of 19.
        DataTableCHG(24, BCHG) = "01234"
        DataTableCHG(24, BCHG) = RSet(DataTable(24, BCHG), Len(DataTableCHG(24, BCHG)))
        DataTableCHG(25, BCHG) = "01234"
        DataTableCHG(25, BCHG) = RSet(DataTable(25, BCHG), Len(DataTableCHG(25, BCHG)))
        DataTableCHG(26, BCHG) = "01234"
        DataTableCHG(26, BCHG) = RSet(DataTable(26, BCHG), Len(DataTableCHG(26, BCHG)))


        ' Pairs the row 24 temperature with the row 27 humidity, using the same steps as the row 5
        ' block, and stores the result in WinterSitudo.
        situdotuki = -7.90298 * (373.16 / (273.16 + Val(DataTable(24, BCHG))) - 1) _
      + 5.02808 * (Math.Log(373.16 / (273.16 + Val(DataTable(24, BCHG)))) / Math.Log(10)) _
    - 0.00000013816 * 10 ^ (11.344 * (1 - (273.16 + Val(DataTable(24, BCHG))) / 373.16) - 1) + 0.0081328 * (10 ^ (-3.49149 * (373.16 / (273.16 + Val(DataTable(24, BCHG))) - 1)) - 1) _
    + (Math.Log(1013.246) / Math.Log(10))
        Esw = 10 ^ (situdotuki)
        situdo = (Esw * Val(DataTable(27, BCHG))) / 100
        WinterSitudo = 0.622 * situdo / (1033 - situdo) * 1000
        DataTableCHG(27, BCHG) = "01234"
        DataTableCHG(27, BCHG) = RSet(WinterSitudo, Len(DataTableCHG(27, BCHG)))


        ' Pairs the row 25 temperature with the row 28 humidity and stores the result in
        ' WinterMaxSitudo.
        situdotuki = -7.90298 * (373.16 / (273.16 + Val(DataTable(25, BCHG))) - 1) _
      + 5.02808 * (Math.Log(373.16 / (273.16 + Val(DataTable(25, BCHG)))) / Math.Log(10)) _
    - 0.00000013816 * 10 ^ (11.344 * (1 - (273.16 + Val(DataTable(25, BCHG))) / 373.16) - 1) + 0.0081328 * (10 ^ (-3.49149 * (373.16 / (273.16 + Val(DataTable(25, BCHG))) - 1)) - 1) _
    + (Math.Log(1013.246) / Math.Log(10))
        Esw = 10 ^ (situdotuki)
        situdo = (Esw * Val(DataTable(28, BCHG))) / 100
        WinterMaxSitudo = 0.622 * situdo / (1033 - situdo) * 1000
        DataTableCHG(28, BCHG) = "01234"
        DataTableCHG(28, BCHG) = RSet(WinterMaxSitudo, Len(DataTableCHG(28, BCHG)))


        ' Pairs the row 26 temperature with the row 29 humidity and stores the result in
        ' WinterMinSitudo.
        situdotuki = -7.90298 * (373.16 / (273.16 + Val(DataTable(26, BCHG))) - 1) _
      + 5.02808 * (Math.Log(373.16 / (273.16 + Val(DataTable(26, BCHG)))) / Math.Log(10)) _
    - 0.00000013816 * 10 ^ (11.344 * (1 - (273.16 + Val(DataTable(26, BCHG))) / 373.16) - 1) + 0.0081328 * (10 ^ (-3.49149 * (373.16 / (273.16 + Val(DataTable(26, BCHG))) - 1)) - 1) _
    + (Math.Log(1013.246) / Math.Log(10))
        Esw = 10 ^ (situdotuki)
        situdo = (Esw * Val(DataTable(29, BCHG))) / 100
        WinterMinSitudo = 0.622 * situdo / (1033 - situdo) * 1000
        DataTableCHG(29, BCHG) = "01234"
        DataTableCHG(29, BCHG) = RSet(WinterMinSitudo, Len(DataTableCHG(29, BCHG)))

        ' Row 30 takes the three-character slot at column 39 on the FUYU line.
        DataTableCHG(30, BCHG) = "012"
        DataTableCHG(30, BCHG) = RSet(DataTable(30, BCHG), Len(DataTableCHG(30, BCHG)))

        ' Periods 7-12 use the same two-character widths as periods 1-6, so both condition lines
        ' align column for column.
        ON7CHG(BCHG) = "01"
        ON7CHG(BCHG) = RSet(ON7(BCHG), Len(ON7CHG(BCHG)))
        OFF7CHG(BCHG) = "01"
        OFF7CHG(BCHG) = RSet(OFF7(BCHG), Len(OFF7CHG(BCHG)))
        ON8CHG(BCHG) = "01"
        ON8CHG(BCHG) = RSet(ON8(BCHG), Len(ON8CHG(BCHG)))
        OFF8CHG(BCHG) = "01"
        OFF8CHG(BCHG) = RSet(OFF8(BCHG), Len(OFF8CHG(BCHG)))
        ON9CHG(BCHG) = "01"
        ON9CHG(BCHG) = RSet(ON9(BCHG), Len(ON9CHG(BCHG)))
        OFF9CHG(BCHG) = "01"
        OFF9CHG(BCHG) = RSet(OFF9(BCHG), Len(OFF9CHG(BCHG)))
        ON10CHG(BCHG) = "01"
        ON10CHG(BCHG) = RSet(ON10(BCHG), Len(ON10CHG(BCHG)))
        OFF10CHG(BCHG) = "01"
        OFF10CHG(BCHG) = RSet(OFF10(BCHG), Len(OFF10CHG(BCHG)))
        ON11CHG(BCHG) = "01"
        ON11CHG(BCHG) = RSet(ON11(BCHG), Len(ON11CHG(BCHG)))
        OFF11CHG(BCHG) = "01"
        OFF11CHG(BCHG) = RSet(OFF11(BCHG), Len(OFF11CHG(BCHG)))
        ON12CHG(BCHG) = "01"
        ON12CHG(BCHG) = RSet(ON12(BCHG), Len(ON12CHG(BCHG)))
        OFF12CHG(BCHG) = "01"
        OFF12CHG(BCHG) = RSet(OFF12(BCHG), Len(OFF12CHG(BCHG)))


        ' Sat values for periods 7-12, padded like the weekday ones.
        ON7SatCHG(BCHG) = "01"
        ON7SatCHG(BCHG) = RSet(ON7Sat(BCHG), Len(ON7SatCHG(BCHG)))
        OFF7SatCHG(BCHG) = "01"
        OFF7SatCHG(BCHG) = RSet(OFF7Sat(BCHG), Len(OFF7SatCHG(BCHG)))
        ON8SatCHG(BCHG) = "01"
        ON8SatCHG(BCHG) = RSet(ON8Sat(BCHG), Len(ON8SatCHG(BCHG)))
        OFF8SatCHG(BCHG) = "01"
        OFF8SatCHG(BCHG) = RSet(OFF8Sat(BCHG), Len(OFF8SatCHG(BCHG)))
        ON9SatCHG(BCHG) = "01"
        ON9SatCHG(BCHG) = RSet(ON9Sat(BCHG), Len(ON9SatCHG(BCHG)))
        OFF9SatCHG(BCHG) = "01"
        OFF9SatCHG(BCHG) = RSet(OFF9Sat(BCHG), Len(OFF9SatCHG(BCHG)))
        ON10SatCHG(BCHG) = "01"
        ON10SatCHG(BCHG) = RSet(ON10Sat(BCHG), Len(ON10SatCHG(BCHG)))
        OFF10SatCHG(BCHG) = "01"
        OFF10SatCHG(BCHG) = RSet(OFF10Sat(BCHG), Len(OFF10SatCHG(BCHG)))
        ON11SatCHG(BCHG) = "01"
        ON11SatCHG(BCHG) = RSet(ON11Sat(BCHG), Len(ON11SatCHG(BCHG)))
        OFF11SatCHG(BCHG) = "01"
        OFF11SatCHG(BCHG) = RSet(OFF11Sat(BCHG), Len(OFF11SatCHG(BCHG)))
        ON12SatCHG(BCHG) = "01"
        ON12SatCHG(BCHG) = RSet(ON12Sat(BCHG), Len(ON12SatCHG(BCHG)))
        OFF12SatCHG(BCHG) = "01"
        OFF12SatCHG(BCHG) = RSet(OFF12Sat(BCHG), Len(OFF12SatCHG(BCHG)))


        ' Sun values for periods 7-12, padded like the weekday ones.
        ON7SunCHG(BCHG) = "01"
        ON7SunCHG(BCHG) = RSet(ON7Sun(BCHG), Len(ON7SunCHG(BCHG)))
        OFF7SunCHG(BCHG) = "01"
        OFF7SunCHG(BCHG) = RSet(OFF7Sun(BCHG), Len(OFF7SunCHG(BCHG)))
        ON8SunCHG(BCHG) = "01"
        ON8SunCHG(BCHG) = RSet(ON8Sun(BCHG), Len(ON8SunCHG(BCHG)))
        OFF8SunCHG(BCHG) = "01"
        OFF8SunCHG(BCHG) = RSet(OFF8Sun(BCHG), Len(OFF8SunCHG(BCHG)))
        ON9SunCHG(BCHG) = "01"
        ON9SunCHG(BCHG) = RSet(ON9Sun(BCHG), Len(ON9SunCHG(BCHG)))
        OFF9SunCHG(BCHG) = "01"
        OFF9SunCHG(BCHG) = RSet(OFF9Sun(BCHG), Len(OFF9SunCHG(BCHG)))
        ON10SunCHG(BCHG) = "01"
        ON10SunCHG(BCHG) = RSet(ON10Sun(BCHG), Len(ON10SunCHG(BCHG)))
        OFF10SunCHG(BCHG) = "01"
        OFF10SunCHG(BCHG) = RSet(OFF10Sun(BCHG), Len(OFF10SunCHG(BCHG)))
        ON11SunCHG(BCHG) = "01"
        ON11SunCHG(BCHG) = RSet(ON11Sun(BCHG), Len(ON11SunCHG(BCHG)))
        OFF11SunCHG(BCHG) = "01"
        OFF11SunCHG(BCHG) = RSet(OFF11Sun(BCHG), Len(OFF11SunCHG(BCHG)))
        ON12SunCHG(BCHG) = "01"
        ON12SunCHG(BCHG) = RSet(ON12Sun(BCHG), Len(ON12SunCHG(BCHG)))
        OFF12SunCHG(BCHG) = "01"
        OFF12SunCHG(BCHG) = RSet(OFF12Sun(BCHG), Len(OFF12SunCHG(BCHG)))


        ' The label has a trailing space to make it five characters wide, matching NATSU. The TAB
        ' positions are identical to the NATSU line, so a change to one layout must be copied to
        ' the other.
        PrintLine(1, "FUYU ", TAB(6), DataTableCHG(24, BCHG), TAB(11), DataTableCHG(25, BCHG), TAB(16), DataTableCHG(26, BCHG), TAB(21), DataTableCHG(27, BCHG), TAB(26), DataTableCHG(28, BCHG), TAB(31), DataTableCHG(29, BCHG), TAB(39), DataTableCHG(30, BCHG),
                  TAB(43), ON7CHG(BCHG), TAB(45), ":", TAB(46), OFF7CHG(BCHG), TAB(49), ON8CHG(BCHG), TAB(51), ":", TAB(52), OFF8CHG(BCHG), TAB(55), ON9CHG(BCHG), TAB(57), ":", TAB(58), OFF9CHG(BCHG), TAB(61), ON10CHG(BCHG), TAB(63), ":", TAB(64), OFF10CHG(BCHG), TAB(67), ON11CHG(BCHG), TAB(69), ":", TAB(70), OFF11CHG(BCHG), TAB(73), ON12CHG(BCHG), TAB(75), ":", TAB(76), OFF12CHG(BCHG),
                  TAB(79), ON7SatCHG(BCHG), TAB(81), ":", TAB(82), OFF7SatCHG(BCHG), TAB(85), ON8SatCHG(BCHG), TAB(87), ":", TAB(88), OFF8SatCHG(BCHG), TAB(91), ON9SatCHG(BCHG), TAB(93), ":", TAB(94), OFF9SatCHG(BCHG), TAB(97), ON10SatCHG(BCHG), TAB(99), ":", TAB(100), OFF10SatCHG(BCHG), TAB(103), ON11SatCHG(BCHG), TAB(105), ":", TAB(106), OFF11SatCHG(BCHG), TAB(109), ON12SatCHG(BCHG), TAB(111), ":", TAB(112), OFF12SatCHG(BCHG),
                  TAB(115), ON7SunCHG(BCHG), TAB(117), ":", TAB(118), OFF7SunCHG(BCHG), TAB(121), ON8SunCHG(BCHG), TAB(123), ":", TAB(124), OFF8SunCHG(BCHG), TAB(127), ON9SunCHG(BCHG), TAB(129), ":", TAB(130), OFF9SunCHG(BCHG), TAB(133), ON10SunCHG(BCHG), TAB(135), ":", TAB(136), OFF10SunCHG(BCHG), TAB(139), ON11SunCHG(BCHG), TAB(141), ":", TAB(142), OFF11SunCHG(BCHG), TAB(145), ON12SunCHG(BCHG), TAB(147), ":", TAB(148), OFF12SunCHG(BCHG))


        ' Rows 43-45 hold the third condition's temperatures, again 19 rows past the previous
        ' block.
        DataTableCHG(43, BCHG) = "01234"
        DataTableCHG(43, BCHG) = RSet(DataTable(43, BCHG), Len(DataTableCHG(43, BCHG)))
        DataTableCHG(44, BCHG) = "01234"
        DataTableCHG(44, BCHG) = RSet(DataTable(44, BCHG), Len(DataTableCHG(44, BCHG)))
        DataTableCHG(45, BCHG) = "01234"
        DataTableCHG(45, BCHG) = RSet(DataTable(45, BCHG), Len(DataTableCHG(45, BCHG)))


        ' Pairs the row 43 temperature with the row 46 humidity and stores the result in
        ' MiddleSitudo. As elsewhere, Val turns non-numeric entries into 0 degrees or 0 percent
        ' without any error.
        situdotuki = -7.90298 * (373.16 / (273.16 + Val(DataTable(43, BCHG))) - 1) _
      + 5.02808 * (Math.Log(373.16 / (273.16 + Val(DataTable(43, BCHG)))) / Math.Log(10)) _
    - 0.00000013816 * 10 ^ (11.344 * (1 - (273.16 + Val(DataTable(43, BCHG))) / 373.16) - 1) + 0.0081328 * (10 ^ (-3.49149 * (373.16 / (273.16 + Val(DataTable(43, BCHG))) - 1)) - 1) _
    + (Math.Log(1013.246) / Math.Log(10))
        Esw = 10 ^ (situdotuki)
        situdo = (Esw * Val(DataTable(46, BCHG))) / 100
        MiddleSitudo = 0.622 * situdo / (1033 - situdo) * 1000
        DataTableCHG(46, BCHG) = "01234"
        DataTableCHG(46, BCHG) = RSet(MiddleSitudo, Len(DataTableCHG(46, BCHG)))


        ' Pairs the row 44 temperature with the row 47 humidity and stores the result in
        ' MiddleMaxSitudo.
        situdotuki = -7.90298 * (373.16 / (273.16 + Val(DataTable(44, BCHG))) - 1) _
      + 5.02808 * (Math.Log(373.16 / (273.16 + Val(DataTable(44, BCHG)))) / Math.Log(10)) _
    - 0.00000013816 * 10 ^ (11.344 * (1 - (273.16 + Val(DataTable(44, BCHG))) / 373.16) - 1) + 0.0081328 * (10 ^ (-3.49149 * (373.16 / (273.16 + Val(DataTable(44, BCHG))) - 1)) - 1) _
    + (Math.Log(1013.246) / Math.Log(10))
        Esw = 10 ^ (situdotuki)
        situdo = (Esw * Val(DataTable(47, BCHG))) / 100
        MiddleMaxSitudo = 0.622 * situdo / (1033 - situdo) * 1000
        DataTableCHG(47, BCHG) = "01234"
        DataTableCHG(47, BCHG) = RSet(MiddleMaxSitudo, Len(DataTableCHG(47, BCHG)))


        ' Pairs the row 45 temperature with the row 48 humidity and stores the result in
        ' MiddleMinSitudo.
        situdotuki = -7.90298 * (373.16 / (273.16 + Val(DataTable(45, BCHG))) - 1) _
      + 5.02808 * (Math.Log(373.16 / (273.16 + Val(DataTable(45, BCHG)))) / Math.Log(10)) _
    - 0.00000013816 * 10 ^ (11.344 * (1 - (273.16 + Val(DataTable(45, BCHG))) / 373.16) - 1) + 0.0081328 * (10 ^ (-3.49149 * (373.16 / (273.16 + Val(DataTable(45, BCHG))) - 1)) - 1) _
    + (Math.Log(1013.246) / Math.Log(10))
        Esw = 10 ^ (situdotuki)
        situdo = (Esw * Val(DataTable(48, BCHG))) / 100
        MiddleMinSitudo = 0.622 * situdo / (1033 - situdo) * 1000
        DataTableCHG(48, BCHG) = "01234"
        DataTableCHG(48, BCHG) = RSet(MiddleMinSitudo, Len(DataTableCHG(48, BCHG)))

        ' Row 49 is the three-character field at column 39 for the third condition.
        DataTableCHG(49, BCHG) = "012"
        DataTableCHG(49, BCHG) = RSet(DataTable(49, BCHG), Len(DataTableCHG(49, BCHG)))


        ' The MIDDL line stops after the column 39 field, ending at column 41, and prints no
        ' ON/OFF times.
        PrintLine(1, "MIDDL", TAB(6), DataTableCHG(43, BCHG), TAB(11), DataTableCHG(44, BCHG), TAB(16), DataTableCHG(45, BCHG), TAB(21), DataTableCHG(46, BCHG), TAB(26), DataTableCHG(47, BCHG), TAB(31), DataTableCHG(48, BCHG), TAB(39), DataTableCHG(49, BCHG))


    End Sub
End Class
