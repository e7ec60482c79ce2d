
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
End Class
