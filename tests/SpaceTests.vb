''' <summary>
''' Rooms: frmSpace, its registration and the スペース menu of MDIForm1. Mono's message box draws its
''' text, so a box is known by its title (SpaceModule's 入力エラー box is titled RENVETRO).
''' </summary>
Public Class SpaceTests
    Inherits ProgramTest
    ''' <summary>
    ''' Dropping the form instance and clearing MaxRec1 and TargetRec1 means the next access builds
    ''' a fresh frmSpace that opens on a new first record, shown as 1/新規.
    ''' </summary>
    Private Shared Function NewSpaceForm() As frmSpace
        App.Forms.frmSpace = Nothing
        MaxRec1 = Nothing
        TargetRec1 = Nothing
        Dim f = App.Forms.frmSpace
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Types a room as a user would: each temperature box is left after typing.</summary>
    Private Shared Sub TypeRoom(ByVal f As frmSpace, ByVal name As String, ByVal summer As String, ByVal winter As String, ByVal onHour As Integer)
        f.txtName.Text = name
        f.txtOndo(0).Text = summer
        ' SpaceOndoCheck runs the same check as leaving the box; after both temperatures it has
        ' filled the third box, so 26 and 22 give 24.
        SpaceOndoCheck(0)
        f.txtOndo(1).Text = winter
        SpaceOndoCheck(1)
        ' Combo indexes sit one above the hour: index 9 stores an ON1 of 8, and OFF index 19
        ' stores an OFF1 of 18.
        f.cboON1(0).SelectedIndex = onHour + 1
        f.cboOFF1(0).SelectedIndex = 19
    End Sub

    <Fact>
    Public Sub RegistersTwoRoomsAndPagesBackToTheFirst()
        Dim f = NewSpaceForm()
        Dim main = App.Forms.MDIForm1
        Assert.Equal("1/新規", f.lblRec.Text)
        TypeRoom(f, "事務室", "26", "22", 8)
        Assert.Equal("24", f.txtOndo(2).Text)
        f.cmdTouroku.PerformClick()
        Assert.Equal(1, CInt(MaxRec1))
        Assert.Equal("1/1", f.lblRec.Text)
        Assert.Equal(8, CInt(ON1(1)))
        Assert.Equal(18, CInt(OFF1(1)))

        ' The menu handlers are called directly, as a menu click would call them; item 4 opens a
        ' new, empty record 2.
        main.mnuSpace4Item_Click(Nothing, Nothing)
        Assert.Equal("2/新規", f.lblRec.Text)
        Assert.Equal("", f.txtName.Text)
        TypeRoom(f, "会議室", "25", "20", 9)
        f.cmdTouroku.PerformClick()
        Assert.Equal(2, CInt(MaxRec1))

        main.mnuSpaceItem_Click(Nothing, Nothing)
        Assert.Equal("1/2", f.lblRec.Text)
        Assert.Equal("事務室", f.txtName.Text)
        Assert.Equal("26", f.txtOndo(0).Text)
        Assert.Equal("22", f.txtOndo(1).Text)
        Assert.Equal(9, f.cboON1(0).SelectedIndex)
        ' Henkou reports no change right after a record is loaded, so paging on to the next room
        ' needs no registration.
        Assert.False(f.Henkou())
        main.mnuSpace2Item_Click(Nothing, Nothing)
        Assert.Equal("会議室", f.txtName.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub ChangedRoomMustBeRegisteredBeforeMoving()
        Dim f = NewSpaceForm()
        TypeRoom(f, "事務室", "26", "22", 8)
        f.cmdTouroku.PerformClick()
        f.txtName.Text = "倉庫"
        Using ui As New Ui()
            App.Forms.MDIForm1.mnuSpace4Item_Click(Nothing, Nothing)
            ' A changed, unregistered room stops the move with a box titled LESCOM, leaving the
            ' typed name on screen and the stored name in DataTable(3, 1).
            Assert.StartsWith("LESCOM:", ui.Text)
        End Using
        Assert.Equal("1/1", f.lblRec.Text)
        Assert.Equal("倉庫", f.txtName.Text)
        Assert.Equal("事務室", Module1.DataTable(3, 1))
        f.Close()
    End Sub

    <Fact>
    Public Sub LettersInATemperatureGiveTheInputError()
        Dim f = NewSpaceForm()
        f.txtOndo(0).Text = "abc"
        Using ui As New Ui()
            SpaceOndoCheck(0)
            Assert.StartsWith("RENVETRO:", ui.Text)
        End Using
        Assert.Equal("", f.txtOndo(0).Text)
        f.Close()
    End Sub
End Class
