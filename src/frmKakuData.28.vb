Partial Class frmKakuData
    Inherits System.Windows.Forms.Form

    'kaku
    Public Sub GetWetYaneData()

        ' Each roof row reads its own block of 14 columns of DataTable for record TargetRec1,
        ' starting at 1706 + 14 * row. For example, row 11 starts at 1706 + 154 = 1860. Only
        ' offsets 0 to 9 of each block are read here. The four time selections come from the YSW
        ' arrays instead. Form rows are zero-based while those arrays carry suffixes 1 to 12, so
        ' form row n pairs with suffix n + 1.
        frmWetYane.txt1(0).Text = DataTable(1706, TargetRec1)
        ' Offset 1 of the first block, column 1707, fills txt2 of form row 0. DataTable is only
        ' read in this method. The only shared state it changes is the YSW time arrays.
        frmWetYane.txt2(0).Text = DataTable(1707, TargetRec1)
        ' The wall and shade choices get no blank check, unlike the times. The stored value must
        ' be a whole number from -1 up to the item count minus one. Outside that range
        ' SelectedIndex throws ArgumentOutOfRangeException, and every row after this one is left
        ' as it was.
        frmWetYane.cboHekitai(0).SelectedIndex = DataTable(1708, TargetRec1)
        ' cboKage takes offset 3, column 1709, and needs enough items of its own for the stored
        ' index. A value that is valid for cboHekitai at 1708 can still be out of range here.
        frmWetYane.cboKage(0).SelectedIndex = DataTable(1709, TargetRec1)
        ' Within a block, offsets 0 and 1 fill txt1 and txt2, offsets 2 and 3 fill the wall and
        ' shade choices, and offsets 4 to 9 fill txt3 to txt8. A column added to the layout shifts
        ' every later row only if the stride of 14 changes as well.
        frmWetYane.txt3(0).Text = DataTable(1710, TargetRec1)
        ' Each stored value goes into its box as it is, with no trimming or checking. The screen
        ' therefore shows exactly what the column holds for record TargetRec1.
        frmWetYane.txt4(0).Text = DataTable(1711, TargetRec1)
        ' Setting Text to a different string raises TextChanged. A handler on these boxes runs
        ' while the rest of the form still shows the previous record.
        frmWetYane.txt5(0).Text = DataTable(1712, TargetRec1)
        frmWetYane.txt6(0).Text = DataTable(1713, TargetRec1)
        frmWetYane.txt7(0).Text = DataTable(1714, TargetRec1)
        ' Offset 9, column 1715, is the last one read for row 0. Columns 1716 to 1719, offsets 10
        ' to 13, are skipped before row 1 begins at 1720.
        frmWetYane.txt8(0).Text = DataTable(1715, TargetRec1)

        ' A blank stored time becomes -1, which a Windows Forms ComboBox treats as no item
        ' selected. The -1 is written back into the array element itself, so after this call the
        ' record holds -1 rather than a blank, and the blank test no longer matches on a later
        ' load. The same rule repeats for all four times of every row.
        If YSWDOTIndex1(TargetRec1) = "" Then YSWDOTIndex1(TargetRec1) = -1
        ' Setting SelectedIndex to a different value raises SelectedIndexChanged. Any handler on
        ' frmWetYane therefore runs while the later rows still show their previous contents.
        frmWetYane.cboHeijituStart(0).SelectedIndex = YSWDOTIndex1(TargetRec1)
        ' The four arrays of one suffix feed fixed combo boxes: DOT feeds cboHeijituStart, DCT
        ' feeds cboHeijituEnd, EOT feeds cboSyumatuStart and ECT feeds cboSyumatuEnd. A copied row
        ' must keep this pairing as well as the suffix.
        If YSWDCTIndex1(TargetRec1) = "" Then YSWDCTIndex1(TargetRec1) = -1
        frmWetYane.cboHeijituEnd(0).SelectedIndex = YSWDCTIndex1(TargetRec1)
        ' Each of the four elements is tested and replaced on its own. A blank in one time leaves
        ' the other three of the same row as stored.
        If YSWEOTIndex1(TargetRec1) = "" Then YSWEOTIndex1(TargetRec1) = -1
        frmWetYane.cboSyumatuStart(0).SelectedIndex = YSWEOTIndex1(TargetRec1)
        If YSWECTIndex1(TargetRec1) = "" Then YSWECTIndex1(TargetRec1) = -1
        ' Start and end selections are set independently. Nothing here compares an end index with
        ' its start, so whatever pair is stored is what the form shows.
        frmWetYane.cboSyumatuEnd(0).SelectedIndex = YSWECTIndex1(TargetRec1)

        ' The second block starts at 1706 + 14 = 1720 and ends at 1729, following the same layout
        ' as the first.
        frmWetYane.txt1(1).Text = DataTable(1720, TargetRec1)
        ' txt2(1) reads 1721, which is 1707 plus the stride of 14. Every field in this block sits
        ' at its row-0 column plus 14.
        frmWetYane.txt2(1).Text = DataTable(1721, TargetRec1)
        ' An out-of-range wall choice throws here after row 0 and the row-1 text at 1720 and 1721
        ' are already on screen. By then any blank row-0 times have already been rewritten to -1
        ' in their arrays.
        frmWetYane.cboHekitai(1).SelectedIndex = DataTable(1722, TargetRec1)
        frmWetYane.cboKage(1).SelectedIndex = DataTable(1723, TargetRec1)
        ' From here to txt8(1), offsets 4 to 9 map to columns 1724 to 1729, in the same order as
        ' in row 0.
        frmWetYane.txt3(1).Text = DataTable(1724, TargetRec1)
        frmWetYane.txt4(1).Text = DataTable(1725, TargetRec1)
        frmWetYane.txt5(1).Text = DataTable(1726, TargetRec1)
        frmWetYane.txt6(1).Text = DataTable(1727, TargetRec1)
        frmWetYane.txt7(1).Text = DataTable(1728, TargetRec1)
        ' Offsets 10 to 13 of this block, columns 1730 to 1733, are left unread as well.
        frmWetYane.txt8(1).Text = DataTable(1729, TargetRec1)

        ' Suffix 2 of the time arrays belongs to form row 1. A blank again becomes -1 both on
        ' screen and in the array.
        If YSWDOTIndex2(TargetRec1) = "" Then YSWDOTIndex2(TargetRec1) = -1
        ' Form row 1 reads only suffix-2 elements. Row 0's suffix-1 elements are not touched
        ' again, so a change there must be made in the row-0 lines.
        frmWetYane.cboHeijituStart(1).SelectedIndex = YSWDOTIndex2(TargetRec1)
        If YSWDCTIndex2(TargetRec1) = "" Then YSWDCTIndex2(TargetRec1) = -1
        frmWetYane.cboHeijituEnd(1).SelectedIndex = YSWDCTIndex2(TargetRec1)
        If YSWEOTIndex2(TargetRec1) = "" Then YSWEOTIndex2(TargetRec1) = -1
        frmWetYane.cboSyumatuStart(1).SelectedIndex = YSWEOTIndex2(TargetRec1)
        If YSWECTIndex2(TargetRec1) = "" Then YSWECTIndex2(TargetRec1) = -1
        frmWetYane.cboSyumatuEnd(1).SelectedIndex = YSWECTIndex2(TargetRec1)

        ' Form row 2 starts at 1706 + 14 * 2 = 1734 and ends at 1743. The same index 2 is used in
        ' every control array for this row.
        frmWetYane.txt1(2).Text = DataTable(1734, TargetRec1)
        frmWetYane.txt2(2).Text = DataTable(1735, TargetRec1)
        ' The wall and shade choices for row 2 sit at 1736 and 1737, offsets 2 and 3 of its block.
        frmWetYane.cboHekitai(2).SelectedIndex = DataTable(1736, TargetRec1)
        frmWetYane.cboKage(2).SelectedIndex = DataTable(1737, TargetRec1)
        frmWetYane.txt3(2).Text = DataTable(1738, TargetRec1)
        frmWetYane.txt4(2).Text = DataTable(1739, TargetRec1)
        frmWetYane.txt5(2).Text = DataTable(1740, TargetRec1)
        frmWetYane.txt6(2).Text = DataTable(1741, TargetRec1)
        frmWetYane.txt7(2).Text = DataTable(1742, TargetRec1)
        frmWetYane.txt8(2).Text = DataTable(1743, TargetRec1)

        ' Form row 2 reads the suffix-3 arrays, one above its form index.
        If YSWDOTIndex3(TargetRec1) = "" Then YSWDOTIndex3(TargetRec1) = -1
        frmWetYane.cboHeijituStart(2).SelectedIndex = YSWDOTIndex3(TargetRec1)
        If YSWDCTIndex3(TargetRec1) = "" Then YSWDCTIndex3(TargetRec1) = -1
        frmWetYane.cboHeijituEnd(2).SelectedIndex = YSWDCTIndex3(TargetRec1)
        If YSWEOTIndex3(TargetRec1) = "" Then YSWEOTIndex3(TargetRec1) = -1
        frmWetYane.cboSyumatuStart(2).SelectedIndex = YSWEOTIndex3(TargetRec1)
        If YSWECTIndex3(TargetRec1) = "" Then YSWECTIndex3(TargetRec1) = -1
        frmWetYane.cboSyumatuEnd(2).SelectedIndex = YSWECTIndex3(TargetRec1)

        ' Form row 3 spans 1706 + 42 = 1748 through 1757.
        frmWetYane.txt1(3).Text = DataTable(1748, TargetRec1)
        frmWetYane.txt2(3).Text = DataTable(1749, TargetRec1)
        ' Row 3's wall and shade choices are at 1750 and 1751. A failure in either stops the load
        ' before the row-3 text at 1752 to 1757 is shown.
        frmWetYane.cboHekitai(3).SelectedIndex = DataTable(1750, TargetRec1)
        frmWetYane.cboKage(3).SelectedIndex = DataTable(1751, TargetRec1)
        frmWetYane.txt3(3).Text = DataTable(1752, TargetRec1)
        frmWetYane.txt4(3).Text = DataTable(1753, TargetRec1)
        frmWetYane.txt5(3).Text = DataTable(1754, TargetRec1)
        frmWetYane.txt6(3).Text = DataTable(1755, TargetRec1)
        frmWetYane.txt7(3).Text = DataTable(1756, TargetRec1)
        frmWetYane.txt8(3).Text = DataTable(1757, TargetRec1)

        ' Suffix 4 feeds form row 3.
        If YSWDOTIndex4(TargetRec1) = "" Then YSWDOTIndex4(TargetRec1) = -1
        frmWetYane.cboHeijituStart(3).SelectedIndex = YSWDOTIndex4(TargetRec1)
        If YSWDCTIndex4(TargetRec1) = "" Then YSWDCTIndex4(TargetRec1) = -1
        frmWetYane.cboHeijituEnd(3).SelectedIndex = YSWDCTIndex4(TargetRec1)
        If YSWEOTIndex4(TargetRec1) = "" Then YSWEOTIndex4(TargetRec1) = -1
        frmWetYane.cboSyumatuStart(3).SelectedIndex = YSWEOTIndex4(TargetRec1)
        If YSWECTIndex4(TargetRec1) = "" Then YSWECTIndex4(TargetRec1) = -1
        frmWetYane.cboSyumatuEnd(3).SelectedIndex = YSWECTIndex4(TargetRec1)

        ' Form row 4 spans 1706 + 56 = 1762 through 1771. Its wall choice is at 1764 and its shade
        ' choice at 1765.
        frmWetYane.txt1(4).Text = DataTable(1762, TargetRec1)
        frmWetYane.txt2(4).Text = DataTable(1763, TargetRec1)
        frmWetYane.cboHekitai(4).SelectedIndex = DataTable(1764, TargetRec1)
        frmWetYane.cboKage(4).SelectedIndex = DataTable(1765, TargetRec1)
        frmWetYane.txt3(4).Text = DataTable(1766, TargetRec1)
        frmWetYane.txt4(4).Text = DataTable(1767, TargetRec1)
        frmWetYane.txt5(4).Text = DataTable(1768, TargetRec1)
        frmWetYane.txt6(4).Text = DataTable(1769, TargetRec1)
        frmWetYane.txt7(4).Text = DataTable(1770, TargetRec1)
        frmWetYane.txt8(4).Text = DataTable(1771, TargetRec1)

        ' Suffix 5 feeds form row 4. A blank still becomes -1 both in the array and on screen.
        If YSWDOTIndex5(TargetRec1) = "" Then YSWDOTIndex5(TargetRec1) = -1
        frmWetYane.cboHeijituStart(4).SelectedIndex = YSWDOTIndex5(TargetRec1)
        If YSWDCTIndex5(TargetRec1) = "" Then YSWDCTIndex5(TargetRec1) = -1
        frmWetYane.cboHeijituEnd(4).SelectedIndex = YSWDCTIndex5(TargetRec1)
        If YSWEOTIndex5(TargetRec1) = "" Then YSWEOTIndex5(TargetRec1) = -1
        frmWetYane.cboSyumatuStart(4).SelectedIndex = YSWEOTIndex5(TargetRec1)
        If YSWECTIndex5(TargetRec1) = "" Then YSWECTIndex5(TargetRec1) = -1
        frmWetYane.cboSyumatuEnd(4).SelectedIndex = YSWECTIndex5(TargetRec1)

        ' Form row 5 spans 1706 + 70 = 1776 through 1785.
        frmWetYane.txt1(5).Text = DataTable(1776, TargetRec1)
        frmWetYane.txt2(5).Text = DataTable(1777, TargetRec1)
        frmWetYane.cboHekitai(5).SelectedIndex = DataTable(1778, TargetRec1)
        frmWetYane.cboKage(5).SelectedIndex = DataTable(1779, TargetRec1)
        frmWetYane.txt3(5).Text = DataTable(1780, TargetRec1)
        frmWetYane.txt4(5).Text = DataTable(1781, TargetRec1)
        frmWetYane.txt5(5).Text = DataTable(1782, TargetRec1)
        frmWetYane.txt6(5).Text = DataTable(1783, TargetRec1)
        frmWetYane.txt7(5).Text = DataTable(1784, TargetRec1)
        frmWetYane.txt8(5).Text = DataTable(1785, TargetRec1)

        ' Suffix 6 feeds form row 5.
        If YSWDOTIndex6(TargetRec1) = "" Then YSWDOTIndex6(TargetRec1) = -1
        frmWetYane.cboHeijituStart(5).SelectedIndex = YSWDOTIndex6(TargetRec1)
        If YSWDCTIndex6(TargetRec1) = "" Then YSWDCTIndex6(TargetRec1) = -1
        frmWetYane.cboHeijituEnd(5).SelectedIndex = YSWDCTIndex6(TargetRec1)
        If YSWEOTIndex6(TargetRec1) = "" Then YSWEOTIndex6(TargetRec1) = -1
        frmWetYane.cboSyumatuStart(5).SelectedIndex = YSWEOTIndex6(TargetRec1)
        If YSWECTIndex6(TargetRec1) = "" Then YSWECTIndex6(TargetRec1) = -1
        frmWetYane.cboSyumatuEnd(5).SelectedIndex = YSWECTIndex6(TargetRec1)

        ' Form row 6 spans 1706 + 84 = 1790 through 1799. That puts its skipped offsets at 1800 to
        ' 1803.
        frmWetYane.txt1(6).Text = DataTable(1790, TargetRec1)
        frmWetYane.txt2(6).Text = DataTable(1791, TargetRec1)
        frmWetYane.cboHekitai(6).SelectedIndex = DataTable(1792, TargetRec1)
        frmWetYane.cboKage(6).SelectedIndex = DataTable(1793, TargetRec1)
        frmWetYane.txt3(6).Text = DataTable(1794, TargetRec1)
        frmWetYane.txt4(6).Text = DataTable(1795, TargetRec1)
        frmWetYane.txt5(6).Text = DataTable(1796, TargetRec1)
        frmWetYane.txt6(6).Text = DataTable(1797, TargetRec1)
        frmWetYane.txt7(6).Text = DataTable(1798, TargetRec1)
        frmWetYane.txt8(6).Text = DataTable(1799, TargetRec1)

        ' Suffix 7 feeds form row 6.
        If YSWDOTIndex7(TargetRec1) = "" Then YSWDOTIndex7(TargetRec1) = -1
        frmWetYane.cboHeijituStart(6).SelectedIndex = YSWDOTIndex7(TargetRec1)
        If YSWDCTIndex7(TargetRec1) = "" Then YSWDCTIndex7(TargetRec1) = -1
        frmWetYane.cboHeijituEnd(6).SelectedIndex = YSWDCTIndex7(TargetRec1)
        If YSWEOTIndex7(TargetRec1) = "" Then YSWEOTIndex7(TargetRec1) = -1
        frmWetYane.cboSyumatuStart(6).SelectedIndex = YSWEOTIndex7(TargetRec1)
        If YSWECTIndex7(TargetRec1) = "" Then YSWECTIndex7(TargetRec1) = -1
        frmWetYane.cboSyumatuEnd(6).SelectedIndex = YSWECTIndex7(TargetRec1)

        ' Form row 7 spans 1706 + 98 = 1804 through 1813.
        frmWetYane.txt1(7).Text = DataTable(1804, TargetRec1)
        frmWetYane.txt2(7).Text = DataTable(1805, TargetRec1)
        frmWetYane.cboHekitai(7).SelectedIndex = DataTable(1806, TargetRec1)
        frmWetYane.cboKage(7).SelectedIndex = DataTable(1807, TargetRec1)
        frmWetYane.txt3(7).Text = DataTable(1808, TargetRec1)
        frmWetYane.txt4(7).Text = DataTable(1809, TargetRec1)
        frmWetYane.txt5(7).Text = DataTable(1810, TargetRec1)
        frmWetYane.txt6(7).Text = DataTable(1811, TargetRec1)
        frmWetYane.txt7(7).Text = DataTable(1812, TargetRec1)
        frmWetYane.txt8(7).Text = DataTable(1813, TargetRec1)

        ' Suffix 8 feeds form row 7.
        If YSWDOTIndex8(TargetRec1) = "" Then YSWDOTIndex8(TargetRec1) = -1
        frmWetYane.cboHeijituStart(7).SelectedIndex = YSWDOTIndex8(TargetRec1)
        If YSWDCTIndex8(TargetRec1) = "" Then YSWDCTIndex8(TargetRec1) = -1
        frmWetYane.cboHeijituEnd(7).SelectedIndex = YSWDCTIndex8(TargetRec1)
        If YSWEOTIndex8(TargetRec1) = "" Then YSWEOTIndex8(TargetRec1) = -1
        frmWetYane.cboSyumatuStart(7).SelectedIndex = YSWEOTIndex8(TargetRec1)
        If YSWECTIndex8(TargetRec1) = "" Then YSWECTIndex8(TargetRec1) = -1
        frmWetYane.cboSyumatuEnd(7).SelectedIndex = YSWECTIndex8(TargetRec1)

        ' Form row 8 spans 1706 + 112 = 1818 through 1827.
        frmWetYane.txt1(8).Text = DataTable(1818, TargetRec1)
        frmWetYane.txt2(8).Text = DataTable(1819, TargetRec1)
        frmWetYane.cboHekitai(8).SelectedIndex = DataTable(1820, TargetRec1)
        frmWetYane.cboKage(8).SelectedIndex = DataTable(1821, TargetRec1)
        frmWetYane.txt3(8).Text = DataTable(1822, TargetRec1)
        frmWetYane.txt4(8).Text = DataTable(1823, TargetRec1)
        frmWetYane.txt5(8).Text = DataTable(1824, TargetRec1)
        frmWetYane.txt6(8).Text = DataTable(1825, TargetRec1)
        frmWetYane.txt7(8).Text = DataTable(1826, TargetRec1)
        frmWetYane.txt8(8).Text = DataTable(1827, TargetRec1)

        ' Suffix 9 feeds form row 8.
        If YSWDOTIndex9(TargetRec1) = "" Then YSWDOTIndex9(TargetRec1) = -1
        frmWetYane.cboHeijituStart(8).SelectedIndex = YSWDOTIndex9(TargetRec1)
        If YSWDCTIndex9(TargetRec1) = "" Then YSWDCTIndex9(TargetRec1) = -1
        frmWetYane.cboHeijituEnd(8).SelectedIndex = YSWDCTIndex9(TargetRec1)
        If YSWEOTIndex9(TargetRec1) = "" Then YSWEOTIndex9(TargetRec1) = -1
        frmWetYane.cboSyumatuStart(8).SelectedIndex = YSWEOTIndex9(TargetRec1)
        If YSWECTIndex9(TargetRec1) = "" Then YSWECTIndex9(TargetRec1) = -1
        frmWetYane.cboSyumatuEnd(8).SelectedIndex = YSWECTIndex9(TargetRec1)


        ' Form row 9 spans 1706 + 126 = 1832 through 1841.
        frmWetYane.txt1(9).Text = DataTable(1832, TargetRec1)
        frmWetYane.txt2(9).Text = DataTable(1833, TargetRec1)
        frmWetYane.cboHekitai(9).SelectedIndex = DataTable(1834, TargetRec1)
        frmWetYane.cboKage(9).SelectedIndex = DataTable(1835, TargetRec1)
        frmWetYane.txt3(9).Text = DataTable(1836, TargetRec1)
        frmWetYane.txt4(9).Text = DataTable(1837, TargetRec1)
        frmWetYane.txt5(9).Text = DataTable(1838, TargetRec1)
        frmWetYane.txt6(9).Text = DataTable(1839, TargetRec1)
        frmWetYane.txt7(9).Text = DataTable(1840, TargetRec1)
        frmWetYane.txt8(9).Text = DataTable(1841, TargetRec1)

        ' Suffix 10 feeds form row 9. The suffix is spelled out in each array name, so it cannot
        ' be computed from the row index the way the DataTable column can.
        If YSWDOTIndex10(TargetRec1) = "" Then YSWDOTIndex10(TargetRec1) = -1
        frmWetYane.cboHeijituStart(9).SelectedIndex = YSWDOTIndex10(TargetRec1)
        If YSWDCTIndex10(TargetRec1) = "" Then YSWDCTIndex10(TargetRec1) = -1
        frmWetYane.cboHeijituEnd(9).SelectedIndex = YSWDCTIndex10(TargetRec1)
        If YSWEOTIndex10(TargetRec1) = "" Then YSWEOTIndex10(TargetRec1) = -1
        frmWetYane.cboSyumatuStart(9).SelectedIndex = YSWEOTIndex10(TargetRec1)
        If YSWECTIndex10(TargetRec1) = "" Then YSWECTIndex10(TargetRec1) = -1
        frmWetYane.cboSyumatuEnd(9).SelectedIndex = YSWECTIndex10(TargetRec1)


        ' Form row 10 spans 1706 + 140 = 1846 through 1855.
        frmWetYane.txt1(10).Text = DataTable(1846, TargetRec1)
        frmWetYane.txt2(10).Text = DataTable(1847, TargetRec1)
        frmWetYane.cboHekitai(10).SelectedIndex = DataTable(1848, TargetRec1)
        frmWetYane.cboKage(10).SelectedIndex = DataTable(1849, TargetRec1)
        frmWetYane.txt3(10).Text = DataTable(1850, TargetRec1)
        frmWetYane.txt4(10).Text = DataTable(1851, TargetRec1)
        frmWetYane.txt5(10).Text = DataTable(1852, TargetRec1)
        frmWetYane.txt6(10).Text = DataTable(1853, TargetRec1)
        frmWetYane.txt7(10).Text = DataTable(1854, TargetRec1)
        frmWetYane.txt8(10).Text = DataTable(1855, TargetRec1)

        ' Suffix 11 feeds form row 10.
        If YSWDOTIndex11(TargetRec1) = "" Then YSWDOTIndex11(TargetRec1) = -1
        frmWetYane.cboHeijituStart(10).SelectedIndex = YSWDOTIndex11(TargetRec1)
        If YSWDCTIndex11(TargetRec1) = "" Then YSWDCTIndex11(TargetRec1) = -1
        frmWetYane.cboHeijituEnd(10).SelectedIndex = YSWDCTIndex11(TargetRec1)
        If YSWEOTIndex11(TargetRec1) = "" Then YSWEOTIndex11(TargetRec1) = -1
        frmWetYane.cboSyumatuStart(10).SelectedIndex = YSWEOTIndex11(TargetRec1)
        If YSWECTIndex11(TargetRec1) = "" Then YSWECTIndex11(TargetRec1) = -1
        frmWetYane.cboSyumatuEnd(10).SelectedIndex = YSWECTIndex11(TargetRec1)


        ' The last block spans 1860 to 1869. Its times come from the suffix-12 arrays, and the
        ' count column follows it directly.
        frmWetYane.txt1(11).Text = DataTable(1860, TargetRec1)
        ' Offset 1 of the last block is column 1861. Its unread offsets 10 to 13 are 1870 to 1873,
        ' between this block and the count column.
        frmWetYane.txt2(11).Text = DataTable(1861, TargetRec1)
        ' A range failure here or on the next line leaves the last row's text, its four times and
        ' the row count showing their previous values.
        frmWetYane.cboHekitai(11).SelectedIndex = DataTable(1862, TargetRec1)
        frmWetYane.cboKage(11).SelectedIndex = DataTable(1863, TargetRec1)
        frmWetYane.txt3(11).Text = DataTable(1864, TargetRec1)
        frmWetYane.txt4(11).Text = DataTable(1865, TargetRec1)
        frmWetYane.txt5(11).Text = DataTable(1866, TargetRec1)
        frmWetYane.txt6(11).Text = DataTable(1867, TargetRec1)
        frmWetYane.txt7(11).Text = DataTable(1868, TargetRec1)
        frmWetYane.txt8(11).Text = DataTable(1869, TargetRec1)

        ' Suffix 12 feeds form row 11 and is the highest suffix used. Each control array on
        ' frmWetYane needs elements at indices 0 to 11 for this method to finish.
        If YSWDOTIndex12(TargetRec1) = "" Then YSWDOTIndex12(TargetRec1) = -1
        frmWetYane.cboHeijituStart(11).SelectedIndex = YSWDOTIndex12(TargetRec1)
        If YSWDCTIndex12(TargetRec1) = "" Then YSWDCTIndex12(TargetRec1) = -1
        frmWetYane.cboHeijituEnd(11).SelectedIndex = YSWDCTIndex12(TargetRec1)
        If YSWEOTIndex12(TargetRec1) = "" Then YSWEOTIndex12(TargetRec1) = -1
        frmWetYane.cboSyumatuStart(11).SelectedIndex = YSWEOTIndex12(TargetRec1)
        If YSWECTIndex12(TargetRec1) = "" Then YSWECTIndex12(TargetRec1) = -1
        ' This is the last time selection set. Every time array for TargetRec1, suffixes 1 to 12,
        ' now holds either its stored value or -1, never a blank.
        frmWetYane.cboSyumatuEnd(11).SelectedIndex = YSWECTIndex12(TargetRec1)

        ' The row count sits in the column just past the twelfth block: 1706 + 14 * 12 = 1874. It
        ' is set only after all twelve rows have been filled.
        frmWetYane.txtkazu.Text = DataTable(1874, TargetRec1)

    End Sub
End Class
