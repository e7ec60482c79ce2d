' Handles two space-menu commands on the MDI parent. One opens frmSpaceName as a modal dialog. The
' other moves frmSpace to a blank new record, but first compares every field on frmSpace with the
' values in row TargetRec1 of the shared DataTable array and the SpaceCHK1/SpaceCHK2 arrays. Any
' unsaved difference blocks the move with a warning, so the current record stays selected.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class MDIForm1
    Inherits System.Windows.Forms.Form

    Public Sub mnuSpace3Item_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        ' ShowDialog is modal, so this handler does not return until frmSpaceName closes.
        frmSpaceName.ShowDialog()
    End Sub
    Public Sub mnuSpace4Item_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) 'スペースデータ編集
        ' The columns follow a fixed layout. Columns 2 to 4 hold the three single fields, then
        ' each indexed group takes 19 columns: seven text values followed by twelve combo indexes.
        ' So group 1 starts at 5 + 19 = 24 and group 2 at 43, and group 2 compares only its seven
        ' text fields (43 to 49). Or does not short-circuit, so every comparison is evaluated, and
        ' Option Strict Off allows text and index values to be compared late-bound.
        If frmSpace.txtKazu.Text <> DataTable(2, TargetRec1) Or frmSpace.txtName.Text <> DataTable(3, TargetRec1) Or frmSpace.txtMenseki.Text <> DataTable(4, TargetRec1) Or frmSpace.txtOndo(0).Text <> DataTable(5, TargetRec1) Or frmSpace.txtMaxOndo(0).Text <> DataTable(6, TargetRec1) Or frmSpace.txtMinOndo(0).Text <> DataTable(7, TargetRec1) Or frmSpace.txtSitudo(0).Text <> DataTable(8, TargetRec1) Or frmSpace.txtMaxSitudo(0).Text <> DataTable(9, TargetRec1) Or frmSpace.txtMinSitudo(0).Text <> DataTable(10, TargetRec1) Or frmSpace.txtYonetu(0).Text <> DataTable(11, TargetRec1) Or frmSpace.cboON1(0).SelectedIndex <> DataTable(12, TargetRec1) Or frmSpace.cboOFF1(0).SelectedIndex <> DataTable(13, TargetRec1) Or frmSpace.cboON2(0).SelectedIndex <> DataTable(14, TargetRec1) Or frmSpace.cboOFF2(0).SelectedIndex <> DataTable(15, TargetRec1) Or frmSpace.cboON3(0).SelectedIndex <> DataTable(16, TargetRec1) Or frmSpace.cboOFF3(0).SelectedIndex <> DataTable(17, TargetRec1) Or frmSpace.cboON4(0).SelectedIndex <> DataTable(18, TargetRec1) Or frmSpace.cboOFF4(0).SelectedIndex <> DataTable(19, TargetRec1) Or frmSpace.cboON5(0).SelectedIndex <> DataTable(20, TargetRec1) Or frmSpace.cboOFF5(0).SelectedIndex <> DataTable(21, TargetRec1) Or frmSpace.cboON6(0).SelectedIndex <> DataTable(22, TargetRec1) Or frmSpace.cboOFF6(0).SelectedIndex <> DataTable(23, TargetRec1) Or frmSpace.txtOndo(1).Text <> DataTable(24, TargetRec1) Or frmSpace.txtMaxOndo(1).Text <> DataTable(25, TargetRec1) Or frmSpace.txtMinOndo(1).Text <> DataTable(26, TargetRec1) Or frmSpace.txtSitudo(1).Text <> DataTable(27, TargetRec1) Or frmSpace.txtMaxSitudo(1).Text <> DataTable(28, TargetRec1) Or frmSpace.txtMinSitudo(1).Text <> DataTable(29, TargetRec1) Or frmSpace.txtYonetu(1).Text <> DataTable(30, TargetRec1) Or frmSpace.cboON1(1).SelectedIndex <> DataTable(31, TargetRec1) Or frmSpace.cboOFF1(1).SelectedIndex <> DataTable(32, TargetRec1) Or frmSpace.cboON2(1).SelectedIndex <> DataTable(33, TargetRec1) Or frmSpace.cboOFF2(1).SelectedIndex <> DataTable(34, TargetRec1) Or frmSpace.cboON3(1).SelectedIndex <> DataTable(35, TargetRec1) Or frmSpace.cboOFF3(1).SelectedIndex <> DataTable(36, TargetRec1) Or frmSpace.cboON4(1).SelectedIndex <> DataTable(37, TargetRec1) Or frmSpace.cboOFF4(1).SelectedIndex <> DataTable(38, TargetRec1) Or frmSpace.cboON5(1).SelectedIndex <> DataTable(39, TargetRec1) Or frmSpace.cboOFF5(1).SelectedIndex <> DataTable(40, TargetRec1) Or frmSpace.cboON6(1).SelectedIndex <> DataTable(41, TargetRec1) Or frmSpace.cboOFF6(1).SelectedIndex <> DataTable(42, TargetRec1) Or frmSpace.txtOndo(2).Text <> DataTable(43, TargetRec1) Or frmSpace.txtMaxOndo(2).Text <> DataTable(44, TargetRec1) Or frmSpace.txtMinOndo(2).Text <> DataTable(45, TargetRec1) Or frmSpace.txtSitudo(2).Text <> DataTable(46, TargetRec1) Or frmSpace.txtMaxSitudo(2).Text <> DataTable(47, TargetRec1) Or frmSpace.txtMinSitudo(2).Text <> DataTable(48, TargetRec1) Or frmSpace.txtYonetu(2).Text <> DataTable(49, TargetRec1) Or Not frmSpace.Check1.CheckState = SpaceCHK1(TargetRec1) Or Not frmSpace.Check2.CheckState = SpaceCHK2(TargetRec1) Then
            ' The Critical message box splits its text with CR LF. Nothing else changes, so the
            ' user stays on record TargetRec1 to register it.
            MsgBox(TargetRec1 & "番目に登録されたスペースデータが変更されています。" & Chr(13) & Chr(10) & "登録ボタンを押してください。", MsgBoxStyle.Critical, "LESCOM")
        Else
            Call ClearFirstData()
            ' The new record number is one past the last one. For example, MaxRec1 = 5 makes
            ' TargetRec1 and Rec 6 and the label "6/新規".
            TargetRec1 = MaxRec1 + 1
            ' CShort throws an OverflowException if MaxRec1 + 1 is above 32767.
            Rec = CShort(MaxRec1 + 1)
            frmSpace.txtNumber.Text = CStr(TargetRec1)
            ' Trim removes the leading space that Str puts before non-negative numbers.
            frmSpace.lblRec.Text = Trim(Str(TargetRec1)) & "/新規"
        End If
    End Sub
End Class
