Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class Form4
    Inherits System.Windows.Forms.Form

    'Form4   [壁体構成データの入力]

    Private Sub cmdSakujyo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSakujyo.Click
        ' Each delete button clears only its own layer row, all five fields. An index outside 0 to
        ' 7 leaves the form unchanged, and the wall name, type and resistance are never touched.
        Dim Index As Short = cmdSakujyo.GetIndex(eventSender)

        Select Case Index
            Case 0
                txtSouname(0).Text = ""
                txtSoNameEisu(0).Text = ""
                txtAtusa(0).Text = ""
                txtNetuyoryo(0).Text = ""
                txtNetudendo(0).Text = ""
            Case 1
                txtSouname(1).Text = ""
                txtSoNameEisu(1).Text = ""
                txtAtusa(1).Text = ""
                txtNetuyoryo(1).Text = ""
                txtNetudendo(1).Text = ""
            Case 2
                txtSouname(2).Text = ""
                txtSoNameEisu(2).Text = ""
                txtAtusa(2).Text = ""
                txtNetuyoryo(2).Text = ""
                txtNetudendo(2).Text = ""
            Case 3
                txtSouname(3).Text = ""
                txtSoNameEisu(3).Text = ""
                txtAtusa(3).Text = ""
                txtNetuyoryo(3).Text = ""
                txtNetudendo(3).Text = ""
            Case 4
                txtSouname(4).Text = ""
                txtSoNameEisu(4).Text = ""
                txtAtusa(4).Text = ""
                txtNetuyoryo(4).Text = ""
                txtNetudendo(4).Text = ""
            Case 5
                txtSouname(5).Text = ""
                txtSoNameEisu(5).Text = ""
                txtAtusa(5).Text = ""
                txtNetuyoryo(5).Text = ""
                txtNetudendo(5).Text = ""
            Case 6
                txtSouname(6).Text = ""
                txtSoNameEisu(6).Text = ""
                txtAtusa(6).Text = ""
                txtNetuyoryo(6).Text = ""
                txtNetudendo(6).Text = ""
            Case 7
                txtSouname(7).Text = ""
                txtSoNameEisu(7).Text = ""
                txtAtusa(7).Text = ""
                txtNetuyoryo(7).Text = ""
                txtNetudendo(7).Text = ""
        End Select

    End Sub

    Private Sub cmdSansyo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSansyo.Click
        ' The data is loaded before the dialog opens; ShowDialog blocks until frmSonota closes.
        Call GetCTYPEData()                             'その他用のデータを読み込む
        frmSonota.ShowDialog()
    End Sub

    Private Sub cmdSentaku_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSentaku.Click
        Dim Index As Short = cmdSentaku.GetIndex(eventSender)

        ' The check runs before any flag is set, so with no wall name nothing changes and
        ' frmZairyo is not opened. Only an empty string is refused; spaces pass.
        If txtHekitai.Text = "" Then
            MsgBox("壁体名称を入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
            txtHekitai.Focus()
            Exit Sub
        End If

        ' Exactly one of SO1 to SO8 ends up True, matching button index plus one, so button 0 sets
        ' SO1. All eight are written on every click so no flag from an earlier click stays set.
        Select Case Index
            Case 0
                SO1 = True
                SO2 = False
                SO3 = False
                SO4 = False
                SO5 = False
                SO6 = False
                SO7 = False
                SO8 = False
                ' Show is modeless, so this handler returns while frmZairyo stays open.
                frmZairyo.Show()
            Case 1
                SO1 = False
                SO2 = True
                SO3 = False
                SO4 = False
                SO5 = False
                SO6 = False
                SO7 = False
                SO8 = False
                frmZairyo.Show()
            Case 2
                SO1 = False
                SO2 = False
                SO3 = True
                SO4 = False
                SO5 = False
                SO6 = False
                SO7 = False
                SO8 = False
                frmZairyo.Show()
            Case 3
                SO1 = False
                SO2 = False
                SO3 = False
                SO4 = True
                SO5 = False
                SO6 = False
                SO7 = False
                SO8 = False
                frmZairyo.Show()
            Case 4
                SO1 = False
                SO2 = False
                SO3 = False
                SO4 = False
                SO5 = True
                SO6 = False
                SO7 = False
                SO8 = False
                frmZairyo.Show()
            Case 5
                SO1 = False
                SO2 = False
                SO3 = False
                SO4 = False
                SO5 = False
                SO6 = True
                SO7 = False
                SO8 = False
                frmZairyo.Show()
            Case 6
                SO1 = False
                SO2 = False
                SO3 = False
                SO4 = False
                SO5 = False
                SO6 = False
                SO7 = True
                SO8 = False
                frmZairyo.Show()
            Case 7
                SO1 = False
                SO2 = False
                SO3 = False
                SO4 = False
                SO5 = False
                SO6 = False
                SO7 = False
                SO8 = True
                frmZairyo.Show()
        End Select

    End Sub

    Private Sub cmdSetumei_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetumei.Click
        frmHekitaiType.ShowDialog()
    End Sub

    Private Sub Form4_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' Only InputTani 0 and 1 are handled; any other value leaves the unit captions and the
        ' default resistance unchanged.
        If InputTani = 0 Then
            Label7.Text = "熱容量の単位（kｃａｌ／m３・ｄｅｇ）"
        ElseIf InputTani = 1 Then
            Label7.Text = "熱容量の単位（ｋJ／m３・Ｋ）"
        End If
        If InputTani = 0 Then
            Label8.Text = "熱伝導率の単位（kｃａｌ／ｈ・ｍ・ｄｅｇ）"
        ElseIf InputTani = 1 Then
            Label8.Text = "熱伝導率の単位（Ｗ／ｍ・Ｋ）"
        End If

        If Filename = "" Then
            ' Record 1 counts as empty only when all 34 fields equal ""; in VB a string that is
            ' Nothing also equals "", so unfilled slots count as empty. Any one filled field loads
            ' record 1 instead of starting a new wall.
            If PSD(1, 1) & "" = "" And PSD(2, 1) & "" = "" And PSD(3, 1) & "" = "" And PSD(4, 1) & "" = "" And _
               PSD(5, 1) & "" = "" And PSD(6, 1) & "" = "" And PSD(7, 1) & "" = "" And PSD(8, 1) & "" = "" And _
               PSD(9, 1) & "" = "" And PSD(10, 1) & "" = "" And PSD(11, 1) & "" = "" And PSD(12, 1) & "" = "" And _
               PSD(13, 1) & "" = "" And PSD(14, 1) & "" = "" And PSD(15, 1) & "" = "" And PSD(16, 1) & "" = "" And _
               PSD(17, 1) & "" = "" And PSD(18, 1) & "" = "" And PSD(19, 1) & "" = "" And PSD(20, 1) & "" = "" And _
               PSD(21, 1) & "" = "" And PSD(22, 1) & "" = "" And PSD(23, 1) & "" = "" And PSD(24, 1) & "" = "" And _
               PSD(25, 1) & "" = "" And PSD(26, 1) & "" = "" And PSD(27, 1) & "" = "" And PSD(28, 1) & "" = "" And _
               PSD(29, 1) & "" = "" And PSD(30, 1) & "" = "" And PSD(31, 1) & "" = "" And PSD(32, 1) & "" = "" And _
               PSD(33, 1) & "" = "" And PSD(34, 1) & "" = "" Then
                If InputTani = 0 Then
                    ' Text takes the number through implicit conversion, giving "8"; the default
                    ' depends on the unit system, 9 for InputTani 1.
                    txtNetudentatu.Text = 8#                '熱伝達抵抗の入力なし
                ElseIf InputTani = 1 Then
                    txtNetudentatu.Text = 9             'デフォルトの熱伝達抵抗
                End If
                ' maxrec 0 marks that no record is stored yet; TargetRec and Record both point at
                ' record 1.
                TargetRec = 1
                Record = 1
                maxrec = 0
                lblRec.Text = "1/新規"
            Else
                TargetRec = 1
                Record = 1

                ' Fields 1 and 2 hold the header. Layer n (0 to 7) then uses four fields starting
                ' at 3 + 4n, in the order name, thickness, heat capacity, conductivity. For n = 7
                ' that gives 31 to 34, the last field checked above.
                txtSosu.Text = PSD(1, TargetRec)                       'レコード数
                txtHekitai.Text = PSD(2, TargetRec)                    '壁体名称
                txtSouname(0).Text = PSD(3, TargetRec)                 '構成素材名
                txtAtusa(0).Text = PSD(4, TargetRec)                   '厚さ
                txtNetuyoryo(0).Text = PSD(5, TargetRec)               '熱容量
                txtNetudendo(0).Text = PSD(6, TargetRec)               '熱伝導
                txtSouname(1).Text = PSD(7, TargetRec)                 '構成素材名
                txtAtusa(1).Text = PSD(8, TargetRec)                   '厚さ
                txtNetuyoryo(1).Text = PSD(9, TargetRec)               '熱容量
                txtNetudendo(1).Text = PSD(10, TargetRec)              '熱伝導
                txtSouname(2).Text = PSD(11, TargetRec)                '構成素材名
                txtAtusa(2).Text = PSD(12, TargetRec)                  '厚さ
                txtNetuyoryo(2).Text = PSD(13, TargetRec)              '熱容量
                txtNetudendo(2).Text = PSD(14, TargetRec)              '熱伝導
                txtSouname(3).Text = PSD(15, TargetRec)                '構成素材名
                txtAtusa(3).Text = PSD(16, TargetRec)                  '厚さ
                txtNetuyoryo(3).Text = PSD(17, TargetRec)              '熱容量
                txtNetudendo(3).Text = PSD(18, TargetRec)              '熱伝導
                txtSouname(4).Text = PSD(19, TargetRec)                '構成素材名
                txtAtusa(4).Text = PSD(20, TargetRec)                  '厚さ
                txtNetuyoryo(4).Text = PSD(21, TargetRec)              '熱容量
                txtNetudendo(4).Text = PSD(22, TargetRec)              '熱伝導
                txtSouname(5).Text = PSD(23, TargetRec)                '構成素材名
                txtAtusa(5).Text = PSD(24, TargetRec)                  '厚さ
                txtNetuyoryo(5).Text = PSD(25, TargetRec)              '熱容量
                txtNetudendo(5).Text = PSD(26, TargetRec)              '熱伝導
                txtSouname(6).Text = PSD(27, TargetRec)                '構成素材名
                txtAtusa(6).Text = PSD(28, TargetRec)                  '厚さ
                txtNetuyoryo(6).Text = PSD(29, TargetRec)              '熱容量
                txtNetudendo(6).Text = PSD(30, TargetRec)              '熱伝導
                txtSouname(7).Text = PSD(31, TargetRec)                '構成素材名
                txtAtusa(7).Text = PSD(32, TargetRec)                  '厚さ
                txtNetuyoryo(7).Text = PSD(33, TargetRec)              '熱容量
                txtNetudendo(7).Text = PSD(34, TargetRec)              '熱伝導

                '名称(日本語)
                txtSoNameEisu(0).Text = Names1(Record)
                ' The second name of each layer is not kept in PSD; it comes from the eight arrays
                ' Names1 to Names8, each indexed by Record.
                txtSoNameEisu(1).Text = Names2(Record)
                txtSoNameEisu(2).Text = Names3(Record)
                txtSoNameEisu(3).Text = Names4(Record)
                txtSoNameEisu(4).Text = Names5(Record)
                txtSoNameEisu(5).Text = Names6(Record)
                txtSoNameEisu(6).Text = Names7(Record)
                txtSoNameEisu(7).Text = Names8(Record)

                ' SelectedIndex accepts only -1 up to the item count minus one; any other stored
                ' value throws ArgumentOutOfRangeException during load.
                cboType.SelectedIndex = HTypeIndex(Record)
                txtNetudentatu.Text = Netudentatu(Record)              '熱伝達抵抗
                ' cmdSansyo is shown only for type index 2, the same rule as on the file path
                ' below.
                If HTypeIndex(Record) = 2 Then
                    cmdSansyo.Visible = True
                Else
                    cmdSansyo.Visible = False
                End If

                ' Str puts a leading space before a non-negative number, so Trim is needed:
                ' TargetRec 1 and maxrec 3 give "1/3", not " 1/ 3".
                lblRec.Text = Trim(Str(TargetRec)) & "/" & Trim(Str(maxrec))
            End If
        Else
            TargetRec = 1
            Record = 1

            ' Same field layout as the load above: header in fields 1 and 2, then four fields per
            ' layer from 3 + 4n.
            txtSosu.Text = PSD(1, TargetRec)                       'レコード数
            txtHekitai.Text = PSD(2, TargetRec)                    '壁体名称
            txtSouname(0).Text = PSD(3, TargetRec)                 '構成素材名
            txtAtusa(0).Text = PSD(4, TargetRec)                   '厚さ
            txtNetuyoryo(0).Text = PSD(5, TargetRec)               '熱容量
            txtNetudendo(0).Text = PSD(6, TargetRec)               '熱伝導
            txtSouname(1).Text = PSD(7, TargetRec)                 '構成素材名
            txtAtusa(1).Text = PSD(8, TargetRec)                   '厚さ
            txtNetuyoryo(1).Text = PSD(9, TargetRec)               '熱容量
            txtNetudendo(1).Text = PSD(10, TargetRec)              '熱伝導
            txtSouname(2).Text = PSD(11, TargetRec)                '構成素材名
            txtAtusa(2).Text = PSD(12, TargetRec)                  '厚さ
            txtNetuyoryo(2).Text = PSD(13, TargetRec)              '熱容量
            txtNetudendo(2).Text = PSD(14, TargetRec)              '熱伝導
            txtSouname(3).Text = PSD(15, TargetRec)                '構成素材名
            txtAtusa(3).Text = PSD(16, TargetRec)                  '厚さ
            txtNetuyoryo(3).Text = PSD(17, TargetRec)              '熱容量
            txtNetudendo(3).Text = PSD(18, TargetRec)              '熱伝導
            txtSouname(4).Text = PSD(19, TargetRec)                '構成素材名
            txtAtusa(4).Text = PSD(20, TargetRec)                  '厚さ
            txtNetuyoryo(4).Text = PSD(21, TargetRec)              '熱容量
            txtNetudendo(4).Text = PSD(22, TargetRec)              '熱伝導
            txtSouname(5).Text = PSD(23, TargetRec)                '構成素材名
            txtAtusa(5).Text = PSD(24, TargetRec)                  '厚さ
            txtNetuyoryo(5).Text = PSD(25, TargetRec)              '熱容量
            txtNetudendo(5).Text = PSD(26, TargetRec)              '熱伝導
            txtSouname(6).Text = PSD(27, TargetRec)                '構成素材名
            txtAtusa(6).Text = PSD(28, TargetRec)                  '厚さ
            txtNetuyoryo(6).Text = PSD(29, TargetRec)              '熱容量
            txtNetudendo(6).Text = PSD(30, TargetRec)              '熱伝導
            txtSouname(7).Text = PSD(31, TargetRec)                '構成素材名
            txtAtusa(7).Text = PSD(32, TargetRec)                  '厚さ
            txtNetuyoryo(7).Text = PSD(33, TargetRec)              '熱容量
            txtNetudendo(7).Text = PSD(34, TargetRec)              '熱伝導

            '名称(日本語)
            txtSoNameEisu(0).Text = Names1(Record)
            txtSoNameEisu(1).Text = Names2(Record)
            txtSoNameEisu(2).Text = Names3(Record)
            txtSoNameEisu(3).Text = Names4(Record)
            txtSoNameEisu(4).Text = Names5(Record)
            txtSoNameEisu(5).Text = Names6(Record)
            txtSoNameEisu(6).Text = Names7(Record)
            txtSoNameEisu(7).Text = Names8(Record)

            ' With maxrec at 0 the type list is cleared and the default resistance is used even
            ' though PSD was filled. HTypeIndex(Record) is still read below to decide cmdSansyo.
            If maxrec = 0 Then
                cboType.SelectedIndex = -1
            Else
                cboType.SelectedIndex = HTypeIndex(Record)              '壁体材質の種類
            End If
            If maxrec = 0 Then
                If InputTani = 0 Then
                    txtNetudentatu.Text = 8#              '熱伝達抵抗の入力なし
                ElseIf InputTani = 1 Then
                    txtNetudentatu.Text = 9               'デフォルトの熱伝達抵抗
                End If
            Else
                txtNetudentatu.Text = Netudentatu(Record)              '熱伝達抵抗
            End If

            If HTypeIndex(Record) = 2 Then
                cmdSansyo.Visible = True
            Else
                cmdSansyo.Visible = False
            End If

            ' With no stored records the counter reads "1/新規"; otherwise it shows the current and
            ' maximum record, as above.
            If maxrec = 0 Then
                maxrec = 0                                         'レコード最大数
                lblRec.Text = Trim(Str(TargetRec)) & "/新規"
            Else
                If maxrec = 0 Then
                    lblRec.Text = Trim(Str(TargetRec)) & "/新規"
                Else
                    lblRec.Text = Trim(Str(TargetRec)) & "/" & Trim(Str(maxrec))
                End If
            End If
        End If

    End Sub
End Class
