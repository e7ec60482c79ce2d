''' <summary>
''' The part editors that frmKakuData's buttons open: a row entered and ended with 入力終了 lands in
''' the space's Module1.DataTable rows, marks the part done, and shows again when the editor is reopened
''' and loaded with its GetXxxData.
''' </summary>
Public Class EditorTests
    Inherits ProgramTest
    ''' <summary>
    ''' The columns are: the editor form, the frmKakuData method that reloads it, the text field,
    ''' the DataTable row that field is saved to, the hours combo ("" for none), and the lblOK index
    ''' of its done mark.
    ''' </summary>
    <Theory>
    <InlineData("frmUsuiGaiheki", "GetUsuiGaihekiData", "txt1", 226, "", 2)>
    <InlineData("frmKaiko", "GetKaikoData", "txt2", 3647, "cboDayOpenTime", 4)>
    <InlineData("frmGlass", "GetGlassData", "txt1", 316, "cboDayOpenTime", 5)>
    <InlineData("frmSukima1", "GetSukima1Data", "txt1", 640, "", 12)>
    <InlineData("frmSukima2", "GetSukima2Data", "txt1", 680, "cboSKDayStartTime", 13)>
    <InlineData("frmKagu", "GetKaguData", "_txt1_0", 4170, "_cboSKDayStartTime_0", 14)>
    <InlineData("frmShomei", "GetShomeiData", "txt1", 731, "cboSHDayOnTime", 15)>
    <InlineData("frmJintai1", "GetJintai1Data", "txt1", 795, "cboJDayInTime", 16)>
    <InlineData("frmKigu", "GetKiguData", "txt1", 963, "cboKDayStartTime", 18)>
    <InlineData("frmGaiki", "GetGaikiData", "txt1", 1059, "cboGDayStartTime", 19)>
    <InlineData("frmFilmGlass", "GetFilmGlassData", "txt1", 3441, "cboHeijituOpen", 32)>
    Public Sub EnteredRowIsSavedAndShownAgain(editor As String, getter As String, field As String, row As Integer, hours As String, ok As Integer)
        App.Forms.MDIForm1.Show()
        TargetRec1 = 1
        Dim f As Object = Open(editor)
        Box(f, field).Text = "試験" & row
        ' Index 9 is set in the hours combo so the reload below can show that the combo's choice
        ' was saved and restored.
        If hours <> "" Then Box(f, hours).SelectedIndex = 9
        f.Command1.PerformClick()
        Application.DoEvents()

        ' Column 1 is read because TargetRec1 was set to 1, so the save goes to space 1.
        Assert.Equal("試験" & row, CStr(Module1.DataTable(row, 1)))
        Dim kaku = App.Forms.frmKakuData
        ' For ok = 14 the mark is read from the named control _lblOK_14 instead of through the
        ' lblOK array.
        Assert.True(If(ok = 14, kaku._lblOK_14, kaku.lblOK(ok)).Visible)

        ' The editor is shown again and the getter is called on frmKakuData by name. The field and
        ' combo can then only hold the test values if they were reloaded from DataTable.
        f = Open(editor)
        CallByName(kaku, getter, CallType.Method)
        Assert.Equal("試験" & row, Box(f, field).Text)
        If hours <> "" Then Assert.Equal(9, Box(f, hours).SelectedIndex)
        ' Button1 closes the editor without saving, and DoEvents lets the close finish before the
        ' next case.
        f.Button1.PerformClick()
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub OpeningCountIsStoredAndMarkedAfterTheHubCloses()
        App.Forms.MDIForm1.Show()
        TargetRec1 = 1
        ' Row 3700 is emptied first, so the assertion can only pass if the save writes "2".
        Module1.DataTable(3700, 1) = ""
        Kaikobu.Kmaxrec = 1 : Kaikobu.KPSD(1, 1) = "南窓"
        ' Setting the default instance to Nothing makes the next read of App.Forms.frmKaiko build
        ' a new form, so its Load runs with the single record set above.
        App.Forms.frmKaiko = Nothing
        Dim f = App.Forms.frmKaiko
        f.Show()
        f.Text1.Text = "2"
        f.Command1.PerformClick()
        Application.DoEvents()
        ' The value is checked only after frmKakuData has closed, and the mark only after the form
        ' is shown again.
        App.Forms.frmKakuData.Close()
        Application.DoEvents()
        Assert.Equal("2", Module1.DataTable(3700, 1))
        App.Forms.frmKakuData.Show()
        Assert.True(App.Forms.frmKakuData.lblOK(4).Visible)
    End Sub

    ''' <summary>
    ''' Case Else catches frmFilmGlass, so any name not listed also opens frmFilmGlass.
    ''' </summary>
    Private Shared Function Open(name As String) As Form
        Dim f As Form
        With App.Forms
            Select Case name
                Case "frmUsuiGaiheki" : f = .frmUsuiGaiheki
                Case "frmKaiko" : f = .frmKaiko
                Case "frmGlass" : f = .frmGlass
                Case "frmSukima1" : f = .frmSukima1
                Case "frmSukima2" : f = .frmSukima2
                Case "frmKagu" : f = .frmKagu
                Case "frmShomei" : f = .frmShomei
                Case "frmJintai1" : f = .frmJintai1
                Case "frmKigu" : f = .frmKigu
                Case "frmGaiki" : f = .frmGaiki
                Case Else : f = .frmFilmGlass
            End Select
        End With
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ' A named single control, or member 0 of a control array.
    Private Shared Function Box(f As Object, name As String) As Object
        Dim m As Object = CallByName(f, name, CallType.Get)
        If TypeOf m Is Control Then Return m
        ' m(0) goes through the array's default Item property, so the array must have a member 0.
        Return m(0)
    End Function
End Class
