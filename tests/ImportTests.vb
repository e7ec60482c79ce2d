''' <summary>
''' The old LESCOM file import (frmTiiki2 地域の選択 and its OK) on tests/data/old.dat: header lines,
''' one material, one shadow and two rooms with a roof and a wall line each.
''' </summary>
Public Class ImportTests
    Inherits ProgramTest
    ''' <summary>
    ''' CallerFilePath makes the compiler pass the path of the calling source file as here, so
    ''' old.dat is found beside the test sources whatever the working directory is.
    ''' </summary>
    Private Shared Function OldFile(<System.Runtime.CompilerServices.CallerFilePath> Optional here As String = "") As String
        Return Path.Combine(Path.GetDirectoryName(here), "data", "old.dat")
    End Function

    ''' <summary>Opens 地域の選択 on the file and ticks the cities (Option n) in turn.</summary>
    Private Shared Function Tiiki2(ByVal name As String, ByVal ParamArray cities() As Integer) As Project1.frmTiiki2
        App.Forms.MDIForm1.Show()
        ' The name is set before Show, so it is already in place when the form opens.
        oldfilechange.Filename2 = name
        Dim f = App.Forms.frmTiiki2
        f.Show()
        For Each n In cities
            ' Find with True searches nested containers too, since the option buttons sit inside
            ' frames. (0) takes the first match and throws if no OptionN exists. Numbers are
            ' ticked in the order given, so the last one is the one that stays checked.
            CType(f.Controls.Find("Option" & n, True)(0), RadioButton).Checked = True
        Next
        Return f
    End Function

    <Fact>
    Public Sub OldFileFillsHeaderMaterialShadowAndRooms()
        Using ui As New Ui()
            Tiiki2(OldFile(), 8).Command1.PerformClick()
            Assert.Empty(ui.Seen)
        End Using

        Assert.Equal("hachinohe", Module2.Timei)
        Assert.Equal("TESTBLDG", Trim(Module2.Tatemono))
        Assert.Equal("YAMADA", Trim(Module2.Namae))
        ' Each of the ten values goes through CInt and is compared by position, so two swapped
        ' header fields fail even though the set of numbers still matches.
        Assert.Equal({1999, 7, 15, 2, 7, 21, 2, 28, 30, 1}, {Module2.Nen, Module2.Tuki, Module2.Niti, Val(Module2.SpaceKazu), Module2.Tuki2,
                     Module2.Niti2, Module2.Tuki5, Module2.Niti5, Val(Module2.Nisu), Module2.Syurui}.Select(Function(x) CInt(x)))
        Assert.Equal(1, CInt(Module5.maxrec))
        Assert.Equal("RCWALL", Trim(Module5.PSD(2, 1)))
        Assert.Equal("CONCRETE", Trim(Module5.PSD(3, 1)))
        Assert.Equal(150.0, Val(Module5.PSD(4, 1)))
        Assert.Equal(1.4, Val(Module5.PSD(6, 1)))
        Assert.Equal(1, CInt(Module9.Max))
        Assert.Equal("EAVES", Trim(Module9.Kage(1, 1)))
        Assert.Equal(2.0, Val(Module9.Kage(4, 1)))
        Assert.Equal(90.0, Val(Module9.HG(1)))
        Assert.Equal(2, CInt(Module1.MaxRec1))
        For r = 1 To 2
            Assert.Equal(If(r = 1, "ROOM A", "ROOM B"), Trim(Module1.DataTable(3, r)))
            Assert.Equal(If(r = 1, 50.0, 30.0), Val(Module1.DataTable(4, r)))
            Assert.Equal("ROOF" & r, Trim(Module1.DataTable(50, r)))
            Assert.Equal(0.7, Val(Module1.DataTable(57, r)))
            Assert.Equal("WALL" & r, Trim(Module1.DataTable(146, r)))
            ' Rows 1086 and 1087 hold 1 for each room, matching its one roof line and one wall
            ' line.
            Assert.Equal({1, 1}, {CInt(Module1.DataTable(1086, r)), CInt(Module1.DataTable(1087, r))})
        Next
        Assert.True(App.Forms.frmMenu.Visible)
    End Sub

    <Fact>
    Public Sub MoreRoofLinesThanARoomHoldsStopTheImport()
        Dim lines = File.ReadAllLines(OldFile()).ToList()
        Dim roof = lines.FindIndex(Function(l) l.StartsWith("ROOF1"))
        ' Twelve copies of the ROOF1 line go in just before it, which leaves 1 + 12 = 13 roof
        ' lines for the first room.
        lines.InsertRange(roof, Enumerable.Repeat(lines(roof), 12))
        Dim name = Path.Combine(Path.GetTempPath(), "roofs.dat")
        File.WriteAllLines(name, lines)
        Using ui As New Ui()
            Tiiki2(name, 17).Command1.PerformClick()
            Assert.Contains("旧ファイルの屋根データが多くて", ui.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CityInAnotherFrameClearsTheFirst()
        Dim f = Tiiki2(OldFile(), 1, 17)
        ' Option1 and Option17 sit in different frames, and Windows Forms only unchecks radio
        ' buttons that share a container. Option1 being False here therefore comes from the form's
        ' own handling.
        Assert.False(f.Option1.Checked)
        Assert.True(f.Option17.Checked)
        ' Colors are compared through ToArgb because Color equality also compares how a color was
        ' named, not only its channels.
        Assert.Equal(System.Drawing.Color.Red.ToArgb(), f.Label18.ForeColor.ToArgb())
        Using ui As New Ui()
            f.Command1.PerformClick()
        End Using
        Assert.Equal("Tokyo", Module2.Timei)
        Assert.Equal(35.683, CDbl(Module2.Ido))
        Assert.Equal(139.767, CDbl(Module2.Keido))
    End Sub

    <Fact>
    Public Sub FieldsPastTheEndOfAShortLineCountAsBlank()
        Dim lines = File.ReadAllLines(OldFile()).ToList()
        ' The inserted line is 20 characters long, shorter than the columns its later fields would
        ' otherwise fill.
        lines.Insert(lines.FindIndex(Function(l) l.StartsWith("WALL1")) + 1, "OUTAIR    19     1.0")
        Dim name = Path.Combine(Path.GetTempPath(), "outair.dat")
        File.WriteAllLines(name, lines)
        Using ui As New Ui()
            Tiiki2(name, 17).Command1.PerformClick()
            Assert.Empty(ui.Seen)
        End Using
        ' WALL1 ends at column 44, so its coefficient takes the default; OUTAIR ends at 20, so it has no hours.
        Assert.Equal(0.8, Val(Module1.DataTable(153, 1) & ""))
        Assert.Equal({-1, -1, -1, -1}, {Module15.GDSTIndex(1), Module15.GDETIndex(1), Module15.GESTIndex(1), Module15.GEETIndex(1)}.Select(Function(x) CInt(x)))
    End Sub

    <Fact>
    Public Sub DraughtHoursOfTheCaseBeforeAreNotKept()
        ' Both entries are filled before the import, so the Null checks below show that the import
        ' resets them rather than keeping what an earlier case set.
        SKDSTIndex7(1) = 5 : SKEETIndex10(2) = 5
        Using ui As New Ui()
            Tiiki2(OldFile(), 8).Command1.PerformClick()
        End Using
        Assert.Null(SKDSTIndex7(1))
        Assert.Null(SKEETIndex10(2))
    End Sub
End Class
