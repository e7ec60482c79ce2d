''' <summary>
''' Starting MDIForm1 shows frmEdawakare, whose Command1 leads to frmstart2, and its Button2 opens
''' frmMenu titled メニュー together with frmTani; DoEvents after each step lets the next form appear.
''' </summary>
Public Class StartTests
    Inherits ProgramTest
    <Fact>
    Public Sub CoverStartLeadsToNewBuildingMenu()
        Dim main = App.Forms.MDIForm1
        main.Show()
        Application.DoEvents()
        Assert.True(App.Forms.frmEdawakare.Visible)
        App.Forms.frmEdawakare.Command1.PerformClick()
        Application.DoEvents()
        Assert.True(App.Forms.frmstart2.Visible)
        App.Forms.frmstart2.Button2.PerformClick()
        Application.DoEvents()
        Assert.True(App.Forms.frmMenu.Visible)
        Assert.Equal("メニュー", App.Forms.frmMenu.Text)
        Assert.True(App.Forms.frmTani.Visible)
    End Sub
End Class
