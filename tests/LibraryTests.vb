
''' <summary>
''' Drives the wall editor Form4, its material picker frmZairyo, the material list and the shadow
''' editor frmKage1 through their buttons and MDIForm1 menu items, then checks the record label
''' lblRec and module arrays such as PSD, maxrec and Kage. Tests share module-level state and the
''' App.Forms instances, so most tests first empty the arrays they use and assign Nothing to their
''' form before reading it again. PickLayer and Shadow fill the editors. PickByNameTwice answers a
''' name dialog through Ui.Answer. Drawing hashes frmKage1's picture so that two renderings can be
''' compared.
''' </summary>
Public Class LibraryTests
    Inherits ProgramTest
    ''' <summary>
    ''' Clicks the layer's select button, then on frmZairyo ticks the kind option, takes List1 row
    ''' row, types the thickness into Text2 and confirms with Command3. Row is an index into List1
    ''' as it stands after the kind is ticked.
    ''' </summary>
    Private Shared Sub PickLayer(ByVal f4 As Form4, ByVal layer As Integer, ByVal kind As String, ByVal row As Integer, ByVal mm As String)
        f4.cmdSentaku(layer).PerformClick()
        Dim z = App.Forms.frmZairyo
        DirectCast(z.Controls.Find(kind, True)(0), RadioButton).Checked = True
        z.List1.SelectedIndex = row
        z.Text2.Text = mm
        z.Command3.PerformClick()
    End Sub

    Private Shared Sub TypeKey(ByVal box As TextBox, ByVal e As KeyPressEventArgs)
        ' OnKeyPress is protected on Control, so reflection calls it to raise KeyPress as if the
        ' key had been typed, with no focus or message loop needed. The caller keeps e and can
        ' read Handled as the handlers left it.
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {e})
    End Sub

    Private Shared Function Shadow(ByVal name As String, ByVal l() As String, ByVal hougaku As String) As frmKage1
        Dim f = App.Forms.frmKage1
        f.txtKageName.Text = name
        ' l needs at least nine entries, which go in order to txtL1 through txtL9.
        Dim boxes() As TextBox = {f.txtL1, f.txtL2, f.txtL3, f.txtL4, f.txtL5, f.txtL6, f.txtL7, f.txtL8, f.txtL9}
        For i = 0 To 8
            boxes(i).Text = l(i)
        Next
        f.txtHougaku.Text = hougaku
        Return f
    End Function

    Private Shared Function Drawing(ByVal f As frmKage1) As String
        Dim b = CType(f.Picture1.Image, System.Drawing.Bitmap)
        Dim r = b.LockBits(New System.Drawing.Rectangle(0, 0, b.Width, b.Height), System.Drawing.Imaging.ImageLockMode.ReadOnly, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
        ' For 32-bit pixels each row is Width × 4 bytes, so Stride × Height covers the whole
        ' image. The SHA1 hash in Base64 turns it into a short string that asserts can compare.
        Dim px(r.Stride * b.Height - 1) As Byte
        Runtime.InteropServices.Marshal.Copy(r.Scan0, px, 0, px.Length)
        b.UnlockBits(r)
        Return Convert.ToBase64String(Security.Cryptography.SHA1.Create().ComputeHash(px))
    End Function

    ''' <summary>Opens a name dialog twice through its menu item, the second time picking list row Row; returns the list lengths.</summary>
    Private Shared Function PickByNameTwice(ByVal open As Action, ByVal row As Integer) As Integer()
        Dim counts As New List(Of Integer)
        ' The first pass (-1) only counts List1 and closes the dialog; the second pass also
        ' selects row. Each pass adds one count.
        For Each pick In {-1, row}
            Using ui As New Ui()
                ui.Answer(Function(d)
                              Dim l = DirectCast(d.Controls.Find("List1", True)(0), ListBox)
                              counts.Add(l.Items.Count)
                              If pick >= 0 Then l.SelectedIndex = pick
                              If d.Visible Then d.Close()
                              Return True
                          End Function)
                open()
            End Using
        Next
        Return counts.ToArray()
    End Function

    Private Shared Sub FreshShadows()
        ' Assigning Nothing drops the open shadow editor, and Filename and the three arrays are
        ' emptied before a new editor is shown, so registration starts again at record 1.
        App.Forms.frmKage1 = Nothing
        Filename = ""
        Array.Clear(Kage, 0, Kage.Length)
        Array.Clear(HG, 0, HG.Length)
        Array.Clear(K, 0, K.Length)
        App.Forms.frmKage1.Show()
    End Sub

    <Fact>
    Public Sub WallOfTwoLayersFromMaterialFilesIsSavedAndReadBack()
        App.Forms.Form4 = Nothing
        InputTani = 1 : Filename = "" : maxrec = 0
        Array.Clear(PSD, 0, PSD.Length)
        Dim f4 = App.Forms.Form4
        Dim ui As New Ui()
        f4.Show()
        f4.txtHekitai.Text = "外壁1"
        PickLayer(f4, 0, "Option1", 0, "2")     ' kinzoku-SI: 鋼材
        PickLayer(f4, 1, "Option10", 1, "100")  ' seni-SI: グラスウール（24K）
        f4.txtSosu.Text = "2"
        f4.cboType.SelectedIndex = 0
        f4.cmdAdd.PerformClick()
        Assert.Equal("1/1", f4.lblRec.Text)
        ' STEEL comes from the first material row, and 100 is the thickness typed for the second
        ' layer.
        Assert.Equal("STEEL", CStr(PSD(3, 1)))
        Assert.Equal("100", CStr(PSD(8, 1)))

        ' mnuBuzai4Item opens a new record (2/新規, blank layers). mnuBuzaiItem then returns to
        ' record 1 with its layers reloaded, including the conductivities 53 and 0.038 taken from
        ' the material lists.
        App.Forms.MDIForm1.mnuBuzai4Item_Click(Nothing, Nothing)
        Assert.Equal("2/新規", f4.lblRec.Text)
        Assert.Equal("", f4.txtSouname(0).Text)
        App.Forms.MDIForm1.mnuBuzaiItem_Click(Nothing, Nothing)
        Assert.Equal("1/1", f4.lblRec.Text)
        Assert.Equal("STEEL", f4.txtSouname(0).Text)
        Assert.Equal("鋼材", f4.txtSoNameEisu(0).Text)
        Assert.Equal("53", f4.txtNetudendo(0).Text)
        Assert.Equal("GW24K", f4.txtSouname(1).Text)
        Assert.Equal("0.038", f4.txtNetudendo(1).Text)
        Assert.Equal("A", f4.cboType.Text)
        ' The Ui scope is closed by hand before Seen is read, because ui is not in a Using block
        ' here.
        ui.Dispose()
        Assert.Empty(ui.Seen)

        App.Forms.MDIForm1.mnuBuzai4Item_Click(Nothing, Nothing)
        f4.txtHekitai.Text = "外壁2"
        PickLayer(f4, 0, "Option1", 0, "3")
        f4.txtSosu.Text = "1"
        f4.cboType.SelectedIndex = 0
        f4.cmdAdd.PerformClick()
        App.Forms.MDIForm1.mnuBuzaiItem_Click(Nothing, Nothing)
        ' With a second wall saved, the name list holds 2 on both opens, and picking row 1 pages
        ' the editor to record 2/2.
        Assert.Equal({2, 2}, PickByNameTwice(Sub() App.Forms.MDIForm1.mnuBuzai3Item_Click(Nothing, Nothing), 1))
        Assert.Equal("2/2", f4.lblRec.Text)
        Assert.Equal("外壁2", f4.txtHekitai.Text)
    End Sub

    <Fact>
    Public Sub NewWallAfterPagingShowsAllLayerRows()
        App.Forms.Form4 = Nothing
        InputTani = 1 : Filename = "" : maxrec = 0
        Array.Clear(PSD, 0, PSD.Length)
        Dim f4 = App.Forms.Form4
        f4.Show()
        f4.txtHekitai.Text = "外壁1"
        PickLayer(f4, 0, "Option1", 0, "2")
        f4.txtSosu.Text = "1"
        f4.cboType.SelectedIndex = 0
        f4.cmdAdd.PerformClick()
        App.Forms.MDIForm1.mnuBuzaiItem_Click(Nothing, Nothing)
        ' A one-layer wall hides layer row 1. A new record after it must show all eight rows
        ' again; txtSouname(7) is the eighth.
        Assert.False(f4.txtSouname(1).Visible)
        App.Forms.MDIForm1.mnuBuzai4Item_Click(Nothing, Nothing)
        Assert.Equal("2/新規", f4.lblRec.Text)
        Assert.True(f4.txtSouname(7).Visible And f4.cmdSentaku(1).Visible)
    End Sub

    <Theory>
    <InlineData("cmdAdd")>
    <InlineData("cmdFF")>
    Public Sub WallWithALayerCountAbove8IsRefused(ByVal button As String)
        App.Forms.Form4 = Nothing
        InputTani = 1 : Filename = "" : maxrec = 0
        Array.Clear(PSD, 0, PSD.Length)
        Dim f4 = App.Forms.Form4
        f4.Show()
        f4.txtHekitai.Text = "外壁1"
        PickLayer(f4, 0, "Option1", 0, "2")
        Using ui As New Ui()
            f4.txtSosu.Text = "9"
            f4.cboType.SelectedIndex = 0
            ' CallByName reads the button property named by the theory data, so cmdAdd and cmdFF
            ' share one body. Both must refuse 9 layers and leave maxrec at 0.
            CType(CallByName(f4, button, CallType.Get), Button).PerformClick()
            Assert.Contains("層数が間違っているかもしくは入力漏れがあります", ui.Text)
        End Using
        Assert.Equal(0, CInt(maxrec))
    End Sub

    <Fact>
    Public Sub NewMaterialIsAppendedToTheListAndCanBeDeleted()
        InputTani = 1
        App.Forms.frmZairyo.Show()
        Dim z = App.Forms.frmZairyo
        z.Option11.Checked = True
        Dim n = z.List1.Items.Count
        Using ui As New Ui()
            ' The handler receives the form that Command1 opens and fills and confirms it as
            ' frmDataAppend; the cast throws if a different form arrives.
            ui.Answer(Function(f)
                          Dim d = DirectCast(f, frmDataAppend)
                          d.Text1.Text = "試験材" : d.Text2.Text = "TESTMAT" : d.Text3.Text = "1000" : d.Text4.Text = "0.5"
                          d.Command1.PerformClick()
                          Return True
                      End Function)
            z.Command1.PerformClick()
        End Using
        Assert.Equal(n + 1, z.List1.Items.Count)
        Assert.Equal("試験材", z.List1.Items(n))
        ' List1 is zero-based and Jyusi5 one-based, so the new item at list index n matches
        ' Jyusi5(n + 1).
        Assert.Equal("TESTMAT", CStr(Jyusi5(n + 1)))
        z.List1.SelectedIndex = n
        ' Command4 removes the selected row n, which brings the count back to n.
        z.Command4.PerformClick()
        Assert.Equal(n, z.List1.Items.Count)
        z.Close()
    End Sub

    <Fact>
    Public Sub ShadowRecordIsRegisteredAndPagedTo()
        FreshShadows()
        Dim ui As New Ui()
        Dim f = Shadow("窓1", {"0.5", "1.8", "2.7", "0.3", "1.5", "3.6", "0.9", "0.4", "0.4"}, "180")
        f.cmdTouroku.PerformClick()
        Assert.Equal("1/1", f.lblRec.Text)
        ' Moving past the last record shows one message and then opens a new record, 2/新規.
        f.cmdFF.PerformClick()
        Assert.Equal(1, ui.Seen.Count)
        Assert.Equal("2/新規", f.lblRec.Text)
        Shadow("窓2", {"0.2", "1.0", "3", "0.5", "1.2", "2.0", "0", "0", "0"}, "90").cmdTouroku.PerformClick()
        Assert.Equal("2/2", f.lblRec.Text)
        ' cmdRew goes back to record 1 and reloads its name and dimensions. mnuKage2Item then
        ' jumps to the last record, 2/2.
        f.cmdRew.PerformClick()
        Assert.Equal("1/2", f.lblRec.Text)
        Assert.Equal("窓1", f.txtKageName.Text)
        Assert.Equal("3.6", f.txtL6.Text)
        App.Forms.MDIForm1.mnuKage2Item_Click(Nothing, Nothing)
        Assert.Equal("2/2", f.lblRec.Text)
        Assert.Equal("90", f.txtHougaku.Text)
        ui.Dispose()
        Assert.Equal(1, ui.Seen.Count)
        Assert.Equal({2, 2}, PickByNameTwice(Sub() App.Forms.MDIForm1.mnuKage3Item_Click(Nothing, Nothing), 0))
        Assert.Equal("1/2", f.lblRec.Text)
        Assert.Equal("窓1", f.txtKageName.Text)
    End Sub

    <Fact>
    Public Sub ShadowRegisteredInAnOpenedFileCountsAsUnchanged()
        FreshShadows()
        App.Forms.frmKage1.Close()
        App.Forms.frmKage1 = Nothing
        ' Filename is given a name before the editor is reopened, and the asserts require the
        ' registered shadow to count as saved: mnuKage4Item opens a new record without the change
        ' warning.
        Filename = "x.Les" : Max = 0 : Array.Clear(K, 0, K.Length)
        App.Forms.frmKage1.Show()
        Using ui As New Ui()
            Shadow("窓1", {"0.5", "1.8", "2.7", "0.3", "1.5", "3.6", "0.9", "0.4", "0.4"}, "180").cmdTouroku.PerformClick()
            App.Forms.MDIForm1.mnuKage4Item_Click(Nothing, Nothing)
            Assert.DoesNotContain("変更されています", ui.Text)
        End Using
        Assert.Equal("2/新規", App.Forms.frmKage1.lblRec.Text)
    End Sub

    <Fact>
    Public Sub DrawingFollowsTheDimensions()
        FreshShadows()
        Dim f = Shadow("窓1", {"0.5", "1.8", "2.7", "0.3", "1.5", "3.6", "0.9", "0.4", "0.4"}, "180")
        Dim before = Drawing(f)
        ' Only the text changes and no button is clicked, so the assert needs the picture to
        ' redraw from the edited length, and then from the edited direction.
        f.txtL6.Text = "5"
        Assert.NotEqual(before, Drawing(f))
        Dim wide = Drawing(f)
        f.txtHougaku.Text = "90"
        Assert.NotEqual(wide, Drawing(f))
    End Sub

    <Fact>
    Public Sub CommaInANumericFieldShowsTheCommaMessage()
        App.Forms.Form4.Show()
        Dim e As New KeyPressEventArgs(","c)
        Using ui As New Ui()
            TypeKey(App.Forms.Form4.txtAtusa(0), e)
            Assert.Contains("カンマ", ui.Text)
        End Using
        ' Setting Handled to True keeps the comma out of the box.
        Assert.True(e.Handled)
    End Sub
End Class
