Option Strict Off
Option Explicit On

Partial Module Module4
	
	''' <summary>
	''' Writes the design-check table to file number 1, which the caller must already have open for
	''' writing; if it is not open the first write fails. Output is the record count on its own
	''' line, then 141 comma-separated fields per record in the order KPSD(1, i) to KPSD(141, i).
	''' </summary>
	Sub HozonYKKIso1()
		
		' Short holds at most 32767, so Kmaxrec must stay within that range or the loop counter
		' overflows.
		Dim i As Short

		' The count goes first so that a reader knows how many records follow. It is written even
		' when the loop below writes no records.
		WriteLine(1, Kaikobu.Kmaxrec)

		' When Kmaxrec is Nothing, exactly one record (record 1) is written. This happens even
		' though the count line just written does not say 1.
		If IsNothing(Kaikobu.Kmaxrec) Then

			' The loop runs once only. It keeps i, so the body can stay identical to the one in
			' the Else branch.
			For i = 1 To 1


				' Each record spans 17 lines. Write adds a field followed by a comma, and
				' WriteLine adds the last field of a line and ends it. The groups are fields 1-2,
				' 3-4, 5-16, 17-22, 23-29, 30-43, 44-56, 57-70, 71-76, 77-83, 84-97, 98-99,
				' 100-106, 107-117, 118-124, 125-131 and 132-141. Moving a WriteLine changes the
				' line layout of every record after it.
				Write(1, Kaikobu.KPSD(1, i)) '設計確認
				WriteLine(1, Kaikobu.KPSD(2, i)) '設計確認

				Write(1, Kaikobu.KPSD(3, i)) '設計確認
				WriteLine(1, Kaikobu.KPSD(4, i)) '設計確認

				Write(1, Kaikobu.KPSD(5, i)) '設計確認

				' The blank line above does not end a line in the file. Fields 5 to 16 all go on
				' one line, 12 fields in total.
				Write(1, Kaikobu.KPSD(6, i)) '設計確認
				Write(1, Kaikobu.KPSD(7, i)) '設計確認
				Write(1, Kaikobu.KPSD(8, i)) '設計確認
				Write(1, Kaikobu.KPSD(9, i)) '設計確認
				Write(1, Kaikobu.KPSD(10, i)) '設計確認

				Write(1, Kaikobu.KPSD(11, i)) '設計確認
				Write(1, Kaikobu.KPSD(12, i)) '設計確認
				Write(1, Kaikobu.KPSD(13, i)) '設計確認
				Write(1, Kaikobu.KPSD(14, i)) '設計確認
				Write(1, Kaikobu.KPSD(15, i)) '設計確認
				WriteLine(1, Kaikobu.KPSD(16, i)) '設計確認

				Write(1, Kaikobu.KPSD(17, i)) '設計確認
				Write(1, Kaikobu.KPSD(18, i)) '設計確認
				Write(1, Kaikobu.KPSD(19, i)) '設計確認
				Write(1, Kaikobu.KPSD(20, i)) '設計確認
				Write(1, Kaikobu.KPSD(21, i)) '設計確認
				WriteLine(1, Kaikobu.KPSD(22, i)) '設計確認

				Write(1, Kaikobu.KPSD(23, i)) '設計確認
				Write(1, Kaikobu.KPSD(24, i)) '設計確認
				Write(1, Kaikobu.KPSD(25, i)) '設計確認
				Write(1, Kaikobu.KPSD(26, i)) '設計確認
				Write(1, Kaikobu.KPSD(27, i)) '設計確認
				Write(1, Kaikobu.KPSD(28, i)) '設計確認
				WriteLine(1, Kaikobu.KPSD(29, i)) '設計確認

				Write(1, Kaikobu.KPSD(30, i)) '設計確認
				Write(1, Kaikobu.KPSD(31, i)) '設計確認
				Write(1, Kaikobu.KPSD(32, i)) '設計確認
				Write(1, Kaikobu.KPSD(33, i)) '設計確認
				Write(1, Kaikobu.KPSD(34, i)) '設計確認
				Write(1, Kaikobu.KPSD(35, i)) '設計確認
				Write(1, Kaikobu.KPSD(36, i)) '設計確認
				Write(1, Kaikobu.KPSD(37, i)) '設計確認
				Write(1, Kaikobu.KPSD(38, i)) '設計確認
				Write(1, Kaikobu.KPSD(39, i)) '設計確認
				Write(1, Kaikobu.KPSD(40, i)) '設計確認
				Write(1, Kaikobu.KPSD(41, i)) '設計確認
				Write(1, Kaikobu.KPSD(42, i)) '設計確認
				WriteLine(1, Kaikobu.KPSD(43, i)) '設計確認

				Write(1, Kaikobu.KPSD(44, i)) '設計確認
				Write(1, Kaikobu.KPSD(45, i)) '設計確認
				Write(1, Kaikobu.KPSD(46, i)) '設計確認
				Write(1, Kaikobu.KPSD(47, i)) '設計確認
				Write(1, Kaikobu.KPSD(48, i)) '設計確認
				Write(1, Kaikobu.KPSD(49, i)) '設計確認
				Write(1, Kaikobu.KPSD(50, i)) '設計確認
				Write(1, Kaikobu.KPSD(51, i)) '設計確認
				Write(1, Kaikobu.KPSD(52, i)) '設計確認
				Write(1, Kaikobu.KPSD(53, i)) '設計確認
				Write(1, Kaikobu.KPSD(54, i)) '設計確認
				Write(1, Kaikobu.KPSD(55, i)) '設計確認
				WriteLine(1, Kaikobu.KPSD(56, i)) '設計確認

				Write(1, Kaikobu.KPSD(57, i)) '設計確認
				Write(1, Kaikobu.KPSD(58, i)) '設計確認
				Write(1, Kaikobu.KPSD(59, i)) '設計確認
				Write(1, Kaikobu.KPSD(60, i)) '設計確認
				Write(1, Kaikobu.KPSD(61, i)) '設計確認
				Write(1, Kaikobu.KPSD(62, i)) '設計確認
				Write(1, Kaikobu.KPSD(63, i)) '設計確認
				Write(1, Kaikobu.KPSD(64, i)) '設計確認
				Write(1, Kaikobu.KPSD(65, i)) '設計確認
				Write(1, Kaikobu.KPSD(66, i)) '設計確認
				Write(1, Kaikobu.KPSD(67, i)) '設計確認
				Write(1, Kaikobu.KPSD(68, i)) '設計確認
				Write(1, Kaikobu.KPSD(69, i)) '設計確認
				WriteLine(1, Kaikobu.KPSD(70, i)) '設計確認

				Write(1, Kaikobu.KPSD(71, i)) '設計確認
				Write(1, Kaikobu.KPSD(72, i)) '設計確認
				Write(1, Kaikobu.KPSD(73, i)) '設計確認
				Write(1, Kaikobu.KPSD(74, i)) '設計確認
				Write(1, Kaikobu.KPSD(75, i)) '設計確認
				WriteLine(1, Kaikobu.KPSD(76, i)) '設計確認

				Write(1, Kaikobu.KPSD(77, i)) '設計確認
				Write(1, Kaikobu.KPSD(78, i)) '設計確認
				Write(1, Kaikobu.KPSD(79, i)) '設計確認
				Write(1, Kaikobu.KPSD(80, i)) '設計確認
				Write(1, Kaikobu.KPSD(81, i)) '設計確認
				Write(1, Kaikobu.KPSD(82, i)) '設計確認
				WriteLine(1, Kaikobu.KPSD(83, i)) '設計確認

				Write(1, Kaikobu.KPSD(84, i)) '設計確認
				Write(1, Kaikobu.KPSD(85, i)) '設計確認
				Write(1, Kaikobu.KPSD(86, i)) '設計確認
				Write(1, Kaikobu.KPSD(87, i)) '設計確認
				Write(1, Kaikobu.KPSD(88, i)) '設計確認
				Write(1, Kaikobu.KPSD(89, i)) '設計確認
				Write(1, Kaikobu.KPSD(90, i)) '設計確認
				Write(1, Kaikobu.KPSD(91, i)) '設計確認
				Write(1, Kaikobu.KPSD(92, i)) '設計確認
				Write(1, Kaikobu.KPSD(93, i)) '設計確認
				Write(1, Kaikobu.KPSD(94, i)) '設計確認
				Write(1, Kaikobu.KPSD(95, i)) '設計確認
				Write(1, Kaikobu.KPSD(96, i)) '設計確認
				WriteLine(1, Kaikobu.KPSD(97, i)) '設計確認

				Write(1, Kaikobu.KPSD(98, i)) '設計確認
				' Fields 98 and 99 are the only pair, apart from the first two lines, that has a
				' line to itself.
				WriteLine(1, Kaikobu.KPSD(99, i)) '設計確認

				Write(1, Kaikobu.KPSD(100, i)) '設計確認
				Write(1, Kaikobu.KPSD(101, i)) '設計確認
				Write(1, Kaikobu.KPSD(102, i)) '設計確認
				Write(1, Kaikobu.KPSD(103, i)) '設計確認
				Write(1, Kaikobu.KPSD(104, i)) '設計確認
				Write(1, Kaikobu.KPSD(105, i)) '設計確認
				WriteLine(1, Kaikobu.KPSD(106, i)) '設計確認

				Write(1, Kaikobu.KPSD(107, i)) '設計確認
				Write(1, Kaikobu.KPSD(108, i)) '設計確認
				Write(1, Kaikobu.KPSD(109, i)) '設計確認
				Write(1, Kaikobu.KPSD(110, i)) '設計確認
				Write(1, Kaikobu.KPSD(111, i)) '設計確認
				Write(1, Kaikobu.KPSD(112, i)) '設計確認
				Write(1, Kaikobu.KPSD(113, i)) '設計確認
				Write(1, Kaikobu.KPSD(114, i)) '設計確認
				Write(1, Kaikobu.KPSD(115, i)) '設計確認
				Write(1, Kaikobu.KPSD(116, i)) '設計確認
				WriteLine(1, Kaikobu.KPSD(117, i)) '設計確認

				Write(1, Kaikobu.KPSD(118, i)) '設計確認
				Write(1, Kaikobu.KPSD(119, i)) '設計確認
				Write(1, Kaikobu.KPSD(120, i)) '設計確認
				Write(1, Kaikobu.KPSD(121, i)) '設計確認
				Write(1, Kaikobu.KPSD(122, i)) '設計確認
				Write(1, Kaikobu.KPSD(123, i)) '設計確認
				WriteLine(1, Kaikobu.KPSD(124, i)) '設計確認

				Write(1, Kaikobu.KPSD(125, i)) '設計確認
				Write(1, Kaikobu.KPSD(126, i)) '設計確認
				Write(1, Kaikobu.KPSD(127, i)) '設計確認
				Write(1, Kaikobu.KPSD(128, i)) '設計確認
				Write(1, Kaikobu.KPSD(129, i)) '設計確認
				Write(1, Kaikobu.KPSD(130, i)) '設計確認
				WriteLine(1, Kaikobu.KPSD(131, i)) '設計確認

				Write(1, Kaikobu.KPSD(132, i)) '設計確認
				Write(1, Kaikobu.KPSD(133, i)) '設計確認
				Write(1, Kaikobu.KPSD(134, i)) '設計確認
				Write(1, Kaikobu.KPSD(135, i)) '設計確認
				Write(1, Kaikobu.KPSD(136, i)) '設計確認
				Write(1, Kaikobu.KPSD(137, i)) '設計確認
				Write(1, Kaikobu.KPSD(138, i)) '設計確認
				Write(1, Kaikobu.KPSD(139, i)) '設計確認
				Write(1, Kaikobu.KPSD(140, i)) '設計確認
				WriteLine(1, Kaikobu.KPSD(141, i)) '設計確認

			Next

		Else


			' If Kmaxrec is 0 or negative the loop does not run, and the file holds only the
			' count. Example: Kmaxrec = 3 gives 1 + 3 × 17 = 52 lines.
			For i = 1 To Kaikobu.Kmaxrec

				' This body must match the one in the If branch field for field and line for line.
				' Otherwise files written with and without a set count would differ in layout.
				Write(1, Kaikobu.KPSD(1, i)) '設計確認
				WriteLine(1, Kaikobu.KPSD(2, i)) '設計確認

				Write(1, Kaikobu.KPSD(3, i)) '設計確認
				WriteLine(1, Kaikobu.KPSD(4, i)) '設計確認

				Write(1, Kaikobu.KPSD(5, i)) '設計確認

				Write(1, Kaikobu.KPSD(6, i)) '設計確認
				Write(1, Kaikobu.KPSD(7, i)) '設計確認
				Write(1, Kaikobu.KPSD(8, i)) '設計確認
				Write(1, Kaikobu.KPSD(9, i)) '設計確認
				Write(1, Kaikobu.KPSD(10, i)) '設計確認

				Write(1, Kaikobu.KPSD(11, i)) '設計確認
				Write(1, Kaikobu.KPSD(12, i)) '設計確認
				Write(1, Kaikobu.KPSD(13, i)) '設計確認
				Write(1, Kaikobu.KPSD(14, i)) '設計確認
				Write(1, Kaikobu.KPSD(15, i)) '設計確認
				WriteLine(1, Kaikobu.KPSD(16, i)) '設計確認

				Write(1, Kaikobu.KPSD(17, i)) '設計確認
				Write(1, Kaikobu.KPSD(18, i)) '設計確認
				Write(1, Kaikobu.KPSD(19, i)) '設計確認
				Write(1, Kaikobu.KPSD(20, i)) '設計確認
				Write(1, Kaikobu.KPSD(21, i)) '設計確認
				WriteLine(1, Kaikobu.KPSD(22, i)) '設計確認

				Write(1, Kaikobu.KPSD(23, i)) '設計確認
				Write(1, Kaikobu.KPSD(24, i)) '設計確認
				Write(1, Kaikobu.KPSD(25, i)) '設計確認
				Write(1, Kaikobu.KPSD(26, i)) '設計確認
				Write(1, Kaikobu.KPSD(27, i)) '設計確認
				Write(1, Kaikobu.KPSD(28, i)) '設計確認
				WriteLine(1, Kaikobu.KPSD(29, i)) '設計確認

				Write(1, Kaikobu.KPSD(30, i)) '設計確認
				Write(1, Kaikobu.KPSD(31, i)) '設計確認
				Write(1, Kaikobu.KPSD(32, i)) '設計確認
				Write(1, Kaikobu.KPSD(33, i)) '設計確認
				Write(1, Kaikobu.KPSD(34, i)) '設計確認
				Write(1, Kaikobu.KPSD(35, i)) '設計確認
				Write(1, Kaikobu.KPSD(36, i)) '設計確認
				Write(1, Kaikobu.KPSD(37, i)) '設計確認
				Write(1, Kaikobu.KPSD(38, i)) '設計確認
				Write(1, Kaikobu.KPSD(39, i)) '設計確認
				Write(1, Kaikobu.KPSD(40, i)) '設計確認
				Write(1, Kaikobu.KPSD(41, i)) '設計確認
				Write(1, Kaikobu.KPSD(42, i)) '設計確認
				WriteLine(1, Kaikobu.KPSD(43, i)) '設計確認

				Write(1, Kaikobu.KPSD(44, i)) '設計確認
				Write(1, Kaikobu.KPSD(45, i)) '設計確認
				Write(1, Kaikobu.KPSD(46, i)) '設計確認
				Write(1, Kaikobu.KPSD(47, i)) '設計確認
				Write(1, Kaikobu.KPSD(48, i)) '設計確認
				Write(1, Kaikobu.KPSD(49, i)) '設計確認
				Write(1, Kaikobu.KPSD(50, i)) '設計確認
				Write(1, Kaikobu.KPSD(51, i)) '設計確認
				Write(1, Kaikobu.KPSD(52, i)) '設計確認
				Write(1, Kaikobu.KPSD(53, i)) '設計確認
				Write(1, Kaikobu.KPSD(54, i)) '設計確認
				Write(1, Kaikobu.KPSD(55, i)) '設計確認
				WriteLine(1, Kaikobu.KPSD(56, i)) '設計確認

				Write(1, Kaikobu.KPSD(57, i)) '設計確認
				Write(1, Kaikobu.KPSD(58, i)) '設計確認
				Write(1, Kaikobu.KPSD(59, i)) '設計確認
				Write(1, Kaikobu.KPSD(60, i)) '設計確認
				Write(1, Kaikobu.KPSD(61, i)) '設計確認
				Write(1, Kaikobu.KPSD(62, i)) '設計確認
				Write(1, Kaikobu.KPSD(63, i)) '設計確認
				Write(1, Kaikobu.KPSD(64, i)) '設計確認
				Write(1, Kaikobu.KPSD(65, i)) '設計確認
				Write(1, Kaikobu.KPSD(66, i)) '設計確認
				Write(1, Kaikobu.KPSD(67, i)) '設計確認
				Write(1, Kaikobu.KPSD(68, i)) '設計確認
				Write(1, Kaikobu.KPSD(69, i)) '設計確認
				WriteLine(1, Kaikobu.KPSD(70, i)) '設計確認

				Write(1, Kaikobu.KPSD(71, i)) '設計確認
				Write(1, Kaikobu.KPSD(72, i)) '設計確認
				Write(1, Kaikobu.KPSD(73, i)) '設計確認
				Write(1, Kaikobu.KPSD(74, i)) '設計確認
				Write(1, Kaikobu.KPSD(75, i)) '設計確認
				WriteLine(1, Kaikobu.KPSD(76, i)) '設計確認

				Write(1, Kaikobu.KPSD(77, i)) '設計確認
				Write(1, Kaikobu.KPSD(78, i)) '設計確認
				Write(1, Kaikobu.KPSD(79, i)) '設計確認
				Write(1, Kaikobu.KPSD(80, i)) '設計確認
				Write(1, Kaikobu.KPSD(81, i)) '設計確認
				Write(1, Kaikobu.KPSD(82, i)) '設計確認
				WriteLine(1, Kaikobu.KPSD(83, i)) '設計確認

				Write(1, Kaikobu.KPSD(84, i)) '設計確認
				Write(1, Kaikobu.KPSD(85, i)) '設計確認
				Write(1, Kaikobu.KPSD(86, i)) '設計確認
				Write(1, Kaikobu.KPSD(87, i)) '設計確認
				Write(1, Kaikobu.KPSD(88, i)) '設計確認
				Write(1, Kaikobu.KPSD(89, i)) '設計確認
				Write(1, Kaikobu.KPSD(90, i)) '設計確認
				Write(1, Kaikobu.KPSD(91, i)) '設計確認
				Write(1, Kaikobu.KPSD(92, i)) '設計確認
				Write(1, Kaikobu.KPSD(93, i)) '設計確認
				Write(1, Kaikobu.KPSD(94, i)) '設計確認
				Write(1, Kaikobu.KPSD(95, i)) '設計確認
				Write(1, Kaikobu.KPSD(96, i)) '設計確認
				WriteLine(1, Kaikobu.KPSD(97, i)) '設計確認

				Write(1, Kaikobu.KPSD(98, i)) '設計確認
				WriteLine(1, Kaikobu.KPSD(99, i)) '設計確認

				Write(1, Kaikobu.KPSD(100, i)) '設計確認
				Write(1, Kaikobu.KPSD(101, i)) '設計確認
				Write(1, Kaikobu.KPSD(102, i)) '設計確認
				Write(1, Kaikobu.KPSD(103, i)) '設計確認
				Write(1, Kaikobu.KPSD(104, i)) '設計確認
				Write(1, Kaikobu.KPSD(105, i)) '設計確認
				WriteLine(1, Kaikobu.KPSD(106, i)) '設計確認

				Write(1, Kaikobu.KPSD(107, i)) '設計確認
				Write(1, Kaikobu.KPSD(108, i)) '設計確認
				Write(1, Kaikobu.KPSD(109, i)) '設計確認
				Write(1, Kaikobu.KPSD(110, i)) '設計確認
				Write(1, Kaikobu.KPSD(111, i)) '設計確認
				Write(1, Kaikobu.KPSD(112, i)) '設計確認
				Write(1, Kaikobu.KPSD(113, i)) '設計確認
				Write(1, Kaikobu.KPSD(114, i)) '設計確認
				Write(1, Kaikobu.KPSD(115, i)) '設計確認
				Write(1, Kaikobu.KPSD(116, i)) '設計確認
				WriteLine(1, Kaikobu.KPSD(117, i)) '設計確認

				Write(1, Kaikobu.KPSD(118, i)) '設計確認
				Write(1, Kaikobu.KPSD(119, i)) '設計確認
				Write(1, Kaikobu.KPSD(120, i)) '設計確認
				Write(1, Kaikobu.KPSD(121, i)) '設計確認
				Write(1, Kaikobu.KPSD(122, i)) '設計確認
				Write(1, Kaikobu.KPSD(123, i)) '設計確認
				WriteLine(1, Kaikobu.KPSD(124, i)) '設計確認

				Write(1, Kaikobu.KPSD(125, i)) '設計確認
				Write(1, Kaikobu.KPSD(126, i)) '設計確認
				Write(1, Kaikobu.KPSD(127, i)) '設計確認
				Write(1, Kaikobu.KPSD(128, i)) '設計確認
				Write(1, Kaikobu.KPSD(129, i)) '設計確認
				Write(1, Kaikobu.KPSD(130, i)) '設計確認
				WriteLine(1, Kaikobu.KPSD(131, i)) '設計確認

				Write(1, Kaikobu.KPSD(132, i)) '設計確認
				Write(1, Kaikobu.KPSD(133, i)) '設計確認
				Write(1, Kaikobu.KPSD(134, i)) '設計確認
				Write(1, Kaikobu.KPSD(135, i)) '設計確認
				Write(1, Kaikobu.KPSD(136, i)) '設計確認
				Write(1, Kaikobu.KPSD(137, i)) '設計確認
				Write(1, Kaikobu.KPSD(138, i)) '設計確認
				Write(1, Kaikobu.KPSD(139, i)) '設計確認
				Write(1, Kaikobu.KPSD(140, i)) '設計確認
				WriteLine(1, Kaikobu.KPSD(141, i)) '設計確認


			Next

		End If

	End Sub
End Module
