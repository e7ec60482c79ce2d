' Handles Form4's back button, which returns to frmMenu only when leaving will not silently
' discard entry data. If all 34 PSD slots of the target record are empty, the form is treated as
' holding new input. In that case any filled field brings up a Yes/No prompt, and Yes clears the
' per-record arrays at index Record before closing. If the record already holds stored values, the
' form closes only when every field still matches them; otherwise the click does nothing. Option
' Strict Off lets the Object variables and the text-to-PSD comparisons bind at run time.
Option Strict Off
Option Explicit On
Partial Friend Class Form4
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナでサポートされるコード "
#End Region 
	
    '----------------------------------------------------------------------------------------------------
    'バッチ　モジュール選択　コマンドボタンクリック（戻る処理）
    '
    Private Sub cmdModoru_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdModoru.Click
        Dim Response As Object
        Dim message1 As Object
        Dim test As Object

        message1 = "今入力中の新規部材データが失われます。よろしいですか？"
        ' Passed as the MsgBox style argument; the reply is later compared with MsgBoxResult.Yes.
        test = 20

        Dim title As Object
        title = "LESCOM"

        ' A record whose 34 PSD slots for TargetRec are all Nothing has nothing stored yet, so the
        ' form is handled as new input.
        If IsNothing(PSD(1, TargetRec)) And IsNothing(PSD(2, TargetRec)) And IsNothing(PSD(3, TargetRec)) And IsNothing(PSD(4, TargetRec)) And IsNothing(PSD(5, TargetRec)) And IsNothing(PSD(6, TargetRec)) And IsNothing(PSD(7, TargetRec)) And IsNothing(PSD(8, TargetRec)) And IsNothing(PSD(9, TargetRec)) And IsNothing(PSD(10, TargetRec)) And IsNothing(PSD(11, TargetRec)) And IsNothing(PSD(12, TargetRec)) And IsNothing(PSD(13, TargetRec)) And IsNothing(PSD(14, TargetRec)) And IsNothing(PSD(15, TargetRec)) And IsNothing(PSD(16, TargetRec)) And IsNothing(PSD(17, TargetRec)) And IsNothing(PSD(18, TargetRec)) And IsNothing(PSD(19, TargetRec)) And IsNothing(PSD(20, TargetRec)) And IsNothing(PSD(21, TargetRec)) And IsNothing(PSD(22, TargetRec)) And IsNothing(PSD(23, TargetRec)) And IsNothing(PSD(24, TargetRec)) And IsNothing(PSD(25, TargetRec)) And IsNothing(PSD(26, TargetRec)) And IsNothing(PSD(27, TargetRec)) And IsNothing(PSD(28, TargetRec)) And IsNothing(PSD(29, TargetRec)) And IsNothing(PSD(30, TargetRec)) And IsNothing(PSD(31, TargetRec)) And IsNothing(PSD(32, TargetRec)) And IsNothing(PSD(33, TargetRec)) And IsNothing(PSD(34, TargetRec)) Then
            Dim Index As Short
            Index = 0
            ' Walks layer rows 0 to 7, and the single-value fields are tested again on every pass.
            ' Both outcomes of the prompt exit the handler, so the user is asked at most once.
            Do While Index <= 7
                If txtHekitai.Text <> "" Or cboType.Text <> "" Or txtSouname(Index).Text <> "" Or txtAtusa(Index).Text <> "" Or txtNetuyoryo(Index).Text <> "" Or txtNetudendo(Index).Text <> "" Or txtSosu.Text <> "" Then
                    'UPGRADE_WARNING: オブジェクト Response の既定プロパティを解決できませんでした。詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm' をクリックしてください。
                    Response = MsgBox(message1, test, title)
					'UPGRADE_WARNING: オブジェクト Response の既定プロパティを解決できませんでした。詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm' をクリックしてください。
					If Response = MsgBoxResult.Yes Then
						' The clearing uses index Record, not TargetRec. It discards the unsaved
						' type and layer data before returning to the menu.
						HType(Record) = Nothing
						HTypeIndex(Record) = 0
						Cname(Record) = Nothing
						Cnameindex(Record) = Nothing
						CAtusa(Record) = Nothing
						CNetuyoryo(Record) = Nothing
						CNetuden(Record) = Nothing
						Me.Close()
						frmMenu.Show()
						Exit Sub
					Else
						' Answering No keeps the form open with its input unchanged.
						Exit Sub
					End If
				End If
                Index = Index + 1
            Loop 
            ' Reached only when every field on every row is empty, so nothing is lost by leaving.
            Me.Close()
            frmMenu.Show()

        Else
            ' Slot 1 is compared with txtSosu and slot 2 with txtHekitai. Layer i then uses slots
            ' 3+4i to 6+4i for txtSouname, txtAtusa, txtNetuyoryo and txtNetudendo, so layer 2
            ' maps to slots 11 to 14. Any difference, including cboType or txtNetudentatu, cancels
            ' the back action with no prompt.
            If txtSosu.Text <> PSD(1, TargetRec) Or txtHekitai.Text <> PSD(2, TargetRec) Or txtSouname(0).Text <> PSD(3, TargetRec) Or txtAtusa(0).Text <> PSD(4, TargetRec) Or txtNetuyoryo(0).Text <> PSD(5, TargetRec) Or txtNetudendo(0).Text <> PSD(6, TargetRec) Or txtSouname(1).Text <> PSD(7, TargetRec) Or txtAtusa(1).Text <> PSD(8, TargetRec) Or txtNetuyoryo(1).Text <> PSD(9, TargetRec) Or txtNetudendo(1).Text <> PSD(10, TargetRec) Or txtSouname(2).Text <> PSD(11, TargetRec) Or txtAtusa(2).Text <> PSD(12, TargetRec) Or txtNetuyoryo(2).Text <> PSD(13, TargetRec) Or txtNetudendo(2).Text <> PSD(14, TargetRec) Or txtSouname(3).Text <> PSD(15, TargetRec) Or txtAtusa(3).Text <> PSD(16, TargetRec) Or txtNetuyoryo(3).Text <> PSD(17, TargetRec) Or txtNetudendo(3).Text <> PSD(18, TargetRec) Or txtSouname(4).Text <> PSD(19, TargetRec) Or txtAtusa(4).Text <> PSD(20, TargetRec) Or txtNetuyoryo(4).Text <> PSD(21, TargetRec) Or txtNetudendo(4).Text <> PSD(22, TargetRec) Or txtSouname(5).Text <> PSD(23, TargetRec) Or txtAtusa(5).Text <> PSD(24, TargetRec) Or txtNetuyoryo(5).Text <> PSD(25, TargetRec) Or txtNetudendo(5).Text <> PSD(26, TargetRec) Or txtSouname(6).Text <> PSD(27, TargetRec) Or txtAtusa(6).Text <> PSD(28, TargetRec) Or txtNetuyoryo(6).Text <> PSD(29, TargetRec) Or txtNetudendo(6).Text <> PSD(30, TargetRec) Or txtSouname(7).Text <> PSD(31, TargetRec) Or txtAtusa(7).Text <> PSD(32, TargetRec) Or txtNetuyoryo(7).Text <> PSD(33, TargetRec) Or txtNetudendo(7).Text <> PSD(34, TargetRec) Or cboType.Text <> HType(TargetRec) Or txtNetudentatu.Text <> Netudentatu(TargetRec) Then
                Exit Sub
            Else
                Me.Close()
                ' When maxrec is zero the menu is shown unchanged. Otherwise PictureBox3 is made
                ' visible, Pic3A and Pic3 are set to 1, and the other PicNA flags are set to 0.
                If maxrec = 0 Then
                Else
                    frmMenu.PictureBox3.Visible = True

                    Pic1A = 0
                    Pic2A = 0
                    Pic3A = 1
                    Pic4A = 0
                    Pic5A = 0
                    Pic6A = 0
                    Pic3 = 1
                End If
                frmMenu.Show()

            End If
        End If

    End Sub
End Class
