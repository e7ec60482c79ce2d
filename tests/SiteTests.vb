''' <summary>
''' Drives the site, unit and calculation-item forms as a user would and checks that their values
''' reach the program's globals. PickSite picks a site on frmTosoTiiki and confirms it, which fills
''' Form1. Form1's cmdOK then commits the fields to globals and shows frmMenu, and the unit and item
''' forms follow the same path from Command1.
''' </summary>
Public Class SiteTests
    Inherits ProgramTest
    ''' <summary>
    ''' The delegate chooses which radio button to check, so one helper serves every site; DoEvents
    ''' lets the confirmation finish before Form1 is read.
    ''' </summary>
    Private Shared Sub PickSite(ByVal pick As Func(Of frmTosoTiiki, RadioButton))
        Dim map = App.Forms.frmTosoTiiki
        map.Show()
        pick(map).Checked = True
        map.Command1.PerformClick()
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub MapSitesFillForm1AndOkCommitsThem()
        App.Forms.MDIForm1.Show()
        PickSite(Function(m) m.OptSapporo)
        Dim f = App.Forms.Form1
        Assert.Equal("札幌", f.txtTimeiKanji.Text)
        ' Val reads the leading number of the text, so the check doesn't depend on how many
        ' decimals the box shows.
        Assert.Equal(43.05, Val(f.txtIdo.Text))
        Assert.Equal(141.333, Val(f.txtKeido.Text))
        ' A second pick overwrites the first site's fields.
        PickSite(Function(m) m.OptNaha)
        Assert.Equal("那覇", f.txtTimeiKanji.Text)
        Assert.Equal("naha", f.txtTimei.Text)
        Assert.Equal(26.2, Val(f.txtIdo.Text))
        f.txtTatemono.Text = "事務所"
        f.cboSyurui.SelectedIndex = 1
        f.cmdOK.PerformClick()
        Application.DoEvents()
        Assert.Equal("naha", Timei)
        Assert.Equal(26.2, CDbl(Ido))
        Assert.Equal(127.683, CDbl(Keido))
        Assert.Equal("事務所", Tatemono)
        Assert.Equal(1, CInt(Syurui))
        Assert.True(App.Forms.frmMenu.Visible)
    End Sub

    <Fact>
    Public Sub MapOkWithoutSiteAsksForOne()
        App.Forms.MDIForm1.Show()
        ' Clearing Timei keeps a site committed by an earlier test from counting as chosen.
        Timei = ""
        Dim map = App.Forms.frmTosoTiiki
        map.Show()
        Application.DoEvents()
        ' The watcher starts after the map is shown, so it answers only the warning box and leaves
        ' the map open.
        Using ui As New Ui()
            map.Command1.PerformClick()
            Assert.Contains("地域を選択してください", ui.Text)
        End Using
        Assert.True(map.Visible)
        map.Close()
    End Sub

    <Fact>
    Public Sub UnitsReachGlobals()
        Dim t = App.Forms.frmTani2
        t.Show()
        t.optSI.Checked = True
        t.optMJ.Checked = True
        t.Command1.PerformClick()
        Assert.Equal(1S, InputTani)
        Assert.Equal(4S, OutputTani)
        Assert.True(App.Forms.frmMenu.Visible)
    End Sub

    <Fact>
    Public Sub CalculationItemsReachGlobals()
        Dim f = App.Forms.Form2
        f.Show()
        For Each c In Ui.All(f).OfType(Of CheckBox)()
            c.Checked = False
        Next
        f.CheckBox3.Checked = True
        f.Command1.PerformClick()
        Assert.Equal(1, CInt(Chk4A))
        Assert.Equal(0, CInt(Chk2A))
        Assert.Equal(1, CInt(Pic2A))
        Assert.True(App.Forms.frmMenu.Visible)
    End Sub

    <Fact>
    Public Sub CalculationItemsShowAsSaved()
        Chk2A = 0 : Chk3A = 0 : Chk4A = 0 : Chk5A = 0 : Chk6A = 0 : Chk7A = 0 : Chk8A = 0 : Chk9A = 0 : Chk10A = 0
        Chk11A = 1 : Chk12A = 0 : Chk13A = 0 : Chk14A = 0 : Chk15A = 0 : Chk16A = 0 : Chk17A = 0 : Chk18A = 0 : Chk19A = 0
        Dim f = App.Forms.Form2
        f.Show()
        Assert.Equal({"部位別期間冷暖房負荷"}, Ui.All(f).OfType(Of CheckBox)().Where(Function(c) c.Checked).Select(Function(c) c.Text).ToArray())
        f.Close()
        Assert.Equal(0, CInt(Chk14A))
    End Sub
End Class
