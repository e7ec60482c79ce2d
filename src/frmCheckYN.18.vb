' Writes each shadow record from 1 to Max as one fixed-width line to file number 1, right-aligning
' its eleven Kage values and its HG value into text fields before printing; the caller must open
' file 1 first.
Partial Friend Class frmCheckYN
	Inherits System.Windows.Forms.Form
    Public Sub HozonShadow()
        Dim i As Short
        ' When Max is Nothing, a notice is shown and nothing is written.
        If IsNothing(Max) Then
            MsgBox("影データは入力されていません！！", MsgBoxStyle.Information, "RENVETRO")
            Exit Sub
        End If
        For i = 1 To Max
            ' Each template literal only sets a width for RSet: 10 here, 2 for the second field
            ' and 6 for the rest, so 42 in a six-wide field becomes "    42".
            KageCHG(1, i) = "0123456789"
            KageCHG(1, i) = RSet(Kage(1, i), Len(KageCHG(1, i)))
            ' Str puts a leading space before a non-negative number; Trim drops it so the value
            ' fits two characters.
            Kage(2, i) = Trim(Str(Kage(2, i)))
            KageCHG(2, i) = "01"
            KageCHG(2, i) = RSet(Kage(2, i), Len(KageCHG(2, i)))
            KageCHG(3, i) = "012345"
            KageCHG(3, i) = RSet(Kage(3, i), Len(KageCHG(3, i)))
            KageCHG(4, i) = "012345"
            KageCHG(4, i) = RSet(Kage(4, i), Len(KageCHG(4, i)))
            KageCHG(5, i) = "012345"
            KageCHG(5, i) = RSet(Kage(5, i), Len(KageCHG(5, i)))
            KageCHG(6, i) = "012345"
            KageCHG(6, i) = RSet(Kage(6, i), Len(KageCHG(6, i)))
            KageCHG(7, i) = "012345"
            KageCHG(7, i) = RSet(Kage(7, i), Len(KageCHG(7, i)))
            KageCHG(8, i) = "012345"
            KageCHG(8, i) = RSet(Kage(8, i), Len(KageCHG(8, i)))
            KageCHG(9, i) = "012345"
            KageCHG(9, i) = RSet(Kage(9, i), Len(KageCHG(9, i)))
            KageCHG(10, i) = "012345"
            KageCHG(10, i) = RSet(Kage(10, i), Len(KageCHG(10, i)))
            KageCHG(11, i) = "012345"
            KageCHG(11, i) = RSet(Kage(11, i), Len(KageCHG(11, i)))
            HGCHG(i) = "012345"
            HGCHG(i) = RSet(HG(i), Len(HGCHG(i)))
            ' The TAB stops match the widths: columns 1–10 and 11–12, a gap at 13, then six-wide
            ' fields from 14 to 73.
            PrintLine(1, KageCHG(1, i), TAB(11), KageCHG(2, i), TAB(14), KageCHG(3, i), TAB(20), KageCHG(4, i), TAB(26), KageCHG(5, i), TAB(32), KageCHG(6, i), TAB(38), KageCHG(7, i), TAB(44), KageCHG(8, i), TAB(50), KageCHG(9, i), TAB(56), KageCHG(10, i), TAB(62), KageCHG(11, i), TAB(68), HGCHG(i))
        Next i
    End Sub
End Class
