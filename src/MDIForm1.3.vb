' Moves data between shared arrays and two other forms, and sets up this parent window.
' GetKageData copies one Kage record, chosen by Target, into frmKage1's text boxes, and
' NewKageData blanks those boxes. Both leave K(R) set, defaulting it to 1. NewData resets Form4's
' eight layer rows and its default value. Remake and Remake2 show or hide Form4's rows from the
' count typed in txtSosu up to index 7. The Load handler seeds shared values, attaches child forms
' and centres the window.
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class MDIForm1
    Inherits System.Windows.Forms.Form

    Public Sub GetKageData()
        ' Kage is indexed by field first and record second. Fields 1 to 11 map in order to the
        ' name, the number and txtL1 through txtL9. Field 13 feeds K(R).
        frmKage1.txtKageName.Text = CStr(Kage(1, Target))
        frmKage1.txtKageNumber.Text = CStr(Kage(2, Target))
        frmKage1.txtL1.Text = CStr(Kage(3, Target))
        frmKage1.txtL2.Text = CStr(Kage(4, Target))
        frmKage1.txtL3.Text = CStr(Kage(5, Target))
        frmKage1.txtL4.Text = CStr(Kage(6, Target))
        frmKage1.txtL5.Text = CStr(Kage(7, Target))
        frmKage1.txtL6.Text = CStr(Kage(8, Target))
        frmKage1.txtL7.Text = CStr(Kage(9, Target))
        frmKage1.txtL8.Text = CStr(Kage(10, Target))
        frmKage1.txtL9.Text = CStr(Kage(11, Target))

        frmKage1.txtHougaku.Text = CStr(HG(R))
        ' An empty field 13 gives K(R) the same default of 1 that NewKageData uses, so K(R) is
        ' never left unset by either path.
        If CStr(Kage(13, Target)) = "" Then
            K(R) = 1
        Else
            K(R) = Kage(13, Target)
        End If
    End Sub
    ''' <summary>
    ''' Passes the drawing request straight to frmKage1's own Grafic.
    ''' </summary>
    Public Sub Grafic()
        frmKage1.Grafic()
    End Sub

    Public Sub NewData()
        ' Complete runs before any field on Form4 is cleared.
        Complete()
        Form4.txtSosu.Text = ""
        Form4.txtHekitai.Text = ""

        ' Clears indexes 0 to 7 of the five layer control arrays, the same upper bound that Remake
        ' and Remake2 loop to.
        Form4.txtSouname(0).Text = ""
        Form4.txtAtusa(0).Text = ""
        Form4.txtNetuyoryo(0).Text = ""
        Form4.txtNetudendo(0).Text = ""
        Form4.txtSoNameEisu(0).Text = ""

        Form4.txtSouname(1).Text = ""
        Form4.txtAtusa(1).Text = ""
        Form4.txtNetuyoryo(1).Text = ""
        Form4.txtNetudendo(1).Text = ""
        Form4.txtSoNameEisu(1).Text = ""

        Form4.txtSouname(2).Text = ""
        Form4.txtAtusa(2).Text = ""
        Form4.txtNetuyoryo(2).Text = ""
        Form4.txtNetudendo(2).Text = ""
        Form4.txtSoNameEisu(2).Text = ""

        Form4.txtSouname(3).Text = ""
        Form4.txtAtusa(3).Text = ""
        Form4.txtNetuyoryo(3).Text = ""
        Form4.txtNetudendo(3).Text = ""
        Form4.txtSoNameEisu(3).Text = ""

        Form4.txtSouname(4).Text = ""
        Form4.txtAtusa(4).Text = ""
        Form4.txtNetuyoryo(4).Text = ""
        Form4.txtNetudendo(4).Text = ""
        Form4.txtSoNameEisu(4).Text = ""

        Form4.txtSouname(5).Text = ""
        Form4.txtAtusa(5).Text = ""
        Form4.txtNetuyoryo(5).Text = ""
        Form4.txtNetudendo(5).Text = ""
        Form4.txtSoNameEisu(5).Text = ""

        Form4.txtSouname(6).Text = ""
        Form4.txtAtusa(6).Text = ""
        Form4.txtNetuyoryo(6).Text = ""
        Form4.txtNetudendo(6).Text = ""
        Form4.txtSoNameEisu(6).Text = ""

        Form4.txtSouname(7).Text = ""
        Form4.txtAtusa(7).Text = ""
        Form4.txtNetuyoryo(7).Text = ""
        Form4.txtNetudendo(7).Text = ""
        Form4.txtSoNameEisu(7).Text = ""

        '省令単位
        If InputTani = 0 Then
            ' The default depends on InputTani: 0 writes 8 and 1 writes 9.3. Any other value
            ' leaves the box as it was.
            Form4.txtNetudentatu.Text = CStr(8)
            '基準単位
        ElseIf InputTani = 1 Then
            Form4.txtNetudentatu.Text = CStr(9.3)
        End If

        ' An index of -1 leaves the combo box with no selection.
        Form4.cboType.SelectedIndex = -1

    End Sub

    Public Sub NewKageData()
        frmKage1.txtKageName.Text = ""
        frmKage1.txtKageNumber.Text = ""

        frmKage1.txtL1.Text = ""
        frmKage1.txtL2.Text = ""
        frmKage1.txtL3.Text = ""
        frmKage1.txtL4.Text = ""
        frmKage1.txtL5.Text = ""
        frmKage1.txtL6.Text = ""
        frmKage1.txtL7.Text = ""
        frmKage1.txtL8.Text = ""
        frmKage1.txtL9.Text = ""

        frmKage1.txtHougaku.Text = ""
        K(R) = 1
    End Sub

    Public Sub Remake()
        '件数を聴いてそれに合わせたフォーム内容に変える。
        Dim Ktmp2 As Object
        Dim Ktmp1 As Object
        On Error GoTo ErrGoTo

        ' Non-numeric or empty text makes CShort raise an error, which reaches the message below.
        Ktmp1 = CShort(Form4.txtSosu.Text)
        ' A count of 8 has no rows above index 7 to change. For example, "3" shows rows 3 to 7,
        ' and "9" gives an empty loop. A negative count such as "-1" indexes a missing control, so
        ' it ends at the message.
        If Ktmp1 = 8 Then Exit Sub

        For Ktmp2 = Ktmp1 To 7

            Form4.lblSouName(Ktmp2).Visible = True
            Form4.txtSouname(Ktmp2).Visible = True
            Form4.lblAtusa(Ktmp2).Visible = True
            Form4.txtAtusa(Ktmp2).Visible = True
            Form4.lblNetuyoryo(Ktmp2).Visible = True
            Form4.txtNetuyoryo(Ktmp2).Visible = True
            Form4.lblNetudendo(Ktmp2).Visible = True
            Form4.txtNetudendo(Ktmp2).Visible = True
            Form4.cmdSentaku(Ktmp2).Visible = True
            Form4.cmdSakujyo(Ktmp2).Visible = True

        Next Ktmp2
        Exit Sub
ErrMsg:
        MsgBox("層数を入れてもう一度登録ボタンを押してください！", MsgBoxStyle.Critical, "LESCOM")
        Exit Sub
ErrGoTo:
        ' Resume clears the pending error before the message is shown. Jumping with GoTo would
        ' leave the handler still active.
        Resume ErrMsg
    End Sub

    Public Sub Remake2()
        '件数を聴いてそれに合わせたフォーム内容に変える。

        Dim Ktmp2 As Object
        Dim Ktmp1 As Object
        On Error GoTo ErrGoTo

        Ktmp1 = CShort(Form4.txtSosu.Text)
        If Ktmp1 = 8 Then Exit Sub

        ' Hides the same range that Remake shows. Rows 0 to count-1 are not touched by either
        ' method.
        For Ktmp2 = Ktmp1 To 7

            Form4.lblSouName(Ktmp2).Visible = False
            Form4.txtSouname(Ktmp2).Visible = False
            Form4.lblAtusa(Ktmp2).Visible = False
            Form4.txtAtusa(Ktmp2).Visible = False
            Form4.lblNetuyoryo(Ktmp2).Visible = False
            Form4.txtNetuyoryo(Ktmp2).Visible = False
            Form4.lblNetudendo(Ktmp2).Visible = False
            Form4.txtNetudendo(Ktmp2).Visible = False
            Form4.cmdSentaku(Ktmp2).Visible = False
            Form4.cmdSakujyo(Ktmp2).Visible = False

        Next Ktmp2
        Exit Sub
ErrMsg:
        MsgBox("層数を入力してもう一度登録ボタンを押してください！", MsgBoxStyle.Critical, "LESCOM")
        Exit Sub
ErrGoTo:
        Resume ErrMsg
    End Sub

    Private Sub MDIForm1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Each of these shared values starts at -1 before any child form uses them.
        SyuruiA = -1
        ElseSyuruiA = -1
        NenA = -1
        TukiA = -1
        NitiA = -1
        Tuki2A = -1
        Niti2A = -1
        Tuki3A = -1
        Niti3A = -1
        Tuki4A = -1
        Niti4A = -1
        Tuki5A = -1
        Niti5A = -1

        ' Only the current drive changes to the executable's drive; the current directory on that
        ' drive does not.
        ChDrive(My.Application.Info.DirectoryPath)

        ' frmEdawakare is attached and shown at startup. frmTani is attached but not shown here.
        frmEdawakare.MdiParent = Me
        frmEdawakare.Show()

        frmTani.MdiParent = Me

        ' Centres the window on the primary screen. For example, a 1080 px screen and a 600 px
        ' form give a top of 540 - 300 = 240 px, worked through twips and back.
        Me.Top = VB6.TwipsToPixelsY((VB6.PixelsToTwipsY(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height) / 2) - (VB6.PixelsToTwipsY(Me.Height) / 2))
        Me.Left = VB6.TwipsToPixelsX((VB6.PixelsToTwipsX(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width) / 2) - (VB6.PixelsToTwipsX(Me.Width) / 2))

    End Sub
    ''' <summary>
    ''' End stops the whole process once this parent form has closed.
    ''' </summary>
    Private Sub MDIForm1_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        End
    End Sub
End Class
