''' <summary>
''' Parts of a room on frmKakuData (スペースデータ（続き）): each part's editor stores an entered row in the
''' room's Module1.DataTable rows, marks the part done, and loads the row back when it is opened again.
''' </summary>
Public Class PartTests
    Inherits ProgramTest
    Private Shared ReadOnly Property K As frmKakuData
        Get
            Return App.Forms.frmKakuData
        End Get
    End Property

    ''' <summary>Room 1 named 事務室 with one wall type, no shading and no part data.</summary>
    Private Shared Sub Room()
        For Each f As Form In App.Forms.MDIForm1.MdiChildren
            f.Close()
        Next
        For i = 0 To 4371
            Module1.DataTable(i, 1) = Nothing
        Next
        TargetRec1 = 1 : Module1.DataTable(3, 1) = "事務室"
        maxrec = 1 : PSD(2, 1) = "壁A" : Max = 0
    End Sub

    ''' <summary>Shows frmKakuData, presses a part's button (the Ui answers はい) and returns its editor.</summary>
    Private Shared Function Open(ByVal cmd As String, ByVal editor As String) As Object
        K.Show()
        Application.DoEvents()
        CType(CallByName(K, cmd, CallType.Get), Button).PerformClick()
        Application.DoEvents()
        Return CallByName(App.Forms, editor, CallType.Get)
    End Function

    ''' <summary>Enters one complete row (name 部位A, first wall type, area 12, the part's other fields 1) and ends input.</summary>
    Private Shared Sub Enter(ByVal cmd As String, ByVal editor As String, ByVal endButton As String, ByVal others As String)
        Dim f = Open(cmd, editor)
        f.Text1.Text = "1"
        f.txt1(0).Text = "部位A"
        If editor <> "frmMajikiri3" Then f.cboHekitai(0).SelectedIndex = 0
        f.txt5(0).Text = "12"
        For Each name In others.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
            CallByName(f, name, CallType.Get)(0).Text = "1"
        Next
        CType(CallByName(f, endButton, CallType.Get), Button).PerformClick()
        Application.DoEvents()
    End Sub

    <Theory>
    <InlineData("cmdYane", "frmYane", "Command1", "txt6", 50, 0)>
    <InlineData("cmdGaiheki", "frmGaiheki", "Command1", "txt6", 146, 1)>
    <InlineData("cmdTenjyo2", "frmTenjyo2", "Command15", "txt4", 444, 3)>
    <InlineData("cmdYuka2", "frmYuka2", "Command15", "txt4", 524, 7)>
    <InlineData("cmdDomayuka", "frmDomaYuka", "Command15", "", 564, 8)>
    <InlineData("cmdMajikiri2", "frmMajikiri2", "Command15", "txt4", 600, 10)>
    <InlineData("cmdUsuiMajikiri", "frmMajikiri3", "Command15", "txt4 txt6", 620, 11)>
    Public Sub EndingInputStoresTheRowAndMarksThePartDone(cmd As String, editor As String, endButton As String, others As String, column As Integer, ok As Integer)
        Room()
        Using ui As New Ui()
            Enter(cmd, editor, endButton, others)
            Assert.Equal("部位A", CStr(Module1.DataTable(column, 1)))
            ' The area is 4 fields after the name (3 in the earth floor, which has no neighbour column, and in the thin partition, which has no wall list).
            Assert.Equal("12", CStr(Module1.DataTable(column + If(editor = "frmDomaYuka" Or editor = "frmMajikiri3", 3, 4), 1)))
            Assert.True(K.lblOK(ok).Visible, ui.Text)
            Assert.True(K.Visible)
            ' OK fills defaults only for parts not marked done, so the row's wall type stays.
            K.Command1.PerformClick()
            If editor <> "frmMajikiri3" Then Assert.Equal(0, CInt(Module1.DataTable(column + 2, 1)))
        End Using
    End Sub

    <Theory>
    <InlineData("cmdYane", "frmYane", "Command1", "txt6")>
    <InlineData("cmdGaiheki", "frmGaiheki", "Command1", "txt6")>
    <InlineData("cmdTenjyo2", "frmTenjyo2", "Command15", "txt4")>
    <InlineData("cmdYuka2", "frmYuka2", "Command15", "txt4")>
    <InlineData("cmdDomayuka", "frmDomaYuka", "Command15", "")>
    <InlineData("cmdMajikiri2", "frmMajikiri2", "Command15", "txt4")>
    <InlineData("cmdUsuiMajikiri", "frmMajikiri3", "Command15", "txt4 txt6")>
    Public Sub ReopenedEditorLoadsTheRowBack(cmd As String, editor As String, endButton As String, others As String)
        Room()
        Using ui As New Ui()
            Enter(cmd, editor, endButton, others)
            ' Closing and reopening frmKakuData keeps the done mark (FormClosed / GetOKData).
            K.Close()
            Dim f = Open(cmd, editor)
            Assert.Equal("部位A", CStr(f.txt1(0).Text))
            Assert.Equal("12", CStr(f.txt5(0).Text))
            If editor <> "frmMajikiri3" Then Assert.Equal(0, CInt(f.cboHekitai(0).SelectedIndex))
            Assert.Equal("1", CStr(f.Text1.Text))
            Assert.True(CBool(f.txt1(0).Visible))
            Assert.Contains("追加、修正、削除しますか", ui.Text)
        End Using
    End Sub

    <Theory>
    <InlineData("cmdGaiheki", "frmGaiheki", "Command1", 1)>
    <InlineData("cmdTenjyo2", "frmTenjyo2", "Command15", 3)>
    <InlineData("cmdYuka2", "frmYuka2", "Command15", 7)>
    <InlineData("cmdDomayuka", "frmDomaYuka", "Command15", 8)>
    <InlineData("cmdMajikiri2", "frmMajikiri2", "Command15", 10)>
    <InlineData("cmdUsuiMajikiri", "frmMajikiri3", "Command15", 11)>
    Public Sub CountBeyondTheShortRangeIsNotStored(cmd As String, editor As String, endButton As String, ok As Integer)
        Room()
        Using ui As New Ui()
            Dim f = Open(cmd, editor)
            f.Text1.Text = "40000"
            CType(CallByName(f, endButton, CallType.Get), Button).PerformClick()
            Application.DoEvents()
            Assert.False(K.lblOK(ok).Visible, ui.Text)
        End Using
    End Sub

    <Theory>
    <InlineData("cmdYane", "frmYane")>
    <InlineData("cmdGaiheki", "frmGaiheki")>
    <InlineData("cmdTenjyo2", "frmTenjyo2")>
    <InlineData("cmdYuka2", "frmYuka2")>
    <InlineData("cmdDomayuka", "frmDomaYuka")>
    <InlineData("cmdMajikiri2", "frmMajikiri2")>
    <InlineData("cmdUsuiMajikiri", "frmMajikiri3")>
    Public Sub LetterInAreaIsRefused(cmd As String, editor As String)
        Room()
        Using ui As New Ui()
            Dim f = Open(cmd, editor)
            f.txt5(0).Text = "a"
            Assert.Equal("", CStr(f.txt5(0).Text))
            Assert.Contains("数値として認められられない文字", ui.Text)
        End Using
    End Sub

    ''' <summary>Adding the twelfth floor row with 1行追加 shows its neighbour-space box, which OK requires.</summary>
    <Fact>
    Public Sub AddedTwelfthFloorRowShowsItsNeighbourBox()
        Room()
        Using ui As New Ui()
            Dim f = Open("cmdYuka2", "frmYuka2")
            f.Text1.Text = "11"
            ui.Click("はい", "Yes")
            CType(f.Controls("Button12"), Button).PerformClick()
            Application.DoEvents()
            Assert.True(CBool(f.txt1(11).Visible), ui.Text)
            Assert.True(CBool(f.txt4(11).Visible))
        End Using
    End Sub

    ''' <summary>Values stored for the last wall row and unset hours (448, which Input reads back for a slot saved empty) load as stored.</summary>
    <Fact>
    Public Sub StoredLastRowShadowAndUnsetHoursLoadBack()
        Room()
        Max = 1 : Kage(1, 1) = "庇" : Module1.DataTable(1155, 1) = 1
        App.Forms.frmGaiheki = Nothing
        Dim g = App.Forms.frmGaiheki : g.Show()
        K.GetGaihekiData()
        Assert.Equal(1, g.cboKage(11).SelectedIndex)
        GSunETIndex3(1) = 448 : GSunESTIndex3(1) = 448
        App.Forms.frmGaiki = Nothing
        Dim a = App.Forms.frmGaiki : a.Show()
        K.GetGaikiData()
        Assert.Equal(-1, a.cboGSunDayEndTime3.SelectedIndex)
        Assert.Equal(-1, a.cboGSunEndStartTime3.SelectedIndex)
        SKSatST2Index2(1) = 448
        App.Forms.frmKagu = Nothing
        Dim r = App.Forms.frmKagu : r.Show()
        K.GetKaguData()
        Assert.Equal(-1, r._cboSKSatDayStartTime_1.SelectedIndex)
        Max = 0
    End Sub
End Class
