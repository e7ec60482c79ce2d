' Copies twelve rows of input controls on this form, plus the Text1 box, into one column of the
' DataTable array, then derives the YaneHeki1 to YaneHeki12 and YaneKage1 to YaneKage12 entries
' from the stored combo box indexes. The DataTable column written is chosen by TargetRec1, but the
' derived arrays are written at index Rec, so the caller must set both before calling SetYaneData.
' The derived values are read back from DataTable rather than from the controls, so the copy has
' to happen before the derivation.
Partial Friend Class frmYane
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Each control row k (0 to 11) fills eight consecutive DataTable rows starting at 50 + 8 * k,
    ''' in this order: txt1, txt2, the cboHekitai index, the cboKage index, txt5, txt6, txt7, txt8.
    ''' Text values are stored as typed, with no validation, and combo boxes store SelectedIndex, so
    ''' an unselected combo box stores -1.
    ''' </summary>
    Public Sub SetYaneData()
        ' Row 0 occupies DataTable rows 50 to 57, with its combo box indexes at 52 and 53.
        DataTable(50, TargetRec1) = txt1(0).Text : DataTable(51, TargetRec1) = txt2(0).Text : DataTable(52, TargetRec1) = cboHekitai(0).SelectedIndex : DataTable(53, TargetRec1) = cboKage(0).SelectedIndex : DataTable(54, TargetRec1) = txt5(0).Text : DataTable(55, TargetRec1) = txt6(0).Text : DataTable(56, TargetRec1) = txt7(0).Text : DataTable(57, TargetRec1) = txt8(0).Text
        DataTable(58, TargetRec1) = txt1(1).Text : DataTable(59, TargetRec1) = txt2(1).Text : DataTable(60, TargetRec1) = cboHekitai(1).SelectedIndex : DataTable(61, TargetRec1) = cboKage(1).SelectedIndex : DataTable(62, TargetRec1) = txt5(1).Text : DataTable(63, TargetRec1) = txt6(1).Text : DataTable(64, TargetRec1) = txt7(1).Text : DataTable(65, TargetRec1) = txt8(1).Text
        DataTable(66, TargetRec1) = txt1(2).Text : DataTable(67, TargetRec1) = txt2(2).Text : DataTable(68, TargetRec1) = cboHekitai(2).SelectedIndex : DataTable(69, TargetRec1) = cboKage(2).SelectedIndex : DataTable(70, TargetRec1) = txt5(2).Text : DataTable(71, TargetRec1) = txt6(2).Text : DataTable(72, TargetRec1) = txt7(2).Text : DataTable(73, TargetRec1) = txt8(2).Text
        DataTable(74, TargetRec1) = txt1(3).Text : DataTable(75, TargetRec1) = txt2(3).Text : DataTable(76, TargetRec1) = cboHekitai(3).SelectedIndex : DataTable(77, TargetRec1) = cboKage(3).SelectedIndex : DataTable(78, TargetRec1) = txt5(3).Text : DataTable(79, TargetRec1) = txt6(3).Text : DataTable(80, TargetRec1) = txt7(3).Text : DataTable(81, TargetRec1) = txt8(3).Text
        ' For row 4 the base is 50 + 8 * 4 = 82, so cboHekitai(4) lands in 84 and cboKage(4) in
        ' 85, which is where the YaneHeki5 and YaneKage5 checks below read them.
        DataTable(82, TargetRec1) = txt1(4).Text : DataTable(83, TargetRec1) = txt2(4).Text : DataTable(84, TargetRec1) = cboHekitai(4).SelectedIndex : DataTable(85, TargetRec1) = cboKage(4).SelectedIndex : DataTable(86, TargetRec1) = txt5(4).Text : DataTable(87, TargetRec1) = txt6(4).Text : DataTable(88, TargetRec1) = txt7(4).Text : DataTable(89, TargetRec1) = txt8(4).Text
        DataTable(90, TargetRec1) = txt1(5).Text : DataTable(91, TargetRec1) = txt2(5).Text : DataTable(92, TargetRec1) = cboHekitai(5).SelectedIndex : DataTable(93, TargetRec1) = cboKage(5).SelectedIndex : DataTable(94, TargetRec1) = txt5(5).Text : DataTable(95, TargetRec1) = txt6(5).Text : DataTable(96, TargetRec1) = txt7(5).Text : DataTable(97, TargetRec1) = txt8(5).Text
        DataTable(98, TargetRec1) = txt1(6).Text : DataTable(99, TargetRec1) = txt2(6).Text : DataTable(100, TargetRec1) = cboHekitai(6).SelectedIndex : DataTable(101, TargetRec1) = cboKage(6).SelectedIndex : DataTable(102, TargetRec1) = txt5(6).Text : DataTable(103, TargetRec1) = txt6(6).Text : DataTable(104, TargetRec1) = txt7(6).Text : DataTable(105, TargetRec1) = txt8(6).Text
        DataTable(106, TargetRec1) = txt1(7).Text : DataTable(107, TargetRec1) = txt2(7).Text : DataTable(108, TargetRec1) = cboHekitai(7).SelectedIndex : DataTable(109, TargetRec1) = cboKage(7).SelectedIndex : DataTable(110, TargetRec1) = txt5(7).Text : DataTable(111, TargetRec1) = txt6(7).Text : DataTable(112, TargetRec1) = txt7(7).Text : DataTable(113, TargetRec1) = txt8(7).Text
        DataTable(114, TargetRec1) = txt1(8).Text : DataTable(115, TargetRec1) = txt2(8).Text : DataTable(116, TargetRec1) = cboHekitai(8).SelectedIndex : DataTable(117, TargetRec1) = cboKage(8).SelectedIndex : DataTable(118, TargetRec1) = txt5(8).Text : DataTable(119, TargetRec1) = txt6(8).Text : DataTable(120, TargetRec1) = txt7(8).Text : DataTable(121, TargetRec1) = txt8(8).Text
        DataTable(122, TargetRec1) = txt1(9).Text : DataTable(123, TargetRec1) = txt2(9).Text : DataTable(124, TargetRec1) = cboHekitai(9).SelectedIndex : DataTable(125, TargetRec1) = cboKage(9).SelectedIndex : DataTable(126, TargetRec1) = txt5(9).Text : DataTable(127, TargetRec1) = txt6(9).Text : DataTable(128, TargetRec1) = txt7(9).Text : DataTable(129, TargetRec1) = txt8(9).Text
        DataTable(130, TargetRec1) = txt1(10).Text : DataTable(131, TargetRec1) = txt2(10).Text : DataTable(132, TargetRec1) = cboHekitai(10).SelectedIndex : DataTable(133, TargetRec1) = cboKage(10).SelectedIndex : DataTable(134, TargetRec1) = txt5(10).Text : DataTable(135, TargetRec1) = txt6(10).Text : DataTable(136, TargetRec1) = txt7(10).Text : DataTable(137, TargetRec1) = txt8(10).Text
        ' The last row ends at 145, so rows 50 to 145 form one block of 96 entries; adding a
        ' control row or a field would shift every later offset used below.
        DataTable(138, TargetRec1) = txt1(11).Text : DataTable(139, TargetRec1) = txt2(11).Text : DataTable(140, TargetRec1) = cboHekitai(11).SelectedIndex : DataTable(141, TargetRec1) = cboKage(11).SelectedIndex : DataTable(142, TargetRec1) = txt5(11).Text : DataTable(143, TargetRec1) = txt6(11).Text : DataTable(144, TargetRec1) = txt7(11).Text : DataTable(145, TargetRec1) = txt8(11).Text
        ' Text1 is kept far outside the 50 to 145 block, so resizing that block does not move this
        ' entry.
        DataTable(1086, TargetRec1) = Text1.Text

        ' The YaneHeki value is the cboHekitai index plus one, or an empty string when nothing is
        ' selected (-1), so entries count from 1.
        If DataTable(52, TargetRec1) = -1 Then
            YaneHeki1(Rec) = ""
        Else
            ' For example, a SelectedIndex of 2 stored at row 52 gives YaneHeki1(Rec) = 3.
            YaneHeki1(Rec) = DataTable(52, TargetRec1) + 1
        End If

        ' The YaneKage rule differs from YaneHeki: index 0 is treated the same as no selection and
        ' gives an empty string, and any other index is stored unchanged without adding one.
        If DataTable(53, TargetRec1) = -1 Or DataTable(53, TargetRec1) = 0 Then
            YaneKage1(Rec) = ""
        Else
            ' For example, a SelectedIndex of 3 stored at row 53 gives YaneKage1(Rec) = 3, while
            ' index 0 gives "".
            YaneKage1(Rec) = DataTable(53, TargetRec1)
        End If

        ' Each later pair reads the cboHekitai and cboKage slots of the next control row, 8
        ' DataTable rows further on: 60 and 61 for row 1, and so on.
        If DataTable(60, TargetRec1) = -1 Then
            YaneHeki2(Rec) = ""
        Else
            YaneHeki2(Rec) = DataTable(60, TargetRec1) + 1
        End If

        If DataTable(61, TargetRec1) = -1 Or DataTable(61, TargetRec1) = 0 Then
            YaneKage2(Rec) = ""
        Else
            YaneKage2(Rec) = DataTable(61, TargetRec1)
        End If

        ' Row 2 base is 66, so its combo box indexes sit at 68 and 69.
        If DataTable(68, TargetRec1) = -1 Then
            YaneHeki3(Rec) = ""
        Else
            YaneHeki3(Rec) = DataTable(68, TargetRec1) + 1
        End If

        If DataTable(69, TargetRec1) = -1 Or DataTable(69, TargetRec1) = 0 Then
            YaneKage3(Rec) = ""
        Else
            YaneKage3(Rec) = DataTable(69, TargetRec1)
        End If

        If DataTable(76, TargetRec1) = -1 Then
            YaneHeki4(Rec) = ""
        Else
            YaneHeki4(Rec) = DataTable(76, TargetRec1) + 1
        End If

        If DataTable(77, TargetRec1) = -1 Or DataTable(77, TargetRec1) = 0 Then
            YaneKage4(Rec) = ""
        Else
            YaneKage4(Rec) = DataTable(77, TargetRec1)
        End If

        ' Row 4 reads 84 and 85, the same slots traced in the copy step above.
        If DataTable(84, TargetRec1) = -1 Then
            YaneHeki5(Rec) = ""
        Else
            YaneHeki5(Rec) = DataTable(84, TargetRec1) + 1
        End If

        If DataTable(85, TargetRec1) = -1 Or DataTable(85, TargetRec1) = 0 Then
            YaneKage5(Rec) = ""
        Else
            YaneKage5(Rec) = DataTable(85, TargetRec1)
        End If

        If DataTable(92, TargetRec1) = -1 Then
            YaneHeki6(Rec) = ""
        Else
            YaneHeki6(Rec) = DataTable(92, TargetRec1) + 1
        End If

        If DataTable(93, TargetRec1) = -1 Or DataTable(93, TargetRec1) = 0 Then
            YaneKage6(Rec) = ""
        Else
            YaneKage6(Rec) = DataTable(93, TargetRec1)
        End If

        If DataTable(100, TargetRec1) = -1 Then
            YaneHeki7(Rec) = ""
        Else
            YaneHeki7(Rec) = DataTable(100, TargetRec1) + 1
        End If

        If DataTable(101, TargetRec1) = -1 Or DataTable(101, TargetRec1) = 0 Then
            YaneKage7(Rec) = ""
        Else
            YaneKage7(Rec) = DataTable(101, TargetRec1)
        End If

        ' Row 7 base is 106, giving combo box slots 108 and 109.
        If DataTable(108, TargetRec1) = -1 Then
            YaneHeki8(Rec) = ""
        Else
            YaneHeki8(Rec) = DataTable(108, TargetRec1) + 1
        End If

        If DataTable(109, TargetRec1) = -1 Or DataTable(109, TargetRec1) = 0 Then
            YaneKage8(Rec) = ""
        Else
            YaneKage8(Rec) = DataTable(109, TargetRec1)
        End If

        If DataTable(116, TargetRec1) = -1 Then
            YaneHeki9(Rec) = ""
        Else
            YaneHeki9(Rec) = DataTable(116, TargetRec1) + 1
        End If

        If DataTable(117, TargetRec1) = -1 Or DataTable(117, TargetRec1) = 0 Then
            YaneKage9(Rec) = ""
        Else
            YaneKage9(Rec) = DataTable(117, TargetRec1)
        End If

        ' Row 9 base is 122, giving combo box slots 124 and 125.
        If DataTable(124, TargetRec1) = -1 Then
            YaneHeki10(Rec) = ""
        Else
            YaneHeki10(Rec) = DataTable(124, TargetRec1) + 1
        End If

        If DataTable(125, TargetRec1) = -1 Or DataTable(125, TargetRec1) = 0 Then
            YaneKage10(Rec) = ""
        Else
            YaneKage10(Rec) = DataTable(125, TargetRec1)
        End If

        ' Row 10 base is 130, giving combo box slots 132 and 133.
        If DataTable(132, TargetRec1) = -1 Then
            YaneHeki11(Rec) = ""
        Else
            YaneHeki11(Rec) = DataTable(132, TargetRec1) + 1
        End If

        If DataTable(133, TargetRec1) = -1 Or DataTable(133, TargetRec1) = 0 Then
            YaneKage11(Rec) = ""
        Else
            YaneKage11(Rec) = DataTable(133, TargetRec1)
        End If

        ' Row 11 is the last row, base 138, giving combo box slots 140 and 141; YaneHeki12 and
        ' YaneKage12 are the final derived entries written.
        If DataTable(140, TargetRec1) = -1 Then
            YaneHeki12(Rec) = ""
        Else
            YaneHeki12(Rec) = DataTable(140, TargetRec1) + 1
        End If

        ' As with every YaneKage entry, a cboKage(11) index of 0 or -1 leaves YaneKage12(Rec)
        ' empty; only a higher index is carried over.
        If DataTable(141, TargetRec1) = -1 Or DataTable(141, TargetRec1) = 0 Then
            YaneKage12(Rec) = ""
        Else
            YaneKage12(Rec) = DataTable(141, TargetRec1)
        End If

    End Sub
End Class
