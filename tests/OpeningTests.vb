''' <summary>
''' Drives the opening editor frmKaikoubu through its glass picker (cmdSentaku, then
''' frmKaikouSyurui, then frmGlassList) and its sash picker (Button4, then frmSassiList). It then
''' checks the filled boxes, the record label lblRec as cmdFF and cmdRew page, and Kaikobu.KPSD and
''' Kmaxrec. The editor tests first empty KPSD, Kmaxrec and Module4.Filename and drop the cached
''' form, since these are shared module state. Tests that add to glasslistA or sassiFixList keep the
''' file's bytes and write them back in Finally, so the list files end as they began.
''' </summary>
Public Class OpeningTests
    Inherits ProgramTest
    ''' <summary>
    ''' Option1 on the kind dialog leads to frmGlassList, whose row row fills layer 0.
    ''' </summary>
    Private Shared Sub PickGlass(ByVal k As frmKaikoubu, ByVal row As Integer)
        k.cmdSentaku(0).PerformClick()
        App.Forms.frmKaikouSyurui.Option1.Checked = True
        App.Forms.frmKaikouSyurui.Command1.PerformClick()
        App.Forms.frmGlassList.List1.SelectedIndex = row
        App.Forms.frmGlassList.Command1.PerformClick()
    End Sub

    Private Shared Sub PickSash(ByVal k As frmKaikoubu, ByVal row As Integer, ByVal w As String)
        k.Button4.PerformClick()
        Dim s = App.Forms.frmSassiList
        s.Option1.Checked = True
        s.List1.SelectedIndex = row
        ' The height is always 1.2, so the glass area is width × 1.2 minus the sash area: for
        ' width 1.8, 2.16 − 0.262 = 1.898.
        s.txtW.Text = w
        s.txtH.Text = "1.2"
        s.Command1.PerformClick()
    End Sub

    <Fact>
    Public Sub OpeningsWithListGlassAndSashAreSavedAndPagedBack()
        Array.Clear(Kaikobu.KPSD, 0, Kaikobu.KPSD.Length)
        Kaikobu.Kmaxrec = 0
        Module4.Filename = ""
        App.Forms.frmKaikoubu = Nothing
        Dim k = App.Forms.frmKaikoubu
        Using ui As New Ui()
            k.Show()
            k.txtKaikoubu.Text = "南窓"
            k.txtSosu.Text = "1"
            PickGlass(k, 0)
            PickSash(k, 0, "1.8")
            Assert.Equal("透明フロートガラス　3mm", k.txtSouname(0).Text)
            Assert.Equal("0.003", k.txtNetuteikouti(0).Text)
            Assert.Equal("FIX窓", k.txtSassiName.Text)
            Assert.Equal("0.262", k.txtSassiMenseki.Text)
            Assert.Equal("1.898", k.txtGlassMenseki.Text)
            Assert.Equal("6.5", k.txtSassiKanryuritu.Text)
            ' The first cmdFF stores the opening as record 1/1. With はい/Yes set as the answer, the
            ' next cmdFF moves on to a new record.
            k.cmdFF.PerformClick()
            Assert.Equal("1/1", k.lblRec.Text)

            ui.Click("はい", "Yes")
            k.cmdFF.PerformClick()
            Assert.Equal("2/新規", k.lblRec.Text)
            k.txtKaikoubu.Text = "北窓"
            k.txtSosu.Text = "1"
            PickGlass(k, 1)
            PickSash(k, 1, "0.9")
            k.cmdFF.PerformClick()
            Assert.Equal("2/2", k.lblRec.Text)

            ' Paging back and forth reloads each record's glass and sash material.
            k.cmdRew.PerformClick()
            Assert.Equal("1/2", k.lblRec.Text)
            Assert.Equal("南窓", k.txtKaikoubu.Text)
            Assert.Equal("透明フロートガラス　3mm", k.txtSouname(0).Text)
            Assert.Equal("アルミ（FIX）", k.txtSassiSozai.Text)
            k.cmdFF.PerformClick()
            Assert.Equal("北窓", k.txtKaikoubu.Text)
            Assert.Equal("透明フロートガラス　5mm", k.txtSouname(0).Text)
            Assert.Equal("樹脂（FIX）", k.txtSassiSozai.Text)

            ' Command1 ends entry: two records are kept, Pic4A becomes 1 and the menu form is
            ' shown.
            k.Command1.PerformClick()
        End Using
        Assert.Equal(2, CInt(Kaikobu.Kmaxrec))
        Assert.Equal(1, Pic4A)
        Assert.True(App.Forms.frmMenu.Visible)

        k = App.Forms.frmKaikoubu ' opened again before the building has a file name
        k.Show()
        Assert.Equal("南窓", k.txtKaikoubu.Text)
        Assert.Equal("透明フロートガラス　3mm", k.txtSouname(0).Text)
    End Sub

    <Fact>
    Public Sub GlassAddedWithGlassTuikaIsListedAndPickable()
        Dim f = Path.Combine(App.Application.Info.DirectoryPath, "基礎データ（熱物性値、形状等）", "glasslistA")
        Dim keep = File.ReadAllBytes(f)
        Try
            GOP1 = True : GOP2 = False : GOP3 = False : GOP4 = False : GOP5 = False : GOP7 = False : GOP8 = False
            Dim t = App.Forms.frmGlassTuika
            t.Show()
            t.Text1.Text = "試験ガラス"
            t.txtNetu.Text = "0.004"
            t.txtToka.Text = "0.84"
            t.txtHansya.Text = "0.08"
            ' Command1 appends to glasslistA. The new glass appears as the last row of
            ' frmGlassList, and selecting it shows the 0.84 typed into txtToka.
            t.Command1.PerformClick()
            Dim g = App.Forms.frmGlassList
            Assert.Equal("試験ガラス", CStr(g.List1.Items(g.List1.Items.Count - 1)))
            g.List1.SelectedIndex = g.List1.Items.Count - 1
            Assert.Equal("0.84", g.txtToka.Text)
            g.Close()
        Finally
            File.WriteAllBytes(f, keep)
        End Try
    End Sub

    <Fact>
    Public Sub OpeningWithAWrongLayerCountOrNoNameIsNotSaved()
        Array.Clear(Kaikobu.KPSD, 0, Kaikobu.KPSD.Length)
        Kaikobu.Kmaxrec = 0
        Module4.Filename = ""
        App.Forms.frmKaikoubu = Nothing
        Dim k = App.Forms.frmKaikoubu
        Using ui As New Ui()
            k.Show()
            k.txtKaikoubu.Text = "南窓"
            PickGlass(k, 0)
            PickSash(k, 0, "1.8")
            ' A count of 40000 layers is refused and no record is stored. After the count is set
            ' to 1, the same cmdFF stores record 1.
            k.txtSosu.Text = "40000"
            k.cmdFF.PerformClick()
            Assert.Equal(0, CInt(Kaikobu.Kmaxrec))
            k.txtSosu.Text = "1"
            k.cmdFF.PerformClick()
            ui.Click("はい", "Yes")
            k.cmdFF.PerformClick()
            Assert.Equal("2/新規", k.lblRec.Text)
            k.txtKaikoubu.Text = "北窓"
            k.txtSosu.Text = "1"
            PickGlass(k, 1)
            PickSash(k, 1, "0.9")
            ' An empty name, and then a count of 5 with one layer filled, are both refused. Record
            ' 2 is therefore never stored, and the label stays 2/新規.
            k.txtKaikoubu.Text = ""
            k.cmdFF.PerformClick()
            k.txtKaikoubu.Text = "北窓"
            k.txtSosu.Text = "5"
            k.cmdFF.PerformClick()
            Assert.Contains("層数が間違っている", ui.Text)
        End Using
        Assert.Equal("2/新規", k.lblRec.Text)
        Assert.Equal(1, CInt(Kaikobu.Kmaxrec))
    End Sub

    <Fact>
    Public Sub SashNameWithAQuoteIsListedAsOneRecord()
        Dim f = Path.Combine(App.Application.Info.DirectoryPath, "sassiFixList")
        Dim keep = File.ReadAllBytes(f)
        Try
            App.Forms.frmSassiList.Show()
            App.Forms.frmSassiList.Option1.Checked = True
            App.Forms.frmSassiList.Command2.PerformClick()
            Dim t = App.Forms.frmSassiTuika
            ' The doubled quotes make the name アルミ"A". A list count of 4 shows it was read back as
            ' one entry and not split at the quotes.
            t.Text1.Text = "アルミ""A"""
            For Each b In {t.txtA, t.txtB, t.txtC, t.txtD, t.txtGA, t.txtGB, t.txtGC, t.txtGD, t.txtUA, t.txtUB, t.txtUC, t.txtUD}
                b.Text = "50"
            Next
            t.txtFrameNisya.Text = "0.4"
            t.Command1.PerformClick()
            Dim s = App.Forms.frmSassiList
            Assert.Equal(4, s.List1.Items.Count)
            ' Index 3 is the appended sash, whose txtFrameNisya shows the 0.4 that was typed.
            s.List1.SelectedIndex = 3
            Assert.Equal("0.4", s.txtFrameNisya.Text)
        Finally
            File.Delete(f)
            File.WriteAllBytes(f, keep)
        End Try
    End Sub

    <Fact>
    Public Sub DeletingOpeningDataClearsTheWindowsOfEverySpace()
        App.Forms.MDIForm1.Show()
        ' The window entry goes to room 2 of two through TargetRec1, while Rec is 1.
        MaxRec1 = 2 : Rec = 1 : TargetRec1 = 2
        Kaikobu.Kmaxrec = 1 : Kaikobu.KPSD(1, 1) = "南窓"
        App.Forms.frmKaiko = Nothing
        Dim f = App.Forms.frmKaiko
        f.Show()
        f.Text1.Text = "1"
        f.cmbKaiko(0).SelectedIndex = 0
        f.cboDayOpenTime(0).SelectedIndex = 9
        f.Command1.PerformClick()
        ' DoEvents processes pending window messages before the assert.
        Application.DoEvents()
        Assert.Equal("1", kaikoubu.Kaiko1(2))
        App.Forms.frmKaikoubu = Nothing
        Dim k = App.Forms.frmKaikoubu
        k.Show()
        ' Button.PerformClick raises Click only when the button can be selected, and that requires
        ' it to be visible.
        k.Command3.Visible = True ' 開口部データ削除 is hidden on the screen
        k.Command3.PerformClick()
        Assert.Equal({"", ""}, {kaikoubu.Kaiko1(2), kaikoubu.KDOTIndex1(2)})
    End Sub
End Class
