Public Class CoverTests
    Inherits ProgramTest
    <Fact(Skip:="Open: the InputBox is not answered under the test host yet")>
    Public Sub ExcelExportWritesTitleInMergedCells()
        Dim csv = Path.Combine(Path.GetTempPath(), "cover_export.csv")
        If IO.File.Exists(csv) Then IO.File.Delete(csv)
        Tatemono = "事務所"
        Dim cover = App.Forms.frmEdawakare
        cover.Show()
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
