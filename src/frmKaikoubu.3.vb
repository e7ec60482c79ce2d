' Shows one stored record of an opening in the frmKaikoubu form and resets the form to a blank
' entry. GetData copies slots 1 to 141 of column Kaikobu.KTargetRec of Kaikobu.KPSD into the
' controls in a fixed order, and NewData clears the same controls, so the two must list the same
' fields. The slot order is the contract with the code that fills KPSD: two header values, four
' layer blocks, two fixed values, the sash values and four per-layer identifiers. Option Strict
' Off lets each stored value convert implicitly to the String or Boolean the target control
' property takes.
Option Strict Off
Option Explicit On
Partial Friend Class frmKaikoubu
    Inherits Form
#Region "Getdata (Form-Load)"
	''' <summary>
	''' Reads only KPSD(n, Kaikobu.KTargetRec), so whichever record KTargetRec holds at call time is
	''' the one displayed; each slot number maps to exactly one control, and adding a field means
	''' shifting every later slot to match the writer of KPSD.
	''' </summary>
	Public Sub GetData()

        ' Slots 1 and 2 are the record header; every per-layer block after them starts at slot 3.
        Me.txtKaikoubu.Text = Kaikobu.KPSD(1, Kaikobu.KTargetRec)
        Me.txtSosu.Text = Kaikobu.KPSD(2, Kaikobu.KTargetRec)
        ' Layers 0 to 2 each take 27 consecutive slots starting at 3 + 27 * layer, in the same
        ' field order, so for example txtToukakeisu3(2) is 3 + 54 + 4 = 61.
        Me.txtSouname(0).Text = Kaikobu.KPSD(3, Kaikobu.KTargetRec)
        Me.txtNetuteikouti(0).Text = Kaikobu.KPSD(4, Kaikobu.KTargetRec)
        Me.txtToukakeisu1(0).Text = Kaikobu.KPSD(5, Kaikobu.KTargetRec)
        Me.txtToukakeisu2(0).Text = Kaikobu.KPSD(6, Kaikobu.KTargetRec)
        Me.txtToukakeisu3(0).Text = Kaikobu.KPSD(7, Kaikobu.KTargetRec)
        Me.txtToukakeisu4(0).Text = Kaikobu.KPSD(8, Kaikobu.KTargetRec)
        Me.txtToukakeisu5(0).Text = Kaikobu.KPSD(9, Kaikobu.KTargetRec)
        Me.txtToukakeisu6(0).Text = Kaikobu.KPSD(10, Kaikobu.KTargetRec)
        Me.txtHansyakeisu1(0).Text = Kaikobu.KPSD(11, Kaikobu.KTargetRec)
        Me.txtHansyakeisu2(0).Text = Kaikobu.KPSD(12, Kaikobu.KTargetRec)
        Me.txtHansyakeisu3(0).Text = Kaikobu.KPSD(13, Kaikobu.KTargetRec)
        Me.txtHansyakeisu4(0).Text = Kaikobu.KPSD(14, Kaikobu.KTargetRec)
        Me.txtHansyakeisu5(0).Text = Kaikobu.KPSD(15, Kaikobu.KTargetRec)
        Me.txtHansyakeisu6(0).Text = Kaikobu.KPSD(16, Kaikobu.KTargetRec)
        Me.txtTyuku(0).Text = Kaikobu.KPSD(17, Kaikobu.KTargetRec)
        ' Checked is Boolean, so the stored value is converted at run time; a value that cannot
        ' convert to Boolean raises an exception here and stops the rest of the load.
        Me.Option1(0).Checked = Kaikobu.KPSD(18, Kaikobu.KTargetRec)
        Me.Option2(0).Checked = Kaikobu.KPSD(19, Kaikobu.KTargetRec)
        Me.Option3(0).Checked = Kaikobu.KPSD(20, Kaikobu.KTargetRec)
        Me.txt90TokaRitu(0).Text = Kaikobu.KPSD(21, Kaikobu.KTargetRec)
        Me.txt90HansyaRitu(0).Text = Kaikobu.KPSD(22, Kaikobu.KTargetRec)
        Me.txtHansyakeisu1A(0).Text = Kaikobu.KPSD(23, Kaikobu.KTargetRec)
        Me.txtHansyakeisu2A(0).Text = Kaikobu.KPSD(24, Kaikobu.KTargetRec)
        Me.txtHansyakeisu3A(0).Text = Kaikobu.KPSD(25, Kaikobu.KTargetRec)
        Me.txtHansyakeisu4A(0).Text = Kaikobu.KPSD(26, Kaikobu.KTargetRec)
        Me.txtHansyakeisu5A(0).Text = Kaikobu.KPSD(27, Kaikobu.KTargetRec)
        Me.txtHansyakeisu6A(0).Text = Kaikobu.KPSD(28, Kaikobu.KTargetRec)
        Me.txt90HansyaRituA(0).Text = Kaikobu.KPSD(29, Kaikobu.KTargetRec)

        ' Second layer block starts at 30 = 3 + 27 and repeats the first block's order.
        Me.txtSouname(1).Text = Kaikobu.KPSD(30, Kaikobu.KTargetRec)
        Me.txtNetuteikouti(1).Text = Kaikobu.KPSD(31, Kaikobu.KTargetRec)
        Me.txtToukakeisu1(1).Text = Kaikobu.KPSD(32, Kaikobu.KTargetRec)
        Me.txtToukakeisu2(1).Text = Kaikobu.KPSD(33, Kaikobu.KTargetRec)
        Me.txtToukakeisu3(1).Text = Kaikobu.KPSD(34, Kaikobu.KTargetRec)
        Me.txtToukakeisu4(1).Text = Kaikobu.KPSD(35, Kaikobu.KTargetRec)
        Me.txtToukakeisu5(1).Text = Kaikobu.KPSD(36, Kaikobu.KTargetRec)
        Me.txtToukakeisu6(1).Text = Kaikobu.KPSD(37, Kaikobu.KTargetRec)
        Me.txtHansyakeisu1(1).Text = Kaikobu.KPSD(38, Kaikobu.KTargetRec)
        Me.txtHansyakeisu2(1).Text = Kaikobu.KPSD(39, Kaikobu.KTargetRec)
        Me.txtHansyakeisu3(1).Text = Kaikobu.KPSD(40, Kaikobu.KTargetRec)
        Me.txtHansyakeisu4(1).Text = Kaikobu.KPSD(41, Kaikobu.KTargetRec)
        Me.txtHansyakeisu5(1).Text = Kaikobu.KPSD(42, Kaikobu.KTargetRec)
        Me.txtHansyakeisu6(1).Text = Kaikobu.KPSD(43, Kaikobu.KTargetRec)
        Me.txtTyuku(1).Text = Kaikobu.KPSD(44, Kaikobu.KTargetRec)
        Me.Option1(1).Checked = Kaikobu.KPSD(45, Kaikobu.KTargetRec)
        Me.Option2(1).Checked = Kaikobu.KPSD(46, Kaikobu.KTargetRec)
        Me.Option3(1).Checked = Kaikobu.KPSD(47, Kaikobu.KTargetRec)
        Me.txt90TokaRitu(1).Text = Kaikobu.KPSD(48, Kaikobu.KTargetRec)
        Me.txt90HansyaRitu(1).Text = Kaikobu.KPSD(49, Kaikobu.KTargetRec)
        Me.txtHansyakeisu1A(1).Text = Kaikobu.KPSD(50, Kaikobu.KTargetRec)
        Me.txtHansyakeisu2A(1).Text = Kaikobu.KPSD(51, Kaikobu.KTargetRec)
        Me.txtHansyakeisu3A(1).Text = Kaikobu.KPSD(52, Kaikobu.KTargetRec)
        Me.txtHansyakeisu4A(1).Text = Kaikobu.KPSD(53, Kaikobu.KTargetRec)
        Me.txtHansyakeisu5A(1).Text = Kaikobu.KPSD(54, Kaikobu.KTargetRec)
        Me.txtHansyakeisu6A(1).Text = Kaikobu.KPSD(55, Kaikobu.KTargetRec)
        Me.txt90HansyaRituA(1).Text = Kaikobu.KPSD(56, Kaikobu.KTargetRec)

        ' Third layer block starts at 57 = 3 + 2 * 27.
        Me.txtSouname(2).Text = Kaikobu.KPSD(57, Kaikobu.KTargetRec)
        Me.txtNetuteikouti(2).Text = Kaikobu.KPSD(58, Kaikobu.KTargetRec)
        Me.txtToukakeisu1(2).Text = Kaikobu.KPSD(59, Kaikobu.KTargetRec)
        Me.txtToukakeisu2(2).Text = Kaikobu.KPSD(60, Kaikobu.KTargetRec)
        Me.txtToukakeisu3(2).Text = Kaikobu.KPSD(61, Kaikobu.KTargetRec)
        Me.txtToukakeisu4(2).Text = Kaikobu.KPSD(62, Kaikobu.KTargetRec)
        Me.txtToukakeisu5(2).Text = Kaikobu.KPSD(63, Kaikobu.KTargetRec)
        Me.txtToukakeisu6(2).Text = Kaikobu.KPSD(64, Kaikobu.KTargetRec)
        Me.txtHansyakeisu1(2).Text = Kaikobu.KPSD(65, Kaikobu.KTargetRec)
        Me.txtHansyakeisu2(2).Text = Kaikobu.KPSD(66, Kaikobu.KTargetRec)
        Me.txtHansyakeisu3(2).Text = Kaikobu.KPSD(67, Kaikobu.KTargetRec)
        Me.txtHansyakeisu4(2).Text = Kaikobu.KPSD(68, Kaikobu.KTargetRec)
        Me.txtHansyakeisu5(2).Text = Kaikobu.KPSD(69, Kaikobu.KTargetRec)
        Me.txtHansyakeisu6(2).Text = Kaikobu.KPSD(70, Kaikobu.KTargetRec)
        Me.txtTyuku(2).Text = Kaikobu.KPSD(71, Kaikobu.KTargetRec)
        Me.Option1(2).Checked = Kaikobu.KPSD(72, Kaikobu.KTargetRec)
        Me.Option2(2).Checked = Kaikobu.KPSD(73, Kaikobu.KTargetRec)
        Me.Option3(2).Checked = Kaikobu.KPSD(74, Kaikobu.KTargetRec)
        Me.txt90TokaRitu(2).Text = Kaikobu.KPSD(75, Kaikobu.KTargetRec)
        Me.txt90HansyaRitu(2).Text = Kaikobu.KPSD(76, Kaikobu.KTargetRec)
        Me.txtHansyakeisu1A(2).Text = Kaikobu.KPSD(77, Kaikobu.KTargetRec)
        Me.txtHansyakeisu2A(2).Text = Kaikobu.KPSD(78, Kaikobu.KTargetRec)
        Me.txtHansyakeisu3A(2).Text = Kaikobu.KPSD(79, Kaikobu.KTargetRec)
        Me.txtHansyakeisu4A(2).Text = Kaikobu.KPSD(80, Kaikobu.KTargetRec)
        Me.txtHansyakeisu5A(2).Text = Kaikobu.KPSD(81, Kaikobu.KTargetRec)
        Me.txtHansyakeisu6A(2).Text = Kaikobu.KPSD(82, Kaikobu.KTargetRec)
        Me.txt90HansyaRituA(2).Text = Kaikobu.KPSD(83, Kaikobu.KTargetRec)

        ' The fourth layer block starts at 84 but holds only 23 slots because it has no txtTyuku
        ' or Option1 to Option3 entries, so txt90TokaRitu(3) moves up to 98 right after
        ' txtHansyakeisu6(3) at 97, and the block ends at 106.
        Me.txtSouname(3).Text = Kaikobu.KPSD(84, Kaikobu.KTargetRec)
        Me.txtNetuteikouti(3).Text = Kaikobu.KPSD(85, Kaikobu.KTargetRec)
        Me.txtToukakeisu1(3).Text = Kaikobu.KPSD(86, Kaikobu.KTargetRec)
        Me.txtToukakeisu2(3).Text = Kaikobu.KPSD(87, Kaikobu.KTargetRec)
        Me.txtToukakeisu3(3).Text = Kaikobu.KPSD(88, Kaikobu.KTargetRec)
        Me.txtToukakeisu4(3).Text = Kaikobu.KPSD(89, Kaikobu.KTargetRec)
        Me.txtToukakeisu5(3).Text = Kaikobu.KPSD(90, Kaikobu.KTargetRec)
        Me.txtToukakeisu6(3).Text = Kaikobu.KPSD(91, Kaikobu.KTargetRec)
        Me.txtHansyakeisu1(3).Text = Kaikobu.KPSD(92, Kaikobu.KTargetRec)
        Me.txtHansyakeisu2(3).Text = Kaikobu.KPSD(93, Kaikobu.KTargetRec)
        Me.txtHansyakeisu3(3).Text = Kaikobu.KPSD(94, Kaikobu.KTargetRec)
        Me.txtHansyakeisu4(3).Text = Kaikobu.KPSD(95, Kaikobu.KTargetRec)
        Me.txtHansyakeisu5(3).Text = Kaikobu.KPSD(96, Kaikobu.KTargetRec)
        Me.txtHansyakeisu6(3).Text = Kaikobu.KPSD(97, Kaikobu.KTargetRec)
        Me.txt90TokaRitu(3).Text = Kaikobu.KPSD(98, Kaikobu.KTargetRec)
        Me.txt90HansyaRitu(3).Text = Kaikobu.KPSD(99, Kaikobu.KTargetRec)
        Me.txtHansyakeisu1A(3).Text = Kaikobu.KPSD(100, Kaikobu.KTargetRec)
        Me.txtHansyakeisu2A(3).Text = Kaikobu.KPSD(101, Kaikobu.KTargetRec)
        Me.txtHansyakeisu3A(3).Text = Kaikobu.KPSD(102, Kaikobu.KTargetRec)
        Me.txtHansyakeisu4A(3).Text = Kaikobu.KPSD(103, Kaikobu.KTargetRec)
        Me.txtHansyakeisu5A(3).Text = Kaikobu.KPSD(104, Kaikobu.KTargetRec)
        Me.txtHansyakeisu6A(3).Text = Kaikobu.KPSD(105, Kaikobu.KTargetRec)
        Me.txt90HansyaRituA(3).Text = Kaikobu.KPSD(106, Kaikobu.KTargetRec)

        ' Slots 107 and 108 sit after all layer blocks; NewData gives these two fields non-blank
        ' starting values instead of clearing them.
        Me.txtGaiki.Text = Kaikobu.KPSD(107, Kaikobu.KTargetRec)
        Me.txtSitunai.Text = Kaikobu.KPSD(108, Kaikobu.KTargetRec)

        ' Slots 109 to 137 are single, non-indexed sash fields read in one run; their order must
        ' match the writer of KPSD exactly.
        Me.txtSassiName.Text = Kaikobu.KPSD(109, Kaikobu.KTargetRec)
        Me.txtSassiSozai.Text = Kaikobu.KPSD(110, Kaikobu.KTargetRec)
        Me.txtA.Text = Kaikobu.KPSD(111, Kaikobu.KTargetRec)
        Me.txtB.Text = Kaikobu.KPSD(112, Kaikobu.KTargetRec)
        Me.txtC.Text = Kaikobu.KPSD(113, Kaikobu.KTargetRec)
        Me.txtD.Text = Kaikobu.KPSD(114, Kaikobu.KTargetRec)
        Me.txtE.Text = Kaikobu.KPSD(115, Kaikobu.KTargetRec)
        Me.txtF.Text = Kaikobu.KPSD(116, Kaikobu.KTargetRec)
        Me.txtG.Text = Kaikobu.KPSD(117, Kaikobu.KTargetRec)
        Me.txtGA.Text = Kaikobu.KPSD(118, Kaikobu.KTargetRec)
        Me.txtGB.Text = Kaikobu.KPSD(119, Kaikobu.KTargetRec)
        Me.txtGC.Text = Kaikobu.KPSD(120, Kaikobu.KTargetRec)
        Me.txtGD.Text = Kaikobu.KPSD(121, Kaikobu.KTargetRec)
        Me.txtGE.Text = Kaikobu.KPSD(122, Kaikobu.KTargetRec)
        Me.txtGF.Text = Kaikobu.KPSD(123, Kaikobu.KTargetRec)
        Me.txtGG.Text = Kaikobu.KPSD(124, Kaikobu.KTargetRec)
        Me.txtUA.Text = Kaikobu.KPSD(125, Kaikobu.KTargetRec)
        Me.txtUB.Text = Kaikobu.KPSD(126, Kaikobu.KTargetRec)
        Me.txtUC.Text = Kaikobu.KPSD(127, Kaikobu.KTargetRec)
        Me.txtUD.Text = Kaikobu.KPSD(128, Kaikobu.KTargetRec)
        Me.txtUE.Text = Kaikobu.KPSD(129, Kaikobu.KTargetRec)
        Me.txtUF.Text = Kaikobu.KPSD(130, Kaikobu.KTargetRec)
        Me.txtUG.Text = Kaikobu.KPSD(131, Kaikobu.KTargetRec)
        Me.txtFrameNisyaSyutoku.Text = Kaikobu.KPSD(132, Kaikobu.KTargetRec)
        Me.txtW.Text = Kaikobu.KPSD(133, Kaikobu.KTargetRec)
        Me.txtH.Text = Kaikobu.KPSD(134, Kaikobu.KTargetRec)
        Me.txtGlassMenseki.Text = Kaikobu.KPSD(135, Kaikobu.KTargetRec)
        Me.txtSassiMenseki.Text = Kaikobu.KPSD(136, Kaikobu.KTargetRec)
        Me.txtSassiKanryuritu.Text = Kaikobu.KPSD(137, Kaikobu.KTargetRec)
        ' One identifier per layer at slot 138 + layer index, kept separate from the layer blocks
        ' above.
        Me.txtSikibetu(0).Text = Kaikobu.KPSD(138, Kaikobu.KTargetRec)
        Me.txtSikibetu(1).Text = Kaikobu.KPSD(139, Kaikobu.KTargetRec)
        Me.txtSikibetu(2).Text = Kaikobu.KPSD(140, Kaikobu.KTargetRec)
        Me.txtSikibetu(3).Text = Kaikobu.KPSD(141, Kaikobu.KTargetRec)

    End Sub
    ''' <summary>
    ''' Resets every control GetData fills so a new record starts from a known state; it leaves KPSD
    ''' untouched, so nothing is stored until other code copies the form back.
    ''' </summary>
    Public Sub NewData()
        Me.txtKaikoubu.Text = ""
        Me.txtSosu.Text = ""
        ' Bound 3 covers all four layers for the fields every layer block carries.
        For cnt As Short = 0 To 3
            Me.txtSouname(cnt).Text = ""
            Me.txtNetuteikouti(cnt).Text = ""
            Me.txtToukakeisu1(cnt).Text = ""
            Me.txtToukakeisu2(cnt).Text = ""
            Me.txtToukakeisu3(cnt).Text = ""
            Me.txtToukakeisu4(cnt).Text = ""
            Me.txtToukakeisu5(cnt).Text = ""
            Me.txtToukakeisu6(cnt).Text = ""
            Me.txtHansyakeisu1(cnt).Text = ""
            Me.txtHansyakeisu2(cnt).Text = ""
            Me.txtHansyakeisu3(cnt).Text = ""
            Me.txtHansyakeisu4(cnt).Text = ""
            Me.txtHansyakeisu5(cnt).Text = ""
            Me.txtHansyakeisu6(cnt).Text = ""
            Me.txt90TokaRitu(cnt).Text = ""
            Me.txt90HansyaRitu(cnt).Text = ""
            Me.txtHansyakeisu1A(cnt).Text = ""
            Me.txtHansyakeisu2A(cnt).Text = ""
            Me.txtHansyakeisu3A(cnt).Text = ""
            Me.txtHansyakeisu4A(cnt).Text = ""
            Me.txtHansyakeisu5A(cnt).Text = ""
            Me.txtHansyakeisu6A(cnt).Text = ""
            Me.txt90HansyaRituA(cnt).Text = ""
        Next cnt
        ' Only indices 0 to 2 are reset here because GetData fills txtTyuku and Option1 to Option3
        ' only for the first three layers; setting all three Checked values to False leaves no
        ' option selected.
        For cnt As Short = 0 To 2
            Me.txtTyuku(cnt).Text = ""
            Me.Option1(cnt).Checked = False
            Me.Option2(cnt).Checked = False
            Me.Option3(cnt).Checked = False
        Next cnt


        Me.txtSassiName.Text = ""
        Me.txtSassiSozai.Text = ""
        ' These two fields get numeric defaults rather than blanks; under Option Strict Off the
        ' Double is converted to text implicitly, so the shown text follows the conversion's
        ' formatting, not a literal string.
        Me.txtGaiki.Text = 0.052
        Me.txtSitunai.Text = 0.112

        Me.txtA.Text = ""
        Me.txtB.Text = ""
        Me.txtC.Text = ""
        Me.txtD.Text = ""
        Me.txtE.Text = ""
        Me.txtF.Text = ""
        Me.txtG.Text = ""
        Me.txtGA.Text = ""
        Me.txtGB.Text = ""
        Me.txtGC.Text = ""
        Me.txtGD.Text = ""
        Me.txtGE.Text = ""
        Me.txtGF.Text = ""
        Me.txtGG.Text = ""
        Me.txtUA.Text = ""
        Me.txtUB.Text = ""
        Me.txtUC.Text = ""
        Me.txtUD.Text = ""
        Me.txtUE.Text = ""
        Me.txtUF.Text = ""
        Me.txtUG.Text = ""
        Me.txtFrameNisyaSyutoku.Text = ""
        Me.txtW.Text = ""
        Me.txtH.Text = ""
        Me.txtGlassMenseki.Text = ""
        Me.txtSassiMenseki.Text = ""
        Me.txtSassiKanryuritu.Text = ""
        ' Identifiers are cleared one by one for all four layers, matching slots 138 to 141 in
        ' GetData.
        Me.txtSikibetu(0).Text = ""
        Me.txtSikibetu(1).Text = ""
        Me.txtSikibetu(2).Text = ""
        Me.txtSikibetu(3).Text = ""

    End Sub
#End Region


    Public Sub Remake()


        ' Val takes the leading number of the layer-count text, so "2" gives 2, "2 layers" gives 2
        ' and an empty box gives 0, and the Double result is held as Object.
        Dim a As Object = Val(txtSosu.Text)
        ' With no As clause and Option Strict Off, ua is declared as Object.
        Dim ua


    End Sub

    Public Sub Remake2()


        ' Same parse of the layer-count box as in Remake, giving 0 for empty or non-numeric text.
        Dim a As Object = Val(txtSosu.Text)

        Dim ua

    End Sub
End Class
