' Reads one block of weather records from an open text file into the shared WeatherData array, and
' declares the program-wide state that the rest of the program reads and writes. Weather9 pulls
' 210 consecutive lines from file number 1 and stores them under first index 9, filling 30 rows of
' 7 values each, row by row. The other modules hold only public fields and no logic: Boolean
' option flags, 101-slot material arrays, search checkbox flags, humidity and season totals, and
' date, place and file-name values with a second CHG-suffixed set. Every field is public at module
' level, so any routine can change them, and nothing here controls who sets them or when.
Option Explicit On

Imports VB = Microsoft.VisualBasic

Partial Module weather

    ''' <summary>
    ''' Fills WeatherData(9, r, c) for r = 1 to 30 and c = 1 to 7 from file number 1, one line per
    ''' cell. File number 1 must already be open for input with FileOpen and positioned at the first
    ''' line of this block. Each read advances the file, so whatever reads next starts just after
    ''' these 210 lines. If the file ends early, LineInput throws, and the cells not yet reached
    ''' keep their previous contents.
    ''' </summary>
    Public Sub Weather9()
        ' The k-th line read, counting from 1, lands in row (k - 1) \ 7 + 1 and column (k - 1) Mod
        ' 7 + 1. For example, the 10th line gives row 9 \ 7 + 1 = 2 and column 9 Mod 7 + 1 = 3,
        ' which is WeatherData(9, 2, 3).
        WeatherData(9, 1, 1) = LineInput(1)
        WeatherData(9, 1, 2) = LineInput(1)
        WeatherData(9, 1, 3) = LineInput(1)
        WeatherData(9, 1, 4) = LineInput(1)
        WeatherData(9, 1, 5) = LineInput(1)
        WeatherData(9, 1, 6) = LineInput(1)
        WeatherData(9, 1, 7) = LineInput(1)
        ' Row 2 begins with the 8th line read. LineInput returns lines in file order, so the order
        ' of these statements alone decides which cell each line fills; reordering them shifts
        ' every later value into a different cell.
        WeatherData(9, 2, 1) = LineInput(1)
        WeatherData(9, 2, 2) = LineInput(1)
        WeatherData(9, 2, 3) = LineInput(1)
        WeatherData(9, 2, 4) = LineInput(1)
        WeatherData(9, 2, 5) = LineInput(1)
        WeatherData(9, 2, 6) = LineInput(1)
        WeatherData(9, 2, 7) = LineInput(1)
        WeatherData(9, 3, 1) = LineInput(1)
        WeatherData(9, 3, 2) = LineInput(1)
        WeatherData(9, 3, 3) = LineInput(1)
        WeatherData(9, 3, 4) = LineInput(1)
        WeatherData(9, 3, 5) = LineInput(1)
        WeatherData(9, 3, 6) = LineInput(1)
        WeatherData(9, 3, 7) = LineInput(1)
        WeatherData(9, 4, 1) = LineInput(1)
        WeatherData(9, 4, 2) = LineInput(1)
        WeatherData(9, 4, 3) = LineInput(1)
        WeatherData(9, 4, 4) = LineInput(1)
        WeatherData(9, 4, 5) = LineInput(1)
        WeatherData(9, 4, 6) = LineInput(1)
        WeatherData(9, 4, 7) = LineInput(1)
        WeatherData(9, 5, 1) = LineInput(1)
        WeatherData(9, 5, 2) = LineInput(1)
        WeatherData(9, 5, 3) = LineInput(1)
        WeatherData(9, 5, 4) = LineInput(1)
        WeatherData(9, 5, 5) = LineInput(1)
        WeatherData(9, 5, 6) = LineInput(1)
        WeatherData(9, 5, 7) = LineInput(1)
        WeatherData(9, 6, 1) = LineInput(1)
        WeatherData(9, 6, 2) = LineInput(1)
        WeatherData(9, 6, 3) = LineInput(1)
        WeatherData(9, 6, 4) = LineInput(1)
        WeatherData(9, 6, 5) = LineInput(1)
        WeatherData(9, 6, 6) = LineInput(1)
        WeatherData(9, 6, 7) = LineInput(1)
        WeatherData(9, 7, 1) = LineInput(1)
        WeatherData(9, 7, 2) = LineInput(1)
        WeatherData(9, 7, 3) = LineInput(1)
        WeatherData(9, 7, 4) = LineInput(1)
        WeatherData(9, 7, 5) = LineInput(1)
        WeatherData(9, 7, 6) = LineInput(1)
        WeatherData(9, 7, 7) = LineInput(1)
        WeatherData(9, 8, 1) = LineInput(1)
        WeatherData(9, 8, 2) = LineInput(1)
        WeatherData(9, 8, 3) = LineInput(1)
        WeatherData(9, 8, 4) = LineInput(1)
        WeatherData(9, 8, 5) = LineInput(1)
        WeatherData(9, 8, 6) = LineInput(1)
        WeatherData(9, 8, 7) = LineInput(1)
        WeatherData(9, 9, 1) = LineInput(1)
        WeatherData(9, 9, 2) = LineInput(1)
        WeatherData(9, 9, 3) = LineInput(1)
        WeatherData(9, 9, 4) = LineInput(1)
        WeatherData(9, 9, 5) = LineInput(1)
        WeatherData(9, 9, 6) = LineInput(1)
        WeatherData(9, 9, 7) = LineInput(1)
        WeatherData(9, 10, 1) = LineInput(1)
        WeatherData(9, 10, 2) = LineInput(1)
        WeatherData(9, 10, 3) = LineInput(1)
        WeatherData(9, 10, 4) = LineInput(1)
        WeatherData(9, 10, 5) = LineInput(1)
        WeatherData(9, 10, 6) = LineInput(1)
        WeatherData(9, 10, 7) = LineInput(1)
        WeatherData(9, 11, 1) = LineInput(1)
        WeatherData(9, 11, 2) = LineInput(1)
        WeatherData(9, 11, 3) = LineInput(1)
        WeatherData(9, 11, 4) = LineInput(1)
        WeatherData(9, 11, 5) = LineInput(1)
        WeatherData(9, 11, 6) = LineInput(1)
        WeatherData(9, 11, 7) = LineInput(1)
        WeatherData(9, 12, 1) = LineInput(1)
        WeatherData(9, 12, 2) = LineInput(1)
        WeatherData(9, 12, 3) = LineInput(1)
        WeatherData(9, 12, 4) = LineInput(1)
        WeatherData(9, 12, 5) = LineInput(1)
        WeatherData(9, 12, 6) = LineInput(1)
        WeatherData(9, 12, 7) = LineInput(1)
        WeatherData(9, 13, 1) = LineInput(1)
        WeatherData(9, 13, 2) = LineInput(1)
        WeatherData(9, 13, 3) = LineInput(1)
        WeatherData(9, 13, 4) = LineInput(1)
        WeatherData(9, 13, 5) = LineInput(1)
        WeatherData(9, 13, 6) = LineInput(1)
        WeatherData(9, 13, 7) = LineInput(1)
        WeatherData(9, 14, 1) = LineInput(1)
        WeatherData(9, 14, 2) = LineInput(1)
        WeatherData(9, 14, 3) = LineInput(1)
        WeatherData(9, 14, 4) = LineInput(1)
        WeatherData(9, 14, 5) = LineInput(1)
        WeatherData(9, 14, 6) = LineInput(1)
        WeatherData(9, 14, 7) = LineInput(1)
        WeatherData(9, 15, 1) = LineInput(1)
        WeatherData(9, 15, 2) = LineInput(1)
        WeatherData(9, 15, 3) = LineInput(1)
        WeatherData(9, 15, 4) = LineInput(1)
        WeatherData(9, 15, 5) = LineInput(1)
        WeatherData(9, 15, 6) = LineInput(1)
        WeatherData(9, 15, 7) = LineInput(1)
        WeatherData(9, 16, 1) = LineInput(1)
        WeatherData(9, 16, 2) = LineInput(1)
        WeatherData(9, 16, 3) = LineInput(1)
        WeatherData(9, 16, 4) = LineInput(1)
        WeatherData(9, 16, 5) = LineInput(1)
        WeatherData(9, 16, 6) = LineInput(1)
        WeatherData(9, 16, 7) = LineInput(1)
        WeatherData(9, 17, 1) = LineInput(1)
        WeatherData(9, 17, 2) = LineInput(1)
        WeatherData(9, 17, 3) = LineInput(1)
        WeatherData(9, 17, 4) = LineInput(1)
        WeatherData(9, 17, 5) = LineInput(1)
        WeatherData(9, 17, 6) = LineInput(1)
        WeatherData(9, 17, 7) = LineInput(1)
        WeatherData(9, 18, 1) = LineInput(1)
        WeatherData(9, 18, 2) = LineInput(1)
        WeatherData(9, 18, 3) = LineInput(1)
        WeatherData(9, 18, 4) = LineInput(1)
        WeatherData(9, 18, 5) = LineInput(1)
        WeatherData(9, 18, 6) = LineInput(1)
        WeatherData(9, 18, 7) = LineInput(1)
        WeatherData(9, 19, 1) = LineInput(1)
        WeatherData(9, 19, 2) = LineInput(1)
        WeatherData(9, 19, 3) = LineInput(1)
        WeatherData(9, 19, 4) = LineInput(1)
        WeatherData(9, 19, 5) = LineInput(1)
        WeatherData(9, 19, 6) = LineInput(1)
        WeatherData(9, 19, 7) = LineInput(1)
        WeatherData(9, 20, 1) = LineInput(1)
        WeatherData(9, 20, 2) = LineInput(1)
        WeatherData(9, 20, 3) = LineInput(1)
        WeatherData(9, 20, 4) = LineInput(1)
        WeatherData(9, 20, 5) = LineInput(1)
        WeatherData(9, 20, 6) = LineInput(1)
        WeatherData(9, 20, 7) = LineInput(1)
        WeatherData(9, 21, 1) = LineInput(1)
        WeatherData(9, 21, 2) = LineInput(1)
        WeatherData(9, 21, 3) = LineInput(1)
        WeatherData(9, 21, 4) = LineInput(1)
        WeatherData(9, 21, 5) = LineInput(1)
        WeatherData(9, 21, 6) = LineInput(1)
        WeatherData(9, 21, 7) = LineInput(1)
        WeatherData(9, 22, 1) = LineInput(1)
        WeatherData(9, 22, 2) = LineInput(1)
        WeatherData(9, 22, 3) = LineInput(1)
        WeatherData(9, 22, 4) = LineInput(1)
        WeatherData(9, 22, 5) = LineInput(1)
        WeatherData(9, 22, 6) = LineInput(1)
        WeatherData(9, 22, 7) = LineInput(1)
        WeatherData(9, 23, 1) = LineInput(1)
        WeatherData(9, 23, 2) = LineInput(1)
        WeatherData(9, 23, 3) = LineInput(1)
        WeatherData(9, 23, 4) = LineInput(1)
        WeatherData(9, 23, 5) = LineInput(1)
        WeatherData(9, 23, 6) = LineInput(1)
        WeatherData(9, 23, 7) = LineInput(1)
        WeatherData(9, 24, 1) = LineInput(1)
        WeatherData(9, 24, 2) = LineInput(1)
        WeatherData(9, 24, 3) = LineInput(1)
        WeatherData(9, 24, 4) = LineInput(1)
        WeatherData(9, 24, 5) = LineInput(1)
        WeatherData(9, 24, 6) = LineInput(1)
        WeatherData(9, 24, 7) = LineInput(1)
        WeatherData(9, 25, 1) = LineInput(1)
        WeatherData(9, 25, 2) = LineInput(1)
        WeatherData(9, 25, 3) = LineInput(1)
        WeatherData(9, 25, 4) = LineInput(1)
        WeatherData(9, 25, 5) = LineInput(1)
        WeatherData(9, 25, 6) = LineInput(1)
        WeatherData(9, 25, 7) = LineInput(1)
        WeatherData(9, 26, 1) = LineInput(1)
        WeatherData(9, 26, 2) = LineInput(1)
        WeatherData(9, 26, 3) = LineInput(1)
        WeatherData(9, 26, 4) = LineInput(1)
        WeatherData(9, 26, 5) = LineInput(1)
        WeatherData(9, 26, 6) = LineInput(1)
        WeatherData(9, 26, 7) = LineInput(1)
        WeatherData(9, 27, 1) = LineInput(1)
        WeatherData(9, 27, 2) = LineInput(1)
        WeatherData(9, 27, 3) = LineInput(1)
        WeatherData(9, 27, 4) = LineInput(1)
        WeatherData(9, 27, 5) = LineInput(1)
        WeatherData(9, 27, 6) = LineInput(1)
        WeatherData(9, 27, 7) = LineInput(1)
        WeatherData(9, 28, 1) = LineInput(1)
        WeatherData(9, 28, 2) = LineInput(1)
        WeatherData(9, 28, 3) = LineInput(1)
        WeatherData(9, 28, 4) = LineInput(1)
        WeatherData(9, 28, 5) = LineInput(1)
        WeatherData(9, 28, 6) = LineInput(1)
        WeatherData(9, 28, 7) = LineInput(1)
        WeatherData(9, 29, 1) = LineInput(1)
        WeatherData(9, 29, 2) = LineInput(1)
        WeatherData(9, 29, 3) = LineInput(1)
        WeatherData(9, 29, 4) = LineInput(1)
        WeatherData(9, 29, 5) = LineInput(1)
        WeatherData(9, 29, 6) = LineInput(1)
        WeatherData(9, 29, 7) = LineInput(1)
        WeatherData(9, 30, 1) = LineInput(1)
        WeatherData(9, 30, 2) = LineInput(1)
        WeatherData(9, 30, 3) = LineInput(1)
        WeatherData(9, 30, 4) = LineInput(1)
        WeatherData(9, 30, 5) = LineInput(1)
        WeatherData(9, 30, 6) = LineInput(1)
        ' Row 30, column 7 takes the 210th line; after it, file number 1 is positioned at the line
        ' that follows this block.
        WeatherData(9, 30, 7) = LineInput(1)
    End Sub

End Module

''' <summary>
''' The OP and SO flags are plain Booleans, so each starts as False until some code sets it.
''' </summary>
Module zairyo

    '------- 空調編 -------
    Public OP1 As Boolean       'True:なし
    Public OP2 As Boolean       'True:なし
    Public OP3 As Boolean       'True:なし
    Public OP4 As Boolean       'True:なし
    Public OP5 As Boolean       'True:なし
    Public OP6 As Boolean       'True:なし
    Public OP7 As Boolean       'True:なし
    Public OP8 As Boolean       'True:なし
    Public OP9 As Boolean       'True:なし
    Public OP10 As Boolean       'True:なし
    Public OP11 As Boolean       'True:なし
    Public OP12 As Boolean       'True:なし
    Public OP13 As Boolean       'True:なし

    '----- 躯体編 -----

    Public SO1 As Boolean       'True:なし
    Public SO2 As Boolean       'True:なし
    Public SO3 As Boolean       'True:なし
    Public SO4 As Boolean       'True:なし
    Public SO5 As Boolean       'True:なし
    Public SO6 As Boolean       'True:なし
    Public SO7 As Boolean       'True:なし
    Public SO8 As Boolean       'True:なし

    ''' <summary>
    ''' Atusa is typed Object, so anything assigned to it is late-bound; it is a separate field from
    ''' Atusa1 to Atusa8 in Module14.
    ''' </summary>
    Public Atusa As Object

    ' ----- Public Variable -----
    Public Kinzoku1(100) ' 一般　航空　船舶　事務　住宅　劇場　図書　病院　学校　熱供　地下　ｷﾞｬﾗﾘｰ　百貨　座席数
    ''' <summary>
    ''' Each array declared as Name(100) has 101 slots, indices 0 through 100. With no As clause its
    ''' elements are Object and start as Nothing.
    ''' </summary>
    Public Kinzoku2(100) '   外　断熱　スプリンクラー　在室スペース
    Public Kinzoku3(100) '  建築時期　耐用年数　ＬＣＣ
    Public Kinzoku4(100)
    Public Kinzoku5(100)

    ''' <summary>
    ''' Every material group below repeats this shape: five arrays numbered 1 to 5, each with 101
    ''' Object slots.
    ''' </summary>
    Public Suna1(100)
    Public Suna2(100)
    Public Suna3(100)
    Public Suna4(100)
    Public Suna5(100)

    Public Concrete1(100)
    Public Concrete2(100)
    Public Concrete3(100)
    Public Concrete4(100)
    Public Concrete5(100)

    Public Sakan1(100)
    Public Sakan2(100)
    Public Sakan3(100)
    Public Sakan4(100)
    Public Sakan5(100)

    Public Wood1(100)
    Public Wood2(100)
    Public Wood3(100)
    Public Wood4(100)
    Public Wood5(100)

    Public Sement1(100)
    Public Sement2(100)
    Public Sement3(100)
    Public Sement4(100)
    Public Sement5(100)

    Public Yaki1(100)
    Public Yaki2(100)
    Public Yaki3(100)
    Public Yaki4(100)
    Public Yaki5(100)

    Public Asphalt1(100)
    Public Asphalt2(100)
    Public Asphalt3(100)
    Public Asphalt4(100)
    Public Asphalt5(100)

    Public SeniB1(100)
    Public SeniB2(100)
    Public SeniB3(100)
    Public SeniB4(100)
    Public SeniB5(100)

    Public Seni1(100)
    Public Seni2(100)
    Public Seni3(100)
    Public Seni4(100)
    Public Seni5(100)

    Public Jyusi1(100)
    Public Jyusi2(100)
    Public Jyusi3(100)
    Public Jyusi4(100)
    Public Jyusi5(100)

    Public Sonota1(100)
    Public Sonota2(100)
    Public Sonota3(100)
    Public Sonota4(100)
    Public Sonota5(100)

    ''' <summary>
    ''' The Tuika arrays keep the same 0 to 100 bounds, so an index of 101 or a negative index
    ''' raises IndexOutOfRangeException.
    ''' </summary>
    Public Tuika1(100)
    Public Tuika2(100)
    Public Tuika3(100)
    Public Tuika4(100)
    Public Tuika5(100)

End Module

Module Module10
    ''' <summary>
    ''' A single As String at the end of the list types every name in it, so all six flags are
    ''' String and start as Nothing.
    ''' </summary>
    Public Chk1D, Chk2D, Chk3D, Chk4D, Chk5D, Chk6D As String      ' 絞り込み検索用チェックボックスのフラグ(月編)
End Module

Module Module12
    ''' <summary>
    ''' All seven season totals on these two lines are Object, because the trailing As Object covers
    ''' each name in its list. Arithmetic on them is late-bound, and an unassigned one is Nothing.
    ''' </summary>
    Public Summer, SummerA, Winter, WinterA As Object       '季節型（＝全箇所計）
    Public All, AllSummer, AllWinter As Object       '季節型（＝全箇所計）
End Module

Module Module13
    ''' <summary>
    ''' These twenty flags are all Object. They are distinct from Chk1A to Chk20A in Module3 and
    ''' Chk1D to Chk6D in Module10, so setting one group leaves the others unchanged.
    ''' </summary>
    Public Chk1B, Chk2B, Chk3B, Chk4B, Chk5B, Chk6B, Chk7B, Chk8B, Chk9B, Chk10B As Object       ' 絞り込み検索用チェックボックスのフラグ(系統編)
    Public Chk11B, Chk12B, Chk13B, Chk14B, Chk15B, Chk16B, Chk17B, Chk18B, Chk19B, Chk20B As Object       ' 絞り込み検索用チェックボックスのフラグ(系統編)
End Module

Module Module14
    ''' <summary>
    ''' Every name in this list, CTypeAtusa included, is Object. Atusa1 to Atusa8 are fields of
    ''' their own and do not share storage with the Atusa field in zairyo.
    ''' </summary>
    Public SummerSitudo, SummerMaxSitudo, SummerMinSitudo, WinterSitudo, WinterMaxSitudo, WinterMinSitudo, MiddleSitudo, MiddleMaxSitudo, MiddleMinSitudo, Atusa1, Atusa2, Atusa3, Atusa4, Atusa5, Atusa6, Atusa7, Atusa8, CTypeAtusa As Object '湿度の算出用
End Module

Module Module2
    '--------------------------------------------------------------------------------------------------------
    Public Timei, Tatemono As String
    ''' <summary>
    ''' In a comma list, each As clause applies to the names before it, back to the previous As. So
    ''' Nen, Tuki and Niti are Object, Namae is String, and SpaceKazu, Ido and Keido are Object.
    ''' </summary>
    Public Nen, Tuki, Niti As Object, Namae As String, SpaceKazu, Ido, Keido As Object
    ''' <summary>
    ''' The numbered date sets 2 to 5 and their A and B variants are all separate Object fields; the
    ''' B variants exist only for sets 2 and 4.
    ''' </summary>
    Public Nen2, Tuki2, Niti2, Nen3, Tuki3, Niti3, Nen4, Tuki4, Niti4, Nen5, Tuki5, Niti5 As Object
    Public Nisu, YobiNisu, Syurui, Hyoji As Object
    Public Nen2A, Tuki2A, Niti2A, Nen3A, Tuki3A, Niti3A, Nen4A, Tuki4A, Niti4A, Nen5A, Tuki5A, Niti5A As Object
    Public Nen2B, Tuki2B, Niti2B, Nen4B, Tuki4B, Niti4B As Object
    ''' <summary>
    ''' NenA, TukiA and NitiA are Short, unlike Nen, Tuki and Niti. Assigning a value outside -32768
    ''' to 32767 raises OverflowException, and fractional values are rounded on assignment.
    ''' </summary>
    Public NenA As Short
    Public TukiA As Short
    Public NitiA As Short
    ''' <summary>
    ''' SyuruiA is Short, while ElseSyuruiA, HyojiA and SpaceKazuA are Object.
    ''' </summary>
    Public SpaceKazuA As Object, SyuruiA As Short, ElseSyuruiA, HyojiA As Object
    Public NenC As Object
    '--------------------------------------------------------------------------------------------------------
End Module

Module Module3
    ' 系統編
    '絞込み検索用 チェックボックスのフラグ
    Public Chk1A, Chk2A, Chk3A, Chk4A, Chk5A, Chk6A, Chk7A, Chk8A, Chk9A, Chk10A As Object
    ''' <summary>
    ''' Chk1A to Chk20A are Object and hold Nothing until a value is stored.
    ''' </summary>
    Public Chk11A, Chk12A, Chk13A, Chk14A, Chk15A, Chk16A, Chk17A, Chk18A, Chk19A, Chk20A As Object
End Module

Module Module6
    ''' <summary>
    ''' A String field that is Nothing until assigned.
    ''' </summary>
    Public TargetFileName As String
End Module

Module Module7
    ''' <summary>
    ''' The CHG fields take the Module2 names with a CHG suffix and the same types, under the same
    ''' list rules; no Nen counterpart is declared, and the B variants appear only for sets 2 and 4.
    ''' </summary>
    Public TimeiCHG, TatemonoCHG As String
    Public TukiCHG, NitiCHG As Object, NamaeCHG As String, SpaceKazuCHG, IdoCHG, KeidoCHG As Object
    Public Tuki2BCHG, Niti2BCHG, Tuki3CHG, Niti3CHG, Tuki4BCHG, Niti4BCHG As Object
    Public Tuki5CHG, Niti5CHG As Object
    Public NisuCHG, YobiNisuCHG, SyuruiCHG, HyojiCHG As Object
    ''' <summary>
    ''' SSFilename is a String of its own; no code here links it to TargetFileName in Module6.
    ''' </summary>
    Public SSFilename As String
End Module
