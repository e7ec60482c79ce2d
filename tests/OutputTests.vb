Imports System.IO

Public Class OutputTests
    Private Shared ReadOnly Dir As String = My.Application.Info.DirectoryPath

    ' One room with a roof, a wall and a glass written by the type.txt writers, then each part
    ' line fed to the old-file importer's readers (frmTiiki2) as room 2: the values come back.
    <Fact>
    Public Sub RoofWallGlassReadBackByImporter()
        Dim cols() As Integer = {50, 146, 316}
        Array.Clear(Module1.DataTable, 0, Module1.DataTable.Length)
        Syurui = 1 : MaxRec1 = 1 : BCHG = 1
        Module1.DataTable(1, 1) = "1" : Module1.DataTable(3, 1) = "ROOM1"
        Module1.DataTable(1066, 1) = "1" : Module1.DataTable(1086, 1) = 1
        Module1.DataTable(1067, 1) = "1" : Module1.DataTable(1087, 1) = 1
        Module1.DataTable(1069, 1) = "1" : Module1.DataTable(1089, 1) = 1
        For Each b As Integer In cols
            Module1.DataTable(b, 1) = "PART" & b : Module1.DataTable(b + 2, 1) = 3 : Module1.DataTable(b + 3, 1) = 1
            For k As Integer = 4 To 7 : Module1.DataTable(b + k, 1) = CStr(b + k) & ".5" : Next
        Next
        Dim path = System.IO.Path.Combine(Dir, "h10test.txt")
        FileOpen(1, path, OpenMode.Output)
        Dim f = App.Forms.frmCheckYN
        f.Hozon() : f.Hozon2() : f.Hozon2A() : f.Hozon3() : f.Hozon5()
        PrintLine(1) : FileClose(1)

        Dim lines = File.ReadAllLines(path)
        Assert.Equal("ROOM1", Mid(lines(5), 5, 22).Trim())
        SpaceDataKazu = 2 : YaneKazu(2) = 0 : GKazu(2) = 0 : GlassKazu(2) = 0
        Dim t = App.Forms.frmTiiki2
        For Each line In lines.Skip(9).Where(Function(s) s.Trim() <> "")
            Bui = line : BuiNumber = CShort(Val(Mid(line, 11, 2)))
            Select Case BuiNumber
                Case 1 : t.Yane()
                Case 2 : t.GAIHEKI()
                Case 4 : t.GLASS()
            End Select
        Next
        Assert.Equal(1, YaneKazu(2))
        Assert.Equal(1, GKazu(2))
        Assert.Equal(1, GlassKazu(2))
        For Each b As Integer In cols
            For k As Integer = 0 To 7
                If k <> 1 Then Assert.Equal(CStr(Module1.DataTable(b + k, 1)), CStr(Module1.DataTable(b + k, 2)).Trim())
            Next
        Next
    End Sub

    ' The Tokyo standard year read by Weather1-12 and written out: the name line, then 7 lines a day.
    <Fact>
    Public Sub TokyoWeatherTxtHasSevenLinesPerDay()
        FileOpen(1, Dir & "\weatherdata\東京\TOKYOstandard2010.txt", OpenMode.Input)
        weather.WeatherName = LineInput(1)
        weather.Weather1() : weather.Weather2() : weather.Weather3() : weather.Weather4()
        weather.Weather5() : weather.Weather6() : weather.Weather7() : weather.Weather8()
        weather.Weather9() : weather.Weather10() : weather.Weather11() : weather.Weather12()
        FileClose(1)
        Nen2 = Nothing
        FileOpen(1, Dir & "\weather.txt", OpenMode.Output)
        PrintLine(1, weather.WeatherName)
        weather.ChangeWeather2()
        FileClose(1)
        Dim lines = File.ReadAllLines(System.IO.Path.Combine(Dir, "weather.txt"))
        Assert.StartsWith("SYNTHETIC", lines(0))
        Assert.Equal(1 + 365 * 7, lines.Length)
        Assert.Equal("101231", Mid(lines(lines.Length - 1), 73, 6))
    End Sub

    <Fact>
    Public Sub EmptyNameShowsNamePrompt()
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
End Class
