
''' <summary>
''' Checks チェック・保存 (frmCheckYN) and what it writes beside the program: the name checks, the
''' fixed-column building file type.txt, weather.txt built from a city's weather file, and the .Les
''' file. Most tests build data with NewBuilding, which runs ファイル 新規作成 and then writes OneRoom
''' straight into the module arrays. Many then add entries through a part editor for the room in
''' TargetRec1 and call Save, which returns the lines of type.txt. Each editor combo index is one
''' above the hour it writes. Lines carry a name right-aligned in columns 1–10, and some carry four
''' 9-column hour fields from column 45 or six 9-column start:end pairs from column 82.
''' </summary>
Public Class OutputTests
    Inherits ProgramTest
    ''' <summary>
    ''' Every file these tests write or read is under the program's own folder, so what one test
    ''' leaves there is seen by the next. That is why saves delete their type.txt first.
    ''' </summary>
    Private Shared ReadOnly Dir As String = My.Application.Info.DirectoryPath

    <Fact>
    Public Sub EmptyNameShowsNamePrompt()
        App.Forms.MDIForm1.Show()
        Dim f = App.Forms.frmCheckYN
        f.Show()
        f.TextBox1.Text = ""
        ' With an empty name, Command1 ends with frmGraphMenu1 shown; DoEvents first lets pending
        ' window messages run.
        f.Command1.PerformClick()
        Application.DoEvents()
        Assert.True(App.Forms.frmGraphMenu1.Visible)
    End Sub

    <Fact>
    Public Sub ExistingNameIsRefused()
        Directory.CreateDirectory(System.IO.Path.Combine(Dir, "type(建物データ）"))
        ' An empty H10type.txt is enough for the name H10 to count as taken, and TextBox1 is
        ' cleared after the refusal.
        File.WriteAllText(System.IO.Path.Combine(Dir, "type(建物データ）", "H10type.txt"), "")
        App.Forms.MDIForm1.Show()
        Dim f = App.Forms.frmCheckYN
        f.Show()
        f.TextBox1.Text = "H10"
        Using ui As New Ui()
            ui.Click("OK")
            f.Command1.PerformClick()
            Assert.Contains("上書き保存はできません", ui.Text)
        End Using
        Assert.Equal("", f.TextBox1.Text)
    End Sub

    ''' <summary>One room with a roof, a wall and glass, as frmSpace and the part editors store it, in Tokyo's standard year.</summary>
    Private Shared Sub OneRoom()
        Timei = "Tokyo" : Syurui = 1 : SyuruiA = 0 : Nen2 = 1997
        Tatemono = "TESTBLDG" : Namae = "YAMADA" : Nen = 1999 : NenC = Nothing : Tuki = 7 : Niti = 15 : Nisu = 30 : YobiNisu = 10
        maxrec = 1 : PSD(1, 1) = "1" : PSD(2, 1) = "RCWALL" : PSD(3, 1) = "CONCRETE" : PSD(4, 1) = "150" : PSD(5, 1) = "1.92" : PSD(6, 1) = "1.4" : HType(1) = "A"
        Max = 0 : MaxRec1 = 1
        ' v fills rows 1 to 11, the room header; index k goes to row k + 1.
        Dim v As Object() = {1, "1", "ROOM A", "50", "26", "28", "32", "50", "50", "50", "0"}
        For k As Integer = 0 To v.Length - 1 : Module1.DataTable(k + 1, 1) = v(k) : Next
        Module1.DataTable(1066, 1) = "1" : Module1.DataTable(1086, 1) = 1 ' roof
        v = {"ROOF1", "1", 0, 1, "50", "0", "0", "0.7"}
        ' Each part block is its name followed by its values in consecutive rows: the roof from
        ' row 50, the wall from 146 and the glass from 316.
        For k As Integer = 0 To 7 : Module1.DataTable(50 + k, 1) = v(k) : Next
        Module1.DataTable(1067, 1) = "1" : Module1.DataTable(1087, 1) = 1 ' wall
        v = {"WALL1", "2", 0, 0, "12", "90", "0", "0.8"}
        For k As Integer = 0 To 7 : Module1.DataTable(146 + k, 1) = v(k) : Next
        Module1.DataTable(1069, 1) = "1" : Module1.DataTable(1089, 1) = 1 ' glass
        v = {"GLASS1", "4", "0", "1", "4.5", "90", "0", "1", "2", "3", "4"}
        For k As Integer = 0 To 10 : Module1.DataTable(316 + k, 1) = v(k) : Next
    End Sub

    ''' <summary>A new building (ファイル 新規作成) of OneRoom and, for rooms 2 on, copies of it named ROOM B, ROOM C ….</summary>
    Private Shared Sub NewBuilding(rooms As Integer)
        App.Forms.MDIForm1.Show()
        App.Forms.MDIForm1.mnuFileItem_Click(App.Forms.MDIForm1.mnuFileItem(0), EventArgs.Empty) ' 新規作成: no data of an earlier test is left
        OneRoom()
        For n As Integer = 2 To rooms
            ' Only the header rows 1 to 11 are copied, so rooms 2 and on have no roof, wall or
            ' glass.
            For r As Integer = 1 To 11 : Module1.DataTable(r, n) = Module1.DataTable(r, 1) : Next
            ' Chr(64 + n) gives the room letter: n = 2 gives Chr(66), which is B.
            Module1.DataTable(1, n) = n : Module1.DataTable(3, n) = "ROOM " & Chr(64 + n)
        Next
        ' MaxRec1 is set after OneRoom, which sets it to 1.
        MaxRec1 = rooms
    End Sub

    ''' <summary>チェック・保存 under a new name, answering いいえ to the question that follows; the lines of its type.txt.</summary>
    Private Shared Function Save(name As String) As String()
        Dim type = System.IO.Path.Combine(Dir, "type(建物データ）", name & "type.txt")
        ' Deleting the old type.txt first keeps the name from being refused as taken, and makes
        ' sure the returned lines were written by this save.
        File.Delete(type)
        Dim f = App.Forms.frmCheckYN
        f.Show()
        f.TextBox1.Text = name
        Using ui As New Ui()
            ui.Click("いいえ", "No")
            f.Command1.PerformClick()
        End Using
        Return File.ReadAllLines(type)
    End Function

    ''' <summary>A part editor's data count typed in Text1, then its 入力終了 (Command1).</summary>
    Private Shared Sub Entered(f As Form, count As Integer)
        Box(f, "Text1").Text = CStr(count)
        CType(Box(f, "Command1"), Button).PerformClick()
        Application.DoEvents()
    End Sub

    Private Shared Function Box(f As Form, name As String) As Control
        ' Single throws unless exactly one control from Ui.All has this name.
        Return Ui.All(f).Single(Function(c) c.Name = name)
    End Function

    <Fact>
    Public Sub OneRoomIsWrittenReadBackAndGetsTokyoWeather()
        Dim type = System.IO.Path.Combine(Dir, "type(建物データ）", "H10Ttype.txt")
        File.Delete(type)
        NewBuilding(1)
        Dim f = App.Forms.frmCheckYN
        f.Show()
        f.TextBox1.Text = "H10T"
        Using ui As New Ui()
            ui.Click("いいえ", "No")
            f.Command1.PerformClick()
            Assert.DoesNotContain("まだ修正", ui.Text)
        End Using
        Dim lines = File.ReadAllLines(type)
        ' Mid counts from 1. Columns 11–34 hold the building name; columns 39–46 hold Nen's last
        ' two digits, then Tuki and Niti right-aligned in three columns each.
        Assert.Equal("TESTBLDG", Mid(lines(0), 11, 24).Trim())
        Assert.Equal("99  7 15", Mid(lines(0), 39, 8))
        ' Part finds the single line whose first 10 columns are the name right-aligned.
        Dim Part = Function(name As String) lines.Single(Function(l) l.StartsWith(name.PadLeft(10)))
        ' In all three part lines the number after the kind is 1, although OneRoom stored 0 in
        ' that row. The read-back checks below still find 0.
        Assert.Equal("     ROOF1 1 1 1        50        0        0      0.7", Part("ROOF1"))
        Assert.Equal("     WALL1 2 1 0        12       90        0      0.8", Part("WALL1"))
        Assert.Equal("    GLASS1 4 1 1       4.5       90        0        1        2        3        4", Part("GLASS1"))
        ' No MADO, DOYO or NITI lines are written while no windows have been entered.
        Assert.DoesNotContain(lines, Function(l) l.StartsWith("MADO") Or l.StartsWith("DOYO") Or l.StartsWith("NITI"))
        Dim weather = File.ReadAllLines(System.IO.Path.Combine(Dir, "weather.txt"))
        Assert.StartsWith("SYNTHETIC TEST DATA", weather(0))
        ' 1 + 365 × 7 = 2556 lines: one heading line, then seven lines per day.
        Assert.Equal(1 + 365 * 7, weather.Length) ' 1997: 1 January to 31 December, 7 items a day
        ' Select's index i numbers the data lines from 0, so line i must end in i Mod 7 + 1: the
        ' items cycle 1 to 7 each day.
        Assert.True(weather.Skip(1).Select(Function(l, i) Right(l, 1) = CStr(i Mod 7 + 1)).All(Function(x) x))
        Assert.Equal("1231", Mid(weather.Last(), 75, 4))
        Assert.True(File.Exists(System.IO.Path.Combine(Dir, "中間ファイル(LESassistファイル）", "H10Ttype.Les")))

        ' The written type.txt is then imported through frmTiiki2 with Option17 ticked, and every
        ' stored field must come back.
        oldfilechange.Filename2 = type
        Dim t = App.Forms.frmTiiki2
        t.Show()
        t.Option17.Checked = True
        Using ui As New Ui()
            t.Command1.PerformClick()
            Assert.Equal("", ui.Text)
        End Using
        ' Appending "" turns Nothing into a String so that Trim and Val can read empty cells.
        Assert.Equal({"TESTBLDG1999", "RCWALL", "ROOM A", "ROOF1", "WALL1", "GLASS1"}, {Tatemono & Nen, PSD(2, 1), Module1.DataTable(3, 1), Module1.DataTable(50, 1), Module1.DataTable(146, 1), Module1.DataTable(316, 1)}.Select(Function(x) Trim(x & "")))
        Assert.Equal({1.0, 150, 1.92, 1.4, 50}, {PSD(1, 1), PSD(4, 1), PSD(5, 1), PSD(6, 1), Module1.DataTable(4, 1)}.Select(Function(x) Val(x & "")))
        ' back(r0, n) reads rows r0 to r0 + n − 1 of room 1 as numbers; back(51, 7) covers the
        ' roof's seven values after its name in row 50.
        Dim back = Function(r0 As Integer, n As Integer) Enumerable.Range(r0, n).Select(Function(r) Val(Module1.DataTable(r, 1) & "")).ToArray()
        Assert.Equal({1.0, 0, 1, 50, 0, 0, 0.7}, back(51, 7))
        Assert.Equal({2.0, 0, 0, 12, 90, 0, 0.8}, back(147, 7))
        Assert.Equal({4.0, 0, 1, 4.5, 90, 0, 1, 2, 3, 4}, back(317, 10))
        Assert.Equal({1.0, 1, 1, 1, 1, 1}, {1066, 1086, 1067, 1087, 1069, 1089}.Select(Function(r) Val(Module1.DataTable(r, 1) & "")))
    End Sub

    <Fact>
    Public Sub WindowsEnteredInTheRoomGetTheirRows()
        NewBuilding(1)
        Kaikobu.Kmaxrec = 1 : Kaikobu.KPSD(1, 1) = "南窓"
        TargetRec1 = 1
        App.Forms.frmKaiko = Nothing
        Dim k = App.Forms.frmKaiko
        k.Show()
        k.Text1.Text = "2"
        ' w.h goes to cboSatOpenTime and w.h + 1 to cboSunOpenTime: 9 and 10 for the first window,
        ' 4 and 5 for the second.
        For Each w In {New With {.i = 0, .n = "1", .a = "3.24", .d = "180", .h = 9}, New With {.i = 1, .n = "2", .a = "1.62", .d = "90", .h = 4}}
            k.cmbKaiko(w.i).SelectedIndex = 0
            k.txt2(w.i).Text = w.n : k.txt6(w.i).Text = w.a : k.txt7(w.i).Text = w.d
            k.cboSatOpenTime(w.i).SelectedIndex = w.h : k.cboSunOpenTime(w.i).SelectedIndex = w.h + 1
        Next
        ' Only the first window gets a shade and weekday open and close hours.
        k.cboKage(0).SelectedIndex = 0 : k.cboDayOpenTime(0).SelectedIndex = 9 : k.cboEndCloseTime(0).SelectedIndex = 19
        k.Command1.PerformClick()
        Application.DoEvents()
        Dim lines = Save("WIN2")
        Dim rows = lines.Where(Function(l) l.StartsWith("MADO") Or l.StartsWith("DOYO") Or l.StartsWith("NITI")).ToArray()
        Assert.Contains(lines, Function(l) l.StartsWith("    GLASS1 4")) ' the count is not kept in glass 1's name
        Assert.Equal({"MADO1", "MADO2", "DOYO1", "DOYO2", "NITI1", "NITI2"}, rows.Select(Function(l) Left(l, 5)))
        ' Columns 11–16 hold the window number, 1, and the shade index, which is -1 for the second
        ' window since its shade was never picked. From column 27 come the typed area and
        ' direction, then hour 8 from index 9 and hour 18 from index 19; both are blank for the
        ' second window.
        Assert.Equal({" 1 1 0     3.24      180        8                         18", " 2 1-1     1.62       90                                    "}, rows.Take(2).Select(Function(l) Mid(l, 11, 6) & Mid(l, 27, 54)))
        ' DOYO rows carry the Saturday hour and NITI rows the Sunday hour: 8 and 3 from indexes 9
        ' and 4, then 9 and 4 from indexes 10 and 5.
        Assert.Equal({" 1        8", " 2        3", " 1        9", " 2        4"}, rows.Skip(2).Select(Function(l) Mid(l, 11, 2) & Mid(l, 27, 9)))
    End Sub

    <Fact>
    Public Sub GlassAndFilmGlassHoursGetTheirColumns()
        NewBuilding(1)
        TargetRec1 = 1
        App.Forms.frmGlass = Nothing
        Dim g = App.Forms.frmGlass
        g.Show()
        g.Text1.Text = "2" : g.txt1(0).Text = "GLA1" : g.txt1(1).Text = "GLA2"
        g.cboDayOpenTime(0).SelectedIndex = 9 : g.cboDayCloseTime(0).SelectedIndex = 19 : g.cboEndOpenTime(0).SelectedIndex = 10 : g.cboEndCloseTime(0).SelectedIndex = 13
        g.Command1.PerformClick()
        App.Forms.frmFilmGlass = Nothing
        Dim m = App.Forms.frmFilmGlass
        m.Show()
        m.txtKazu.Text = "2" : m.txt1(0).Text = "FILM1" : m.txt1(1).Text = "FILM2"
        m.cboHeijituOpen(1).SelectedIndex = 8 : m.cboHeijituClose(1).SelectedIndex = 18 : m.cboSyumatuOpen(1).SelectedIndex = 11 : m.cboSyumatuClose(1).SelectedIndex = 15
        m.Command1.PerformClick()
        Application.DoEvents()
        Dim lines = Save("GLH2")
        ' PadRight(80) keeps a line whose trailing blanks were not written long enough for Mid to
        ' return all 36 columns.
        Dim Hours = Function(name As String) Mid(lines.Single(Function(l) l.StartsWith(name.PadLeft(10))).PadRight(80), 45, 36)
        ' Only GLA1 and FILM2 got hours, each one below its index: 9, 19, 10, 13 give 8 18 9 12,
        ' and 8, 18, 11, 15 give 7 17 10 14.
        Assert.Equal({"        8       18        9       12", Space(36), Space(36), "        7       17       10       14"}, {"GLA1", "GLA2", "FILM1", "FILM2"}.Select(Hours))
    End Sub

    <Fact>
    Public Sub DraughtHoursPickedInTheEditorsReachTheirColumns()
        NewBuilding(1)
        TargetRec1 = 1
        ' The twelve names run DayStart, DayEnd, EndStart, EndEnd, then the SatDay, SatEnd, SunDay
        ' and SunEnd pairs, which is the order the hour columns are expected in.
        Dim lists = {"Day", "End", "SatDay", "SatEnd", "SunDay", "SunEnd"}.SelectMany(Function(d) {d & "Start", d & "End"}).ToArray()
        ' Entry 1 gets hours first + 0 .. first + 11 in the order of the lists, entry 2 none.
        For Each ed In {New With {.f = CType(App.Forms.frmSukima2, Form), .first = 1}, New With {.f = CType(App.Forms.frmKagu, Form), .first = 12}}
            ed.f.Show()
            For k As Integer = 0 To 11
                ' Index first + k + 1 stands for hour first + k, and the combo ending in _0
                ' belongs to entry 1.
                CType(Box(ed.f, "_cboSK" & lists(k) & "Time_0"), ComboBox).SelectedIndex = ed.first + k + 1
            Next
            Entered(ed.f, 2)
        Next
        Dim lines = Save("SKH2")
        ' A row with hours has its first colon at column 88, which is column 82 plus 6 within the
        ' first 9-column field. Mid(l, 82) keeps all six fields.
        Dim rows = lines.Where(Function(l) Mid(l, 88, 1) = ":").Select(Function(l) Mid(l, 82)).ToArray()
        ' hours(1) is "     1: 2     3: 4 …    11:12": each field is start:end with two-column
        ' hours, right-aligned in 9 columns.
        Dim hours = Function(first As Integer) String.Concat(Enumerable.Range(0, 6).Select(Function(j) RSet(CStr(first + 2 * j).PadLeft(2) & ":" & CStr(first + 2 * j + 1).PadLeft(2), 9)))
        Dim none = String.Concat(Enumerable.Repeat(RSet("  :  ", 9), 6))
        ' Rows come in entry order: frmSukima2's two entries, then frmKagu's two; hours(12) starts
        ' at 12:13.
        Assert.Equal({hours(1), none, hours(12), none}, rows)
    End Sub

    <Fact>
    Public Sub RoomToRoomAirAndDraughtsAreWrittenOnceUnderTheirNamesInTheirRoom()
        NewBuilding(3)
        ' Room 1: draughts SA1-SA8 beside room-to-room air RA1, RA2; room 2: SB1 beside RB1-RB8; room 3: SC1-SC9 beside RC1-RC10.
        Dim expected As New List(Of String)
        ' TargetRec1 selects the room before each editor is shown, and each editor's Text1 count
        ' equals the number of names typed.
        For Each room In {New With {.rec = 1, .ends = "A", .gaps = 8, .air = 2}, New With {.rec = 2, .ends = "B", .gaps = 1, .air = 8}, New With {.rec = 3, .ends = "C", .gaps = 9, .air = 10}}
            TargetRec1 = room.rec
            For Each ed In {New With {.f = CType(App.Forms.frmSukima2, Form), .name = "S", .n = room.gaps}, New With {.f = CType(App.Forms.frmKagu, Form), .name = "R", .n = room.air}}
                ed.f.Show()
                For k As Integer = 1 To ed.n
                    Box(ed.f, "_txt1_" & (k - 1)).Text = ed.name & room.ends & k
                    expected.Add(ed.name & room.ends & k)
                Next
                Entered(ed.f, ed.n)
            Next
        Next
        Dim lines = Save("RAIR")
        ' Like matches names such as SA1 or RC10: S or R, a room letter, a digit, then anything.
        Dim rows = lines.Where(Function(l) Trim(Left(l, 10)) Like "[SR][ABC]#*").ToList()
        ' expected is in entry order, so the file must list each room's draughts before its
        ' room-to-room air, room by room, with each name once.
        Assert.Equal(expected, rows.Select(Function(l) Trim(Left(l, 10))).ToList())
        Assert.All(rows, Sub(l) Assert.Equal(":", Mid(l, 88, 1))) ' each row keeps its hours on its own line
    End Sub

    <Fact>
    Public Sub EquipmentAndOutdoorAirHoursReachTheirRowsInTheirRoom()
        NewBuilding(2)
        Dim hours = {9, 18, 10, 17, 11, 16, 12, 15, 13, 14, 2, 25} ' 8:17 9:16 10:15 11:14 12:13 1:24
        TargetRec1 = 1
        App.Forms.frmKigu = Nothing
        Dim k = App.Forms.frmKigu
        k.Show()
        k.Text1.Text = "2"
        k.txt1(0).Text = "KIGU1" : k.txt2(0).Text = "18" : k.txt1(1).Text = "KIGU2" : k.txt2(1).Text = "18"
        Dim kc = {k.cboKDayStartTime, k.cboKDayEndTime, k.cboKEndStartTime, k.cboKEndEndTime, k.cboKSatDayStartTime, k.cboKSatDayEndTime, k.cboKSatEndStartTime, k.cboKSatEndEndTime, k.cboKSunDayStartTime, k.cboKSunDayEndTime, k.cboKSunEndStartTime, k.cboKSunEndEndTime}
        ' kc(i) is a control array and element 0 is the first equipment entry, so KIGU2 gets no
        ' hours.
        For i As Integer = 0 To 11 : kc(i)(0).SelectedIndex = hours(i) : Next
        k.Command1.PerformClick()
        App.Forms.frmGaiki = Nothing
        Dim g = App.Forms.frmGaiki
        g.Show()
        g.Text1.Text = "1" : g.txt1(0).Text = "GAIKI1" : g.txt2(0).Text = "19"
        Dim gc = {g.cboGDayStartTime, g.cboGDayEndTime, g.cboGEndStartTime, g.cboGEndEndTime, g.cboGSatDayStartTime, g.cboGSatDayEndTime, g.cboGSatEndStartTime, g.cboGSatEndEndTime, g.cboGSunDayStartTime, g.cboGSunDayEndTime, g.cboGSunEndStartTime, g.cboGSunEndEndTime}
        ' frmGaiki's first-entry combos are single controls; the set named with a trailing 2
        ' belongs to the second entry.
        For i As Integer = 0 To 11 : gc(i).SelectedIndex = hours(i) : Next
        g.Command1.PerformClick()
        TargetRec1 = 2 ' second room: two outdoor-air entries, hours in the second only
        App.Forms.frmGaiki = Nothing
        g = App.Forms.frmGaiki
        g.Show()
        g.Text1.Text = "2" : g.txt1(0).Text = "GAIKI2A" : g.txt2(0).Text = "19" : g._txt1_1.Text = "GAIKI2B" : g._txt2_1.Text = "19"
        gc = {g.cboGDayStartTime2, g.cboGDayEndTime2, g.cboGEndStartTime2, g.cboGEndEndTime2, g.cboGSatDayStartTime2, g.cboGSatDayEndTime2, g.cboGSatEndStartTime2, g.cboGSatEndEndTime2, g.cboGSunDayStartTime2, g.cboGSunDayEndTime2, g.cboGSunEndStartTime2, g.cboGSunEndEndTime2}
        For i As Integer = 0 To 11 : gc(i).SelectedIndex = hours(i) : Next
        g.Command1.PerformClick()
        Application.DoEvents()
        Dim lines = Save("KGH2")
        Dim rows = lines.Where(Function(l) Mid(l, 88, 1) = ":").ToArray() ' every row with hour columns
        ' The first 12 columns, trimmed, give the name run together with the value typed in txt2;
        ' for example KIGU1 and 18 read as KIGU118.
        Assert.Equal({"KIGU118", "KIGU218", "GAIKI119", "GAIKI2A19", "GAIKI2B19"}, rows.Select(Function(l) Left(l, 12).Trim()))
        Dim set1 = "     8:17     9:16    10:15    11:14    12:13     1:24"
        Dim none = String.Concat(Enumerable.Repeat("      :  ", 6))
        Assert.Equal({set1, none, set1, none, set1}, rows.Select(Function(l) Mid(l, 82, 54)))
        ' Room 1's outdoor-air row comes before the line naming ROOM B, and room 2's rows come
        ' after it.
        Assert.True(Array.IndexOf(lines, rows(2)) < Array.FindIndex(lines, Function(l) l.Contains("ROOM B")))
        Assert.True(Array.FindIndex(lines, Function(l) l.Contains("ROOM B")) < Array.IndexOf(lines, rows(3)))
    End Sub

    <Fact>
    Public Sub LightingAndOccupantHoursGetTheirColumns()
        NewBuilding(1)
        TargetRec1 = 1
        Dim s = App.Forms.frmShomei
        s.Show()
        s.Text1.Text = "2"
        For i As Integer = 0 To 1
            s.txt1(i).Text = "LIGHT" & i + 1 : s.txt2(i).Text = "1" : s.cboShomei(i).SelectedIndex = 0 : s.txt5(i).Text = "20"
        Next
        s.cboSHDayOnTime(1).SelectedIndex = 9 : s.cboSHDayOffTime(1).SelectedIndex = 23 : s.cboSHEndOnTime(1).SelectedIndex = 10 : s.cboSHEndOffTime(1).SelectedIndex = 22 ' hours 8, 22, 9, 21
        s.Command1.PerformClick()
        Dim j = App.Forms.frmJintai1
        j.Show()
        j.Text1.Text = "2"
        For i As Integer = 0 To 1
            j.txt1(i).Text = "PEOPLE" & i + 1 : j.txt2(i).Text = "1" : j.txt5(i).Text = "0.2" : j.txt6(i).Text = "60" : j.txt7(i).Text = "50"
        Next
        Dim h = 1
        ' The in/out pairs are written in this list's order, which the PEOPLE2 check below depends
        ' on.
        For Each c In {j.cboJDayInTime, j.cboJDayOutTime, j.cboJEndInTime, j.cboJEndOutTime, j.cboJSatInTime, j.cboJSatOutTime, j.cboJSunInTime, j.cboJSunOutTime, j.cboJSatEndInTime, j.cboJSatEndOutTime, j.cboJSunEndInTime, j.cboJSunEndOutTime}
            c(1).SelectedIndex = h + 1 : h = h + 2 ' hours 1, 3, 5 ... 23
        Next
        j.Command1.PerformClick()
        Application.DoEvents()
        Module1.DataTable(1081, 1) = "1" : Module1.DataTable(1082, 1) = "1" ' the hub's OK marks both parts entered
        Dim lines = Save("JTH2")
        Dim Part = Function(name As String) lines.Single(Function(l) l.StartsWith(name.PadLeft(10)))
        ' LIGHT1 had no hours picked, so its four hour fields are blank.
        Assert.Equal(Space(36), Mid(Part("LIGHT1"), 45, 36))
        Assert.Equal("        8       22        9       21", Mid(Part("LIGHT2"), 45, 36))
        Assert.Equal(String.Concat(Enumerable.Repeat("      :  ", 6)), Mid(Part("PEOPLE1"), 82, 54))
        Assert.Equal("     1: 3     5: 7     9:11    13:15    17:19    21:23", Mid(Part("PEOPLE2"), 82, 54))
    End Sub

    <Fact>
    Public Sub LeapYearWeatherGets29FebruaryOnlyFromItsOwnYearsFile()
        ' 各年 (Syurui 2) with Nen2 2000 reads Tokyo's 2012 file (2000 + 12), which holds 366 days.
        Dim year = System.IO.Path.Combine(Dir, "東京", "TOKYO2012.txt")
        Directory.CreateDirectory(System.IO.Path.GetDirectoryName(year))
        ' Counting days from the first day of a leap year makes the 60th day (index 59) the one a
        ' 365-day year lacks. Each day gets its MMdd label.
        Dim days = Enumerable.Range(0, 366).Select(Function(d) New Date(2012, 1, 1).AddDays(d).ToString("MMdd"))
        File.WriteAllLines(year, {"TOKYO 2012"}.Concat(days.SelectMany(Function(d) Enumerable.Range(1, 7).Select(Function(i) d & i))))
        ' 標準年 (Syurui 1) files hold 365 days, whatever the year.
        For Each run In {New With {.syurui = 2, .nen2 = 2000, .days = 366}, New With {.syurui = 1, .nen2 = 2008, .days = 365}}
            NewBuilding(1)
            Syurui = run.syurui : Nen2 = run.nen2
            Save("LEAP")
            Dim weather = File.ReadAllLines(System.IO.Path.Combine(Dir, "weather.txt"))
            ' Nen2 2000 gives 1 + 366 × 7 = 2563 lines from the yearly file. The standard-year run
            ' gives 1 + 365 × 7 = 2556, even though 2008 is a leap year.
            Assert.Equal(1 + run.days * 7, weather.Length)
            Assert.DoesNotContain("", weather)
            ' weather(1 + 59 × 7), which is weather(414), is the first item of the 60th day; the
            ' last line is day 366, item 7.
            If run.syurui = 2 Then Assert.Equal({"02291", "12317"}, {weather(1 + 59 * 7), weather.Last()})
        Next
        File.Delete(year)
    End Sub

    <Fact>
    Public Sub SixthOfTwelveOccupantsKeepsItsLeavingHour()
        NewBuilding(1)
        TargetRec1 = 1
        Dim j = App.Forms.frmJintai1
        j.Show()
        j.Text1.Text = "12"
        ' Twelve entries are named, but only the sixth (index 5) gets hours.
        For i As Integer = 0 To 11 : j.txt1(i).Text = "PEOPLE" & i + 1 : j.txt2(i).Text = "1" : Next
        j.cboJDayInTime(5).SelectedIndex = 9 : j.cboJDayOutTime(5).SelectedIndex = 19 ' hours 8 and 18
        j.Command1.PerformClick()
        Application.DoEvents()
        Module1.DataTable(1082, 1) = "1"
        Dim lines = Save("JT12")
        ' Mid(…, 82, 9) is the first pair, where indexes 9 and 19 give 8:18.
        Assert.Equal("     8:18", Mid(lines.Single(Function(l) l.StartsWith("PEOPLE6".PadLeft(10))), 82, 9))
    End Sub

    <Fact>
    Public Sub OpeningOfTypeThreeTakesSixLinesLikeTheOthers()
        NewBuilding(1)
        ' Record 1 is type 3 with field 108 set to END1, and record 2 is type 1.
        Kaikobu.Kmaxrec = 2 : Kaikobu.KPSD(2, 1) = "3" : Kaikobu.KPSD(108, 1) = "END1" : Kaikobu.KPSD(2, 2) = "1"
        Dim lines = Save("KAI3")
        Dim first = Array.FindIndex(lines, Function(l) l.StartsWith("  KAIKOBU1"))
        ' Record 1 spans lines first to first + 5 with END1 on its last line, so record 2 starts
        ' six lines on.
        Assert.Equal("      END1", Left(lines(first + 5), 10))
        Assert.Equal("  KAIKOBU2", Left(lines(first + 6), 10))
    End Sub

    ''' <summary>A weather file beside the program: a first line of its own, then the first days of Tokyo's file.</summary>
    Private Shared Function WeatherFile(name As String, first As String, days As Integer) As String
        ' Writes under weatherdata, copying days × 7 data lines from Tokyo's standard file after
        ' its own first line; that Tokyo file must already exist there.
        Dim path = System.IO.Path.Combine(Dir, "weatherdata", name)
        Directory.CreateDirectory(System.IO.Path.GetDirectoryName(path))
        Dim tokyo = File.ReadAllLines(System.IO.Path.Combine(Dir, "weatherdata", "東京", "TOKYOstandard2010.txt"))
        File.WriteAllLines(path, {first}.Concat(tokyo.Skip(1).Take(days * 7)))
        Return path
    End Function

    <Fact>
    Public Sub FukuokasNineteenNinetyYearIsReadFromTheWeatherFolder()
        NewBuilding(1)
        Timei = "fukuoka" : ElseSyuruiA = 2
        ' The first line differs from Tokyo's, so the first line of weather.txt shows which file
        ' Save read.
        Dim path = WeatherFile(System.IO.Path.Combine("福岡", "FUKUOKAstandrd1990.txt"), "FUKUOKA standard 1990", 365)
        Try
            Save("FUK2")
        Finally
            ' The file is deleted in Finally, even when Save throws.
            File.Delete(path)
        End Try
        Assert.Equal("FUKUOKA standard 1990", File.ReadAllLines(System.IO.Path.Combine(Dir, "weather.txt"))(0))
    End Sub

    <Fact>
    Public Sub WeatherFileThatEndsEarlyLeavesTheNextSaveWorking()
        NewBuilding(1)
        Timei = "Oita" : ElseSyuruiA = 0
        ' With only 10 days of data, Save must report まだ修正.
        Dim path = WeatherFile("OITAHYOJYUN2000", "OITA standard 2000", 10)
        File.Delete(System.IO.Path.Combine(Dir, "type(建物データ）", "OITAtype.txt"))
        Dim f = App.Forms.frmCheckYN
        f.Show()
        f.TextBox1.Text = "OITA"
        Try
            Using ui As New Ui()
                ui.Click("いいえ", "No") ' stay on this form
                f.Command1.PerformClick()
                Assert.Contains("まだ修正", ui.Text)
            End Using
        Finally
            File.Delete(path)
        End Try
        Timei = "Tokyo"
        ' A Tokyo save right after must give the full 2556 lines, so nothing from the failed Oita
        ' run is left over.
        Save("OITA2")
        Assert.Equal(1 + 365 * 7, File.ReadAllLines(System.IO.Path.Combine(Dir, "weather.txt")).Length)
    End Sub

    <Fact>
    Public Sub ShadeReportNamesTheShadeFieldThatDiffers()
        ' The five values go into an Object array and are put back in Finally, since other tests
        ' read this module state.
        Dim was = {MaxH, Max, KageH(3, 1), Kage(3, 1), HGH(1)}
        ' Only the shade field in row 3 differs (1 against 2), and HGH(1) is made equal to HG(1).
        MaxH = 1 : Max = 1 : KageH(3, 1) = "1" : Kage(3, 1) = "2" : HGH(1) = HG(1)
        Try
            KageHikaku()
        Finally
            MaxH = was(0) : Max = was(1) : KageH(3, 1) = was(2) : Kage(3, 1) = was(3) : HGH(1) = was(4)
        End Try
        Dim lines = File.ReadAllLines(System.IO.Path.Combine(Dir, "KageHikaku"))
        ' KageHikaku writes its report to the file KageHikaku, and the trimmed line L-1：1→2 names
        ' the field with the values 1 and 2.
        Assert.Contains("L-1：1→2", lines.Select(Function(l) Trim(l)))
        ' No line may mention 層.
        Assert.DoesNotContain(lines, Function(l) l.Contains("層"))
    End Sub
End Class
