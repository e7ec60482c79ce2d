Partial Module HikakuModule
    ' Change report for one item SpaceK of room SpaceM, in the form of SELECT21 / SELECT2A / SELECT3:
    ' a room line and a heading the first time, then one line per entry: 削除, 追加 or old → new.
    ' Each entry is a block of DataTable rows (name at the base, values at the listed offsets).
    Public Sub SELECT1() ' 屋根
        HikakuBlock(SpaceYane, "屋根", Blocks(50, 8, 12, 0, 0), 8, New Integer() {4, 5, 6, 7})
    End Sub
    Public Sub SELECT1A() ' 薄い外壁
        HikakuBlock(SpaceUGaiheki, "薄い外壁", Blocks(226, 9, 10, 1160, 2), 9, New Integer() {4, 5, 6, 7, 8})
    End Sub
    Public Sub SELECT1B() ' ガラス
        HikakuBlock(SpaceGlass, "ガラス", Blocks(316, 11, 8, 1178, 4), 11, New Integer() {4, 5, 6})
    End Sub
    Public Sub SELECT2() ' 外壁
        HikakuBlock(SpaceGaiheki, "外壁", Blocks(146, 8, 10, 1144, 2), 8, New Integer() {4, 5, 6, 7})
    End Sub
    Public Sub SELECT2B() ' 土間床
        HikakuBlock(SpaceDomayuka, "土間床", Blocks(564, 4, 4, 0, 0), 4, New Integer() {3})
    End Sub
    Public Sub SELECT31() ' 間仕切り
        HikakuBlock(SpaceMajikiri, "間仕切り", Blocks(600, 5, 4, 1104, 8), 5, New Integer() {3, 4})
    End Sub
    Public Sub SELECT32() ' 隙間風
        HikakuBlock(SpaceSukima2, "隙間風", Blocks(680, 8, 6, 0, 0), 8, New Integer() {2, 3})
    End Sub
    Public Sub SELECT3A() ' 照明
        HikakuBlock(SpaceShomei, "照明", Blocks(731, 8, 8, 0, 0), 8, New Integer() {3})
    End Sub
    Public Sub SELECT3B() ' 人体・器具
        HikakuBlock(SpaceJintai, "人体", Blocks(795, 7, 12, 0, 0), 7, New Integer() {2, 3, 4})
        HikakuBlock(SpaceKigu, "器具", Blocks(963, 8, 12, 0, 0), 8, New Integer() {2, 3})
    End Sub

    ' Entry bases: n1 entries from base1 by step, then n2 entries from base2 by the same step.
    Private Function Blocks(ByVal base1 As Integer, ByVal stp As Integer, ByVal n1 As Integer, ByVal base2 As Integer, ByVal n2 As Integer) As Integer()
        Dim b As New List(Of Integer)
        For i As Integer = 0 To n1 - 1 : b.Add(base1 + stp * i) : Next
        For i As Integer = 0 To n2 - 1 : b.Add(base2 + stp * i) : Next
        Return b.ToArray()
    End Function

    Private Sub HikakuBlock(ByRef Count As Short, ByVal Title As String, ByVal Bases() As Integer, ByVal Size As Integer, ByVal Ofs() As Integer)
        Const Maru As String = "①②③④⑤⑥⑦⑧⑨⑩⑪⑫"
        For n As Integer = 0 To Bases.Length - 1
            Dim b As Integer = Bases(n)
            If SpaceK >= b And SpaceK < b + Size Then
                Dim OldText As String = Title & "名称：" & DataTableH(b, SpaceM)
                Dim NewText As String = Title & "名称：" & DataTable(b, SpaceM)
                For Each o As Integer In Ofs
                    OldText = OldText & " " & DataTableH(b + o, SpaceM)
                    NewText = NewText & " " & DataTable(b + o, SpaceM)
                Next
                If Count = 0 Then
                    If SpaceNumber = 0 Then PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
                    PrintLine(1, TAB(8), Title & "データ")
                End If
                If DataTable(SpaceK, SpaceM) = "" Then
                    PrintLine(1, TAB(12), Mid(Maru, n + 1, 1) & "  " & OldText & "を削除 ")
                ElseIf DataTableH(SpaceK, SpaceM) = "" Then
                    PrintLine(1, TAB(12), Mid(Maru, n + 1, 1) & "  " & NewText & "を追加 ")
                Else
                    PrintLine(1, TAB(12), Mid(Maru, n + 1, 1) & "  " & OldText & " → " & NewText)
                End If
                SpaceK = b + Size - 1
                Count = Count + 1
                Exit Sub
            End If
        Next
    End Sub
End Module
