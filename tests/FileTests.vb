''' <summary>
''' Tests saving and opening a project through MDIForm1's file menu, called directly as mnuFileItem
''' 0 (new), 1 (open), 2 (save) and 3 (save as), and its recent list, along with CloseFile and
''' OpenFile. Each test writes to its own temporary file, fills the shared globals and DataTable,
''' saves, clears with new, opens again and compares. The Ui helper answers dialogs and collects the
''' message text so the tests can check for error messages. The main window and frmMenu are shown
''' before the menu is used. Header, cancel and reopen cases check that a refused or cancelled
''' action leaves the loaded values and the file as they were.
''' </summary>
Public Class FileTests
    Inherits ProgramTest
    Private Shared Function NewPath() As String
        ' Format "N" gives 32 hex digits with no dashes, so each call names a new file and never
        ' finds one left by an earlier run.
        Return IO.Path.Combine(IO.Path.GetTempPath(), "lestest" & Guid.NewGuid().ToString("N") & ".les07")
    End Function

    Private Shared Function Recent(ByVal main As MDIForm1, ByVal path As String) As ToolStripMenuItem
        ' Assert.Single fails if the path is missing from the file menu or is there twice, so it
        ' also catches duplicate recent entries.
        Return Assert.Single(main.mnuFile.DropDownItems.OfType(Of ToolStripMenuItem)().Where(Function(m) m.Text = path))
    End Function

    <Fact>
    Public Sub SaveNewAndReopenFromRecentListGiveTheSameValuesBack()
        Dim main = App.Forms.MDIForm1
        main.Show()
        App.Forms.frmMenu.Show()
        main.mnuFileItem_Click(main.mnuFileItem(0), EventArgs.Empty) ' 新規作成: no data of an earlier test is left
        Application.DoEvents()
        ' Header, two spaces (as SpaceSetFirstData stores them) and one component record.
        Timei = "東京" : Tatemono = "事務所" : Ido = 35.68 : Keido = 139.77
        MaxRec1 = 2
        Module1.DataTable(1, 1) = 1 : Module1.DataTable(3, 1) = "事務室" : Module1.DataTable(5, 1) = "26"
        Module1.DataTable(1, 2) = 2 : Module1.DataTable(3, 2) = "会議室" : Module1.DataTable(5, 2) = "27" : ON1(2) = 8
        maxrec = 1 : PSD(1, 1) = "3" : Names1(1) = "コンクリート" : HTypeIndex(1) = 2
        ' Editor rows of space 1: weekend hours, 外気 row 2, and 部屋相互換気 hours in frmKagu's own arrays.
        TargetRec1 = 1
        Dim g = App.Forms.frmGaiki : g.Show()
        g.cboGSatDayStartTime.SelectedIndex = 6 : g.cboGDayStartTime2.SelectedIndex = 5
        g.Command1.PerformClick()
        Dim s = App.Forms.frmSukima2 : s.Show()
        s.cboSKSatDayEndTime(3).SelectedIndex = 3
        s.Command1.PerformClick()
        Dim kg = App.Forms.frmKagu : kg.Show()
        kg._cboSKDayStartTime_0.SelectedIndex = 7 : kg._cboSKSatDayEndTime_3.SelectedIndex = 8
        kg.Command1.PerformClick()
        Dim path = NewPath()
        Using ui As New Ui()
            Filename = path : CloseFile(path)                          ' 名前を付けて保存 sets Filename, then CloseFile
            main.mnuFileItem_Click(main.mnuFileItem(0), EventArgs.Empty) ' 新規作成
            Application.DoEvents()
            ' After new, row 3 of space 2 is Nothing, so the "会議室" checked after the reopen can
            ' only come from the file.
            Assert.Null(Module1.DataTable(3, 2))
            main.mnuFileArray_Click(Recent(main, path), EventArgs.Empty) ' Save As put it on the recent list
            Application.DoEvents()
            Assert.Equal("会議室", Module1.DataTable(3, 2))
            ' The changed value 28 is saved with plain save and then cleared by new. It can only
            ' come back if plain save wrote to Filename.
            Module1.DataTable(5, 2) = "28"                                     ' change a room's value
            main.mnuFileItem_Click(main.mnuFileItem(2), EventArgs.Empty) ' 上書き保存
            main.mnuFileItem_Click(main.mnuFileItem(0), EventArgs.Empty)
            Application.DoEvents()
            Assert.Null(Module1.DataTable(5, 2))
            ' What the file does not hold must not come back from memory either.
            GSatSTIndex(1) = -1 : GDSTIndex2(1) = -1 : SKSatETIndex4(1) = -1 : SKDST2Index1(1) = -1 : SKSatET2Index4(1) = -1
            main.mnuFileArray_Click(Recent(main, path), EventArgs.Empty)
            Application.DoEvents()
            ' ui.Text holds the text of the messages shown while the Ui was active, so this checks
            ' that no error message appeared during the saves and opens.
            Assert.DoesNotContain("エラー", ui.Text)
        End Using
        Assert.Equal("東京", Timei) : Assert.Equal("事務所", Tatemono) : Assert.Equal(35.68, CDbl(Ido))
        Assert.Equal(2, CInt(MaxRec1))
        Assert.Equal("事務室", Module1.DataTable(3, 1)) : Assert.Equal("26", Module1.DataTable(5, 1))
        Assert.Equal("28", Module1.DataTable(5, 2)) : Assert.Equal(8, CInt(ON1(2)))
        ' Row 6 of space 2 was never set, so after loading it must still be Nothing.
        Assert.Null(Module1.DataTable(6, 2))
        Assert.Equal(1, CInt(maxrec)) : Assert.Equal("3", PSD(1, 1))
        ' 2S is a Short literal, so the value is compared as a Short.
        Assert.Equal("コンクリート", Names1(1)) : Assert.Equal(2S, HTypeIndex(1))
        Assert.Equal(path, Filename)
        Recent(main, path)
        Dim kaku = App.Forms.frmKakuData
        ' Each editor is shown first; frmKakuData's getter then fills its controls from the loaded
        ' data.
        g = App.Forms.frmGaiki : g.Show() : kaku.GetGaikiData()
        Assert.Equal(6, g.cboGSatDayStartTime.SelectedIndex) : Assert.Equal(5, g.cboGDayStartTime2.SelectedIndex)
        s = App.Forms.frmSukima2 : s.Show() : kaku.GetSukima2Data()
        Assert.Equal(3, s.cboSKSatDayEndTime(3).SelectedIndex)
        kg = App.Forms.frmKagu : kg.Show() : kaku.GetKaguData()
        Assert.Equal(7, kg._cboSKDayStartTime_0.SelectedIndex) : Assert.Equal(8, kg._cboSKSatDayEndTime_3.SelectedIndex)
    End Sub

    <Fact>
    Public Sub CancelledDialogsKeepTheFileAndAFailedSaveIsReported()
        Dim main = App.Forms.MDIForm1
        main.Show()
        App.Forms.frmMenu.Show()
        Dim path = NewPath()
        IO.File.WriteAllText(path, "saved")
        Filename = path
        Using ui As New Ui()
            ' Each Cancel is queued before the menu call whose dialog it answers: first open, then
            ' save as.
            ui.Click("Cancel")
            main.mnuFileItem_Click(main.mnuFileItem(1), EventArgs.Empty) ' 開く
            ui.Click("Cancel")
            main.mnuFileItem_Click(main.mnuFileItem(3), EventArgs.Empty) ' 名前を付けて保存
            Assert.Equal(2, ui.Seen.Count)                               ' the two dialogs only
        End Using
        Assert.Equal(path, Filename)
        ' The file still holds "saved", so the cancelled save as wrote nothing to it.
        Assert.Equal("saved", IO.File.ReadAllText(path))
        main.mnuFileItem_Click(main.mnuFileItem(0), EventArgs.Empty) ' 新規作成: no file name yet
        Using ui As New Ui()
            ' There is no file name after new, so save fails, and the failure is reported as a
            ' message rather than raised to the test.
            main.mnuFileItem_Click(main.mnuFileItem(2), EventArgs.Empty) ' 上書き保存
            Assert.Contains("ファイルを閉じるときにエラーが発生しました", ui.Text)
        End Using
    End Sub

    <Fact>
    Public Sub FileWithOtherHeaderIsRefusedAndKeepsTheLoadedProject()
        Dim path = NewPath()
        ' The header "LESCOMDATA06" differs from the one this program writes, so OpenFile must
        ' refuse the file.
        IO.File.WriteAllText(path, """LESCOMDATA06""" & vbCrLf & """東京""" & vbCrLf)
        Timei = "大阪"
        Using ui As New Ui()
            OpenFile(path)
            Assert.Contains("ファイルを開くときにエラーが発生しました", ui.Text)
        End Using
        ' Timei still holds "大阪", so the refusal happens before any global is overwritten.
        Assert.Equal("大阪", Timei)
    End Sub

    <Fact>
    Public Sub OpeningTheOpenFileAgainKeepsItsEdits()
        ' The recent list counted by Module4 belongs to an earlier test's main window: start it empty.
        GetType(Module4).GetField("ArrayNum", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, 0S)
        Dim main = App.Forms.MDIForm1
        main.Show()
        App.Forms.frmMenu.Show()
        main.mnuFileItem_Click(main.mnuFileItem(0), EventArgs.Empty) ' 新規作成
        Application.DoEvents()
        Timei = "東京" : Tatemono = "事務所" : Ido = 35.68 : Keido = 139.77
        MaxRec1 = 1 : Module1.DataTable(1, 1) = 1 : Module1.DataTable(3, 1) = "事務室"
        Dim path = NewPath()
        Using ui As New Ui()
            Filename = path : CloseFile(path)
            OpenFile(path)
            Application.DoEvents()
            Module1.DataTable(3, 1) = "会議室"                          ' not saved yet
            OpenFile(path)                                              ' the menu is maximized, so the caption names the file
            Application.DoEvents()
            Assert.DoesNotContain("エラー", ui.Text)
        End Using
        ' The unsaved "会議室" survives, so opening the file that is already open does not reload it
        ' from disk.
        Assert.Equal("会議室", Module1.DataTable(3, 1))
    End Sub
End Class
