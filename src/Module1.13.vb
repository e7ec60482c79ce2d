Partial Module Module1
    ' Shared pieces of the type.txt writers (frmCheckYN.Hozon*, the Type* writers below): fixed
    ' width fields right-aligned by RSet and placed at the columns the siblings' TAB stops use.
    ' File number 1 must be open for output.

    ' RSet to a fixed width; Nothing gives spaces.
    Friend Function TxtFld(ByVal v As Object, ByVal w As Integer) As String
        Return RSet(v & "", w)
    End Function

    ' A stored list index (0-based) written as the 1-based number the reader subtracts one from.
    Friend Function TxtNum1(ByVal v As Object) As String
        Return TxtFld(CStr(Val(v & "") + 1), 2)
    End Function

    ' Puts each field at its column, like PrintLine with TAB(col).
    Friend Sub TxtRow(ByVal ParamArray ColText() As Object)
        Dim s As String = ""
        For i As Integer = 0 To ColText.Length - 2 Step 2
            s = s.PadRight(CInt(ColText(i)) - 1) & ColText(i + 1)
        Next
        PrintLine(1, s)
    End Sub

    ' The number of entries of a part, or 0 when its flag row holds "0".
    Friend Function TxtKazu(ByVal FlagRow As Integer, ByVal KazuRow As Integer) As Integer
        If FlagRow > 0 Then
            If DataTable(FlagRow, BCHG) = "0" Then Return 0
        End If
        Return CInt(Val(DataTable(KazuRow, BCHG) & ""))
    End Function

    ' Base row of entry n (1-based): entries 1..n1 from Base1, the rest from Base2, same stride.
    Friend Function TxtBase(ByVal n As Integer, ByVal Base1 As Integer, ByVal n1 As Integer, ByVal Base2 As Integer, ByVal Stride As Integer) As Integer
        If n <= n1 Then Return Base1 + Stride * (n - 1)
        Return Base2 + Stride * (n - n1 - 1)
    End Function

    Friend Function TxtD(ByVal r As Integer, ByVal w As Integer) As String
        Return TxtFld(DataTable(r, BCHG), w)
    End Function


    '------------------------------------------------------------------ occupants and equipment
    ' One row: name, code, two values at 18 and 27 (and a third at 36 when given), then six
    ' "hh:mm" times at 82, 91, 100, 109, 118, 127, each built from an hour row and a minute row.
    Friend Function TxtHM(ByVal r As Integer) As String
        Return TxtFld(TxtD(r, 2) & ":" & TxtD(r + 1, 2), 9)
    End Function

    Friend Sub JintaiRow(ByVal e As Integer)
        Dim b As Integer = 795 + 7 * (e - 1)
        ' The schedule pairs run in steps of 4 from 3778 (3777 from the third entry on, as the
        ' other occupant writers read them, the second entry's second pair being 3784 and 3873)
        ' and from 3825.
        Dim p As Integer = IIf(e <= 2, 3778, 3777) + 4 * (e - 1)
        Dim q As Integer = 3825 + 4 * (e - 1)
        TxtRow(1, TxtD(b, 10), 11, TxtFld(17, 2), 18, TxtD(b + 2, 9), 27, TxtD(b + 3, 9), 36, TxtD(b + 4, 9), 82, TxtHM(b + 5), 91, TxtHM(879 + 2 * (e - 1)), 100, TxtHM(p), 109, TxtHM(q), 118, IIf(e = 2, TxtFld(TxtD(3784, 2) & ":" & TxtD(3873, 2), 9), TxtHM(p + 2)), 127, TxtHM(q + 2))
    End Sub

    Friend Sub JintaiRows(ByVal Lo As Integer, ByVal Hi As Integer)
        Dim n As Integer = TxtKazu(0, 1101)
        If n < Lo Or n > Hi Then Exit Sub
        For e As Integer = 1 To n
            JintaiRow(e)
        Next
    End Sub

    Friend Sub KiguRows(ByVal Lo As Integer, ByVal Hi As Integer)
        Dim n As Integer = TxtKazu(0, 1103)
        Dim b, p As Integer
        If n < Lo Or n > Hi Then Exit Sub
        For e As Integer = 1 To n
            b = 963 + 8 * (e - 1)
            p = 3874 + 8 * (e - 1)
            TxtRow(1, TxtD(b, 10), 11, TxtD(b + 1, 2), 18, TxtD(b + 2, 9), 27, TxtD(b + 3, 9), 82, TxtHM(b + 4), 91, TxtHM(b + 6), 100, TxtHM(p), 109, TxtHM(p + 2), 118, TxtHM(p + 4), 127, TxtHM(p + 6))
        Next
    End Sub

    '------------------------------------------------------------------ Type* writers
    ' Occupants 10-11 (TypeJintaiHozon2 writes 12).
    Public Sub TypeJintaiHozon()
        JintaiRows(10, 11)
    End Sub

    ' Equipment 10-12.
    Public Sub TypeHozon18A2()
        KiguRows(10, 12)
    End Sub

    ' Draughts (2), counts 1-5 of DataTable(1099) in the layout of TypeSukima2Hozon15A: entry n
    ' from 680 + 8(n - 1), its flag from 1334 + (n - 1) at column 16, times from 4042 + 8(n - 1).
    Public Sub TypeSukima2Hozon15()
        Dim n As Integer = TxtKazu(0, 1099)
        Dim b, p As Integer
        If n < 1 Or n > 5 Then Exit Sub
        For e As Integer = 1 To n
            b = 680 + 8 * (e - 1)
            p = 4042 + 8 * (e - 1)
            TxtRow(1, TxtD(b, 10), 11, TxtD(b + 1, 2), 16, TxtD(1334 + e - 1, 2), 18, TxtD(b + 2, 9), 27, TxtD(b + 3, 9), 82, TxtHM(b + 4), 91, TxtHM(b + 6), 100, TxtHM(p), 109, TxtHM(p + 2), 118, TxtHM(p + 4), 127, TxtHM(p + 6))
        Next
    End Sub

    ' Lighting 731-794 (count in 1100), read back by frmTiiki2.Shomei: name, code 16, wall
    ' number at 13, output at 18, the four time indexes at 45, 54, 63, 72. Counts 1-4 here and
    ' 5-8 in TypeShomeiHozon16A.
    Public Sub TypeShomeiHozon16()
        ShomeiRows(1, 4)
    End Sub
    Public Sub TypeShomeiHozon16A()
        ShomeiRows(5, 8)
    End Sub
    Private Sub ShomeiRows(ByVal Lo As Integer, ByVal Hi As Integer)
        Dim n As Integer = TxtKazu(1081, 1100)
        Dim b As Integer
        If n < Lo Or n > Hi Then Exit Sub
        For e As Integer = 1 To n
            b = 731 + 8 * (e - 1)
            TxtRow(1, TxtD(b, 10), 11, TxtFld(16, 2), 13, TxtNum1(DataTable(b + 2, BCHG)), 18, TxtD(b + 3, 9), 45, TxtD(b + 4, 9), 54, TxtD(b + 5, 9), 63, TxtD(b + 6, 9), 72, TxtD(b + 7, 9))
        Next
    End Sub

    ' Windows 1-6 (count in 3700): HozonYKKAP writes the weekday row of each window; these add
    ' its Saturday (DOYO) and Sunday (NITI) open/close hours in the same columns.
    Public Sub TypeYKKAP()
        YKKAPRows("DOYO", New Object() {KSatDOTIndex1, KSatDOTIndex2, KSatDOTIndex3, KSatDOTIndex4, KSatDOTIndex5, KSatDOTIndex6}, New Object() {KSatCTIndex1, KSatCTIndex2, KSatCTIndex3, KSatCTIndex4, KSatCTIndex5, KSatCTIndex6}, New Object() {KSatEOTIndex1, KSatEOTIndex2, KSatEOTIndex3, KSatEOTIndex4, KSatEOTIndex5, KSatEOTIndex6}, New Object() {KSatECTIndex1, KSatECTIndex2, KSatECTIndex3, KSatECTIndex4, KSatECTIndex5, KSatECTIndex6})
    End Sub
    Public Sub TypeYKKAP2()
        YKKAPRows("NITI", New Object() {KSunDOTIndex1, KSunDOTIndex2, KSunDOTIndex3, KSunDOTIndex4, KSunDOTIndex5, KSunDOTIndex6}, New Object() {KSunCTIndex1, KSunCTIndex2, KSunCTIndex3, KSunCTIndex4, KSunCTIndex5, KSunCTIndex6}, New Object() {KSunEOTIndex1, KSunEOTIndex2, KSunEOTIndex3, KSunEOTIndex4, KSunEOTIndex5, KSunEOTIndex6}, New Object() {KSunECTIndex1, KSunECTIndex2, KSunECTIndex3, KSunECTIndex4, KSunECTIndex5, KSunECTIndex6})
    End Sub
    Private Sub YKKAPRows(ByVal Label As String, ByVal DOT() As Object, ByVal DCT() As Object, ByVal EOT() As Object, ByVal ECT() As Object)
        Dim n As Integer = TxtKazu(0, 3700)
        For e As Integer = 1 To Math.Min(n, 6)
            TxtRow(1, Label & e, 11, TxtD(3647 + 9 * (e - 1), 2), 27, TxtFld(HourOf(DOT(e - 1)(BCHG)), 9), 36, TxtFld(HourOf(DCT(e - 1)(BCHG)), 9), 45, TxtFld(HourOf(EOT(e - 1)(BCHG)), 9), 54, TxtFld(HourOf(ECT(e - 1)(BCHG)), 9))
        Next
    End Sub
End Module
