
Public Class OutputTests
    Inherits ProgramTest
    Private Shared ReadOnly Dir As String = My.Application.Info.DirectoryPath

    <Fact>
    Public Sub EmptyNameShowsNamePrompt()
        App.Forms.MDIForm1.Show()
        Dim f = App.Forms.frmCheckYN
        f.Show()
        f.TextBox1.Text = ""
        f.Command1.PerformClick()
        Application.DoEvents()
        Assert.True(App.Forms.frmGraphMenu1.Visible)
    End Sub

    <Fact>
    Public Sub ExistingNameIsRefused()
        Directory.CreateDirectory(System.IO.Path.Combine(Dir, "type(建物データ）"))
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
        Dim v As Object() = {1, "1", "ROOM A", "50", "26", "28", "32", "50", "50", "50", "0"}
        For k As Integer = 0 To v.Length - 1 : Module1.DataTable(k + 1, 1) = v(k) : Next
        Module1.DataTable(1066, 1) = "1" : Module1.DataTable(1086, 1) = 1 ' roof
        v = {"ROOF1", "1", 0, 1, "50", "0", "0", "0.7"}
        For k As Integer = 0 To 7 : Module1.DataTable(50 + k, 1) = v(k) : Next
        Module1.DataTable(1067, 1) = "1" : Module1.DataTable(1087, 1) = 1 ' wall
        v = {"WALL1", "2", 0, 0, "12", "90", "0", "0.8"}
        For k As Integer = 0 To 7 : Module1.DataTable(146 + k, 1) = v(k) : Next
        Module1.DataTable(1069, 1) = "1" : Module1.DataTable(1089, 1) = 1 ' glass
        v = {"GLASS1", "4", "0", "1", "4.5", "90", "0", "1", "2", "3", "4"}
        For k As Integer = 0 To 10 : Module1.DataTable(316 + k, 1) = v(k) : Next
    End Sub

    <Fact>
    Public Sub OneRoomIsWrittenReadBackAndGetsTokyoWeather()
        Dim type = System.IO.Path.Combine(Dir, "type(建物データ）", "H10Ttype.txt")
        File.Delete(type)
        App.Forms.MDIForm1.Show()
        App.Forms.MDIForm1.mnuFileItem_Click(App.Forms.MDIForm1.mnuFileItem(0), EventArgs.Empty) ' 新規作成: no data of an earlier test is left
        OneRoom()
        Dim f = App.Forms.frmCheckYN
        f.Show()
        f.TextBox1.Text = "H10T"
        Using ui As New Ui()
            ui.Click("いいえ", "No")
            f.Command1.PerformClick()
            Assert.DoesNotContain("まだ修正", ui.Text)
        End Using
        Dim lines = File.ReadAllLines(type)
        Assert.Equal("TESTBLDG", Mid(lines(0), 11, 24).Trim())
        Assert.Equal("99  7 15", Mid(lines(0), 39, 8))
        Dim Part = Function(name As String) lines.Single(Function(l) l.StartsWith(name.PadLeft(10)))
        Assert.Equal("     ROOF1 1 1 1        50        0        0      0.7", Part("ROOF1"))
        Assert.Equal("     WALL1 2 1 0        12       90        0      0.8", Part("WALL1"))
        Assert.Equal("    GLASS1 4 1 1       4.5       90        0        1        2        3        4", Part("GLASS1"))
        Assert.DoesNotContain(lines, Function(l) l.StartsWith("MADO") Or l.StartsWith("DOYO") Or l.StartsWith("NITI"))
        Dim weather = File.ReadAllLines(System.IO.Path.Combine(Dir, "weather.txt"))
        Assert.StartsWith("SYNTHETIC TEST DATA", weather(0))
        Assert.Equal(1 + 365 * 7, weather.Length) ' 1997: 1 January to 31 December, 7 items a day
        Assert.True(weather.Skip(1).Select(Function(l, i) Right(l, 1) = CStr(i Mod 7 + 1)).All(Function(x) x))
        Assert.Equal("1231", Mid(weather.Last(), 75, 4))
        Assert.True(File.Exists(System.IO.Path.Combine(Dir, "中間ファイル(LESassistファイル）", "H10Ttype.Les")))

        oldfilechange.Filename2 = type
        Dim t = App.Forms.frmTiiki2
        t.Show()
        t.Option17.Checked = True
        Using ui As New Ui()
            t.Command1.PerformClick()
            Assert.Equal("", ui.Text)
        End Using
        Assert.Equal({"TESTBLDG1999", "RCWALL", "ROOM A", "ROOF1", "WALL1", "GLASS1"}, {Tatemono & Nen, PSD(2, 1), Module1.DataTable(3, 1), Module1.DataTable(50, 1), Module1.DataTable(146, 1), Module1.DataTable(316, 1)}.Select(Function(x) Trim(x & "")))
        Assert.Equal({1.0, 150, 1.92, 1.4, 50}, {PSD(1, 1), PSD(4, 1), PSD(5, 1), PSD(6, 1), Module1.DataTable(4, 1)}.Select(Function(x) Val(x & "")))
        Dim back = Function(r0 As Integer, n As Integer) Enumerable.Range(r0, n).Select(Function(r) Val(Module1.DataTable(r, 1) & "")).ToArray()
        Assert.Equal({1.0, 0, 1, 50, 0, 0, 0.7}, back(51, 7))
        Assert.Equal({2.0, 0, 0, 12, 90, 0, 0.8}, back(147, 7))
        Assert.Equal({4.0, 0, 1, 4.5, 90, 0, 1, 2, 3, 4}, back(317, 10))
        Assert.Equal({1.0, 1, 1, 1, 1, 1}, {1066, 1086, 1067, 1087, 1069, 1089}.Select(Function(r) Val(Module1.DataTable(r, 1) & "")))
    End Sub

    <Fact>
    Public Sub WindowsEnteredInTheRoomGetTheirRows()
        Dim type = System.IO.Path.Combine(Dir, "type(建物データ）", "WIN2type.txt")
        File.Delete(type)
        App.Forms.MDIForm1.Show()
        App.Forms.MDIForm1.mnuFileItem_Click(App.Forms.MDIForm1.mnuFileItem(0), EventArgs.Empty)
        OneRoom()
        Kaikobu.Kmaxrec = 1 : Kaikobu.KPSD(1, 1) = "南窓"
        TargetRec1 = 1
        App.Forms.frmKaiko = Nothing
        Dim k = App.Forms.frmKaiko
        k.Show()
        For Each w In {New With {.i = 0, .n = "1", .a = "3.24", .d = "180", .h = 9}, New With {.i = 1, .n = "2", .a = "1.62", .d = "90", .h = 4}}
            k.cmbKaiko(w.i).SelectedIndex = 0
            k.txt2(w.i).Text = w.n : k.txt6(w.i).Text = w.a : k.txt7(w.i).Text = w.d
            k.cboSatOpenTime(w.i).SelectedIndex = w.h : k.cboSunOpenTime(w.i).SelectedIndex = w.h + 1
        Next
        k.Command1.PerformClick()
        Application.DoEvents()
        Dim f = App.Forms.frmCheckYN
        f.Show()
        f.TextBox1.Text = "WIN2"
        Using ui As New Ui()
            ui.Click("いいえ", "No")
            f.Command1.PerformClick()
        End Using
        Dim rows = File.ReadAllLines(type).Where(Function(l) l.StartsWith("MADO") Or l.StartsWith("DOYO") Or l.StartsWith("NITI")).ToArray()
        Assert.Equal({"MADO1", "MADO2", "DOYO1", "DOYO2", "NITI1", "NITI2"}, rows.Select(Function(l) Left(l, 5)))
        Assert.Equal({" 1     3.24      180", " 2     1.62       90"}, rows.Take(2).Select(Function(l) Mid(l, 11, 2) & Mid(l, 27, 18)))
        Assert.Equal({" 1        9", " 2        4", " 1       10", " 2        5"}, rows.Skip(2).Select(Function(l) Mid(l, 11, 2) & Mid(l, 27, 9)))
    End Sub
End Class
