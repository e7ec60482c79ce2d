' Loads a table of records from the file opened as number 1: for each index from 1 to MaxRec1 it
' reads one fixed run of 512 values and stores them in slot SK1 of many parallel arrays, some held
' on kaikoubu and the rest referenced by bare name. Input consumes the file strictly in sequence,
' so the order of reads here is the record layout itself; moving, adding or dropping one read
' shifts every later value into the wrong array. Each record is laid out as 48 kaikoubu values,
' then 80 SK…ST/ET/EST/EET values, 64 SH switch values, 96 J values, 96 K values, 8 single G
' values and 120 SK…2 values. The method returns nothing. Its whole effect is the filled arrays
' and the advanced file position, so the file must already be open for input at number 1 and
' MaxRec1 must be set before the call.
Partial Module Module4
    ''' <summary>
    ''' Takes no parameters and returns nothing. The result is the state it leaves behind: every
    ''' array slot from 1 to MaxRec1 is overwritten with file data, and file number 1 is advanced by
    ''' 512 × MaxRec1 fields. Any later read of file 1 starts where this method stops, so code that
    ''' shares the file has to read it in the same order the file was written. If the file ends
    ''' early or a field fails to convert, Input raises an error partway through. Slots already
    ''' filled keep their new values and the rest keep their old ones.
    ''' </summary>
    Sub HirakuIso15()
        'SK1----------------------------------------------------------------------------------------------------------------------
        If IsNothing(MaxRec1) = False Then 'SK1が行数だけあるかどうか
            ' SK1 is a Short, so MaxRec1 must fit in a Short (at most 32767). A MaxRec1 of 0 or
            ' less skips the body and reads nothing. Slot 0 of every array is never written here.
            ' Each pass reads one whole 512-field record, so record n starts at field (n − 1) ×
            ' 512 + 1; for example, with MaxRec1 = 3 the loop reads 1536 fields and record 3
            ' begins at field 1025. Every array must have an upper bound of at least MaxRec1, or
            ' indexing fails before the read.
            For SK1 As Short = 1 To MaxRec1
                ' Fields 1–6 of the record, the first of eight six-wide groups stored on kaikoubu.
                ' In every kaikoubu pair the Sat group is read before its Sun group. Input
                ' converts each field to the type of the element it fills, so the file's text must
                ' match those element types.
                Input(1, kaikoubu.KSatDOTIndex1(SK1)) '人工衛星DOT開口面1mSパス1
                Input(1, kaikoubu.KSatDOTIndex2(SK1)) '人工衛星DOT開口面1mSパス2
                Input(1, kaikoubu.KSatDOTIndex3(SK1)) '人工衛星DOT開口面1mSパス3
                Input(1, kaikoubu.KSatDOTIndex4(SK1)) '人工衛星DOT開口面1mSパス4
                Input(1, kaikoubu.KSatDOTIndex5(SK1)) '人工衛星DOT開口面1mSパス5
                Input(1, kaikoubu.KSatDOTIndex6(SK1)) '人工衛星DOT開口面1mSパス6

                ' Fields 7–12. These are the Sun counterparts of the six DOT values just read,
                ' stored at the same SK1 index so the two sets line up record by record.
                Input(1, kaikoubu.KSunDOTIndex1(SK1)) '太陽DOT開口面1mSパス1
                Input(1, kaikoubu.KSunDOTIndex2(SK1)) '太陽DOT開口面1mSパス2
                Input(1, kaikoubu.KSunDOTIndex3(SK1)) '太陽DOT開口面1mSパス3
                Input(1, kaikoubu.KSunDOTIndex4(SK1)) '太陽DOT開口面1mSパス4
                Input(1, kaikoubu.KSunDOTIndex5(SK1)) '太陽DOT開口面1mSパス5
                Input(1, kaikoubu.KSunDOTIndex6(SK1)) '太陽DOT開口面1mSパス6

                ' Fields 13–18, the six satellite CT values. Their order mirrors the DOT group
                ' above, so element k of this group sits beside element k of the DOT group for the
                ' same record.
                Input(1, kaikoubu.KSatCTIndex1(SK1)) '人工衛星開口面1mS計算用時間トリガー1
                Input(1, kaikoubu.KSatCTIndex2(SK1)) '人工衛星開口面1mS計算用時間トリガー2
                Input(1, kaikoubu.KSatCTIndex3(SK1)) '人工衛星開口面1mS計算用時間トリガー3
                Input(1, kaikoubu.KSatCTIndex4(SK1)) '人工衛星開口面1mS計算用時間トリガー4
                Input(1, kaikoubu.KSatCTIndex5(SK1)) '人工衛星開口面1mS計算用時間トリガー5
                Input(1, kaikoubu.KSatCTIndex6(SK1)) '人工衛星開口面1mS計算用時間トリガー6

                ' Fields 19–24, the Sun CT values. After this read, 24 fields of the current
                ' record have been consumed.
                Input(1, kaikoubu.KSunCTIndex1(SK1)) '太陽開口面1mS計算用時間トリガー1
                Input(1, kaikoubu.KSunCTIndex2(SK1)) '太陽開口面1mS計算用時間トリガー2
                Input(1, kaikoubu.KSunCTIndex3(SK1)) '太陽開口面1mS計算用時間トリガー3
                Input(1, kaikoubu.KSunCTIndex4(SK1)) '太陽開口面1mS計算用時間トリガー4
                Input(1, kaikoubu.KSunCTIndex5(SK1)) '太陽開口面1mS計算用時間トリガー5
                Input(1, kaikoubu.KSunCTIndex6(SK1)) '太陽開口面1mS計算用時間トリガー6

                ' Fields 25–30, the satellite EOT values. This begins the second half of the
                ' kaikoubu block, which repeats the DOT/CT pattern with the E-prefixed arrays.
                Input(1, kaikoubu.KSatEOTIndex1(SK1)) '人工衛星DOT開口面1mSエコー判定用パス1
                Input(1, kaikoubu.KSatEOTIndex2(SK1)) '人工衛星DOT開口面1mSエコー判定用パス2
                Input(1, kaikoubu.KSatEOTIndex3(SK1)) '人工衛星DOT開口面1mSエコー判定用パス3
                Input(1, kaikoubu.KSatEOTIndex4(SK1)) '人工衛星DOT開口面1mSエコー判定用パス4
                Input(1, kaikoubu.KSatEOTIndex5(SK1)) '人工衛星DOT開口面1mSエコー判定用パス5
                Input(1, kaikoubu.KSatEOTIndex6(SK1)) '人工衛星DOT開口面1mSエコー判定用パス6

                ' Fields 31–36, the Sun EOT values, read in index order 1 to 6 like every other
                ' group.
                Input(1, kaikoubu.KSunEOTIndex1(SK1)) '太陽DOT開口面1mSエコー判定用パス1
                Input(1, kaikoubu.KSunEOTIndex2(SK1)) '太陽DOT開口面1mSエコー判定用パス2
                Input(1, kaikoubu.KSunEOTIndex3(SK1)) '太陽DOT開口面1mSエコー判定用パス3
                Input(1, kaikoubu.KSunEOTIndex4(SK1)) '太陽DOT開口面1mSエコー判定用パス4
                Input(1, kaikoubu.KSunEOTIndex5(SK1)) '太陽DOT開口面1mSエコー判定用パス5
                Input(1, kaikoubu.KSunEOTIndex6(SK1)) '太陽DOT開口面1mSエコー判定用パス6

                ' Fields 37–42, the satellite ECT values.
                Input(1, kaikoubu.KSatECTIndex1(SK1)) '人工衛星開口面1mSエコー判定用時間トリガー1
                Input(1, kaikoubu.KSatECTIndex2(SK1)) '人工衛星開口面1mSエコー判定用時間トリガー2
                Input(1, kaikoubu.KSatECTIndex3(SK1)) '人工衛星開口面1mSエコー判定用時間トリガー3
                Input(1, kaikoubu.KSatECTIndex4(SK1)) '人工衛星開口面1mSエコー判定用時間トリガー4
                Input(1, kaikoubu.KSatECTIndex5(SK1)) '人工衛星開口面1mSエコー判定用時間トリガー5
                Input(1, kaikoubu.KSatECTIndex6(SK1)) '人工衛星開口面1mSエコー判定用時間トリガー6

                ' Fields 43–48, the Sun ECT values. These are the last values stored on kaikoubu;
                ' every read after this goes to a bare-named array.
                Input(1, kaikoubu.KSunECTIndex1(SK1)) '太陽開口面1mSエコー判定用時間トリガー1
                Input(1, kaikoubu.KSunECTIndex2(SK1)) '太陽開口面1mSエコー判定用時間トリガー2
                Input(1, kaikoubu.KSunECTIndex3(SK1)) '太陽開口面1mSエコー判定用時間トリガー3
                Input(1, kaikoubu.KSunECTIndex4(SK1)) '太陽開口面1mSエコー判定用時間トリガー4
                Input(1, kaikoubu.KSunECTIndex5(SK1)) '太陽開口面1mSエコー判定用時間トリガー5
                Input(1, kaikoubu.KSunECTIndex6(SK1)) '太陽開口面1mSエコー判定用時間トリガー6

                '人工衛星用1mS計算用パス
                Input(1, SKSatSTIndex1(SK1)) '人工衛星開口面1mS計算用パス1
                ' The satellite ST group of ten started one read earlier, at field 49. This read
                ' is field 50, and the group runs to field 58. From here on, the SK groups hold
                ' ten values each rather than six, so the record offsets change step.
                Input(1, SKSatSTIndex2(SK1)) '人工衛星開口面1mS計算用パス2
                Input(1, SKSatSTIndex3(SK1)) '人工衛星開口面1mS計算用パス3
                Input(1, SKSatSTIndex4(SK1)) '人工衛星開口面1mS計算用パス4
                Input(1, SKSatSTIndex5(SK1)) '人工衛星開口面1mS計算用パス5
                Input(1, SKSatSTIndex6(SK1)) '人工衛星開口面1mS計算用パス6
                Input(1, SKSatSTIndex7(SK1)) '人工衛星開口面1mS計算用パス7
                Input(1, SKSatSTIndex8(SK1)) '人工衛星開口面1mS計算用パス8
                Input(1, SKSatSTIndex9(SK1)) '人工衛星開口面1mS計算用パス9
                Input(1, SKSatSTIndex10(SK1)) '人工衛星開口面1mS計算用パス10

                '太陽用1mS計算用パス
                Input(1, SKSunSTIndex1(SK1)) '太陽開口面1mS計算用パス1
                ' The Sun ST group of ten covers fields 59–68. Its first element, read just above,
                ' is field 59, so this read is field 60.
                Input(1, SKSunSTIndex2(SK1)) '太陽開口面1mS計算用パス2
                Input(1, SKSunSTIndex3(SK1)) '太陽開口面1mS計算用パス3
                Input(1, SKSunSTIndex4(SK1)) '太陽開口面1mS計算用パス4
                Input(1, SKSunSTIndex5(SK1)) '太陽開口面1mS計算用パス5
                Input(1, SKSunSTIndex6(SK1)) '太陽開口面1mS計算用パス6
                Input(1, SKSunSTIndex7(SK1)) '太陽開口面1mS計算用パス7
                Input(1, SKSunSTIndex8(SK1)) '太陽開口面1mS計算用パス8
                Input(1, SKSunSTIndex9(SK1)) '太陽開口面1mS計算用パス9
                Input(1, SKSunSTIndex10(SK1)) '太陽開口面1mS計算用パス10

                '人工衛星1mS計算用上3桁
                Input(1, SKSatETIndex1(SK1)) '人工衛星開口面1mS計算用上3桁1
                ' The satellite ET group covers fields 69–78. This is field 70, one after the
                ' group's first element.
                Input(1, SKSatETIndex2(SK1)) '人工衛星開口面1mS計算用上3桁2
                Input(1, SKSatETIndex3(SK1)) '人工衛星開口面1mS計算用上3桁3
                Input(1, SKSatETIndex4(SK1)) '人工衛星開口面1mS計算用上3桁4
                Input(1, SKSatETIndex5(SK1)) '人工衛星開口面1mS計算用上3桁5
                Input(1, SKSatETIndex6(SK1)) '人工衛星開口面1mS計算用上3桁6
                Input(1, SKSatETIndex7(SK1)) '人工衛星開口面1mS計算用上3桁7
                Input(1, SKSatETIndex8(SK1)) '人工衛星開口面1mS計算用上3桁8
                Input(1, SKSatETIndex9(SK1)) '人工衛星開口面1mS計算用上3桁9
                Input(1, SKSatETIndex10(SK1)) '人工衛星開口面1mS計算用上3桁10

                '太陽1mS計算用上3桁
                Input(1, SKSunETIndex1(SK1)) '太陽開口面1mS計算用上3桁1
                ' The Sun ET group covers fields 79–88. This is field 80.
                Input(1, SKSunETIndex2(SK1)) '太陽開口面1mS計算用上3桁2
                Input(1, SKSunETIndex3(SK1)) '太陽開口面1mS計算用上3桁3
                Input(1, SKSunETIndex4(SK1)) '太陽開口面1mS計算用上3桁4
                Input(1, SKSunETIndex5(SK1)) '太陽開口面1mS計算用上3桁5
                Input(1, SKSunETIndex6(SK1)) '太陽開口面1mS計算用上3桁6
                Input(1, SKSunETIndex7(SK1)) '太陽開口面1mS計算用上3桁7
                Input(1, SKSunETIndex8(SK1)) '太陽開口面1mS計算用上3桁8
                Input(1, SKSunETIndex9(SK1)) '太陽開口面1mS計算用上3桁9
                Input(1, SKSunETIndex10(SK1)) '太陽開口面1mS計算用上3桁10

                '人工衛星1mS計算用下3桁
                Input(1, SKSatESTIndex1(SK1)) '人工衛星開口面1mS計算用下3桁1
                ' The satellite EST group covers fields 89–98. This is field 90.
                Input(1, SKSatESTIndex2(SK1)) '人工衛星開口面1mS計算用下3桁2
                Input(1, SKSatESTIndex3(SK1)) '人工衛星開口面1mS計算用下3桁3
                Input(1, SKSatESTIndex4(SK1)) '人工衛星開口面1mS計算用下3桁4
                Input(1, SKSatESTIndex5(SK1)) '人工衛星開口面1mS計算用下3桁5
                Input(1, SKSatESTIndex6(SK1)) '人工衛星開口面1mS計算用下3桁6
                Input(1, SKSatESTIndex7(SK1)) '人工衛星開口面1mS計算用下3桁7
                Input(1, SKSatESTIndex8(SK1)) '人工衛星開口面1mS計算用下3桁8
                Input(1, SKSatESTIndex9(SK1)) '人工衛星開口面1mS計算用下3桁9
                Input(1, SKSatESTIndex10(SK1)) '人工衛星開口面1mS計算用下3桁10

                '太陽1mS計算用下3桁
                Input(1, SKSunESTIndex1(SK1)) '太陽開口面1mS計算用下3桁1
                ' The Sun EST group covers fields 99–108. This is field 100.
                Input(1, SKSunESTIndex2(SK1)) '太陽開口面1mS計算用下3桁2
                Input(1, SKSunESTIndex3(SK1)) '太陽開口面1mS計算用下3桁3
                Input(1, SKSunESTIndex4(SK1)) '太陽開口面1mS計算用下3桁4
                Input(1, SKSunESTIndex5(SK1)) '太陽開口面1mS計算用下3桁5
                Input(1, SKSunESTIndex6(SK1)) '太陽開口面1mS計算用下3桁6
                Input(1, SKSunESTIndex7(SK1)) '太陽開口面1mS計算用下3桁7
                Input(1, SKSunESTIndex8(SK1)) '太陽開口面1mS計算用下3桁8
                Input(1, SKSunESTIndex9(SK1)) '太陽開口面1mS計算用下3桁9
                Input(1, SKSunESTIndex10(SK1)) '太陽開口面1mS計算用下3桁10

                '人工衛星1mS計算用下6桁
                Input(1, SKSatEETIndex1(SK1)) '人工衛星開口面1mS計算用下6桁1
                ' The satellite EET group covers fields 109–118. This is field 110.
                Input(1, SKSatEETIndex2(SK1)) '人工衛星開口面1mS計算用下6桁2
                Input(1, SKSatEETIndex3(SK1)) '人工衛星開口面1mS計算用下6桁3
                Input(1, SKSatEETIndex4(SK1)) '人工衛星開口面1mS計算用下6桁4
                Input(1, SKSatEETIndex5(SK1)) '人工衛星開口面1mS計算用下6桁5
                Input(1, SKSatEETIndex6(SK1)) '人工衛星開口面1mS計算用下6桁6
                Input(1, SKSatEETIndex7(SK1)) '人工衛星開口面1mS計算用下6桁7
                Input(1, SKSatEETIndex8(SK1)) '人工衛星開口面1mS計算用下6桁8
                Input(1, SKSatEETIndex9(SK1)) '人工衛星開口面1mS計算用下6桁9
                Input(1, SKSatEETIndex10(SK1)) '人工衛星開口面1mS計算用下6桁10

                '太陽1mS計算用下6桁
                Input(1, SKSunEETIndex1(SK1)) '太陽開口面1mS計算用下6桁1
                ' The Sun EET group covers fields 119–128. It closes the 80-field SK block, so 128
                ' fields of the record have been read.
                Input(1, SKSunEETIndex2(SK1)) '太陽開口面1mS計算用下6桁2
                Input(1, SKSunEETIndex3(SK1)) '太陽開口面1mS計算用下6桁3
                Input(1, SKSunEETIndex4(SK1)) '太陽開口面1mS計算用下6桁4
                Input(1, SKSunEETIndex5(SK1)) '太陽開口面1mS計算用下6桁5
                Input(1, SKSunEETIndex6(SK1)) '太陽開口面1mS計算用下6桁6
                Input(1, SKSunEETIndex7(SK1)) '太陽開口面1mS計算用下6桁7
                Input(1, SKSunEETIndex8(SK1)) '太陽開口面1mS計算用下6桁8
                Input(1, SKSunEETIndex9(SK1)) '太陽開口面1mS計算用下6桁9
                Input(1, SKSunEETIndex10(SK1)) '太陽開口面1mS計算用下6桁10

                '開口面パス切り替え時間
                Input(1, SHSatOnTIndex1(SK1)) '人工衛星開口面パス切り替え時間1
                ' The SH groups hold eight values each. The satellite On group covers fields
                ' 129–136, and this read is field 130.
                Input(1, SHSatOnTIndex2(SK1)) '人工衛星開口面パス切り替え時間2
                Input(1, SHSatOnTIndex3(SK1)) '人工衛星開口面パス切り替え時間3
                Input(1, SHSatOnTIndex4(SK1)) '人工衛星開口面パス切り替え時間4
                Input(1, SHSatOnTIndex5(SK1)) '人工衛星開口面パス切り替え時間5
                Input(1, SHSatOnTIndex6(SK1)) '人工衛星開口面パス切り替え時間6
                Input(1, SHSatOnTIndex7(SK1)) '人工衛星開口面パス切り替え時間7
                Input(1, SHSatOnTIndex8(SK1)) '人工衛星開口面パス切り替え時間8

                ' Fields 137–144, the eight Sun On values.
                Input(1, SHSunOnTIndex1(SK1)) '太陽開口面パス切り替え時間1
                Input(1, SHSunOnTIndex2(SK1)) '太陽開口面パス切り替え時間2
                Input(1, SHSunOnTIndex3(SK1)) '太陽開口面パス切り替え時間3
                Input(1, SHSunOnTIndex4(SK1)) '太陽開口面パス切り替え時間4
                Input(1, SHSunOnTIndex5(SK1)) '太陽開口面パス切り替え時間5
                Input(1, SHSunOnTIndex6(SK1)) '太陽開口面パス切り替え時間6
                Input(1, SHSunOnTIndex7(SK1)) '太陽開口面パス切り替え時間7
                Input(1, SHSunOnTIndex8(SK1)) '太陽開口面パス切り替え時間8

                ' Fields 145–152 go into the SHSatOff arrays, not the On arrays, whatever the
                ' trailing labels say. The target names decide where each value lands.
                Input(1, SHSatOffTIndex1(SK1)) '人工衛星開口面パス切り替え時間1
                Input(1, SHSatOffTIndex2(SK1)) '人工衛星開口面パス切り替え時間2
                Input(1, SHSatOffTIndex3(SK1)) '人工衛星開口面パス切り替え時間3
                Input(1, SHSatOffTIndex4(SK1)) '人工衛星開口面パス切り替え時間4
                Input(1, SHSatOffTIndex5(SK1)) '人工衛星開口面パス切り替え時間5
                Input(1, SHSatOffTIndex6(SK1)) '人工衛星開口面パス切り替え時間6
                Input(1, SHSatOffTIndex7(SK1)) '人工衛星開口面パス切り替え時間7
                Input(1, SHSatOffTIndex8(SK1)) '人工衛星開口面パス切り替え時間8

                ' Fields 153–160, the eight SHSunOff values.
                Input(1, SHSunOffTIndex1(SK1)) '太陽開口面パス切り替え時間1
                Input(1, SHSunOffTIndex2(SK1)) '太陽開口面パス切り替え時間2
                Input(1, SHSunOffTIndex3(SK1)) '太陽開口面パス切り替え時間3
                Input(1, SHSunOffTIndex4(SK1)) '太陽開口面パス切り替え時間4
                Input(1, SHSunOffTIndex5(SK1)) '太陽開口面パス切り替え時間5
                Input(1, SHSunOffTIndex6(SK1)) '太陽開口面パス切り替え時間6
                Input(1, SHSunOffTIndex7(SK1)) '太陽開口面パス切り替え時間7
                Input(1, SHSunOffTIndex8(SK1)) '太陽開口面パス切り替え時間8


                ' Fields 161–168, the eight SHSatEOn values. The E-prefixed switch groups follow
                ' the same Sat/Sun, On/Off order as the four groups before them.
                Input(1, SHSatEOnTIndex1(SK1)) '人工衛星開口面パス切り替え時間1
                Input(1, SHSatEOnTIndex2(SK1)) '人工衛星開口面パス切り替え時間2
                Input(1, SHSatEOnTIndex3(SK1)) '人工衛星開口面パス切り替え時間3
                Input(1, SHSatEOnTIndex4(SK1)) '人工衛星開口面パス切り替え時間4
                Input(1, SHSatEOnTIndex5(SK1)) '人工衛星開口面パス切り替え時間5
                Input(1, SHSatEOnTIndex6(SK1)) '人工衛星開口面パス切り替え時間6
                Input(1, SHSatEOnTIndex7(SK1)) '人工衛星開口面パス切り替え時間7
                Input(1, SHSatEOnTIndex8(SK1)) '人工衛星開口面パス切り替え時間8

                ' Fields 169–176, the eight SHSunEOn values.
                Input(1, SHSunEOnTIndex1(SK1)) '太陽開口面パス切り替え時間1
                Input(1, SHSunEOnTIndex2(SK1)) '太陽開口面パス切り替え時間2
                Input(1, SHSunEOnTIndex3(SK1)) '太陽開口面パス切り替え時間3
                Input(1, SHSunEOnTIndex4(SK1)) '太陽開口面パス切り替え時間4
                Input(1, SHSunEOnTIndex5(SK1)) '太陽開口面パス切り替え時間5
                Input(1, SHSunEOnTIndex6(SK1)) '太陽開口面パス切り替え時間6
                Input(1, SHSunEOnTIndex7(SK1)) '太陽開口面パス切り替え時間7
                Input(1, SHSunEOnTIndex8(SK1)) '太陽開口面パス切り替え時間8

                ' Fields 177–184, the eight SHSatEOff values.
                Input(1, SHSatEOffTIndex1(SK1)) '人工衛星開口面パス切り替え時間1
                Input(1, SHSatEOffTIndex2(SK1)) '人工衛星開口面パス切り替え時間2
                Input(1, SHSatEOffTIndex3(SK1)) '人工衛星開口面パス切り替え時間3
                Input(1, SHSatEOffTIndex4(SK1)) '人工衛星開口面パス切り替え時間4
                Input(1, SHSatEOffTIndex5(SK1)) '人工衛星開口面パス切り替え時間5
                Input(1, SHSatEOffTIndex6(SK1)) '人工衛星開口面パス切り替え時間6
                Input(1, SHSatEOffTIndex7(SK1)) '人工衛星開口面パス切り替え時間7
                Input(1, SHSatEOffTIndex8(SK1)) '人工衛星開口面パス切り替え時間8

                ' Fields 185–192, the eight SHSunEOff values. This ends the 64-field SH block.
                Input(1, SHSunEOffTIndex1(SK1)) '太陽開口面パス切り替え時間1
                Input(1, SHSunEOffTIndex2(SK1)) '太陽開口面パス切り替え時間2
                Input(1, SHSunEOffTIndex3(SK1)) '太陽開口面パス切り替え時間3
                Input(1, SHSunEOffTIndex4(SK1)) '太陽開口面パス切り替え時間4
                Input(1, SHSunEOffTIndex5(SK1)) '太陽開口面パス切り替え時間5
                Input(1, SHSunEOffTIndex6(SK1)) '太陽開口面パス切り替え時間6
                Input(1, SHSunEOffTIndex7(SK1)) '太陽開口面パス切り替え時間7
                Input(1, SHSunEOffTIndex8(SK1)) '太陽開口面パス切り替え時間8
                '開口面パス切り替え時間

                'SK1----------------------------------------------------------------------------------------------------------------
                Input(1, JSatITIndex1(SK1)) 'DATAパス1
                ' The J groups hold twelve values each. The satellite IT group covers fields
                ' 193–204, and this read is field 194.
                Input(1, JSatITIndex2(SK1)) 'DATAパス2
                Input(1, JSatITIndex3(SK1)) 'DATAパス3
                Input(1, JSatITIndex4(SK1)) 'DATAパス4
                Input(1, JSatITIndex5(SK1)) 'DATAパス5
                Input(1, JSatITIndex6(SK1)) 'DATAパス6
                Input(1, JSatITIndex7(SK1)) 'DATAパス7
                Input(1, JSatITIndex8(SK1)) 'DATAパス8
                Input(1, JSatITIndex9(SK1)) 'DATAパス9
                Input(1, JSatITIndex10(SK1)) 'DATAパス10
                Input(1, JSatITIndex11(SK1)) 'DATAパス11
                Input(1, JSatITIndex12(SK1)) 'DATAパス12

                ' Fields 205–216, the twelve JSunIT values. After this read, 216 fields of the
                ' record have been consumed.
                Input(1, JSunITIndex1(SK1)) 'DATAパス1
                Input(1, JSunITIndex2(SK1)) 'DATAパス2
                Input(1, JSunITIndex3(SK1)) 'DATAパス3
                Input(1, JSunITIndex4(SK1)) 'DATAパス4
                Input(1, JSunITIndex5(SK1)) 'DATAパス5
                Input(1, JSunITIndex6(SK1)) 'DATAパス6
                Input(1, JSunITIndex7(SK1)) 'DATAパス7
                Input(1, JSunITIndex8(SK1)) 'DATAパス8
                Input(1, JSunITIndex9(SK1)) 'DATAパス9
                Input(1, JSunITIndex10(SK1)) 'DATAパス10
                Input(1, JSunITIndex11(SK1)) 'DATAパス11
                Input(1, JSunITIndex12(SK1)) 'DATAパス12

                'SK1----------------------------------------------------------------------------------------------------------------
                Input(1, JSatOTIndex1(SK1)) 'DATAパス1
                ' The JSatOT group covers fields 217–228. This is field 218.
                Input(1, JSatOTIndex2(SK1)) 'DATAパス2
                Input(1, JSatOTIndex3(SK1)) 'DATAパス3
                Input(1, JSatOTIndex4(SK1)) 'DATAパス4
                Input(1, JSatOTIndex5(SK1)) 'DATAパス5
                Input(1, JSatOTIndex6(SK1)) 'DATAパス6
                Input(1, JSatOTIndex7(SK1)) 'DATAパス7
                Input(1, JSatOTIndex8(SK1)) 'DATAパス8
                Input(1, JSatOTIndex9(SK1)) 'DATAパス9
                Input(1, JSatOTIndex10(SK1)) 'DATAパス10
                Input(1, JSatOTIndex11(SK1)) 'DATAパス11
                Input(1, JSatOTIndex12(SK1)) 'DATAパス12

                ' Fields 229–240, the twelve JSunOT values.
                Input(1, JSunOTIndex1(SK1)) 'DATAパス1
                Input(1, JSunOTIndex2(SK1)) 'DATAパス2
                Input(1, JSunOTIndex3(SK1)) 'DATAパス3
                Input(1, JSunOTIndex4(SK1)) 'DATAパス4
                Input(1, JSunOTIndex5(SK1)) 'DATAパス5
                Input(1, JSunOTIndex6(SK1)) 'DATAパス6
                Input(1, JSunOTIndex7(SK1)) 'DATAパス7
                Input(1, JSunOTIndex8(SK1)) 'DATAパス8
                Input(1, JSunOTIndex9(SK1)) 'DATAパス9
                Input(1, JSunOTIndex10(SK1)) 'DATAパス10
                Input(1, JSunOTIndex11(SK1)) 'DATAパス11
                Input(1, JSunOTIndex12(SK1)) 'DATAパス12

                ' Fields 241–252, the twelve JSatEIT values.
                Input(1, JSatEITIndex1(SK1)) 'DATAパス1
                Input(1, JSatEITIndex2(SK1)) 'DATAパス2
                Input(1, JSatEITIndex3(SK1)) 'DATAパス3
                Input(1, JSatEITIndex4(SK1)) 'DATAパス4
                Input(1, JSatEITIndex5(SK1)) 'DATAパス5
                Input(1, JSatEITIndex6(SK1)) 'DATAパス6
                Input(1, JSatEITIndex7(SK1)) 'DATAパス7
                Input(1, JSatEITIndex8(SK1)) 'DATAパス8
                Input(1, JSatEITIndex9(SK1)) 'DATAパス9
                Input(1, JSatEITIndex10(SK1)) 'DATAパス10
                Input(1, JSatEITIndex11(SK1)) 'DATAパス11
                Input(1, JSatEITIndex12(SK1)) 'DATAパス12

                ' Fields 253–264, the twelve JSunEIT values.
                Input(1, JSunEITIndex1(SK1)) 'DATAパス1
                Input(1, JSunEITIndex2(SK1)) 'DATAパス2
                Input(1, JSunEITIndex3(SK1)) 'DATAパス3
                Input(1, JSunEITIndex4(SK1)) 'DATAパス4
                Input(1, JSunEITIndex5(SK1)) 'DATAパス5
                Input(1, JSunEITIndex6(SK1)) 'DATAパス6
                Input(1, JSunEITIndex7(SK1)) 'DATAパス7
                Input(1, JSunEITIndex8(SK1)) 'DATAパス8
                Input(1, JSunEITIndex9(SK1)) 'DATAパス9
                Input(1, JSunEITIndex10(SK1)) 'DATAパス10
                Input(1, JSunEITIndex11(SK1)) 'DATAパス11
                Input(1, JSunEITIndex12(SK1)) 'DATAパス12

                'SK1----------------------------------------------------------------------------------------------------------------
                Input(1, JSatEOTIndex1(SK1)) 'DATAパス1
                ' The JSatEOT group covers fields 265–276. This is field 266.
                Input(1, JSatEOTIndex2(SK1)) 'DATAパス2
                Input(1, JSatEOTIndex3(SK1)) 'DATAパス3
                Input(1, JSatEOTIndex4(SK1)) 'DATAパス4
                Input(1, JSatEOTIndex5(SK1)) 'DATAパス5
                Input(1, JSatEOTIndex6(SK1)) 'DATAパス6
                Input(1, JSatEOTIndex7(SK1)) 'DATAパス7
                Input(1, JSatEOTIndex8(SK1)) 'DATAパス8
                Input(1, JSatEOTIndex9(SK1)) 'DATAパス9
                Input(1, JSatEOTIndex10(SK1)) 'DATAパス10
                Input(1, JSatEOTIndex11(SK1)) 'DATAパス11
                Input(1, JSatEOTIndex12(SK1)) 'DATAパス12

                ' Fields 277–288, the twelve JSunEOT values. This ends the 96-field J block.
                Input(1, JSunEOTIndex1(SK1)) 'DATAパス1
                Input(1, JSunEOTIndex2(SK1)) 'DATAパス2
                Input(1, JSunEOTIndex3(SK1)) 'DATAパス3
                Input(1, JSunEOTIndex4(SK1)) 'DATAパス4
                Input(1, JSunEOTIndex5(SK1)) 'DATAパス5
                Input(1, JSunEOTIndex6(SK1)) 'DATAパス6
                Input(1, JSunEOTIndex7(SK1)) 'DATAパス7
                Input(1, JSunEOTIndex8(SK1)) 'DATAパス8
                Input(1, JSunEOTIndex9(SK1)) 'DATAパス9
                Input(1, JSunEOTIndex10(SK1)) 'DATAパス10
                Input(1, JSunEOTIndex11(SK1)) 'DATAパス11
                Input(1, JSunEOTIndex12(SK1)) 'DATAパス12

                '--------------------------------------------------------------------------------------
                'SK1----------------------------------------------------------------------------------------------------------------
                Input(1, KSatSTIndex1(SK1)) 'DATAパス1
                ' The K block repeats the ST/ET/EST/EET order of the SK block but twelve wide. The
                ' KSatST group covers fields 289–300, and this read is field 290.
                Input(1, KSatSTIndex2(SK1)) 'DATAパス2
                Input(1, KSatSTIndex3(SK1)) 'DATAパス3
                Input(1, KSatSTIndex4(SK1)) 'DATAパス4
                Input(1, KSatSTIndex5(SK1)) 'DATAパス5
                Input(1, KSatSTIndex6(SK1)) 'DATAパス6
                Input(1, KSatSTIndex7(SK1)) 'DATAパス7
                Input(1, KSatSTIndex8(SK1)) 'DATAパス8
                Input(1, KSatSTIndex9(SK1)) 'DATAパス9
                Input(1, KSatSTIndex10(SK1)) 'DATAパス10
                Input(1, KSatSTIndex11(SK1)) 'DATAパス11
                Input(1, KSatSTIndex12(SK1)) 'DATAパス12

                ' Fields 301–312, the twelve KSunST values.
                Input(1, KSunSTIndex1(SK1)) 'DATAパス1
                Input(1, KSunSTIndex2(SK1)) 'DATAパス2
                Input(1, KSunSTIndex3(SK1)) 'DATAパス3
                Input(1, KSunSTIndex4(SK1)) 'DATAパス4
                Input(1, KSunSTIndex5(SK1)) 'DATAパス5
                Input(1, KSunSTIndex6(SK1)) 'DATAパス6
                Input(1, KSunSTIndex7(SK1)) 'DATAパス7
                Input(1, KSunSTIndex8(SK1)) 'DATAパス8
                Input(1, KSunSTIndex9(SK1)) 'DATAパス9
                Input(1, KSunSTIndex10(SK1)) 'DATAパス10
                Input(1, KSunSTIndex11(SK1)) 'DATAパス11
                Input(1, KSunSTIndex12(SK1)) 'DATAパス12

                '---------------------------1mSpath-------------------------
                Input(1, KSatETIndex1(SK1)) 'DATAパス1
                ' The KSatET group covers fields 313–324. This is field 314.
                Input(1, KSatETIndex2(SK1)) 'DATAパス2
                Input(1, KSatETIndex3(SK1)) 'DATAパス3
                Input(1, KSatETIndex4(SK1)) 'DATAパス4
                Input(1, KSatETIndex5(SK1)) 'DATAパス5
                Input(1, KSatETIndex6(SK1)) 'DATAパス6
                Input(1, KSatETIndex7(SK1)) 'DATAパス7
                Input(1, KSatETIndex8(SK1)) 'DATAパス8
                Input(1, KSatETIndex9(SK1)) 'DATAパス9
                Input(1, KSatETIndex10(SK1)) 'DATAパス10
                Input(1, KSatETIndex11(SK1)) 'DATAパス11
                Input(1, KSatETIndex12(SK1)) 'DATAパス12

                ' Fields 325–336, the twelve KSunET values.
                Input(1, KSunETIndex1(SK1)) 'DATAパス1
                Input(1, KSunETIndex2(SK1)) 'DATAパス2
                Input(1, KSunETIndex3(SK1)) 'DATAパス3
                Input(1, KSunETIndex4(SK1)) 'DATAパス4
                Input(1, KSunETIndex5(SK1)) 'DATAパス5
                Input(1, KSunETIndex6(SK1)) 'DATAパス6
                Input(1, KSunETIndex7(SK1)) 'DATAパス7
                Input(1, KSunETIndex8(SK1)) 'DATAパス8
                Input(1, KSunETIndex9(SK1)) 'DATAパス9
                Input(1, KSunETIndex10(SK1)) 'DATAパス10
                Input(1, KSunETIndex11(SK1)) 'DATAパス11
                Input(1, KSunETIndex12(SK1)) 'DATAパス12

                '---------------------------1mSpath-------------------------
                Input(1, KSatESTIndex1(SK1)) 'DATAパス1
                ' The KSatEST group covers fields 337–348. This is field 338.
                Input(1, KSatESTIndex2(SK1)) 'DATAパス2
                Input(1, KSatESTIndex3(SK1)) 'DATAパス3
                Input(1, KSatESTIndex4(SK1)) 'DATAパス4
                Input(1, KSatESTIndex5(SK1)) 'DATAパス5
                Input(1, KSatESTIndex6(SK1)) 'DATAパス6
                Input(1, KSatESTIndex7(SK1)) 'DATAパス7
                Input(1, KSatESTIndex8(SK1)) 'DATAパス8
                Input(1, KSatESTIndex9(SK1)) 'DATAパス9
                Input(1, KSatESTIndex10(SK1)) 'DATAパス10
                Input(1, KSatESTIndex11(SK1)) 'DATAパス11
                Input(1, KSatESTIndex12(SK1)) 'DATAパス12

                ' Fields 349–360, the twelve KSunEST values.
                Input(1, KSunESTIndex1(SK1)) 'DATAパス1
                Input(1, KSunESTIndex2(SK1)) 'DATAパス2
                Input(1, KSunESTIndex3(SK1)) 'DATAパス3
                Input(1, KSunESTIndex4(SK1)) 'DATAパス4
                Input(1, KSunESTIndex5(SK1)) 'DATAパス5
                Input(1, KSunESTIndex6(SK1)) 'DATAパス6
                Input(1, KSunESTIndex7(SK1)) 'DATAパス7
                Input(1, KSunESTIndex8(SK1)) 'DATAパス8
                Input(1, KSunESTIndex9(SK1)) 'DATAパス9
                Input(1, KSunESTIndex10(SK1)) 'DATAパス10
                Input(1, KSunESTIndex11(SK1)) 'DATAパス11
                Input(1, KSunESTIndex12(SK1)) 'DATAパス12

                '---------------------------1mSpath-------------------------
                Input(1, KSatEETIndex1(SK1)) 'DATAパス1
                ' The KSatEET group covers fields 361–372. This is field 362.
                Input(1, KSatEETIndex2(SK1)) 'DATAパス2
                Input(1, KSatEETIndex3(SK1)) 'DATAパス3
                Input(1, KSatEETIndex4(SK1)) 'DATAパス4
                Input(1, KSatEETIndex5(SK1)) 'DATAパス5
                Input(1, KSatEETIndex6(SK1)) 'DATAパス6
                Input(1, KSatEETIndex7(SK1)) 'DATAパス7
                Input(1, KSatEETIndex8(SK1)) 'DATAパス8
                Input(1, KSatEETIndex9(SK1)) 'DATAパス9
                Input(1, KSatEETIndex10(SK1)) 'DATAパス10
                Input(1, KSatEETIndex11(SK1)) 'DATAパス11
                Input(1, KSatEETIndex12(SK1)) 'DATAパス12

                ' Fields 373–384, the twelve KSunEET values. This ends the 96-field K block.
                Input(1, KSunEETIndex1(SK1)) 'DATAパス1
                Input(1, KSunEETIndex2(SK1)) 'DATAパス2
                Input(1, KSunEETIndex3(SK1)) 'DATAパス3
                Input(1, KSunEETIndex4(SK1)) 'DATAパス4
                Input(1, KSunEETIndex5(SK1)) 'DATAパス5
                Input(1, KSunEETIndex6(SK1)) 'DATAパス6
                Input(1, KSunEETIndex7(SK1)) 'DATAパス7
                Input(1, KSunEETIndex8(SK1)) 'DATAパス8
                Input(1, KSunEETIndex9(SK1)) 'DATAパス9
                Input(1, KSunEETIndex10(SK1)) 'DATAパス10
                Input(1, KSunEETIndex11(SK1)) 'DATAパス11
                Input(1, KSunEETIndex12(SK1)) 'DATAパス12
                '--------------------------------------------------------------------------------------
                Input(1, GSatSTIndex(SK1)) 'DATA
                ' The G arrays take one value per record, not a numbered group. GSatST was field
                ' 385 and this is field 386. All four Sat values come before all four Sun values,
                ' ending at field 392.
                Input(1, GSatETIndex(SK1)) 'DATA
                Input(1, GSatESTIndex(SK1)) 'DATA
                Input(1, GSatEETIndex(SK1)) 'DATA
                Input(1, GSunSTIndex(SK1)) 'DATA
                Input(1, GSunETIndex(SK1)) 'DATA
                Input(1, GSunESTIndex(SK1)) 'DATA
                Input(1, GSunEETIndex(SK1)) 'DATA

                '開口面-----------------------even--1mS-------------------------------------------------------------------
                'SK1----------------------------------------------------------------------------------------------------------------
                Input(1, SKDST2Index1(SK1)) 'DATAパス1
                ' The SK…2 block has twelve groups of ten. The SKDST2 group covers fields 393–402,
                ' and this read is field 394. Unlike earlier blocks, each part here is a D, Sat,
                ' Sun triple rather than a Sat/Sun pair.
                Input(1, SKDST2Index2(SK1)) 'DATAパス2
                Input(1, SKDST2Index3(SK1)) 'DATAパス3
                Input(1, SKDST2Index4(SK1)) 'DATAパス4
                Input(1, SKDST2Index5(SK1)) 'DATAパス5
                Input(1, SKDST2Index6(SK1)) 'DATAパス6
                Input(1, SKDST2Index7(SK1)) 'DATAパス7
                Input(1, SKDST2Index8(SK1)) 'DATAパス8
                Input(1, SKDST2Index9(SK1)) 'DATAパス9
                Input(1, SKDST2Index10(SK1)) 'DATAパス10

                ' Fields 403–412, the ten SKSatST2 values.
                Input(1, SKSatST2Index1(SK1)) 'DATAパス1
                Input(1, SKSatST2Index2(SK1)) 'DATAパス2
                Input(1, SKSatST2Index3(SK1)) 'DATAパス3
                Input(1, SKSatST2Index4(SK1)) 'DATAパス4
                Input(1, SKSatST2Index5(SK1)) 'DATAパス5
                Input(1, SKSatST2Index6(SK1)) 'DATAパス6
                Input(1, SKSatST2Index7(SK1)) 'DATAパス7
                Input(1, SKSatST2Index8(SK1)) 'DATAパス8
                Input(1, SKSatST2Index9(SK1)) 'DATAパス9
                Input(1, SKSatST2Index10(SK1)) 'DATAパス10

                ' Fields 413–422, the ten SKSunST2 values.
                Input(1, SKSunST2Index1(SK1)) 'DATAパス1
                Input(1, SKSunST2Index2(SK1)) 'DATAパス2
                Input(1, SKSunST2Index3(SK1)) 'DATAパス3
                Input(1, SKSunST2Index4(SK1)) 'DATAパス4
                Input(1, SKSunST2Index5(SK1)) 'DATAパス5
                Input(1, SKSunST2Index6(SK1)) 'DATAパス6
                Input(1, SKSunST2Index7(SK1)) 'DATAパス7
                Input(1, SKSunST2Index8(SK1)) 'DATAパス8
                Input(1, SKSunST2Index9(SK1)) 'DATAパス9
                Input(1, SKSunST2Index10(SK1)) 'DATAパス10

                ' Fields 423–432, the ten SKDET2 values. This starts the second triple.
                Input(1, SKDET2Index1(SK1)) 'DATAパス1
                Input(1, SKDET2Index2(SK1)) 'DATAパス2
                Input(1, SKDET2Index3(SK1)) 'DATAパス3
                Input(1, SKDET2Index4(SK1)) 'DATAパス4
                Input(1, SKDET2Index5(SK1)) 'DATAパス5
                Input(1, SKDET2Index6(SK1)) 'DATAパス6
                Input(1, SKDET2Index7(SK1)) 'DATAパス7
                Input(1, SKDET2Index8(SK1)) 'DATAパス8
                Input(1, SKDET2Index9(SK1)) 'DATAパス9
                Input(1, SKDET2Index10(SK1)) 'DATAパス10

                ' Fields 433–442, the ten SKSatET2 values.
                Input(1, SKSatET2Index1(SK1)) 'DATAパス1
                Input(1, SKSatET2Index2(SK1)) 'DATAパス2
                Input(1, SKSatET2Index3(SK1)) 'DATAパス3
                Input(1, SKSatET2Index4(SK1)) 'DATAパス4
                Input(1, SKSatET2Index5(SK1)) 'DATAパス5
                Input(1, SKSatET2Index6(SK1)) 'DATAパス6
                Input(1, SKSatET2Index7(SK1)) 'DATAパス7
                Input(1, SKSatET2Index8(SK1)) 'DATAパス8
                Input(1, SKSatET2Index9(SK1)) 'DATAパス9
                Input(1, SKSatET2Index10(SK1)) 'DATAパス10

                ' Fields 443–452, the ten SKSunET2 values.
                Input(1, SKSunET2Index1(SK1)) 'DATAパス1
                Input(1, SKSunET2Index2(SK1)) 'DATAパス2
                Input(1, SKSunET2Index3(SK1)) 'DATAパス3
                Input(1, SKSunET2Index4(SK1)) 'DATAパス4
                Input(1, SKSunET2Index5(SK1)) 'DATAパス5
                Input(1, SKSunET2Index6(SK1)) 'DATAパス6
                Input(1, SKSunET2Index7(SK1)) 'DATAパス7
                Input(1, SKSunET2Index8(SK1)) 'DATAパス8
                Input(1, SKSunET2Index9(SK1)) 'DATAパス9
                Input(1, SKSunET2Index10(SK1)) 'DATAパス10

                '---------------------------1mSpath-------------------------
                Input(1, SKEST2Index1(SK1)) 'DATAパス1
                ' The SKEST2 group covers fields 453–462. This is field 454.
                Input(1, SKEST2Index2(SK1)) 'DATAパス2
                Input(1, SKEST2Index3(SK1)) 'DATAパス3
                Input(1, SKEST2Index4(SK1)) 'DATAパス4
                Input(1, SKEST2Index5(SK1)) 'DATAパス5
                Input(1, SKEST2Index6(SK1)) 'DATAパス6
                Input(1, SKEST2Index7(SK1)) 'DATAパス7
                Input(1, SKEST2Index8(SK1)) 'DATAパス8
                Input(1, SKEST2Index9(SK1)) 'DATAパス9
                Input(1, SKEST2Index10(SK1)) 'DATAパス10

                ' Fields 463–472, the ten SKSatEST2 values.
                Input(1, SKSatEST2Index1(SK1)) 'DATAパス1
                Input(1, SKSatEST2Index2(SK1)) 'DATAパス2
                Input(1, SKSatEST2Index3(SK1)) 'DATAパス3
                Input(1, SKSatEST2Index4(SK1)) 'DATAパス4
                Input(1, SKSatEST2Index5(SK1)) 'DATAパス5
                Input(1, SKSatEST2Index6(SK1)) 'DATAパス6
                Input(1, SKSatEST2Index7(SK1)) 'DATAパス7
                Input(1, SKSatEST2Index8(SK1)) 'DATAパス8
                Input(1, SKSatEST2Index9(SK1)) 'DATAパス9
                Input(1, SKSatEST2Index10(SK1)) 'DATAパス10

                ' Fields 473–482, the ten SKSunEST2 values.
                Input(1, SKSunEST2Index1(SK1)) 'DATAパス1
                Input(1, SKSunEST2Index2(SK1)) 'DATAパス2
                Input(1, SKSunEST2Index3(SK1)) 'DATAパス3
                Input(1, SKSunEST2Index4(SK1)) 'DATAパス4
                Input(1, SKSunEST2Index5(SK1)) 'DATAパス5
                Input(1, SKSunEST2Index6(SK1)) 'DATAパス6
                Input(1, SKSunEST2Index7(SK1)) 'DATAパス7
                Input(1, SKSunEST2Index8(SK1)) 'DATAパス8
                Input(1, SKSunEST2Index9(SK1)) 'DATAパス9
                Input(1, SKSunEST2Index10(SK1)) 'DATAパス10

                '---------------------------1mSpath-------------------------
                Input(1, SKEET2Index1(SK1)) 'DATAパス1
                ' The SKEET2 group covers fields 483–492. This is field 484.
                Input(1, SKEET2Index2(SK1)) 'DATAパス2
                Input(1, SKEET2Index3(SK1)) 'DATAパス3
                Input(1, SKEET2Index4(SK1)) 'DATAパス4
                Input(1, SKEET2Index5(SK1)) 'DATAパス5
                Input(1, SKEET2Index6(SK1)) 'DATAパス6
                Input(1, SKEET2Index7(SK1)) 'DATAパス7
                Input(1, SKEET2Index8(SK1)) 'DATAパス8
                Input(1, SKEET2Index9(SK1)) 'DATAパス9
                Input(1, SKEET2Index10(SK1)) 'DATAパス10

                ' Fields 493–502, the ten SKSatEET2 values.
                Input(1, SKSatEET2Index1(SK1)) 'DATAパス1
                Input(1, SKSatEET2Index2(SK1)) 'DATAパス2
                Input(1, SKSatEET2Index3(SK1)) 'DATAパス3
                Input(1, SKSatEET2Index4(SK1)) 'DATAパス4
                Input(1, SKSatEET2Index5(SK1)) 'DATAパス5
                Input(1, SKSatEET2Index6(SK1)) 'DATAパス6
                Input(1, SKSatEET2Index7(SK1)) 'DATAパス7
                Input(1, SKSatEET2Index8(SK1)) 'DATAパス8
                Input(1, SKSatEET2Index9(SK1)) 'DATAパス9
                Input(1, SKSatEET2Index10(SK1)) 'DATAパス10

                ' Fields 503–512, the ten SKSunEET2 values.
                Input(1, SKSunEET2Index1(SK1)) 'DATAパス1
                Input(1, SKSunEET2Index2(SK1)) 'DATAパス2
                Input(1, SKSunEET2Index3(SK1)) 'DATAパス3
                Input(1, SKSunEET2Index4(SK1)) 'DATAパス4
                Input(1, SKSunEET2Index5(SK1)) 'DATAパス5
                Input(1, SKSunEET2Index6(SK1)) 'DATAパス6
                Input(1, SKSunEET2Index7(SK1)) 'DATAパス7
                Input(1, SKSunEET2Index8(SK1)) 'DATAパス8
                Input(1, SKSunEET2Index9(SK1)) 'DATAパス9
                ' Field 512, the last field of the record. The next pass reads its first field
                ' into kaikoubu.KSatDOTIndex1 at SK1 + 1, so any stray or missing field in the
                ' file shifts every following record.
                Input(1, SKSunEET2Index10(SK1)) 'DATAパス10
                '------------------------------------------------------------------------------------
            Next
        End If
    End Sub
End Module
