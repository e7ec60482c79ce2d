Partial Friend Class frmCheckYN
    Inherits System.Windows.Forms.Form

    ' type.txt writers for the header and for the parts that frmTiiki2 reads back (roof, walls,
    ' glass, ceilings, floors), the wet blocks and the film glass. File number 1 must be open for
    ' output. Each field is right-aligned to its width by RSet, as in the sibling writers, and a
    ' part row keeps the columns the old-file reader takes: name 1-10, part code 11-12, wall
    ' number 13-14, sun/shade 15-16, letter 17, then 9-wide values from column 18.

    '------------------------------------------------------------------ header and elements
    Public Sub Hozon()
        Dim i As Integer
        ' 概要 1: building 11-34, year 39-40 (Nen's last two digits), month 42-43, day 45-46, name 51-66.
        TatemonoCHG = RSet(Tatemono & "", 24)
        TukiCHG = TxtFld(Tuki, 2)
        NitiCHG = TxtFld(Niti, 2)
        NamaeCHG = RSet(Namae & "", 16)
        TxtRow(11, TatemonoCHG, 39, TxtFld(Strings.Right(Nen & "", 2), 2), 42, TukiCHG, 45, NitiCHG, 51, NamaeCHG)
        ' 概要 2: rooms 1-2, periods at 32/35, 38/41, 52/55 and 58/61; a winter period that
        ' crosses the year end is written 12/31 - 1/1 at 58-69 with its end at 71/74.
        SpaceKazuCHG = TxtFld(MaxRec1, 2)
        Tuki2BCHG = TxtFld(Tuki2, 2) : Niti2BCHG = TxtFld(Niti2, 2)
        Tuki3CHG = TxtFld(Tuki3, 2) : Niti3CHG = TxtFld(Niti3, 2)
        Tuki4BCHG = TxtFld(Tuki4, 2) : Niti4BCHG = TxtFld(Niti4, 2)
        Tuki5CHG = TxtFld(Tuki5, 2) : Niti5CHG = TxtFld(Niti5, 2)
        If Val(Nen5 & "") > Val(Nen4 & "") Then
            TxtRow(1, SpaceKazuCHG, 32, Tuki2BCHG, 35, Niti2BCHG, 38, Tuki3CHG, 41, Niti3CHG, 52, Tuki4BCHG, 55, Niti4BCHG, 58, "12", 61, "31", 65, " 1", 68, " 1", 71, Tuki5CHG, 74, Niti5CHG)
        Else
            TxtRow(1, SpaceKazuCHG, 32, Tuki2BCHG, 35, Niti2BCHG, 38, Tuki3CHG, 41, Niti3CHG, 52, Tuki4BCHG, 55, Niti4BCHG, 58, Tuki5CHG, 61, Niti5CHG)
        End If
        ' 概要 3: days 1-5, spare days 6-10, weather kind 11-12, display 13-14, flags 16-41.
        NisuCHG = TxtFld(Nisu, 5) : YobiNisuCHG = TxtFld(YobiNisu, 5)
        SyuruiCHG = TxtFld(Syurui, 2) : HyojiCHG = TxtFld(Hyoji, 2)
        Dim Chk() As Object = {Chk1A, Chk2A, Chk3A, Chk4A, Chk5A, Chk6A, Chk7A, Chk8A, Chk9A, Chk10A, Chk11A, Chk12A, Chk13A}
        Dim Flags As String = ""
        For i = 0 To 12
            Flags = Flags & IIf(Val(Chk(i) & "") = 0, "  ", " 1")
        Next
        TxtRow(1, NisuCHG, 6, YobiNisuCHG, 11, SyuruiCHG, 13, HyojiCHG, 16, Flags)
        ' Elements: a line with the line count (layers + 2) and the name, the layers two to a line
        ' (40 columns each: name, thickness in m, heat capacity, conductivity; the first one at
        ' column 41 after the conductance at 31), then the closing half-line with the type code
        ' in its last field (20 for A, the conductance for B, the C layer for C). A count of 0
        ' ends the list.
        If Not IsNothing(maxrec) Then
            For i = 1 To CInt(Val(maxrec & ""))
                HozonBuzai(i)
            Next
        End If
        PrintLine(1, TxtFld(0, 5))
    End Sub

    Private Sub HozonBuzai(ByVal i As Integer)
        Dim Layers As Integer = CInt(Val(PSD(1, i) & ""))
        Dim Halves As New List(Of String)
        Dim k As Integer
        PrintLine(1, TxtFld(Layers + 2, 5), TAB(11), TxtFld(PSD(2, i), 20))
        For k = 0 To Layers - 1
            Halves.Add(TxtFld(PSD(3 + 4 * k, i), 10) & TxtFld(Val(PSD(4 + 4 * k, i) & "") / 1000, 10) & TxtFld(PSD(5 + 4 * k, i), 10) & TxtFld(PSD(6 + 4 * k, i), 10))
        Next
        Select Case HType(i)
            Case "A"
                Halves.Add(Space(30) & TxtFld(20, 10))
            Case "B"
                Halves.Add(Space(30) & TxtFld(Netudentatu(i), 10))
            Case Else
                Halves.Add(TxtFld(Cname(i), 10) & TxtFld(Val(CAtusa(i) & "") / 1000, 10) & TxtFld(CNetuyoryo(i), 10) & TxtFld(CNetuden(i), 10))
        End Select
        ' The first half-line sits behind the conductance on the second line.
        Dim Line As String = Space(30) & TxtFld(Netudentatu(i), 10)
        For k = 0 To Halves.Count - 1
            Line = Line & Halves(k)
            If Line.Length >= 80 Then
                PrintLine(1, Line)
                Line = ""
            End If
        Next
        If Line <> "" Then PrintLine(1, Line)
    End Sub

    '------------------------------------------------------------------ parts read back by frmTiiki2
    ' Roof, wall: name, code, wall number, sun/shade, three values, one more at 45.
    Private Sub PartRow8(ByVal b As Integer, ByVal Code As Integer)
        TxtRow(1, TxtD(b, 10), 11, TxtFld(Code, 2), 13, TxtNum1(DataTable(b + 2, BCHG)), 15, TxtD(b + 3, 2), 18, TxtD(b + 4, 9), 27, TxtD(b + 5, 9), 36, TxtD(b + 6, 9), 45, TxtD(b + 7, 9))
    End Sub

    Public Sub Hozon2A() ' 屋根 50-145
        Dim n As Integer = TxtKazu(1066, 1086)
        For e As Integer = 1 To Math.Min(n, 12)
            PartRow8(TxtBase(e, 50, 12, 0, 8), 1)
        Next
    End Sub

    Public Sub Hozon3() ' 外壁 146-225, 1144-1159
        Dim n As Integer = TxtKazu(1067, 1087)
        For e As Integer = 1 To Math.Min(n, 12)
            PartRow8(TxtBase(e, 146, 10, 1144, 8), 2)
        Next
    End Sub

    Public Sub Hozon4() ' 薄い外壁 226-315, 1160-1177
        Dim n As Integer = TxtKazu(1068, 1088)
        Dim b As Integer
        For e As Integer = 1 To Math.Min(n, 12)
            b = TxtBase(e, 226, 10, 1160, 9)
            TxtRow(1, TxtD(b, 10), 11, TxtFld(3, 2), 15, TxtD(b + 3, 2), 18, TxtD(b + 4, 9), 27, TxtD(b + 5, 9), 36, TxtD(b + 6, 9), 45, TxtD(b + 7, 9), 72, TxtD(b + 8, 9))
        Next
    End Sub

    ' ガラス 316-403, 1178-1221: counts 1-8 here, 9-12 in Hozon5A.
    Public Sub Hozon5()
        GlassRows(1, 8)
    End Sub
    Public Sub Hozon5A()
        GlassRows(9, 12)
    End Sub
    Private Sub GlassRows(ByVal Lo As Integer, ByVal Hi As Integer)
        Dim n As Integer = TxtKazu(1069, 1089)
        Dim b As Integer
        If n < Lo Or n > Hi Then Exit Sub
        For e As Integer = 1 To n
            b = TxtBase(e, 316, 8, 1178, 11)
            TxtRow(1, TxtD(b, 10), 11, TxtFld(4, 2), 13, TxtNum1(DataTable(b + 2, BCHG)), 15, TxtD(b + 3, 2), 18, TxtD(b + 4, 9), 27, TxtD(b + 5, 9), 36, TxtD(b + 6, 9), 45, TxtD(b + 7, 9), 54, TxtD(b + 8, 9), 63, TxtD(b + 9, 9), 72, TxtD(b + 10, 9))
        Next
    End Sub

    ' Ceiling / floor: name, code (5/6, 7/8), wall number, the letter at 17 (10-15 as A-F), area.
    Private Sub PartRow5(ByVal b As Integer, ByVal Code As Integer)
        Dim Letter As String = DataTable(b + 3, BCHG) & ""
        If Val(Letter) >= 10 Then Letter = Chr(Asc("A") + CInt(Val(Letter)) - 10)
        If Val(DataTable(b + 1, BCHG) & "") = Code + 1 Then Code = Code + 1
        TxtRow(1, TxtD(b, 10), 11, TxtFld(Code, 2), 13, TxtNum1(DataTable(b + 2, BCHG)), 17, RSet(Letter, 1), 18, TxtD(b + 4, 9))
    End Sub

    Public Sub Hozon7() ' 天井 444-483, 1222-1241
        Dim n As Integer = TxtKazu(1071, 1091)
        For e As Integer = 1 To Math.Min(n, 12)
            PartRow5(TxtBase(e, 444, 8, 1222, 5), 5)
        Next
    End Sub

    Public Sub Hozon9() ' 床 524-563, 1242-1261
        Dim n As Integer = TxtKazu(1073, 1093)
        For e As Integer = 1 To Math.Min(n, 12)
            PartRow5(TxtBase(e, 524, 8, 1242, 5), 7)
        Next
    End Sub

    ' Occupants (count in 1101): Hozon17 writes 1-3, these 4-9 in the callers' order,
    ' TypeJintaiHozon 10-11 and TypeJintaiHozon2 12.
    Public Sub Hozon17C()
        JintaiRows(4, 6)
    End Sub
    Public Sub Hozon17B()
        JintaiRows(7, 9)
    End Sub

    ' Equipment (count in 1103): Hozon18 writes 1-3, these 4-9, TypeHozon18A2 10-12.
    Public Sub Hozon18C()
        KiguRows(4, 5)
    End Sub
    Public Sub Hozon18C2()
        KiguRows(6, 7)
    End Sub
    Public Sub Hozon18A()
        KiguRows(8, 9)
    End Sub

    '------------------------------------------------------------------ wet blocks (twelve entries each)
    ' Entry: name (10), code (2), list indexes (2 each, written 1-based), then 9-wide values,
    ' seven on the first line from column 18 and the rest on lines that start with 17 blanks, as
    ' Hozon20B writes the wet glass.
    Private Sub WetRows(ByVal Base1 As Integer, ByVal Stride As Integer, ByVal KazuRow As Integer, ByVal Lists As Integer, ByVal Lo As Integer, ByVal Hi As Integer)
        Dim n As Integer = TxtKazu(0, KazuRow)
        Dim b, k, Col As Integer
        Dim Line As String
        If n < Lo Or n > Hi Then Exit Sub
        For e As Integer = 1 To n
            b = Base1 + Stride * (e - 1)
            Line = TxtD(b, 10) & TxtD(b + 1, 2)
            For k = 0 To Lists - 1
                Line = Line & TxtNum1(DataTable(b + 2 + k, BCHG))
            Next
            Line = Line.PadRight(17)
            Col = 0
            For k = b + 2 + Lists To b + Stride - 1
                If Col = 7 Then
                    PrintLine(1, Line)
                    Line = Space(17)
                    Col = 0
                End If
                Line = Line & TxtD(k, 9)
                Col = Col + 1
            Next
            PrintLine(1, Line)
        Next
    End Sub

    Public Sub Hozon20() ' 濡れたガラス 1-8 (Hozon20B writes 12)
        WetRows(1344, 16, 1536, 2, 1, 8)
    End Sub
    Public Sub Hozon20A() ' 濡れたガラス 9-11
        WetRows(1344, 16, 1536, 2, 9, 11)
    End Sub
    Public Sub Hozon21() ' 濡れたテント 1-8
        WetRows(1537, 14, 1705, 1, 1, 8)
    End Sub
    Public Sub Hozon21A() ' 濡れたテント 9-12
        WetRows(1537, 14, 1705, 1, 9, 12)
    End Sub
    Public Sub Hozon22() ' 濡れた屋根 1-8
        WetRows(1706, 14, 1874, 2, 1, 8)
    End Sub
    Public Sub Hozon22A() ' 濡れた屋根 9-12
        WetRows(1706, 14, 1874, 2, 9, 12)
    End Sub
    Public Sub Hozon23() ' 濡れた外壁 1-8
        WetRows(1875, 14, 2043, 2, 1, 8)
    End Sub
    Public Sub Hozon23A() ' 濡れた外壁 9-12
        WetRows(1875, 14, 2043, 2, 9, 12)
    End Sub
    Public Sub Hozon24() ' 濡れた薄い外壁 1-8
        WetRows(2044, 13, 2200, 1, 1, 8)
    End Sub
    Public Sub Hozon24A() ' 濡れた薄い外壁 9-12
        WetRows(2044, 13, 2200, 1, 9, 12)
    End Sub
    Public Sub Hozon25() ' 外付けスクリーン付 外壁, 薄い外壁, ガラス, 換気
        WetRows(2210, 16, 2402, 2, 1, 12)
        WetRows(2403, 15, 2583, 1, 1, 12)
        WetRows(2584, 16, 2776, 2, 1, 12)
        WetRows(2777, 9, 2885, 0, 1, 12)
    End Sub
    Public Sub Hozon26() ' 外付け遮蔽物付 外壁, 薄い外壁, ガラス
        WetRows(2886, 15, 3066, 2, 1, 12)
        WetRows(3067, 14, 3235, 1, 1, 12)
        WetRows(3236, 17, 3440, 2, 1, 12)
    End Sub

    '------------------------------------------------------------------ film glass 3441-3644
    ' As HozonFilm2: first line offsets 0-6 and 13-16, second line offsets 7-12 from column 18.
    Private Sub FilmRows(ByVal Lo As Integer, ByVal Hi As Integer)
        Dim n As Integer = TxtKazu(0, 3645)
        Dim b As Integer
        If n < Lo Or n > Hi Then Exit Sub
        For e As Integer = 1 To n
            b = 3441 + 17 * (e - 1)
            TxtRow(1, TxtD(b, 10), 11, TxtD(b + 1, 2), 13, TxtNum1(DataTable(b + 2, BCHG)), 15, TxtNum1(DataTable(b + 3, BCHG)), 18, TxtD(b + 4, 9), 27, TxtD(b + 5, 9), 36, TxtD(b + 6, 9), 45, TxtD(b + 13, 9), 54, TxtD(b + 14, 9), 63, TxtD(b + 15, 9), 72, TxtD(b + 16, 9))
            TxtRow(1, Space(17), 18, TxtD(b + 7, 9), 27, TxtD(b + 8, 9), 36, TxtD(b + 9, 9), 45, TxtD(b + 10, 9), 54, TxtD(b + 11, 9), 63, TxtD(b + 12, 9))
        Next
    End Sub
    Public Sub HozonFilm() ' 1-8 (HozonFilm2 writes 9-10)
        FilmRows(1, 8)
    End Sub
    Public Sub HozonFilm3() ' 11-12
        FilmRows(11, 12)
    End Sub
End Class
