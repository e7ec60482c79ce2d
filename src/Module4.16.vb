' Writes tabular records from the shared DataTable and SK arrays as comma-delimited text to the
' already-open file number 1, using the Visual Basic Write and WriteLine file functions. Each
' routine loops over record indices 1 to MaxRec1, or over record 1 alone when MaxRec1 is Nothing.
' It reads a fixed band of DataTable rows, with the first index picking the field and the second
' picking the record. Callers must open file number 1 before calling and close it afterwards,
' because neither routine opens or closes it.
Partial Module Module4

    ''' <summary>
    ''' Writes five lines for each record. The first line holds the 32 DataTable values from rows
    ''' 1302 to 1333. Each of the next four lines holds positions 7 to 10 of one SK array group:
    ''' SKDST, then SKDET, then SKEST, then SKEET.
    ''' </summary>
    Public Sub HozonIso5()
        Dim ICou2 As Object

        ' IsNothing is true only when MaxRec1 holds no value, and then exactly one record is
        ' written. A MaxRec1 of 0 is not Nothing, so it takes the Else branch, where For 1 To 0
        ' runs no times and nothing is written.
        If IsNothing(MaxRec1) Then
            For ICou2 = 1 To 1
                ' Write puts a comma after each value and quotes strings, so the column order in
                ' the file is exactly the order of these calls. Reordering them changes the line
                ' layout.
                Write(1, DataTable(1302, ICou2)) '納期(荷受時間)
                Write(1, DataTable(1303, ICou2)) '発送SCD
                Write(1, DataTable(1304, ICou2)) '部品コード
                Write(1, DataTable(1305, ICou2)) '入り数
                Write(1, DataTable(1306, ICou2)) '単位
                Write(1, DataTable(1307, ICou2)) '配荷指示数（設定数）（コンテナ数）
                Write(1, DataTable(1308, ICou2)) '位置No.
                Write(1, DataTable(1309, ICou2)) '仕入先
                Write(1, DataTable(1310, ICou2)) '品名1
                Write(1, DataTable(1311, ICou2)) '品名2
                Write(1, DataTable(1312, ICou2)) '品名3
                Write(1, DataTable(1313, ICou2)) '①共通
                Write(1, DataTable(1314, ICou2)) '②検査（N1,NB）
                Write(1, DataTable(1315, ICou2)) '場所
                Write(1, DataTable(1316, ICou2)) '親便
                Write(1, DataTable(1317, ICou2)) '枝番
                Write(1, DataTable(1318, ICou2)) '山所
                Write(1, DataTable(1319, ICou2)) 'SPS収容数
                Write(1, DataTable(1320, ICou2)) 'SPS面
                Write(1, DataTable(1321, ICou2)) 'SPS段
                Write(1, DataTable(1322, ICou2)) 'SPS列
                Write(1, DataTable(1323, ICou2)) 'KANBAN収容数
                Write(1, DataTable(1324, ICou2)) 'KANBAN面
                Write(1, DataTable(1325, ICou2)) 'KANBAN段
                Write(1, DataTable(1326, ICou2)) 'KANBAN列
                Write(1, DataTable(1327, ICou2)) 'IC発行枚数(SPS:20、KANBAN:21)
                Write(1, DataTable(1328, ICou2)) 'ロット数
                Write(1, DataTable(1329, ICou2)) 'シリアスNo
                Write(1, DataTable(1330, ICou2)) 'SPSコード
                Write(1, DataTable(1331, ICou2)) 'メーカーコード
                Write(1, DataTable(1332, ICou2)) '部品名カナ
                ' WriteLine writes the 32nd value and ends the line, so rows 1302 to 1333 make up
                ' one comma-separated line.
                WriteLine(1, DataTable(1333, ICou2)) '型込
                ' Each of these four-value groups ends with WriteLine, so every SK array group
                ' gets its own line for the same record index.
                Write(1, SKDSTIndex7(ICou2))
                Write(1, SKDSTIndex8(ICou2))
                Write(1, SKDSTIndex9(ICou2))
                WriteLine(1, SKDSTIndex10(ICou2))
                Write(1, SKDETIndex7(ICou2))
                Write(1, SKDETIndex8(ICou2))
                Write(1, SKDETIndex9(ICou2))
                WriteLine(1, SKDETIndex10(ICou2))
                Write(1, SKESTIndex7(ICou2))
                Write(1, SKESTIndex8(ICou2))
                Write(1, SKESTIndex9(ICou2))
                WriteLine(1, SKESTIndex10(ICou2))
                Write(1, SKEETIndex7(ICou2))
                Write(1, SKEETIndex8(ICou2))
                Write(1, SKEETIndex9(ICou2))
                WriteLine(1, SKEETIndex10(ICou2))

            Next
        Else
            ' When MaxRec1 is 3, records 1, 2 and 3 are written, which gives 15 lines: five per
            ' record in the same layout as the branch above.
            For ICou2 = 1 To MaxRec1
                Write(1, DataTable(1302, ICou2)) '納期(荷受時間)
                Write(1, DataTable(1303, ICou2)) '発送SCD
                Write(1, DataTable(1304, ICou2)) '部品コード
                Write(1, DataTable(1305, ICou2)) '入り数
                Write(1, DataTable(1306, ICou2)) '単位
                Write(1, DataTable(1307, ICou2)) '配荷指示数（設定数）（コンテナ数）
                Write(1, DataTable(1308, ICou2)) '位置No.
                Write(1, DataTable(1309, ICou2)) '仕入先
                Write(1, DataTable(1310, ICou2)) '品名1
                Write(1, DataTable(1311, ICou2)) '品名2
                Write(1, DataTable(1312, ICou2)) '品名3
                Write(1, DataTable(1313, ICou2)) '①共通
                Write(1, DataTable(1314, ICou2)) '②検査（N1,NB）
                Write(1, DataTable(1315, ICou2)) '場所
                Write(1, DataTable(1316, ICou2)) '親便
                Write(1, DataTable(1317, ICou2)) '枝番
                Write(1, DataTable(1318, ICou2)) '山所
                Write(1, DataTable(1319, ICou2)) 'SPS収容数
                Write(1, DataTable(1320, ICou2)) 'SPS面
                Write(1, DataTable(1321, ICou2)) 'SPS段
                Write(1, DataTable(1322, ICou2)) 'SPS列
                Write(1, DataTable(1323, ICou2)) 'KANBAN収容数
                Write(1, DataTable(1324, ICou2)) 'KANBAN面
                Write(1, DataTable(1325, ICou2)) 'KANBAN段
                Write(1, DataTable(1326, ICou2)) 'KANBAN列
                Write(1, DataTable(1327, ICou2)) 'IC発行枚数(SPS:20、KANBAN:21)
                Write(1, DataTable(1328, ICou2)) 'ロット数
                Write(1, DataTable(1329, ICou2)) 'シリアスNo
                Write(1, DataTable(1330, ICou2)) 'SPSコード
                Write(1, DataTable(1331, ICou2)) 'メーカーコード
                Write(1, DataTable(1332, ICou2)) '部品名カナ
                WriteLine(1, DataTable(1333, ICou2)) '型込
                Write(1, SKDSTIndex7(ICou2))
                Write(1, SKDSTIndex8(ICou2))
                Write(1, SKDSTIndex9(ICou2))
                WriteLine(1, SKDSTIndex10(ICou2))
                Write(1, SKDETIndex7(ICou2))
                Write(1, SKDETIndex8(ICou2))
                Write(1, SKDETIndex9(ICou2))
                WriteLine(1, SKDETIndex10(ICou2))
                Write(1, SKESTIndex7(ICou2))
                Write(1, SKESTIndex8(ICou2))
                Write(1, SKESTIndex9(ICou2))
                WriteLine(1, SKESTIndex10(ICou2))
                Write(1, SKEETIndex7(ICou2))
                Write(1, SKEETIndex8(ICou2))
                Write(1, SKEETIndex9(ICou2))
                WriteLine(1, SKEETIndex10(ICou2))
            Next
        End If
    End Sub

    ''' <summary>
    ''' Writes one line for each record, made of the ten DataTable values from rows 1334 to 1343, to
    ''' file number 1. It uses the same record-count rule as HozonIso5.
    ''' </summary>
    Public Sub HozonIso6()
        Dim ICou2 As Object

        ' As in HozonIso5, only a MaxRec1 of Nothing falls back to writing record 1. A MaxRec1 of
        ' 0 writes nothing.
        If IsNothing(MaxRec1) Then
            For ICou2 = 1 To 1
                Write(1, DataTable(1334, ICou2)) '部品番号
                Write(1, DataTable(1335, ICou2)) '品名
                Write(1, DataTable(1336, ICou2)) '便Ｎｏ
                Write(1, DataTable(1337, ICou2)) '納品日付
                Write(1, DataTable(1338, ICou2)) '仕入先名
                Write(1, DataTable(1339, ICou2)) '入数
                Write(1, DataTable(1340, ICou2)) '単位
                Write(1, DataTable(1341, ICou2)) 'コンテナ数
                Write(1, DataTable(1342, ICou2)) '数量
                ' The tenth value, row 1343, closes the record's line. It is the only field here
                ' without a label.
                WriteLine(1, DataTable(1343, ICou2))
            Next
        Else
            ' When MaxRec1 is 4, four lines of ten comma-separated values each are written, one
            ' for each record.
            For ICou2 = 1 To MaxRec1
                Write(1, DataTable(1334, ICou2)) '部品番号
                Write(1, DataTable(1335, ICou2)) '品名
                Write(1, DataTable(1336, ICou2)) '便Ｎｏ
                Write(1, DataTable(1337, ICou2)) '納品日付
                Write(1, DataTable(1338, ICou2)) '仕入先名
                Write(1, DataTable(1339, ICou2)) '入数
                Write(1, DataTable(1340, ICou2)) '単位
                Write(1, DataTable(1341, ICou2)) 'コンテナ数
                Write(1, DataTable(1342, ICou2)) '数量
                WriteLine(1, DataTable(1343, ICou2))
            Next
        End If
    End Sub
End Module
