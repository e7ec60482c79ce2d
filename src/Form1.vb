Partial Friend Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The fields are filled from the header globals when the form is made, so the map and the
    ''' site pickers, which write their site into the fields before Show, are not overwritten.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        InitializeComponent()
        Me.MdiParent = MDIForm1
        GetForm1Data()
    End Sub

    ''' <summary>
    ''' Copies the globals that HozonIso saves onto the fields. A list whose global is not one of
    ''' its indexes stays blank.
    ''' </summary>
    Public Sub GetForm1Data()
        txtTimei.Text = Timei
        txtTatemono.Text = Tatemono
        txtNamae.Text = Namae
        txtNen.Text = Nen
        txtTuki.Text = Tuki
        txtNiti.Text = Niti
        txtIdo.Text = Ido
        txtKeido.Text = Keido
        txtNen2.Text = Nen2
        txtTuki2.Text = Tuki2
        txtNiti2.Text = Niti2
        txtNen3.Text = Nen3
        txtTuki3.Text = Tuki3
        txtNiti3.Text = Niti3
        txtNen4.Text = Nen4
        txtTuki4.Text = Tuki4
        txtNiti4.Text = Niti4
        txtNen5.Text = Nen5
        txtTuki5.Text = Tuki5
        txtNiti5.Text = Niti5
        txtNisu.Text = Nisu
        txtYobiNisu.Text = YobiNisu
        cboSyurui.SelectedIndex = ListIndex(Syurui, cboSyurui)
        cboHyoji.SelectedIndex = ListIndex(Hyoji, cboHyoji)
        cboSyuruiA.SelectedIndex = ListIndex(SyuruiA, cboSyuruiA)
        cboElseSyuruiA.SelectedIndex = ListIndex(ElseSyuruiA, cboElseSyuruiA)
    End Sub

    Private Function ListIndex(ByVal Value As Object, ByVal List As System.Windows.Forms.ComboBox) As Integer
        If IsNothing(Value) OrElse Not IsNumeric(Value) Then Return -1
        If Value < 0 Or Value >= List.Items.Count Then Return -1
        Return CInt(Value)
    End Function

    ''' <summary>
    ''' Stores the fields in the globals. Numbers are stored as numbers; a blank list leaves its
    ''' global as it was.
    ''' </summary>
    Public Sub SetForm1Data()
        Timei = txtTimei.Text
        Tatemono = txtTatemono.Text
        Namae = txtNamae.Text
        Nen = Val(txtNen.Text)
        Tuki = Val(txtTuki.Text)
        Niti = Val(txtNiti.Text)
        Ido = Val(txtIdo.Text)
        Keido = Val(txtKeido.Text)
        Nen2 = Val(txtNen2.Text)
        Tuki2 = Val(txtTuki2.Text)
        Niti2 = Val(txtNiti2.Text)
        Nen3 = Val(txtNen3.Text)
        Tuki3 = Val(txtTuki3.Text)
        Niti3 = Val(txtNiti3.Text)
        Nen4 = Val(txtNen4.Text)
        Tuki4 = Val(txtTuki4.Text)
        Niti4 = Val(txtNiti4.Text)
        Nen5 = Val(txtNen5.Text)
        Tuki5 = Val(txtTuki5.Text)
        Niti5 = Val(txtNiti5.Text)
        Nisu = Val(txtNisu.Text)
        YobiNisu = Val(txtYobiNisu.Text)
        If cboSyurui.SelectedIndex >= 0 Then Syurui = cboSyurui.SelectedIndex
        If cboHyoji.SelectedIndex >= 0 Then Hyoji = cboHyoji.SelectedIndex
        If cboSyuruiA.SelectedIndex >= 0 Then SyuruiA = cboSyuruiA.SelectedIndex
        If cboElseSyuruiA.SelectedIndex >= 0 Then ElseSyuruiA = cboElseSyuruiA.SelectedIndex
    End Sub

    Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
        SetForm1Data()
        Me.Close()
        'メニュー画面へ
        frmMenu.Show()
    End Sub
End Class
