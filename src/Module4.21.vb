' Writes per-record values to the sequential file open as number 1 with the Visual Basic Write and
' WriteLine statements, so fields are comma-separated, strings are quoted and WriteLine ends a
' line. HozonYKKIso2 writes record 1 only when MaxRec1 is Nothing, and HozonYKKIso3 writes records
' 1 through MaxRec1 when it is set; because they test opposite conditions, at most one of them
' writes for a given MaxRec1. Each record has the same field order: six groups built from
' DataTable rows and the KDOT, KDCT, KEOT and KECT index arrays, two more DataTable values, then
' six Kaiko and Kaikokage pairs. File 1 must already be open for output.
Imports System.Drawing.Drawing2D
Imports System.Math
Imports Microsoft.VisualBasic.Compatibility
Imports System.Drawing.Imaging

Partial Module Module4

    '■YKK情報
    Public Sub HozonYKKIso2()
        ' The loop below runs exactly once, with i = 1, so only column 1 of each array is written.
        Dim i As Short
        ' This sub handles only the case with no record count. When MaxRec1 holds a value, it
        ' writes nothing and HozonYKKIso3 covers that case.
        If IsNothing(MaxRec1) Then
            For i = 1 To 1

                ' Each group opens with five consecutive DataTable rows, and group n starts at row
                ' 3646 + 9 × (n − 1). Group 1 uses rows 3646–3650 and group 6 uses rows 3691–3695.
                Write(1, DataTable(3646, i))
                Write(1, DataTable(3647, i))
                Write(1, DataTable(3648, i))
                Write(1, DataTable(3649, i))
                Write(1, DataTable(3650, i))

                ' The four index arrays alternate with the group's other four DataTable rows. For
                ' group 1 the order is KDOTIndex1, 3651, KDCTIndex1, 3652, KEOTIndex1, 3653,
                ' KECTIndex1, 3654, which gives 13 fields per group.
                Write(1, KDOTIndex1(i))
                Write(1, DataTable(3651, i))
                Write(1, KDCTIndex1(i))
                Write(1, DataTable(3652, i))
                Write(1, KEOTIndex1(i))
                Write(1, DataTable(3653, i))
                Write(1, KECTIndex1(i))
                ' WriteLine writes its value and then ends the output line, so a reader must parse
                ' the file line by line in this same field order.
                WriteLine(1, DataTable(3654, i))

                Write(1, DataTable(3655, i))
                Write(1, DataTable(3656, i))
                Write(1, DataTable(3657, i))
                Write(1, DataTable(3658, i))
                Write(1, DataTable(3659, i))

                ' Group 2 repeats the same layout with the arrays ending in 2 and DataTable rows
                ' 3655–3663, nine higher than group 1.
                Write(1, KDOTIndex2(i))
                Write(1, DataTable(3660, i))
                Write(1, KDCTIndex2(i))
                Write(1, DataTable(3661, i))
                Write(1, KEOTIndex2(i))
                Write(1, DataTable(3662, i))
                Write(1, KECTIndex2(i))
                WriteLine(1, DataTable(3663, i))

                Write(1, DataTable(3664, i))
                Write(1, DataTable(3665, i))
                Write(1, DataTable(3666, i))
                Write(1, DataTable(3667, i))
                Write(1, DataTable(3668, i))

                Write(1, KDOTIndex3(i))
                Write(1, DataTable(3669, i))
                Write(1, KDCTIndex3(i))
                Write(1, DataTable(3670, i))
                Write(1, KEOTIndex3(i))
                Write(1, DataTable(3671, i))
                Write(1, KECTIndex3(i))
                Write(1, DataTable(3672, i))

                Write(1, DataTable(3673, i))
                Write(1, DataTable(3674, i))
                Write(1, DataTable(3675, i))
                Write(1, DataTable(3676, i))
                Write(1, DataTable(3677, i))

                Write(1, KDOTIndex4(i))
                Write(1, DataTable(3678, i))
                Write(1, KDCTIndex4(i))
                Write(1, DataTable(3679, i))
                Write(1, KEOTIndex4(i))
                Write(1, DataTable(3680, i))
                Write(1, KECTIndex4(i))
                WriteLine(1, DataTable(3681, i))

                Write(1, DataTable(3682, i))
                Write(1, DataTable(3683, i))
                Write(1, DataTable(3684, i))
                Write(1, DataTable(3685, i))
                Write(1, DataTable(3686, i))

                Write(1, KDOTIndex5(i))
                Write(1, DataTable(3687, i))
                Write(1, KDCTIndex5(i))
                Write(1, DataTable(3688, i))
                Write(1, KEOTIndex5(i))
                Write(1, DataTable(3689, i))
                Write(1, KECTIndex5(i))
                WriteLine(1, DataTable(3690, i))

                Write(1, DataTable(3691, i))
                Write(1, DataTable(3692, i))
                Write(1, DataTable(3693, i))
                Write(1, DataTable(3694, i))
                Write(1, DataTable(3695, i))

                Write(1, KDOTIndex6(i))
                Write(1, DataTable(3696, i))
                Write(1, KDCTIndex6(i))
                Write(1, DataTable(3697, i))
                Write(1, KEOTIndex6(i))
                Write(1, DataTable(3698, i))
                Write(1, KECTIndex6(i))
                WriteLine(1, DataTable(3699, i))

                ' Rows 3700 and 3705 form their own two-field line after the six groups.
                Write(1, DataTable(3700, i))
                WriteLine(1, DataTable(3705, i))

                ' The Kaiko and Kaikokage arrays are written in pairs for suffixes 1 to 6, giving
                ' twelve fields on one line that ends with WriteLine.
                Write(1, Kaiko1(i))
                Write(1, Kaikokage1(i))
                Write(1, Kaiko2(i))
                Write(1, Kaikokage2(i))
                Write(1, Kaiko3(i))
                Write(1, Kaikokage3(i))
                Write(1, Kaiko4(i))
                Write(1, Kaikokage4(i))
                Write(1, Kaiko5(i))
                Write(1, Kaikokage5(i))
                Write(1, Kaiko6(i))
                WriteLine(1, Kaikokage6(i))


            Next i
        End If
    End Sub

    '■YKK情報
    Public Sub HozonYKKIso3()
        ' Declared without a type, i is an Object, and the For statement gives it the type of the
        ' loop bounds.
        Dim i
        ' This sub runs only when MaxRec1 is set; HozonYKKIso2 handles the Nothing case.
        If IsNothing(MaxRec1) <> True Then
            ' Records are written in order from 1 to MaxRec1, and a MaxRec1 of 0 or less gives no
            ' passes. Every array read below, including the second dimension of DataTable, needs
            ' an upper bound of at least MaxRec1, or the access fails.
            For i = 1 To MaxRec1

                ' The field order per record matches HozonYKKIso2 exactly, so both subs produce
                ' one record layout.
                Write(1, DataTable(3646, i))
                Write(1, DataTable(3647, i))
                Write(1, DataTable(3648, i))
                Write(1, DataTable(3649, i))
                Write(1, DataTable(3650, i))

                Write(1, KDOTIndex1(i))
                Write(1, DataTable(3651, i))
                Write(1, KDCTIndex1(i))
                Write(1, DataTable(3652, i))
                Write(1, KEOTIndex1(i))
                Write(1, DataTable(3653, i))
                Write(1, KECTIndex1(i))
                WriteLine(1, DataTable(3654, i))

                Write(1, DataTable(3655, i))
                Write(1, DataTable(3656, i))
                Write(1, DataTable(3657, i))
                Write(1, DataTable(3658, i))
                Write(1, DataTable(3659, i))

                Write(1, KDOTIndex2(i))
                Write(1, DataTable(3660, i))
                Write(1, KDCTIndex2(i))
                Write(1, DataTable(3661, i))
                Write(1, KEOTIndex2(i))
                Write(1, DataTable(3662, i))
                Write(1, KECTIndex2(i))
                WriteLine(1, DataTable(3663, i))

                Write(1, DataTable(3664, i))
                Write(1, DataTable(3665, i))
                Write(1, DataTable(3666, i))
                Write(1, DataTable(3667, i))
                Write(1, DataTable(3668, i))

                Write(1, KDOTIndex3(i))
                Write(1, DataTable(3669, i))
                Write(1, KDCTIndex3(i))
                Write(1, DataTable(3670, i))
                Write(1, KEOTIndex3(i))
                Write(1, DataTable(3671, i))
                Write(1, KECTIndex3(i))
                Write(1, DataTable(3672, i))

                Write(1, DataTable(3673, i))
                Write(1, DataTable(3674, i))
                Write(1, DataTable(3675, i))
                Write(1, DataTable(3676, i))
                Write(1, DataTable(3677, i))

                Write(1, KDOTIndex4(i))
                Write(1, DataTable(3678, i))
                Write(1, KDCTIndex4(i))
                Write(1, DataTable(3679, i))
                Write(1, KEOTIndex4(i))
                Write(1, DataTable(3680, i))
                Write(1, KECTIndex4(i))
                WriteLine(1, DataTable(3681, i))

                Write(1, DataTable(3682, i))
                Write(1, DataTable(3683, i))
                Write(1, DataTable(3684, i))
                Write(1, DataTable(3685, i))
                Write(1, DataTable(3686, i))

                Write(1, KDOTIndex5(i))
                Write(1, DataTable(3687, i))
                Write(1, KDCTIndex5(i))
                Write(1, DataTable(3688, i))
                Write(1, KEOTIndex5(i))
                Write(1, DataTable(3689, i))
                Write(1, KECTIndex5(i))
                WriteLine(1, DataTable(3690, i))

                Write(1, DataTable(3691, i))
                Write(1, DataTable(3692, i))
                Write(1, DataTable(3693, i))
                Write(1, DataTable(3694, i))
                Write(1, DataTable(3695, i))

                Write(1, KDOTIndex6(i))
                Write(1, DataTable(3696, i))
                Write(1, KDCTIndex6(i))
                Write(1, DataTable(3697, i))
                Write(1, KEOTIndex6(i))
                Write(1, DataTable(3698, i))
                Write(1, KECTIndex6(i))
                WriteLine(1, DataTable(3699, i))

                ' No marker separates records, so record boundaries are found only by counting
                ' lines and fields.
                Write(1, DataTable(3700, i))
                WriteLine(1, DataTable(3705, i))


                Write(1, Kaiko1(i))
                Write(1, Kaikokage1(i))
                Write(1, Kaiko2(i))
                Write(1, Kaikokage2(i))
                Write(1, Kaiko3(i))
                Write(1, Kaikokage3(i))
                Write(1, Kaiko4(i))
                Write(1, Kaikokage4(i))
                Write(1, Kaiko5(i))
                Write(1, Kaikokage5(i))
                Write(1, Kaiko6(i))
                ' This WriteLine ends record i, so the next pass starts on a fresh line.
                WriteLine(1, Kaikokage6(i))


            Next i
        End If
    End Sub

End Module
