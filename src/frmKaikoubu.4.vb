' Saves one opening-structure record from this form: the add button validates the structure name,
' the sash name and the layer count against which layer boxes are filled, and only then copies
' every control into column KTargetRec of the shared two-dimensional table KPSD. Each field has a
' fixed first index from 1 to 141, so the order of the assignments in SetData is the record
' layout. The save runs Remake, SetData, a record-count update, then Remake2. Option Strict Off
' allows implicit narrowing, such as storing Val's Double in a Short.
Option Strict Off
Option Explicit On
Partial Friend Class frmKaikoubu
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Copies every control into KPSD(index, KTargetRec). The layers occupy indices 3–29, 30–56,
    ''' 57–83 and 84–106. Each of the first three layers has 27 fields, including thickness and
    ''' three check states; the fourth has 23. Inserting a field therefore shifts every later index.
    ''' </summary>
    Sub SetData()
        KPSD(1, KTargetRec) = txtKaikoubu.Text '開口部構造
        KPSD(2, KTargetRec) = txtSosu.Text '層数
        '一層目
        KPSD(3, KTargetRec) = txtSouname(0).Text ' 層名称1
        KPSD(4, KTargetRec) = txtNetuteikouti(0).Text '熱貫流抵抗1
        KPSD(5, KTargetRec) = txtToukakeisu1(0).Text '透過係数1
        KPSD(6, KTargetRec) = txtToukakeisu2(0).Text '透過係数2
        KPSD(7, KTargetRec) = txtToukakeisu3(0).Text '透過係数3
        KPSD(8, KTargetRec) = txtToukakeisu4(0).Text '透過係数4
        KPSD(9, KTargetRec) = txtToukakeisu5(0).Text '透過係数5
        KPSD(10, KTargetRec) = txtToukakeisu6(0).Text '透過係数6
        KPSD(11, KTargetRec) = txtHansyakeisu1(0).Text '反射係数1
        KPSD(12, KTargetRec) = txtHansyakeisu2(0).Text '反射係数2
        KPSD(13, KTargetRec) = txtHansyakeisu3(0).Text '反射係数3
        KPSD(14, KTargetRec) = txtHansyakeisu4(0).Text '反射係数4
        KPSD(15, KTargetRec) = txtHansyakeisu5(0).Text '反射係数5
        KPSD(16, KTargetRec) = txtHansyakeisu6(0).Text '反射係数6
        KPSD(17, KTargetRec) = txtTyuku(0).Text '厚さ
        ' The three option controls are stored as their Checked value rather than as text, in the
        ' same table as the text fields.
        KPSD(18, KTargetRec) = Option1(0).Checked '日射の透過率   'チェックボックス1
        KPSD(19, KTargetRec) = Option2(0).Checked '日射の反射率   'チェックボックス2
        KPSD(20, KTargetRec) = Option3(0).Checked 'ガラス       'チェックボックス3
        KPSD(21, KTargetRec) = txt90TokaRitu(0).Text '日射の透過率
        KPSD(22, KTargetRec) = txt90HansyaRitu(0).Text '日射の反射率
        KPSD(23, KTargetRec) = txtHansyakeisu1A(0).Text '反射係数1
        KPSD(24, KTargetRec) = txtHansyakeisu2A(0).Text '反射係数2
        KPSD(25, KTargetRec) = txtHansyakeisu3A(0).Text '反射係数3
        KPSD(26, KTargetRec) = txtHansyakeisu4A(0).Text '反射係数4
        KPSD(27, KTargetRec) = txtHansyakeisu5A(0).Text '反射係数5
        KPSD(28, KTargetRec) = txtHansyakeisu6A(0).Text '反射係数6
        KPSD(29, KTargetRec) = txt90HansyaRituA(0).Text '日射の反射率
        '二層目
        KPSD(30, KTargetRec) = txtSouname(1).Text '層名称1
        KPSD(31, KTargetRec) = txtNetuteikouti(1).Text '熱貫流抵抗1
        KPSD(32, KTargetRec) = txtToukakeisu1(1).Text '透過係数1
        KPSD(33, KTargetRec) = txtToukakeisu2(1).Text '透過係数2
        KPSD(34, KTargetRec) = txtToukakeisu3(1).Text '透過係数3
        KPSD(35, KTargetRec) = txtToukakeisu4(1).Text '透過係数4
        KPSD(36, KTargetRec) = txtToukakeisu5(1).Text '透過係数5
        KPSD(37, KTargetRec) = txtToukakeisu6(1).Text '透過係数6
        KPSD(38, KTargetRec) = txtHansyakeisu1(1).Text '反射係数1
        KPSD(39, KTargetRec) = txtHansyakeisu2(1).Text '反射係数2
        KPSD(40, KTargetRec) = txtHansyakeisu3(1).Text '反射係数3
        KPSD(41, KTargetRec) = txtHansyakeisu4(1).Text '反射係数4
        KPSD(42, KTargetRec) = txtHansyakeisu5(1).Text '反射係数5
        KPSD(43, KTargetRec) = txtHansyakeisu6(1).Text '反射係数6
        KPSD(44, KTargetRec) = txtTyuku(1).Text '厚さ
        KPSD(45, KTargetRec) = Option1(1).Checked '日射の透過率   'チェックボックス1
        KPSD(46, KTargetRec) = Option2(1).Checked '日射の反射率
        KPSD(47, KTargetRec) = Option3(1).Checked 'ガラス       'チェックボックス3
        KPSD(48, KTargetRec) = txt90TokaRitu(1).Text '日射の透過率
        KPSD(49, KTargetRec) = txt90HansyaRitu(1).Text '日射の反射率
        KPSD(50, KTargetRec) = txtHansyakeisu1A(1).Text '反射係数1
        KPSD(51, KTargetRec) = txtHansyakeisu2A(1).Text '反射係数2
        KPSD(52, KTargetRec) = txtHansyakeisu3A(1).Text '反射係数3
        KPSD(53, KTargetRec) = txtHansyakeisu4A(1).Text '反射係数4
        KPSD(54, KTargetRec) = txtHansyakeisu5A(1).Text '反射係数5
        KPSD(55, KTargetRec) = txtHansyakeisu6A(1).Text '反射係数6
        KPSD(56, KTargetRec) = txt90HansyaRituA(1).Text '日射の反射率

        '三層目
        KPSD(57, KTargetRec) = txtSouname(2).Text
        KPSD(58, KTargetRec) = txtNetuteikouti(2).Text
        KPSD(59, KTargetRec) = txtToukakeisu1(2).Text
        KPSD(60, KTargetRec) = txtToukakeisu2(2).Text
        KPSD(61, KTargetRec) = txtToukakeisu3(2).Text
        KPSD(62, KTargetRec) = txtToukakeisu4(2).Text
        KPSD(63, KTargetRec) = txtToukakeisu5(2).Text
        KPSD(64, KTargetRec) = txtToukakeisu6(2).Text
        KPSD(65, KTargetRec) = txtHansyakeisu1(2).Text
        KPSD(66, KTargetRec) = txtHansyakeisu2(2).Text
        KPSD(67, KTargetRec) = txtHansyakeisu3(2).Text
        KPSD(68, KTargetRec) = txtHansyakeisu4(2).Text
        KPSD(69, KTargetRec) = txtHansyakeisu5(2).Text
        KPSD(70, KTargetRec) = txtHansyakeisu6(2).Text
        KPSD(71, KTargetRec) = txtTyuku(2).Text
        KPSD(72, KTargetRec) = Option1(2).Checked '日射の透過率   'チェックボックス1
        KPSD(73, KTargetRec) = Option2(2).Checked '日射の反射率
        KPSD(74, KTargetRec) = Option3(2).Checked 'ガラス       'チェックボックス3
        KPSD(75, KTargetRec) = txt90TokaRitu(2).Text '日射の透過率
        KPSD(76, KTargetRec) = txt90HansyaRitu(2).Text '日射の反射率
        KPSD(77, KTargetRec) = txtHansyakeisu1A(2).Text '反射係数1
        KPSD(78, KTargetRec) = txtHansyakeisu2A(2).Text '反射係数2
        KPSD(79, KTargetRec) = txtHansyakeisu3A(2).Text '反射係数3
        KPSD(80, KTargetRec) = txtHansyakeisu4A(2).Text '反射係数4
        KPSD(81, KTargetRec) = txtHansyakeisu5A(2).Text '反射係数5
        KPSD(82, KTargetRec) = txtHansyakeisu6A(2).Text '反射係数6
        KPSD(83, KTargetRec) = txt90HansyaRituA(2).Text '日射の反射率

        '四層目
        KPSD(84, KTargetRec) = txtSouname(3).Text
        KPSD(85, KTargetRec) = txtNetuteikouti(3).Text
        KPSD(86, KTargetRec) = txtToukakeisu1(3).Text
        KPSD(87, KTargetRec) = txtToukakeisu2(3).Text
        KPSD(88, KTargetRec) = txtToukakeisu3(3).Text
        KPSD(89, KTargetRec) = txtToukakeisu4(3).Text
        KPSD(90, KTargetRec) = txtToukakeisu5(3).Text
        KPSD(91, KTargetRec) = txtToukakeisu6(3).Text
        KPSD(92, KTargetRec) = txtHansyakeisu1(3).Text
        KPSD(93, KTargetRec) = txtHansyakeisu2(3).Text
        KPSD(94, KTargetRec) = txtHansyakeisu3(3).Text
        KPSD(95, KTargetRec) = txtHansyakeisu4(3).Text
        KPSD(96, KTargetRec) = txtHansyakeisu5(3).Text
        KPSD(97, KTargetRec) = txtHansyakeisu6(3).Text
        ' Unlike layers one to three, the fourth layer saves no thickness or check-state fields,
        ' so index 98 follows the sixth reflection coefficient directly.
        KPSD(98, KTargetRec) = txt90TokaRitu(3).Text '日射の透過率
        KPSD(99, KTargetRec) = txt90HansyaRitu(3).Text '日射の反射率
        KPSD(100, KTargetRec) = txtHansyakeisu1A(3).Text '反射係数1
        KPSD(101, KTargetRec) = txtHansyakeisu2A(3).Text '反射係数2
        KPSD(102, KTargetRec) = txtHansyakeisu3A(3).Text '反射係数3
        KPSD(103, KTargetRec) = txtHansyakeisu4A(3).Text '反射係数4
        KPSD(104, KTargetRec) = txtHansyakeisu5A(3).Text '反射係数5
        KPSD(105, KTargetRec) = txtHansyakeisu6A(3).Text '反射係数6
        KPSD(106, KTargetRec) = txt90HansyaRituA(3).Text '日射の反射率

        ' After the layer blocks come single-value fields at 107 to 110, the lettered boxes from
        ' 111 to 137, and finally the four txtSikibetu entries.
        KPSD(107, KTargetRec) = txtGaiki.Text '外観
        KPSD(108, KTargetRec) = txtSitunai.Text '室内側仕様
        KPSD(109, KTargetRec) = txtSassiName.Text '建具name

        KPSD(110, KTargetRec) = txtSassiSozai.Text '建具材料

        KPSD(111, KTargetRec) = txtA.Text
        KPSD(112, KTargetRec) = txtB.Text
        KPSD(113, KTargetRec) = txtC.Text
        KPSD(114, KTargetRec) = txtD.Text
        KPSD(115, KTargetRec) = txtE.Text
        KPSD(116, KTargetRec) = txtF.Text
        KPSD(117, KTargetRec) = txtG.Text
        KPSD(118, KTargetRec) = txtGA.Text
        KPSD(119, KTargetRec) = txtGB.Text
        KPSD(120, KTargetRec) = txtGC.Text
        KPSD(121, KTargetRec) = txtGD.Text
        KPSD(122, KTargetRec) = txtGE.Text
        KPSD(123, KTargetRec) = txtGF.Text
        KPSD(124, KTargetRec) = txtGG.Text
        KPSD(125, KTargetRec) = txtUA.Text
        KPSD(126, KTargetRec) = txtUB.Text
        KPSD(127, KTargetRec) = txtUC.Text
        KPSD(128, KTargetRec) = txtUD.Text
        KPSD(129, KTargetRec) = txtUE.Text
        KPSD(130, KTargetRec) = txtUF.Text
        KPSD(131, KTargetRec) = txtUG.Text
        KPSD(132, KTargetRec) = txtFrameNisyaSyutoku.Text
        KPSD(133, KTargetRec) = txtW.Text
        KPSD(134, KTargetRec) = txtH.Text
        KPSD(135, KTargetRec) = txtGlassMenseki.Text
        KPSD(136, KTargetRec) = txtSassiMenseki.Text
        KPSD(137, KTargetRec) = txtSassiKanryuritu.Text
        ' The txtSikibetu array is saved by position, indices 0 to 3 going to 138 to 141.
        KPSD(138, KTargetRec) = txtSikibetu(0).Text
        KPSD(139, KTargetRec) = txtSikibetu(1).Text
        KPSD(140, KTargetRec) = txtSikibetu(2).Text
        KPSD(141, KTargetRec) = txtSikibetu(3).Text
    End Sub

    ''' <summary>
    ''' The checks run in order and stop at the first failure with a message box, so KPSD is written
    ''' only when every check passes.
    ''' </summary>
    Private Sub cmdAdd_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles cmdAdd.Click
        Dim i As Short

        ' An empty structure name also clears the layer count box, so the count must be typed
        ' again.
        If txtKaikoubu.Text = "" Then
            MsgBox("開口部構造名称を入力してください", MsgBoxStyle.Critical, "LESCOM")
            txtSosu.Text = ""
            Exit Sub
        End If

        ' Unlike the name check, an empty sash name leaves the layer count as entered.
        If txtSassiName.Text = "" Then
            MsgBox("サッシフレーム部形状を選択してください。", MsgBoxStyle.Critical, "LESCOM")

            Exit Sub
        End If


        ' Val reads the leading number, so "2 layers" gives 2 and non-numeric text gives 0. The
        ' Double result is narrowed to Short, so "2.5" rounds to even, giving 2, and a value above
        ' 32767 raises an overflow exception.
        i = Val(txtSosu.Text)

        ' For a count n, txtSouname(0) to (n-1) must be filled and the rest empty, while
        ' txtTyuku(k) must be filled only for k below n-1. For example, n=3 needs thickness 0 and
        ' 1 filled, thickness 2 empty, names 0 to 2 filled and name 3 empty. txtTyuku(3) is never
        ' checked. A count outside 0 to 4 matches no case and goes on to saving with no layer
        ' checks.
        Select Case i
            Case 0
                MsgBox("層数を入力して下さい。", MsgBoxStyle.Exclamation, "LESCOM")
                Exit Sub
            Case 1


                ' With one layer, all three checked thickness boxes must be empty and only the
                ' first name may be filled.
                If (txtTyuku(0).Text <> "") Or (txtTyuku(1).Text <> "") Or (txtTyuku(2).Text <> "") Or (txtSouname(0).Text = "") Or (txtSouname(1).Text <> "") Or (txtSouname(2).Text <> "") Or (txtSouname(3).Text <> "") Then
                    MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
                    i = Val("")
                    ' Clearing the count on a mismatch makes the user enter it again after
                    ' correcting the layer boxes.
                    txtSosu.Text = ""
                    Exit Sub

                End If

            Case 2

                If (txtTyuku(0).Text = "") Or (txtTyuku(1).Text <> "") Or (txtTyuku(2).Text <> "") Or (txtSouname(0).Text = "") Or (txtSouname(1).Text = "") Or (txtSouname(2).Text <> "") Or (txtSouname(3).Text <> "") Then
                    MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
                    i = Val("")
                    txtSosu.Text = ""
                    Exit Sub

                End If

            Case 3

                If (txtTyuku(0).Text = "") Or (txtTyuku(1).Text = "") Or (txtTyuku(2).Text <> "") Or (txtSouname(0).Text = "") Or (txtSouname(1).Text = "") Or (txtSouname(2).Text = "") Or (txtSouname(3).Text <> "") Then
                    MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
                    i = Val("")
                    txtSosu.Text = ""
                    Exit Sub

                End If


            Case 4

                ' With four layers every checked box must be filled; txtTyuku(3) is still not part
                ' of the check.
                If (txtTyuku(0).Text = "") Or (txtTyuku(1).Text = "") Or (txtTyuku(2).Text = "") Or (txtSouname(0).Text = "") Or (txtSouname(1).Text = "") Or (txtSouname(2).Text = "") Or (txtSouname(3).Text = "") Then
                    MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
                    i = Val("")
                    txtSosu.Text = ""
                    Exit Sub
                End If

        End Select


        'レコードに書き込み
        Remake()
        ' SetData runs after Remake and before the count update and Remake2, so row KTargetRec is
        ' already filled when Remake2 runs.
        SetData()

        ' A target past the last record means a new record was appended, so the count grows by
        ' one. For example, KTargetRec 6 with Kmaxrec 5 gives Kmaxrec 6 and the label "6/6". Trim
        ' removes the leading space that Str puts before positive numbers.
        If KTargetRec > Kmaxrec Then
            Kmaxrec = Kmaxrec + 1
            lblRec.Text = Trim(Str(KTargetRec)) & "/" & Trim(Str(Kmaxrec))
        End If

        ' Remake2 runs on every successful save, whether or not the record count changed.
        Remake2()

    End Sub

End Class
