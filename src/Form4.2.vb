' Moves one record between this form's controls and shared arrays. SetData copies the count, the
' Hekitai text, eight rows of text boxes, the type and two numeric boxes into PSD and per-record
' arrays; GetData copies them back; NewData blanks the form. PSD rows and Situnai/Situgai are
' indexed by TargetRec, while type, names and txtNetudentatu are indexed by Record, so both
' indexes must point at the intended entry before either copy runs. Choosing a cboType item sets
' HType and default txtSitugai/txtSitunai values, and only the last item opens frmSonota, which
' GetCTYPEData fills from the C-prefixed arrays.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class Form4
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Counting up from 0 leaves B at 8, after which MDIForm1.Complete runs.
    ''' </summary>
    Sub Complete()
        B = 0
        Do
            B = B + 1
        Loop Until B > 7
        MDIForm1.Complete()
    End Sub

    ''' <summary>
    ''' Fills frmSonota from the entries at Record; a Cnameindex of -1 puts Cname into the combo as
    ''' typed text instead of selecting a list position.
    ''' </summary>
    Sub GetCTYPEData()
        If Cnameindex(Record) = -1 Then
            frmSonota.cboCname.Text = Cname(Record)
        Else
            frmSonota.cboCname.SelectedIndex = Cnameindex(Record)
        End If
        frmSonota.txtCatusa.Text = CAtusa(Record)
        frmSonota.txtCnetuyoryo.Text = CNetuyoryo(Record)
        frmSonota.txtCnetuden.Text = CNetuden(Record)
    End Sub
	
	''' <summary>
	''' Runs Complete first, then blanks the count, the Hekitai box and all eight rows (indices 0-7)
	''' of five boxes each.
	''' </summary>
	Sub NewData()
        Complete()
        txtSosu.Text = ""
        txtHekitai.Text = ""
        txtSouname(0).Text = ""
        txtAtusa(0).Text = ""
        txtNetuyoryo(0).Text = ""
        txtNetudendo(0).Text = ""
        txtSoNameEisu(0).Text = ""
        txtSouname(1).Text = ""
        txtAtusa(1).Text = ""
        txtNetuyoryo(1).Text = ""
        txtNetudendo(1).Text = ""
        txtSoNameEisu(1).Text = ""
        txtSouname(2).Text = ""
        txtAtusa(2).Text = ""
        txtNetuyoryo(2).Text = ""
        txtNetudendo(2).Text = ""
        txtSoNameEisu(2).Text = ""
        txtSouname(3).Text = ""
        txtAtusa(3).Text = ""
        txtNetuyoryo(3).Text = ""
        txtNetudendo(3).Text = ""
        txtSoNameEisu(3).Text = ""
        txtSouname(4).Text = ""
        txtAtusa(4).Text = ""
        txtNetuyoryo(4).Text = ""
        txtNetudendo(4).Text = ""
        txtSoNameEisu(4).Text = ""
        txtSouname(5).Text = ""
        txtAtusa(5).Text = ""
        txtNetuyoryo(5).Text = ""
        txtNetudendo(5).Text = ""
        txtSoNameEisu(5).Text = ""
        txtSouname(6).Text = ""
        txtAtusa(6).Text = ""
        txtNetuyoryo(6).Text = ""
        txtNetudendo(6).Text = ""
        txtSoNameEisu(6).Text = ""
        txtSouname(7).Text = ""
        txtAtusa(7).Text = ""
        txtNetuyoryo(7).Text = ""
        txtNetudendo(7).Text = ""
        txtSoNameEisu(7).Text = ""
		' Default for txtNetudentatu depends on InputTani: 0 gives 8, 1 gives 9, and any other
		' value leaves the box's current text.
		If InputTani = 0 Then
			txtNetudentatu.Text = 8
		ElseIf InputTani = 1 Then 
			txtNetudentatu.Text = 9
		End If
		' Leaves cboType with no item selected after the reset.
		cboType.SelectedIndex = - 1
	End Sub
	
	''' <summary>
	''' Reads the count from txtSosu; any error while converting or comparing it jumps to
	''' ERR_Renamed, which shows a critical message box instead of letting the error escape.
	''' </summary>
	Sub Remake()
        On Error GoTo ERR_Renamed
        A = txtSosu.Text
        If A = 8 Then Exit Sub
        B = A
        Do Until B > 7
            B = B + 1
        Loop
        Exit Sub
ERR_Renamed: 
        MsgBox("層数を入れてもう一度登録ボタンを押してください！", MsgBoxStyle.Critical, "RENVETRO")
    End Sub
    ''' <summary>
    ''' Same steps as Remake; only the message text differs.
    ''' </summary>
    Sub Remake2()
        On Error GoTo ERR_Renamed
        A = txtSosu.Text
        If A = 8 Then Exit Sub
        B = A
        Do Until B > 7
            B = B + 1
        Loop
        Exit Sub
ERR_Renamed:
        MsgBox("層数を入力してもう一度登録ボタンを押してください！", MsgBoxStyle.Critical, "RENVETRO")

    End Sub
    ''' <summary>
    ''' Row i (0-7) is stored in PSD(3+4i) through PSD(6+4i) in the order Souname, Atusa, Netuyoryo,
    ''' Netudendo; for example row 5 fills 23-26. PSD(1) and PSD(2) hold the count and Hekitai text,
    ''' and GetData reads the same layout back.
    ''' </summary>
    Sub SetData()
        PSD(1, TargetRec) = txtSosu.Text
        PSD(2, TargetRec) = txtHekitai.Text
        PSD(3, TargetRec) = txtSouname(0).Text
        PSD(4, TargetRec) = txtAtusa(0).Text
        PSD(5, TargetRec) = txtNetuyoryo(0).Text
        PSD(6, TargetRec) = txtNetudendo(0).Text
        PSD(7, TargetRec) = txtSouname(1).Text
        PSD(8, TargetRec) = txtAtusa(1).Text
        PSD(9, TargetRec) = txtNetuyoryo(1).Text
        PSD(10, TargetRec) = txtNetudendo(1).Text
        PSD(11, TargetRec) = txtSouname(2).Text
        PSD(12, TargetRec) = txtAtusa(2).Text
        PSD(13, TargetRec) = txtNetuyoryo(2).Text
        PSD(14, TargetRec) = txtNetudendo(2).Text
        PSD(15, TargetRec) = txtSouname(3).Text
        PSD(16, TargetRec) = txtAtusa(3).Text
        PSD(17, TargetRec) = txtNetuyoryo(3).Text
        PSD(18, TargetRec) = txtNetudendo(3).Text
        PSD(19, TargetRec) = txtSouname(4).Text
        PSD(20, TargetRec) = txtAtusa(4).Text
        PSD(21, TargetRec) = txtNetuyoryo(4).Text
        PSD(22, TargetRec) = txtNetudendo(4).Text
        PSD(23, TargetRec) = txtSouname(5).Text
        PSD(24, TargetRec) = txtAtusa(5).Text
        PSD(25, TargetRec) = txtNetuyoryo(5).Text
        PSD(26, TargetRec) = txtNetudendo(5).Text
        PSD(27, TargetRec) = txtSouname(6).Text
        PSD(28, TargetRec) = txtAtusa(6).Text
        PSD(29, TargetRec) = txtNetuyoryo(6).Text
        PSD(30, TargetRec) = txtNetudendo(6).Text
        PSD(31, TargetRec) = txtSouname(7).Text
        PSD(32, TargetRec) = txtAtusa(7).Text
        PSD(33, TargetRec) = txtNetuyoryo(7).Text
        PSD(34, TargetRec) = txtNetudendo(7).Text
        ' Type, index, txtNetudentatu and the names are keyed by Record, not TargetRec.
        HType(Record) = cboType.Text
        HTypeIndex(Record) = cboType.SelectedIndex
        Netudentatu(Record) = txtNetudentatu.Text
        ' Val turns the stored count text into a number before adding 2: "6" gives 8, and an empty
        ' or non-numeric box gives 2.
        ZenSosu(Record) = Val(PSD(1, TargetRec)) + 2
        ' The txtSoNameEisu rows are not kept in PSD; each row has its own Names array.
        Names1(Record) = txtSoNameEisu(0).Text
        Names2(Record) = txtSoNameEisu(1).Text
        Names3(Record) = txtSoNameEisu(2).Text
        Names4(Record) = txtSoNameEisu(3).Text
        Names5(Record) = txtSoNameEisu(4).Text
        Names6(Record) = txtSoNameEisu(5).Text
        Names7(Record) = txtSoNameEisu(6).Text
        Names8(Record) = txtSoNameEisu(7).Text
        ' Val stores 0 when a box is empty.
        Situnai(TargetRec) = Val(txtSitunai.Text)
        Situgai(TargetRec) = Val(txtSitugai.Text)
    End Sub
	
	Sub GetData()
        txtSosu.Text = PSD(1, TargetRec)
        txtHekitai.Text = PSD(2, TargetRec)
        txtSouname(0).Text = PSD(3, TargetRec)
        txtAtusa(0).Text = PSD(4, TargetRec)
        txtNetuyoryo(0).Text = PSD(5, TargetRec)
        txtNetudendo(0).Text = PSD(6, TargetRec)
        txtSouname(1).Text = PSD(7, TargetRec)
        txtAtusa(1).Text = PSD(8, TargetRec)
        txtNetuyoryo(1).Text = PSD(9, TargetRec)
        txtNetudendo(1).Text = PSD(10, TargetRec)
        txtSouname(2).Text = PSD(11, TargetRec)
        txtAtusa(2).Text = PSD(12, TargetRec)
        txtNetuyoryo(2).Text = PSD(13, TargetRec)
        txtNetudendo(2).Text = PSD(14, TargetRec)
        txtSouname(3).Text = PSD(15, TargetRec)
        txtAtusa(3).Text = PSD(16, TargetRec)
        txtNetuyoryo(3).Text = PSD(17, TargetRec)
        txtNetudendo(3).Text = PSD(18, TargetRec)
        txtSouname(4).Text = PSD(19, TargetRec)
        txtAtusa(4).Text = PSD(20, TargetRec)
        txtNetuyoryo(4).Text = PSD(21, TargetRec)
        txtNetudendo(4).Text = PSD(22, TargetRec)
        txtSouname(5).Text = PSD(23, TargetRec)
        txtAtusa(5).Text = PSD(24, TargetRec)
        txtNetuyoryo(5).Text = PSD(25, TargetRec)
        txtNetudendo(5).Text = PSD(26, TargetRec)
        txtSouname(6).Text = PSD(27, TargetRec)
        txtAtusa(6).Text = PSD(28, TargetRec)
        txtNetuyoryo(6).Text = PSD(29, TargetRec)
        txtNetudendo(6).Text = PSD(30, TargetRec)
        txtSouname(7).Text = PSD(31, TargetRec)
        txtAtusa(7).Text = PSD(32, TargetRec)
        txtNetuyoryo(7).Text = PSD(33, TargetRec)
        txtNetudendo(7).Text = PSD(34, TargetRec)
        ' Setting SelectedIndex raises cboType_SelectedIndexChanged, which writes defaults into
        ' txtSitugai and txtSitunai (and, depending on the item, clears the C arrays or opens
        ' frmSonota). The stored values are assigned at the end of this method so they replace
        ' those defaults; moving those two lines above this one would lose them.
        cboType.SelectedIndex = HTypeIndex(Record)
        txtNetudentatu.Text = Netudentatu(Record)
        txtSoNameEisu(0).Text = Names1(Record)
        txtSoNameEisu(1).Text = Names2(Record)
        txtSoNameEisu(2).Text = Names3(Record)
        txtSoNameEisu(3).Text = Names4(Record)
        txtSoNameEisu(4).Text = Names5(Record)
        txtSoNameEisu(5).Text = Names6(Record)
        txtSoNameEisu(6).Text = Names7(Record)
        txtSoNameEisu(7).Text = Names8(Record)
        txtSitugai.Text = Situgai(TargetRec)
        txtSitunai.Text = Situnai(TargetRec)
    End Sub

    ''' <summary>
    ''' Item positions 0-5 map to HType "A"-"F" and HTypeIndex 0-5, and each presets txtSitugai and
    ''' txtSitunai. Each If block compares Text against one item separately, so text that matches no
    ''' item changes nothing.
    ''' </summary>
    Private Sub cboType_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboType.SelectedIndexChanged
        '機種種別入力
        If cboType.Text = VB6.GetItemString(cboType, 0) Then
            HType(Record) = "A"
            HTypeIndex(Record) = 0
            ' Items 0 and 1 clear the frmSonota entries at Record; items 2-4 leave them as they
            ' are.
            Cname(Record) = Nothing
            Cnameindex(Record) = Nothing
            CAtusa(Record) = Nothing
            CNetuyoryo(Record) = Nothing
            CNetuden(Record) = Nothing
            txtSitugai.Text = 0.043
            txtSitunai.Text = 0.111
        End If

        If cboType.Text = VB6.GetItemString(cboType, 1) Then
            HType(Record) = "B"
            HTypeIndex(Record) = 1
            Cname(Record) = Nothing
            Cnameindex(Record) = Nothing
            CAtusa(Record) = Nothing
            CNetuyoryo(Record) = Nothing
            CNetuden(Record) = Nothing
            txtSitugai.Text = 0.111
            txtSitunai.Text = 0.111
        End If

        If cboType.Text = VB6.GetItemString(cboType, 2) Then
            HType(Record) = "C"
            HTypeIndex(Record) = 2
            txtSitugai.Text = 0.043
            txtSitunai.Text = 0.111
        End If


        If cboType.Text = VB6.GetItemString(cboType, 3) Then
            HType(Record) = "D"
            HTypeIndex(Record) = 3
            txtSitugai.Text = 0.111
            txtSitunai.Text = 0.111
        End If

        If cboType.Text = VB6.GetItemString(cboType, 4) Then
            HType(Record) = "E"
            HTypeIndex(Record) = 4
            txtSitugai.Text = 0.111
            txtSitunai.Text = 0.111
        End If

        If cboType.Text = VB6.GetItemString(cboType, 5) Then
            HType(Record) = "F"
            HTypeIndex(Record) = 5
            txtSitugai.Text = 0.111
            txtSitunai.Text = 0.0
            ' Item 5 opens frmSonota modally, so the handler does not return until that dialog
            ' closes.
            frmSonota.ShowDialog()
        End If
    End Sub
End Class
