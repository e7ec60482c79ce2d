Public Class CoverTests
    Inherits ProgramTest
    <Fact>
    Public Sub ExcelExportWritesTitleInMergedCells()
        Dim csv = Path.Combine(Path.GetTempPath(), "cover_export.csv")
        If IO.File.Exists(csv) Then IO.File.Delete(csv)
        Tatemono = "事務所"
        ' The program starts with the main window, whose Load shows the cover. Making the cover first lets
        ' its constructor show the main window, whose Load then reaches the cover while it is being made.
        App.Forms.MDIForm1.Show()
        Dim cover = App.Forms.frmEdawakare
        cover.cmdExel.Visible = True
        Using ui As New Ui()
            ui.Type(csv)
            cover.cmdExel.PerformClick()
        End Using
        Dim row = IO.File.ReadAllLines(csv)(0).Split(","c)
        Assert.Equal(9, row.Length)
        Assert.Equal("事務所 (SENSIBLE HEAT) HEATINGLOAD(Kcal)", row(3))
        Assert.All(row.Skip(4), Sub(c) Assert.Equal("", c))
    End Sub
End Class
