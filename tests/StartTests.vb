Public Class StartTests
    <Fact>
    Public Sub CoverStartLeadsToNewBuildingMenu()
        Dim main = My.MyProject.Forms.MDIForm1
        main.Show()
        Application.DoEvents()
        Assert.True(My.MyProject.Forms.frmEdawakare.Visible)
        My.MyProject.Forms.frmEdawakare.Command1.PerformClick()
        Application.DoEvents()
        Assert.True(My.MyProject.Forms.frmstart2.Visible)
        My.MyProject.Forms.frmstart2.Button2.PerformClick()
        Application.DoEvents()
        Assert.True(My.MyProject.Forms.frmMenu.Visible)
        Assert.Equal("メニュー", My.MyProject.Forms.frmMenu.Text)
        Assert.True(My.MyProject.Forms.frmTani.Visible)
    End Sub
End Class
