''' <summary>
''' Marks fixed sets of entries in the shared two-dimensional DataTable with -1. Each Sub covers its
''' own group of first indices, always at the second index held in TargetRec1. The Subs take no
''' arguments, so TargetRec1 must be set before any call. None of them reads or clears an entry, so
''' they can run in any order and repeat with no change beyond the first call.
''' </summary>
Module spacekakudata
    ''' <summary>
    ''' Writes 12 entries in two runs that each step by 5. The first run is four entries from 602 to
    ''' 617, and the second is eight entries from 1106 to 1141, since 1106 + 7 × 5 = 1141.
    ''' </summary>
    Sub Majikiri()
        '継ぎ目
        DataTable(602, TargetRec1) = -1
        DataTable(607, TargetRec1) = -1
        DataTable(612, TargetRec1) = -1
        DataTable(617, TargetRec1) = -1
        DataTable(1106, TargetRec1) = -1
        DataTable(1111, TargetRec1) = -1
        DataTable(1116, TargetRec1) = -1
        DataTable(1121, TargetRec1) = -1
        DataTable(1126, TargetRec1) = -1
        DataTable(1131, TargetRec1) = -1
        DataTable(1136, TargetRec1) = -1
        DataTable(1141, TargetRec1) = -1
    End Sub
    ''' <summary>
    ''' Writes adjacent pairs n and n+1, with n going from 52 to 140 in steps of 8. That gives 12
    ''' pairs and 24 entries, and the six indices between pairs are left untouched.
    ''' </summary>
    Sub Yane()
        DataTable(52, TargetRec1) = -1
        DataTable(53, TargetRec1) = -1
        DataTable(60, TargetRec1) = -1
        DataTable(61, TargetRec1) = -1
        DataTable(68, TargetRec1) = -1
        DataTable(69, TargetRec1) = -1
        DataTable(76, TargetRec1) = -1
        DataTable(77, TargetRec1) = -1
        DataTable(84, TargetRec1) = -1
        DataTable(85, TargetRec1) = -1
        DataTable(92, TargetRec1) = -1
        DataTable(93, TargetRec1) = -1
        DataTable(100, TargetRec1) = -1
        DataTable(101, TargetRec1) = -1
        DataTable(108, TargetRec1) = -1
        DataTable(109, TargetRec1) = -1
        DataTable(116, TargetRec1) = -1
        DataTable(117, TargetRec1) = -1
        DataTable(124, TargetRec1) = -1
        DataTable(125, TargetRec1) = -1
        DataTable(132, TargetRec1) = -1
        DataTable(133, TargetRec1) = -1
        DataTable(140, TargetRec1) = -1
        DataTable(141, TargetRec1) = -1

    End Sub
    ''' <summary>
    ''' Uses the same adjacent-pair form with a stride of 8, giving ten pairs from 148 through 220.
    ''' Two more pairs sit in a higher range, at 1146 and 1146 + 8 = 1154.
    ''' </summary>
    Sub GAIHEKI()
        '-----------外壁---------
        DataTable(148, TargetRec1) = -1
        DataTable(149, TargetRec1) = -1
        DataTable(156, TargetRec1) = -1
        DataTable(157, TargetRec1) = -1
        DataTable(164, TargetRec1) = -1
        DataTable(165, TargetRec1) = -1
        DataTable(172, TargetRec1) = -1
        DataTable(173, TargetRec1) = -1
        DataTable(180, TargetRec1) = -1
        DataTable(181, TargetRec1) = -1
        DataTable(188, TargetRec1) = -1
        DataTable(189, TargetRec1) = -1
        DataTable(196, TargetRec1) = -1
        DataTable(197, TargetRec1) = -1
        DataTable(204, TargetRec1) = -1
        DataTable(205, TargetRec1) = -1
        DataTable(212, TargetRec1) = -1
        DataTable(213, TargetRec1) = -1
        DataTable(220, TargetRec1) = -1
        DataTable(221, TargetRec1) = -1
        DataTable(1146, TargetRec1) = -1
        DataTable(1147, TargetRec1) = -1
        DataTable(1154, TargetRec1) = -1
        DataTable(1155, TargetRec1) = -1
    End Sub
    ''' <summary>
    ''' Uses the same pair form but with a stride of 9. Pairs start at 228, 237 and so on up to 309,
    ''' and two more start at 1162 and 1171, for 24 entries in all.
    ''' </summary>
    Sub UsuiGaiheki()
        DataTable(228, TargetRec1) = -1
        DataTable(229, TargetRec1) = -1
        DataTable(237, TargetRec1) = -1
        DataTable(238, TargetRec1) = -1
        DataTable(246, TargetRec1) = -1
        DataTable(247, TargetRec1) = -1
        DataTable(255, TargetRec1) = -1
        DataTable(256, TargetRec1) = -1
        DataTable(264, TargetRec1) = -1
        DataTable(265, TargetRec1) = -1
        DataTable(273, TargetRec1) = -1
        DataTable(274, TargetRec1) = -1
        DataTable(282, TargetRec1) = -1
        DataTable(283, TargetRec1) = -1
        DataTable(291, TargetRec1) = -1
        DataTable(292, TargetRec1) = -1
        DataTable(300, TargetRec1) = -1
        DataTable(301, TargetRec1) = -1
        DataTable(309, TargetRec1) = -1
        DataTable(310, TargetRec1) = -1
        DataTable(1162, TargetRec1) = -1
        DataTable(1163, TargetRec1) = -1
        DataTable(1171, TargetRec1) = -1
        DataTable(1172, TargetRec1) = -1
    End Sub
    ''' <summary>
    ''' Writes adjacent pairs with a stride of 11. Eight pairs run from 318 to 395, since 318 + 7 ×
    ''' 11 = 395, and four more run from 1180 to 1213.
    ''' </summary>
    Sub GLASS()
        DataTable(318, TargetRec1) = -1
        DataTable(319, TargetRec1) = -1
        DataTable(329, TargetRec1) = -1
        DataTable(330, TargetRec1) = -1
        DataTable(340, TargetRec1) = -1
        DataTable(341, TargetRec1) = -1
        DataTable(351, TargetRec1) = -1
        DataTable(352, TargetRec1) = -1
        DataTable(362, TargetRec1) = -1
        DataTable(363, TargetRec1) = -1
        DataTable(373, TargetRec1) = -1
        DataTable(374, TargetRec1) = -1
        DataTable(384, TargetRec1) = -1
        DataTable(385, TargetRec1) = -1
        DataTable(395, TargetRec1) = -1
        DataTable(396, TargetRec1) = -1
        DataTable(1180, TargetRec1) = -1
        DataTable(1181, TargetRec1) = -1
        DataTable(1191, TargetRec1) = -1
        DataTable(1192, TargetRec1) = -1
        DataTable(1202, TargetRec1) = -1
        DataTable(1203, TargetRec1) = -1
        DataTable(1213, TargetRec1) = -1
        DataTable(1214, TargetRec1) = -1
    End Sub
    ''' <summary>
    ''' Writes four single entries at a stride of 4, from 566 to 578.
    ''' </summary>
    Sub Domayuka()
        DataTable(566, TargetRec1) = -1
        DataTable(570, TargetRec1) = -1
        DataTable(574, TargetRec1) = -1
        DataTable(578, TargetRec1) = -1
    End Sub
    ''' <summary>
    ''' Writes eight single entries at a stride of 8, from 733 to 789, with no second range.
    ''' </summary>
    Sub Shomei()
        DataTable(733, TargetRec1) = -1
        DataTable(741, TargetRec1) = -1
        DataTable(749, TargetRec1) = -1
        DataTable(757, TargetRec1) = -1
        DataTable(765, TargetRec1) = -1
        DataTable(773, TargetRec1) = -1
        DataTable(781, TargetRec1) = -1
        DataTable(789, TargetRec1) = -1
    End Sub
    ''' <summary>
    ''' Writes single entries at a stride of 5, eight from 446 to 481 and four from 1224 to 1239.
    ''' </summary>
    Sub Tenjyo()
        DataTable(446, TargetRec1) = -1
        DataTable(451, TargetRec1) = -1
        DataTable(456, TargetRec1) = -1
        DataTable(461, TargetRec1) = -1
        DataTable(466, TargetRec1) = -1
        DataTable(471, TargetRec1) = -1
        DataTable(476, TargetRec1) = -1
        DataTable(481, TargetRec1) = -1
        DataTable(1224, TargetRec1) = -1
        DataTable(1229, TargetRec1) = -1
        DataTable(1234, TargetRec1) = -1
        DataTable(1239, TargetRec1) = -1
    End Sub
    ''' <summary>
    ''' Has the same 8-plus-4 shape at a stride of 5 as Tenjyo, with eight entries from 526 to 561
    ''' and four from 1244 to 1259.
    ''' </summary>
    Sub Yuka()
        DataTable(526, TargetRec1) = -1
        DataTable(531, TargetRec1) = -1
        DataTable(536, TargetRec1) = -1
        DataTable(541, TargetRec1) = -1
        DataTable(546, TargetRec1) = -1
        DataTable(551, TargetRec1) = -1
        DataTable(556, TargetRec1) = -1
        DataTable(561, TargetRec1) = -1

        ' This run starts one stride past the end of Tenjyo's second run, since 1239 + 5 = 1244.
        DataTable(1244, TargetRec1) = -1
        DataTable(1249, TargetRec1) = -1
        DataTable(1254, TargetRec1) = -1
        DataTable(1259, TargetRec1) = -1
    End Sub
End Module
