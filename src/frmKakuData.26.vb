Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmKakuData
	Inherits System.Windows.Forms.Form
	
	'*********************************************************************************
	'Ｗｅｔテント展開実績取得
	'*********************************************************************************
	Public Sub GetWetTentData()
		'Ｗｅｔテント展開実績１

		frmWetTent.txt1(0).Text = DataTable(1537, TargetRec1)
		' Each row reads its own block of fourteen DataTable slots, starting at 1537 + 14 × row
		' index, and only the first ten slots are used. For example, row 1 (index 0) spans 1537 to
		' 1546. The quantity slot 1705 equals 1537 + 14 × 12, the first slot after the twelfth
		' block. Every read uses the same TargetRec1, so all controls show one record.
		frmWetTent.txt2(0).Text = DataTable(1538, TargetRec1)
		' The shade value gets no empty check, unlike the time slots below. With Option Strict Off
		' it is converted to an integer on assignment. The stored value must therefore be a number
		' from -1 to the last item index of cboKage, or the assignment throws.
		frmWetTent.cboKage(0).SelectedIndex = DataTable(1539, TargetRec1)
		' txt3 to txt9 take offsets 3 to 9, so the shade slot at offset 2 sits between txt2 and
		' txt3. Moving a control without moving its offset shifts every field after it.
		frmWetTent.txt3(0).Text = DataTable(1540, TargetRec1)
		' Each Text assignment takes the slot's value as it stands. Under Option Strict Off, a
		' non-string value is turned into its string form, and no formatting or check is applied
		' here.
		frmWetTent.txt4(0).Text = DataTable(1541, TargetRec1)
		frmWetTent.txt5(0).Text = DataTable(1542, TargetRec1)
		frmWetTent.txt6(0).Text = DataTable(1543, TargetRec1)
		frmWetTent.txt7(0).Text = DataTable(1544, TargetRec1)
		frmWetTent.txt8(0).Text = DataTable(1545, TargetRec1)
		' Offset 9 is the last one read for row 1, at 1537 + 9 = 1546. Slots 1547 to 1550 are not
		' touched by this method, and row 2 begins at 1551.
		frmWetTent.txt9(0).Text = DataTable(1546, TargetRec1)

		' A time slot that was never set is stored as an empty string. It is replaced by -1 before
		' the assignment below because converting "" to an integer throws, while SelectedIndex =
		' -1 shows no selection. The -1 is written back into the array, so later readers of this
		' record see -1 instead of "".
		If TSWDOTIndex1(TargetRec1) = "" Then
			' Once the slot holds -1, the empty check is false on any later call for the same
			' record. The replacement therefore runs at most once per record and array.
			TSWDOTIndex1(TargetRec1) = -1
		End If
		' A non-empty value must lie between -1 and the item count minus one, or SelectedIndex
		' throws ArgumentOutOfRangeException.
		frmWetTent.cboHeijituStart(0).SelectedIndex = TSWDOTIndex1(TargetRec1)
		' Each of the four time values has its own check. An empty TSWDCTIndex1 slot becomes -1
		' even when TSWDOTIndex1 holds a value, so the two combo boxes can show different states.
		If TSWDCTIndex1(TargetRec1) = "" Then
			TSWDCTIndex1(TargetRec1) = -1
		End If
		' Setting SelectedIndex raises the combo box's SelectedIndexChanged event when the index
		' actually changes. Any handler on frmWetTent therefore runs in the middle of this load,
		' while later rows still show their previous contents.
		frmWetTent.cboHeijituEnd(0).SelectedIndex = TSWDCTIndex1(TargetRec1)
		' Row 1 draws its four time values from four arrays with suffix 1: TSWDOTIndex1,
		' TSWDCTIndex1, TSWEOTIndex1 and TSWECTIndex1, all read at TargetRec1.
		If TSWEOTIndex1(TargetRec1) = "" Then
			TSWEOTIndex1(TargetRec1) = -1
		End If
		frmWetTent.cboSyumatuStart(0).SelectedIndex = TSWEOTIndex1(TargetRec1)
		If TSWECTIndex1(TargetRec1) = "" Then
			TSWECTIndex1(TargetRec1) = -1
		End If
		' The array suffix runs one ahead of the control index. Suffix 1 feeds control index 0,
		' and so on up to suffix 12 feeding index 11.
		frmWetTent.cboSyumatuEnd(0).SelectedIndex = TSWECTIndex1(TargetRec1)

		'Ｗｅｔテント展開実績２
		frmWetTent.txt1(1).Text = DataTable(1551, TargetRec1)
		' Row 2 starts at 1551 = 1537 + 14, and control index 1 is row 2. Each later row moves
		' fourteen slots further on.
		frmWetTent.txt2(1).Text = DataTable(1552, TargetRec1)
		' Row 2's shade is at 1551 + 2 = 1553. As in row 1, a value outside the combo box's range
		' throws here. Nothing in this method catches the exception, so the remaining rows and
		' txtKazu are not updated.
		frmWetTent.cboKage(1).SelectedIndex = DataTable(1553, TargetRec1)
		frmWetTent.txt3(1).Text = DataTable(1554, TargetRec1)
		frmWetTent.txt4(1).Text = DataTable(1555, TargetRec1)
		frmWetTent.txt5(1).Text = DataTable(1556, TargetRec1)
		frmWetTent.txt6(1).Text = DataTable(1557, TargetRec1)
		frmWetTent.txt7(1).Text = DataTable(1558, TargetRec1)
		frmWetTent.txt8(1).Text = DataTable(1559, TargetRec1)
		' Row 2's last read slot is 1551 + 9 = 1560. Slots 1561 to 1564 go unread, and row 3
		' begins at 1565.
		frmWetTent.txt9(1).Text = DataTable(1560, TargetRec1)

		' The time slots do not come from DataTable. They come from a separate set of arrays for
		' each row, so row n uses the arrays ending in n, indexed by the same TargetRec1.
		If TSWDOTIndex2(TargetRec1) = "" Then
			TSWDOTIndex2(TargetRec1) = -1
		End If
		' The check must come before the assignment. If the two were swapped, an empty string
		' would reach SelectedIndex and throw before the -1 is stored.
		frmWetTent.cboHeijituStart(1).SelectedIndex = TSWDOTIndex2(TargetRec1)
		If TSWDCTIndex2(TargetRec1) = "" Then
			TSWDCTIndex2(TargetRec1) = -1
		End If
		frmWetTent.cboHeijituEnd(1).SelectedIndex = TSWDCTIndex2(TargetRec1)
		If TSWEOTIndex2(TargetRec1) = "" Then
			TSWEOTIndex2(TargetRec1) = -1
		End If
		frmWetTent.cboSyumatuStart(1).SelectedIndex = TSWEOTIndex2(TargetRec1)
		If TSWECTIndex2(TargetRec1) = "" Then
			TSWECTIndex2(TargetRec1) = -1
		End If
		frmWetTent.cboSyumatuEnd(1).SelectedIndex = TSWECTIndex2(TargetRec1)

		'Ｗｅｔテント展開実績３
		frmWetTent.txt1(2).Text = DataTable(1565, TargetRec1)
		' Row 3's block starts at 1537 + 14 × 2 = 1565, so this second field is read from 1566.
		frmWetTent.txt2(2).Text = DataTable(1566, TargetRec1)
		' The shade for row 3 is at 1565 + 2 = 1567, the same offset 2 used in every block.
		frmWetTent.cboKage(2).SelectedIndex = DataTable(1567, TargetRec1)
		frmWetTent.txt3(2).Text = DataTable(1568, TargetRec1)
		frmWetTent.txt4(2).Text = DataTable(1569, TargetRec1)
		frmWetTent.txt5(2).Text = DataTable(1570, TargetRec1)
		frmWetTent.txt6(2).Text = DataTable(1571, TargetRec1)
		frmWetTent.txt7(2).Text = DataTable(1572, TargetRec1)
		frmWetTent.txt8(2).Text = DataTable(1573, TargetRec1)
		frmWetTent.txt9(2).Text = DataTable(1574, TargetRec1)

		' Row 3's time values come from the arrays with suffix 3 and go into control index 2.
		If TSWDOTIndex3(TargetRec1) = "" Then
			TSWDOTIndex3(TargetRec1) = -1
		End If
		frmWetTent.cboHeijituStart(2).SelectedIndex = TSWDOTIndex3(TargetRec1)
		If TSWDCTIndex3(TargetRec1) = "" Then
			TSWDCTIndex3(TargetRec1) = -1
		End If
		frmWetTent.cboHeijituEnd(2).SelectedIndex = TSWDCTIndex3(TargetRec1)
		If TSWEOTIndex3(TargetRec1) = "" Then
			TSWEOTIndex3(TargetRec1) = -1
		End If
		frmWetTent.cboSyumatuStart(2).SelectedIndex = TSWEOTIndex3(TargetRec1)
		If TSWECTIndex3(TargetRec1) = "" Then
			TSWECTIndex3(TargetRec1) = -1
		End If
		frmWetTent.cboSyumatuEnd(2).SelectedIndex = TSWECTIndex3(TargetRec1)

		'Ｗｅｔテント展開実績４
		frmWetTent.txt1(3).Text = DataTable(1579, TargetRec1)
		' Row 4 starts at 1537 + 14 × 3 = 1579. Its fields run from 1579 to 1588, and 1589 to 1592
		' are skipped.
		frmWetTent.txt2(3).Text = DataTable(1580, TargetRec1)
		frmWetTent.cboKage(3).SelectedIndex = DataTable(1581, TargetRec1)
		frmWetTent.txt3(3).Text = DataTable(1582, TargetRec1)
		frmWetTent.txt4(3).Text = DataTable(1583, TargetRec1)
		frmWetTent.txt5(3).Text = DataTable(1584, TargetRec1)
		frmWetTent.txt6(3).Text = DataTable(1585, TargetRec1)
		frmWetTent.txt7(3).Text = DataTable(1586, TargetRec1)
		frmWetTent.txt8(3).Text = DataTable(1587, TargetRec1)
		frmWetTent.txt9(3).Text = DataTable(1588, TargetRec1)

		If TSWDOTIndex4(TargetRec1) = "" Then
			TSWDOTIndex4(TargetRec1) = -1
		End If
		' The four time combo boxes of row 4 read TSWDOTIndex4 and its sibling arrays, not
		' DataTable. Changing slots 1579 to 1592 never affects what these four boxes show.
		frmWetTent.cboHeijituStart(3).SelectedIndex = TSWDOTIndex4(TargetRec1)
		If TSWDCTIndex4(TargetRec1) = "" Then
			TSWDCTIndex4(TargetRec1) = -1
		End If
		frmWetTent.cboHeijituEnd(3).SelectedIndex = TSWDCTIndex4(TargetRec1)
		If TSWEOTIndex4(TargetRec1) = "" Then
			TSWEOTIndex4(TargetRec1) = -1
		End If
		frmWetTent.cboSyumatuStart(3).SelectedIndex = TSWEOTIndex4(TargetRec1)
		If TSWECTIndex4(TargetRec1) = "" Then
			TSWECTIndex4(TargetRec1) = -1
		End If
		frmWetTent.cboSyumatuEnd(3).SelectedIndex = TSWECTIndex4(TargetRec1)

		'Ｗｅｔテント展開実績５
		frmWetTent.txt1(4).Text = DataTable(1593, TargetRec1)
		' Row 5 starts at 1537 + 14 × 4 = 1593, which places its shade at 1595 and its last field
		' at 1602.
		frmWetTent.txt2(4).Text = DataTable(1594, TargetRec1)
		frmWetTent.cboKage(4).SelectedIndex = DataTable(1595, TargetRec1)
		frmWetTent.txt3(4).Text = DataTable(1596, TargetRec1)
		frmWetTent.txt4(4).Text = DataTable(1597, TargetRec1)
		frmWetTent.txt5(4).Text = DataTable(1598, TargetRec1)
		frmWetTent.txt6(4).Text = DataTable(1599, TargetRec1)
		frmWetTent.txt7(4).Text = DataTable(1600, TargetRec1)
		frmWetTent.txt8(4).Text = DataTable(1601, TargetRec1)
		frmWetTent.txt9(4).Text = DataTable(1602, TargetRec1)

		If TSWDOTIndex5(TargetRec1) = "" Then
			TSWDOTIndex5(TargetRec1) = -1
		End If
		frmWetTent.cboHeijituStart(4).SelectedIndex = TSWDOTIndex5(TargetRec1)
		If TSWDCTIndex5(TargetRec1) = "" Then
			TSWDCTIndex5(TargetRec1) = -1
		End If
		frmWetTent.cboHeijituEnd(4).SelectedIndex = TSWDCTIndex5(TargetRec1)
		If TSWEOTIndex5(TargetRec1) = "" Then
			TSWEOTIndex5(TargetRec1) = -1
		End If
		frmWetTent.cboSyumatuStart(4).SelectedIndex = TSWEOTIndex5(TargetRec1)
		If TSWECTIndex5(TargetRec1) = "" Then
			TSWECTIndex5(TargetRec1) = -1
		End If
		frmWetTent.cboSyumatuEnd(4).SelectedIndex = TSWECTIndex5(TargetRec1)

		'Ｗｅｔテント展開実績６
		frmWetTent.txt1(5).Text = DataTable(1607, TargetRec1)
		' Row 6 starts at 1537 + 14 × 5 = 1607 and ends at 1616.
		frmWetTent.txt2(5).Text = DataTable(1608, TargetRec1)
		frmWetTent.cboKage(5).SelectedIndex = DataTable(1609, TargetRec1)
		frmWetTent.txt3(5).Text = DataTable(1610, TargetRec1)
		frmWetTent.txt4(5).Text = DataTable(1611, TargetRec1)
		frmWetTent.txt5(5).Text = DataTable(1612, TargetRec1)
		frmWetTent.txt6(5).Text = DataTable(1613, TargetRec1)
		frmWetTent.txt7(5).Text = DataTable(1614, TargetRec1)
		frmWetTent.txt8(5).Text = DataTable(1615, TargetRec1)
		frmWetTent.txt9(5).Text = DataTable(1616, TargetRec1)

		' Each row's four guards touch only that row's arrays at TargetRec1. Other records in the
		' same arrays stay as they are until they are loaded themselves.
		If TSWDOTIndex6(TargetRec1) = "" Then
			TSWDOTIndex6(TargetRec1) = -1
		End If
		frmWetTent.cboHeijituStart(5).SelectedIndex = TSWDOTIndex6(TargetRec1)
		If TSWDCTIndex6(TargetRec1) = "" Then
			TSWDCTIndex6(TargetRec1) = -1
		End If
		frmWetTent.cboHeijituEnd(5).SelectedIndex = TSWDCTIndex6(TargetRec1)
		If TSWEOTIndex6(TargetRec1) = "" Then
			TSWEOTIndex6(TargetRec1) = -1
		End If
		frmWetTent.cboSyumatuStart(5).SelectedIndex = TSWEOTIndex6(TargetRec1)
		If TSWECTIndex6(TargetRec1) = "" Then
			TSWECTIndex6(TargetRec1) = -1
		End If
		frmWetTent.cboSyumatuEnd(5).SelectedIndex = TSWECTIndex6(TargetRec1)

		'Ｗｅｔテント展開実績７
		frmWetTent.txt1(6).Text = DataTable(1621, TargetRec1)
		' Row 7 starts at 1537 + 14 × 6 = 1621 and ends at 1630.
		frmWetTent.txt2(6).Text = DataTable(1622, TargetRec1)
		frmWetTent.cboKage(6).SelectedIndex = DataTable(1623, TargetRec1)
		frmWetTent.txt3(6).Text = DataTable(1624, TargetRec1)
		frmWetTent.txt4(6).Text = DataTable(1625, TargetRec1)
		frmWetTent.txt5(6).Text = DataTable(1626, TargetRec1)
		frmWetTent.txt6(6).Text = DataTable(1627, TargetRec1)
		frmWetTent.txt7(6).Text = DataTable(1628, TargetRec1)
		frmWetTent.txt8(6).Text = DataTable(1629, TargetRec1)
		frmWetTent.txt9(6).Text = DataTable(1630, TargetRec1)

		If TSWDOTIndex7(TargetRec1) = "" Then
			TSWDOTIndex7(TargetRec1) = -1
		End If
		frmWetTent.cboHeijituStart(6).SelectedIndex = TSWDOTIndex7(TargetRec1)
		If TSWDCTIndex7(TargetRec1) = "" Then
			TSWDCTIndex7(TargetRec1) = -1
		End If
		frmWetTent.cboHeijituEnd(6).SelectedIndex = TSWDCTIndex7(TargetRec1)
		If TSWEOTIndex7(TargetRec1) = "" Then
			TSWEOTIndex7(TargetRec1) = -1
		End If
		frmWetTent.cboSyumatuStart(6).SelectedIndex = TSWEOTIndex7(TargetRec1)
		If TSWECTIndex7(TargetRec1) = "" Then
			TSWECTIndex7(TargetRec1) = -1
		End If
		frmWetTent.cboSyumatuEnd(6).SelectedIndex = TSWECTIndex7(TargetRec1)

		'Ｗｅｔテント展開実績８
		frmWetTent.txt1(7).Text = DataTable(1635, TargetRec1)
		' Row 8 starts at 1537 + 14 × 7 = 1635 and ends at 1644.
		frmWetTent.txt2(7).Text = DataTable(1636, TargetRec1)
		frmWetTent.cboKage(7).SelectedIndex = DataTable(1637, TargetRec1)
		frmWetTent.txt3(7).Text = DataTable(1638, TargetRec1)
		frmWetTent.txt4(7).Text = DataTable(1639, TargetRec1)
		frmWetTent.txt5(7).Text = DataTable(1640, TargetRec1)
		frmWetTent.txt6(7).Text = DataTable(1641, TargetRec1)
		frmWetTent.txt7(7).Text = DataTable(1642, TargetRec1)
		frmWetTent.txt8(7).Text = DataTable(1643, TargetRec1)
		frmWetTent.txt9(7).Text = DataTable(1644, TargetRec1)

		If TSWDOTIndex8(TargetRec1) = "" Then
			TSWDOTIndex8(TargetRec1) = -1
		End If
		frmWetTent.cboHeijituStart(7).SelectedIndex = TSWDOTIndex8(TargetRec1)
		If TSWDCTIndex8(TargetRec1) = "" Then
			TSWDCTIndex8(TargetRec1) = -1
		End If
		frmWetTent.cboHeijituEnd(7).SelectedIndex = TSWDCTIndex8(TargetRec1)
		If TSWEOTIndex8(TargetRec1) = "" Then
			TSWEOTIndex8(TargetRec1) = -1
		End If
		frmWetTent.cboSyumatuStart(7).SelectedIndex = TSWEOTIndex8(TargetRec1)
		If TSWECTIndex8(TargetRec1) = "" Then
			TSWECTIndex8(TargetRec1) = -1
		End If
		frmWetTent.cboSyumatuEnd(7).SelectedIndex = TSWECTIndex8(TargetRec1)

		'Ｗｅｔテント展開実績９
		frmWetTent.txt1(8).Text = DataTable(1649, TargetRec1)
		' Row 9 starts at 1537 + 14 × 8 = 1649 and ends at 1658.
		frmWetTent.txt2(8).Text = DataTable(1650, TargetRec1)
		frmWetTent.cboKage(8).SelectedIndex = DataTable(1651, TargetRec1)
		frmWetTent.txt3(8).Text = DataTable(1652, TargetRec1)
		frmWetTent.txt4(8).Text = DataTable(1653, TargetRec1)
		frmWetTent.txt5(8).Text = DataTable(1654, TargetRec1)
		frmWetTent.txt6(8).Text = DataTable(1655, TargetRec1)
		frmWetTent.txt7(8).Text = DataTable(1656, TargetRec1)
		frmWetTent.txt8(8).Text = DataTable(1657, TargetRec1)
		frmWetTent.txt9(8).Text = DataTable(1658, TargetRec1)

		If TSWDOTIndex9(TargetRec1) = "" Then
			TSWDOTIndex9(TargetRec1) = -1
		End If
		frmWetTent.cboHeijituStart(8).SelectedIndex = TSWDOTIndex9(TargetRec1)
		If TSWDCTIndex9(TargetRec1) = "" Then
			TSWDCTIndex9(TargetRec1) = -1
		End If
		frmWetTent.cboHeijituEnd(8).SelectedIndex = TSWDCTIndex9(TargetRec1)
		If TSWEOTIndex9(TargetRec1) = "" Then
			TSWEOTIndex9(TargetRec1) = -1
		End If
		frmWetTent.cboSyumatuStart(8).SelectedIndex = TSWEOTIndex9(TargetRec1)
		If TSWECTIndex9(TargetRec1) = "" Then
			TSWECTIndex9(TargetRec1) = -1
		End If
		frmWetTent.cboSyumatuEnd(8).SelectedIndex = TSWECTIndex9(TargetRec1)

		'Ｗｅｔテント展開実績１０
		frmWetTent.txt1(9).Text = DataTable(1663, TargetRec1)
		' Row 10 starts at 1537 + 14 × 9 = 1663 and ends at 1672. Control index 9 pairs with array
		' suffix 10, following the same one-ahead rule.
		frmWetTent.txt2(9).Text = DataTable(1664, TargetRec1)
		frmWetTent.cboKage(9).SelectedIndex = DataTable(1665, TargetRec1)
		frmWetTent.txt3(9).Text = DataTable(1666, TargetRec1)
		frmWetTent.txt4(9).Text = DataTable(1667, TargetRec1)
		frmWetTent.txt5(9).Text = DataTable(1668, TargetRec1)
		frmWetTent.txt6(9).Text = DataTable(1669, TargetRec1)
		frmWetTent.txt7(9).Text = DataTable(1670, TargetRec1)
		frmWetTent.txt8(9).Text = DataTable(1671, TargetRec1)
		frmWetTent.txt9(9).Text = DataTable(1672, TargetRec1)

		If TSWDOTIndex10(TargetRec1) = "" Then
			TSWDOTIndex10(TargetRec1) = -1
		End If
		frmWetTent.cboHeijituStart(9).SelectedIndex = TSWDOTIndex10(TargetRec1)
		If TSWDCTIndex10(TargetRec1) = "" Then
			TSWDCTIndex10(TargetRec1) = -1
		End If
		frmWetTent.cboHeijituEnd(9).SelectedIndex = TSWDCTIndex10(TargetRec1)
		If TSWEOTIndex10(TargetRec1) = "" Then
			TSWEOTIndex10(TargetRec1) = -1
		End If
		frmWetTent.cboSyumatuStart(9).SelectedIndex = TSWEOTIndex10(TargetRec1)
		If TSWECTIndex10(TargetRec1) = "" Then
			TSWECTIndex10(TargetRec1) = -1
		End If
		frmWetTent.cboSyumatuEnd(9).SelectedIndex = TSWECTIndex10(TargetRec1)

		'Ｗｅｔテント展開実績１１
		frmWetTent.txt1(10).Text = DataTable(1677, TargetRec1)
		' Row 11 starts at 1537 + 14 × 10 = 1677 and ends at 1686.
		frmWetTent.txt2(10).Text = DataTable(1678, TargetRec1)
		frmWetTent.cboKage(10).SelectedIndex = DataTable(1679, TargetRec1)
		frmWetTent.txt3(10).Text = DataTable(1680, TargetRec1)
		frmWetTent.txt4(10).Text = DataTable(1681, TargetRec1)
		frmWetTent.txt5(10).Text = DataTable(1682, TargetRec1)
		frmWetTent.txt6(10).Text = DataTable(1683, TargetRec1)
		frmWetTent.txt7(10).Text = DataTable(1684, TargetRec1)
		frmWetTent.txt8(10).Text = DataTable(1685, TargetRec1)
		frmWetTent.txt9(10).Text = DataTable(1686, TargetRec1)

		If TSWDOTIndex11(TargetRec1) = "" Then
			TSWDOTIndex11(TargetRec1) = -1
		End If
		frmWetTent.cboHeijituStart(10).SelectedIndex = TSWDOTIndex11(TargetRec1)
		If TSWDCTIndex11(TargetRec1) = "" Then
			TSWDCTIndex11(TargetRec1) = -1
		End If
		frmWetTent.cboHeijituEnd(10).SelectedIndex = TSWDCTIndex11(TargetRec1)
		If TSWEOTIndex11(TargetRec1) = "" Then
			TSWEOTIndex11(TargetRec1) = -1
		End If
		frmWetTent.cboSyumatuStart(10).SelectedIndex = TSWEOTIndex11(TargetRec1)
		If TSWECTIndex11(TargetRec1) = "" Then
			TSWECTIndex11(TargetRec1) = -1
		End If
		frmWetTent.cboSyumatuEnd(10).SelectedIndex = TSWECTIndex11(TargetRec1)

		'Ｗｅｔテント展開実績１２
		frmWetTent.txt1(11).Text = DataTable(1691, TargetRec1)
		' Row 12 starts at 1691 = 1537 + 14 × 11 and ends at 1700. Slots 1701 to 1704 are skipped
		' before the quantity at 1705.
		frmWetTent.txt2(11).Text = DataTable(1692, TargetRec1)
		' Row 12's shade is at 1691 + 2 = 1693, the same offset 2 within the block.
		frmWetTent.cboKage(11).SelectedIndex = DataTable(1693, TargetRec1)
		frmWetTent.txt3(11).Text = DataTable(1694, TargetRec1)
		frmWetTent.txt4(11).Text = DataTable(1695, TargetRec1)
		frmWetTent.txt5(11).Text = DataTable(1696, TargetRec1)
		frmWetTent.txt6(11).Text = DataTable(1697, TargetRec1)
		frmWetTent.txt7(11).Text = DataTable(1698, TargetRec1)
		frmWetTent.txt8(11).Text = DataTable(1699, TargetRec1)
		' Slot 1700 is the last row slot read. A thirteenth row would start at 1537 + 14 × 12 =
		' 1705, which already holds the quantity, so adding a row means moving the quantity or the
		' blocks.
		frmWetTent.txt9(11).Text = DataTable(1700, TargetRec1)

		' As in the other rows, the -1 written here stays in TSWDOTIndex12 after this method
		' returns.
		If TSWDOTIndex12(TargetRec1) = "" Then
			TSWDOTIndex12(TargetRec1) = -1
		End If
		frmWetTent.cboHeijituStart(11).SelectedIndex = TSWDOTIndex12(TargetRec1)
		If TSWDCTIndex12(TargetRec1) = "" Then
			TSWDCTIndex12(TargetRec1) = -1
		End If
		frmWetTent.cboHeijituEnd(11).SelectedIndex = TSWDCTIndex12(TargetRec1)
		If TSWEOTIndex12(TargetRec1) = "" Then
			TSWEOTIndex12(TargetRec1) = -1
		End If
		frmWetTent.cboSyumatuStart(11).SelectedIndex = TSWEOTIndex12(TargetRec1)
		If TSWECTIndex12(TargetRec1) = "" Then
			TSWECTIndex12(TargetRec1) = -1
		End If
		' The quantity is read only after all twelve rows have loaded without a throw. Any
		' SelectedIndex assignment above that throws leaves txtKazu not updated.
		frmWetTent.cboSyumatuEnd(11).SelectedIndex = TSWECTIndex12(TargetRec1)

		'数量
		frmWetTent.txtKazu.Text = DataTable(1705, TargetRec1)
	End Sub
End Class
