Partial Module Module4

    ''' <summary>
    ''' Appends results to file number 1, which the caller must already have opened for output. If
    ''' it is not open, the first Write raises an error and nothing is written. Each case goes out
    ''' as 8 output lines holding 480 comma-separated values, so a reader must take the values by
    ''' position, not by name.
    ''' </summary>
    Public Sub HozonIso11()
        ' Both loops start i at 1, so entry 0 of every result is never written.
        Dim i As Object

        'ロータよりケースへの力－歯先／牽引・圧縮・トルク
        '隙間の経路解析要素
        '軸力，半径(ラジアル)力，スラスト方向トルク，ラジアル方向トルク
        'タイミングギヤあり・なし対応
        If IsNothing(MaxRec1) Then
            ' With no record count set, this writes exactly one case, index 1. The column layout
            ' must stay identical to the Else branch so that files from either path read the same
            ' way.
            For i = 1 To 1
                Write(1, MGSWDOTIndex1(i))      'min gap sum work, delta tall, top　：最小隙間和，歯先側仕事差分 上部
                Write(1, MGSWDOTIndex2(i))      'min gap sum work, delta tall, top　：最小隙間和，歯先側仕事差分 吸入側
                Write(1, MGSWDOTIndex3(i))      'min gap sum work, delta tall, top　：最小隙間和，歯先側仕事差分 左部
                Write(1, MGSWDOTIndex4(i))      'min gap sum work, delta tall, top　：最小隙間和，歯先側仕事差分 右部
                Write(1, MGSWDOTIndex5(i))      'min gap sum work, delta tall, top　：最小隙間和，歯先側仕事差分 上部 クリアランス
                Write(1, MGSWDOTIndex6(i))      'min gap sum work, delta tall, top　：最小隙間和，歯先側仕事差分 吸入側 クリアランス
                Write(1, MGSWDOTIndex7(i))      'min gap sum work, delta tall, top　：最小隙間和，歯先側仕事差分 左部 クリアランス
                Write(1, MGSWDOTIndex8(i))      'min gap sum work, delta tall, top　：最小隙間和，歯先側仕事差分 右部 クリアランス
                Write(1, MGSWDOTIndex9(i))      'min gap sum work, delta tall, top　：最小隙間和，歯先側仕事差分 上部 クリアランス－実隙間
                Write(1, MGSWDOTIndex10(i))      'min gap sum work, delta tall, top　：最小隙間和，歯先側仕事差分 吸入側 クリアランス－実隙間
                Write(1, MGSWDOTIndex11(i))     'min gap sum work, delta tall, top　：最小隙間和，歯先側仕事差分 左部 クリアランス－実隙間
                Write(1, MGSWDOTIndex12(i))     'min gap sum work, delta tall, top　：最小隙間和，歯先側仕事差分 右部 クリアランス－実隙間

                Write(1, MGSWDCTIndex1(i))      'min gap sum work, delta tall, top　：最小隙間和，歯底側仕事差分 上部
                Write(1, MGSWDCTIndex2(i))      'min gap sum work, delta tall, top　：最小隙間和，歯底側仕事差分 吸入側
                Write(1, MGSWDCTIndex3(i))      'min gap sum work, delta tall, top　：最小隙間和，歯底側仕事差分 左部
                Write(1, MGSWDCTIndex4(i))      'min gap sum work, delta tall, top　：最小隙間和，歯底側仕事差分 右部
                Write(1, MGSWDCTIndex5(i))      'min gap sum work, delta tall, top　：最小隙間和，歯底側仕事差分 上部 クリアランス
                Write(1, MGSWDCTIndex6(i))      'min gap sum work, delta tall, top　：最小隙間和，歯底側仕事差分 吸入側 クリアランス
                Write(1, MGSWDCTIndex7(i))      'min gap sum work, delta tall, top　：最小隙間和，歯底側仕事差分 左部 クリアランス
                Write(1, MGSWDCTIndex8(i))      'min gap sum work, delta tall, top　：最小隙間和，歯底側仕事差分 右部 クリアランス
                Write(1, MGSWDCTIndex9(i))      'min gap sum work, delta tall, top　：最小隙間和，歯底側仕事差分 上部 クリアランス－実隙間
                Write(1, MGSWDCTIndex10(i))      'min gap sum work, delta tall, top　：最小隙間和，歯底側仕事差分 吸入側 クリアランス－実隙間
                Write(1, MGSWDCTIndex11(i))     'min gap sum work, delta tall, top　：最小隙間和，歯底側仕事差分 左部 クリアランス－実隙間
                Write(1, MGSWDCTIndex12(i))     'min gap sum work, delta tall, top　：最小隙間和，歯底側仕事差分 右部 クリアランス－実隙間

                ' EOT block, columns 25–36. MGSWEOTIndex5 is column 24 + 5 = 29.
                Write(1, MGSWEOTIndex1(i))      'min gap sum work, delta tall, top　：最小隙間和，歯先側仕事 上部
                Write(1, MGSWEOTIndex2(i))      'min gap sum work, delta tall, top　：最小隙間和，歯先側仕事 吸入側
                Write(1, MGSWEOTIndex3(i))      'min gap sum work, delta tall, top　：最小隙間和，歯先側仕事 左部
                Write(1, MGSWEOTIndex4(i))      'min gap sum work, delta tall, top　：最小隙間和，歯先側仕事 右部
                Write(1, MGSWEOTIndex5(i))      'min gap sum work, delta tall, top　：最小隙間和，歯先側仕事 上部 クリアランス
                Write(1, MGSWEOTIndex6(i))      'min gap sum work, delta tall, top　：最小隙間和，歯先側仕事 吸入側 クリアランス
                Write(1, MGSWEOTIndex7(i))      'min gap sum work, delta tall, top　：最小隙間和，歯先側仕事 左部 クリアランス
                Write(1, MGSWEOTIndex8(i))      'min gap sum work, delta tall, top　：最小隙間和，歯先側仕事 右部 クリアランス
                Write(1, MGSWEOTIndex9(i))      'min gap sum work, delta tall, top　：最小隙間和，歯先側仕事 上部 クリアランス－実隙間
                Write(1, MGSWEOTIndex10(i))      'min gap sum work, delta tall, top　：最小隙間和，歯先側仕事 吸入側 クリアランス－実隙間
                Write(1, MGSWEOTIndex11(i))     'min gap sum work, delta tall, top　：最小隙間和，歯先側仕事 左部 クリアランス－実隙間
                Write(1, MGSWEOTIndex12(i))     'min gap sum work, delta tall, top　：最小隙間和，歯先側仕事 右部 クリアランス－実隙間

                ' ECT block, columns 37–48.
                Write(1, MGSWECTIndex1(i))      'min gap sum work, delta tall, top　：最小隙間和，歯底側仕事 上部
                Write(1, MGSWECTIndex2(i))      'min gap sum work, delta tall, top　：最小隙間和，歯底側仕事 吸入側
                Write(1, MGSWECTIndex3(i))      'min gap sum work, delta tall, top　：最小隙間和，歯底側仕事 左部
                Write(1, MGSWECTIndex4(i))      'min gap sum work, delta tall, top　：最小隙間和，歯底側仕事 右部
                Write(1, MGSWECTIndex5(i))      'min gap sum work, delta tall, top　：最小隙間和，歯底側仕事 上部 クリアランス
                Write(1, MGSWECTIndex6(i))      'min gap sum work, delta tall, top　：最小隙間和，歯底側仕事 吸入側 クリアランス
                Write(1, MGSWECTIndex7(i))      'min gap sum work, delta tall, top　：最小隙間和，歯底側仕事 左部 クリアランス
                Write(1, MGSWECTIndex8(i))      'min gap sum work, delta tall, top　：最小隙間和，歯底側仕事 右部 クリアランス
                Write(1, MGSWECTIndex9(i))      'min gap sum work, delta tall, top　：最小隙間和，歯底側仕事 上部 クリアランス－実隙間
                Write(1, MGSWECTIndex10(i))      'min gap sum work, delta tall, top　：最小隙間和，歯底側仕事 吸入側 クリアランス－実隙間
                Write(1, MGSWECTIndex11(i))     'min gap sum work, delta tall, top　：最小隙間和，歯底側仕事 左部 クリアランス－実隙間
                WriteLine(1, MGSWECTIndex12(i))     'min gap sum work, delta tall, top　：最小隙間和，歯底側仕事 右部 クリアランス－実隙間

                Write(1, MUGSWDOTIndex1(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)，歯先側仕事差分 上部
                Write(1, MUGSWDOTIndex2(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)，歯先側仕事差分 吸入側
                Write(1, MUGSWDOTIndex3(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)，歯先側仕事差分 左部
                Write(1, MUGSWDOTIndex4(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)，歯先側仕事差分 右部
                Write(1, MUGSWDOTIndex5(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)，歯先側仕事差分 上部 クリアランス
                Write(1, MUGSWDOTIndex6(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)，歯先側仕事差分 吸入側 クリアランス
                Write(1, MUGSWDOTIndex7(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)，歯先側仕事差分 左部 クリアランス
                Write(1, MUGSWDOTIndex8(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)，歯先側仕事差分 右部 クリアランス
                Write(1, MUGSWDOTIndex9(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)，歯先側仕事差分 上部 クリアランス－実隙間
                Write(1, MUGSWDOTIndex10(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)，歯先側仕事差分 吸入側 クリアランス－実隙間
                Write(1, MUGSWDOTIndex11(i))     'min gap sum work, delta tall, top　：最小隙間和(ケース上側)，歯先側仕事差分 左部 クリアランス－実隙間
                Write(1, MUGSWDOTIndex12(i))     'min gap sum work, delta tall, top　：最小隙間和(ケース上側)，歯先側仕事差分 右部 クリアランス－実隙間

                Write(1, MUGSWDCTIndex1(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)，歯底側仕事差分 上部
                Write(1, MUGSWDCTIndex2(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)，歯底側仕事差分 吸入側
                Write(1, MUGSWDCTIndex3(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)，歯底側仕事差分 左部
                Write(1, MUGSWDCTIndex4(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)，歯底側仕事差分 右部
                Write(1, MUGSWDCTIndex5(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)，歯底側仕事差分 上部 クリアランス
                Write(1, MUGSWDCTIndex6(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)，歯底側仕事差分 吸入側 クリアランス
                Write(1, MUGSWDCTIndex7(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)，歯底側仕事差分 左部 クリアランス
                Write(1, MUGSWDCTIndex8(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)，歯底側仕事差分 右部 クリアランス
                Write(1, MUGSWDCTIndex9(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)，歯底側仕事差分 上部 クリアランス－実隙間
                Write(1, MUGSWDCTIndex10(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)，歯底側仕事差分 吸入側 クリアランス－実隙間
                Write(1, MUGSWDCTIndex11(i))     'min gap sum work, delta tall, top　：最小隙間和(ケース上側)，歯底側仕事差分 左部 クリアランス－実隙間
                Write(1, MUGSWDCTIndex12(i))     'min gap sum work, delta tall, top　：最小隙間和(ケース上側)，歯底側仕事差分 右部 クリアランス－実隙間

                ' MUGSW EOT block, columns 25–36.
                Write(1, MUGSWEOTIndex1(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)，歯先側仕事 上部
                Write(1, MUGSWEOTIndex2(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)，歯先側仕事 吸入側
                Write(1, MUGSWEOTIndex3(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)，歯先側仕事 左部
                Write(1, MUGSWEOTIndex4(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)，歯先側仕事 右部
                Write(1, MUGSWEOTIndex5(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)，歯先側仕事 上部 クリアランス
                Write(1, MUGSWEOTIndex6(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)，歯先側仕事 吸入側 クリアランス
                Write(1, MUGSWEOTIndex7(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)，歯先側仕事 左部 クリアランス
                Write(1, MUGSWEOTIndex8(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)，歯先側仕事 右部 クリアランス
                Write(1, MUGSWEOTIndex9(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)，歯先側仕事 上部 クリアランス－実隙間
                Write(1, MUGSWEOTIndex10(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)，歯先側仕事 吸入側 クリアランス－実隙間
                Write(1, MUGSWEOTIndex11(i))     'min gap sum work, delta tall, top　：最小隙間和(ケース上側)，歯先側仕事 左部 クリアランス－実隙間
                Write(1, MUGSWEOTIndex12(i))     'min gap sum work, delta tall, top　：最小隙間和(ケース上側)，歯先側仕事 右部 クリアランス－実隙間

                ' MUGSW ECT block, columns 37–48.
                Write(1, MUGSWECTIndex1(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)，歯底側仕事 上部
                Write(1, MUGSWECTIndex2(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)，歯底側仕事 吸入側
                Write(1, MUGSWECTIndex3(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)，歯底側仕事 左部
                Write(1, MUGSWECTIndex4(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)，歯底側仕事 右部
                Write(1, MUGSWECTIndex5(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)，歯底側仕事 上部 クリアランス
                Write(1, MUGSWECTIndex6(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)，歯底側仕事 吸入側 クリアランス
                Write(1, MUGSWECTIndex7(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)，歯底側仕事 左部 クリアランス
                Write(1, MUGSWECTIndex8(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)，歯底側仕事 右部 クリアランス
                Write(1, MUGSWECTIndex9(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)，歯底側仕事 上部 クリアランス－実隙間
                Write(1, MUGSWECTIndex10(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)，歯底側仕事 吸入側 クリアランス－実隙間
                Write(1, MUGSWECTIndex11(i))     'min gap sum work, delta tall, top　：最小隙間和(ケース上側)，歯底側仕事 左部 クリアランス－実隙間
                WriteLine(1, MUGSWECTIndex12(i))     'min gap sum work, delta tall, top　：最小隙間和(ケース上側)，歯底側仕事 右部 クリアランス－実隙間

                'Torqueに上限が無い場合(ータギヤあり)を出力 
                Write(1, MWDOTIndex1(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 上部
                Write(1, MWDOTIndex2(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 吸入側
                Write(1, MWDOTIndex3(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 左部
                Write(1, MWDOTIndex4(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 右部
                Write(1, MWDOTIndex5(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 上部 クリアランス
                Write(1, MWDOTIndex6(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 吸入側 クリアランス
                Write(1, MWDOTIndex7(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 左部 クリアランス
                Write(1, MWDOTIndex8(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 右部 クリアランス
                Write(1, MWDOTIndex9(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 上部 クリアランス－実隙間
                Write(1, MWDOTIndex10(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 吸入側 クリアランス－実隙間
                Write(1, MWDOTIndex11(i))     'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 左部 クリアランス－実隙間
                Write(1, MWDOTIndex12(i))     'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 右部 クリアランス－実隙間

                Write(1, MWDCTIndex1(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 上部
                Write(1, MWDCTIndex2(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 吸入側
                Write(1, MWDCTIndex3(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 左部
                Write(1, MWDCTIndex4(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 右部
                Write(1, MWDCTIndex5(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 上部 クリアランス
                Write(1, MWDCTIndex6(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 吸入側 クリアランス
                Write(1, MWDCTIndex7(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 左部 クリアランス
                Write(1, MWDCTIndex8(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 右部 クリアランス
                Write(1, MWDCTIndex9(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 上部 クリアランス－実隙間
                Write(1, MWDCTIndex10(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 吸入側 クリアランス－実隙間
                Write(1, MWDCTIndex11(i))     'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 左部 クリアランス－実隙間
                Write(1, MWDCTIndex12(i))     'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 右部 クリアランス－実隙間

                ' MW EOT block, columns 25–36.
                Write(1, MWEOTIndex1(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 上部
                Write(1, MWEOTIndex2(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 吸入側
                Write(1, MWEOTIndex3(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 左部
                Write(1, MWEOTIndex4(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 右部
                Write(1, MWEOTIndex5(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 上部 クリアランス
                Write(1, MWEOTIndex6(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 吸入側 クリアランス
                Write(1, MWEOTIndex7(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 左部 クリアランス
                Write(1, MWEOTIndex8(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 右部 クリアランス
                Write(1, MWEOTIndex9(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 上部 クリアランス－実隙間
                Write(1, MWEOTIndex10(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 吸入側 クリアランス－実隙間
                Write(1, MWEOTIndex11(i))     'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 左部 クリアランス－実隙間
                Write(1, MWEOTIndex12(i))     'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 右部 クリアランス－実隙間

                ' MW ECT block, columns 37–48.
                Write(1, MWECTIndex1(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 上部
                Write(1, MWECTIndex2(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 吸入側
                Write(1, MWECTIndex3(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 左部
                Write(1, MWECTIndex4(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 右部
                Write(1, MWECTIndex5(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 上部 クリアランス
                Write(1, MWECTIndex6(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 吸入側 クリアランス
                Write(1, MWECTIndex7(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 左部 クリアランス
                Write(1, MWECTIndex8(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 右部 クリアランス
                Write(1, MWECTIndex9(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 上部 クリアランス－実隙間
                Write(1, MWECTIndex10(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 吸入側 クリアランス－実隙間
                Write(1, MWECTIndex11(i))     'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 左部 クリアランス－実隙間
                Write(1, MWECTIndex12(i))     'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 右部 クリアランス－実隙間

                ' MSW continues the same output line from column 49. MSWDOTIndex1 is column 49 and
                ' MSWDOTIndex12 is column 60.
                Write(1, MSWDOTIndex1(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯先側仕事 上部
                Write(1, MSWDOTIndex2(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯先側仕事 吸入側
                Write(1, MSWDOTIndex3(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯先側仕事 左部
                Write(1, MSWDOTIndex4(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯先側仕事 右部
                Write(1, MSWDOTIndex5(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯先側仕事 上部 クリアランス
                Write(1, MSWDOTIndex6(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯先側仕事 吸入側 クリアランス
                Write(1, MSWDOTIndex7(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯先側仕事 左部 クリアランス
                Write(1, MSWDOTIndex8(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯先側仕事 右部 クリアランス
                Write(1, MSWDOTIndex9(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯先側仕事 上部 クリアランス－実隙間
                Write(1, MSWDOTIndex10(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯先側仕事 吸入側 クリアランス－実隙間
                Write(1, MSWDOTIndex11(i))     'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯先側仕事 左部 クリアランス－実隙間
                Write(1, MSWDOTIndex12(i))     'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯先側仕事 右部 クリアランス－実隙間

                ' MSW DCT block, columns 61–72. MSWDCTIndex3 is column 60 + 3 = 63.
                Write(1, MSWDCTIndex1(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯底側仕事 上部
                Write(1, MSWDCTIndex2(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯底側仕事 吸入側
                Write(1, MSWDCTIndex3(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯底側仕事 左部
                Write(1, MSWDCTIndex4(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯底側仕事 右部
                Write(1, MSWDCTIndex5(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯底側仕事 上部 クリアランス
                Write(1, MSWDCTIndex6(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯底側仕事 吸入側 クリアランス
                Write(1, MSWDCTIndex7(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯底側仕事 左部 クリアランス
                Write(1, MSWDCTIndex8(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯底側仕事 右部 クリアランス
                Write(1, MSWDCTIndex9(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯底側仕事 上部 クリアランス－実隙間
                Write(1, MSWDCTIndex10(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯底側仕事 吸入側 クリアランス－実隙間
                Write(1, MSWDCTIndex11(i))     'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯底側仕事 左部 クリアランス－実隙間
                Write(1, MSWDCTIndex12(i))     'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯底側仕事 右部 クリアランス－実隙間

                ' MSW EOT block, columns 73–84.
                Write(1, MSWEOTIndex1(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯先側仕事 上部
                Write(1, MSWEOTIndex2(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯先側仕事 吸入側
                Write(1, MSWEOTIndex3(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯先側仕事 左部
                Write(1, MSWEOTIndex4(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯先側仕事 右部
                Write(1, MSWEOTIndex5(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯先側仕事 上部 クリアランス
                Write(1, MSWEOTIndex6(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯先側仕事 吸入側 クリアランス
                Write(1, MSWEOTIndex7(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯先側仕事 左部 クリアランス
                Write(1, MSWEOTIndex8(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯先側仕事 右部 クリアランス
                Write(1, MSWEOTIndex9(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯先側仕事 上部 クリアランス－実隙間
                Write(1, MSWEOTIndex10(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯先側仕事 吸入側 クリアランス－実隙間
                Write(1, MSWEOTIndex11(i))     'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯先側仕事 左部 クリアランス－実隙間
                Write(1, MSWEOTIndex12(i))     'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯先側仕事 右部 クリアランス－実隙間

                ' MSW ECT block, columns 85–96.
                Write(1, MSWECTIndex1(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯底側仕事 上部
                Write(1, MSWECTIndex2(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯底側仕事 吸入側
                Write(1, MSWECTIndex3(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯底側仕事 左部
                Write(1, MSWECTIndex4(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯底側仕事 右部
                Write(1, MSWECTIndex5(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯底側仕事 上部 クリアランス
                Write(1, MSWECTIndex6(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯底側仕事 吸入側 クリアランス
                Write(1, MSWECTIndex7(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯底側仕事 左部 クリアランス
                Write(1, MSWECTIndex8(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯底側仕事 右部 クリアランス
                Write(1, MSWECTIndex9(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯底側仕事 上部 クリアランス－実隙間
                Write(1, MSWECTIndex10(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯底側仕事 吸入側 クリアランス－実隙間
                Write(1, MSWECTIndex11(i))     'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯底側仕事 左部 クリアランス－実隙間
                WriteLine(1, MSWECTIndex12(i))     'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯底側仕事 右部 クリアランス－実隙間

                Write(1, KWDOTIndex1(i))      'min gap sum work, delta tall, top　：軸力/Ｈ：最小隙間和時の圧縮／牽引力-歯先側
                Write(1, KWDOTIndex2(i))      'min gap sum work, delta tall, top　：軸力/Ｈ：最小隙間和時の圧縮／牽引力-歯先側クリアランス
                Write(1, KWDOTIndex3(i))      'min gap sum work, delta tall, top　：軸力/Ｈ：最小隙間和時の圧縮／牽引力-歯先側クリアランス－実隙間
                Write(1, KWDOTIndex4(i))      'min gap sum work, delta tall, top　：軸力/ｆ：最小隙間和時の圧縮／牽引力-歯先側
                Write(1, KWDOTIndex5(i))      'min gap sum work, delta tall, top　：軸力/ｆ：最小隙間和時の圧縮／牽引力-歯先側クリアランス
                Write(1, KWDOTIndex6(i))      'min gap sum work, delta tall, top　：軸力/ｆ：最小隙間和時の圧縮／牽引力-歯先側クリアランス－実隙間
                Write(1, KWDOTIndex7(i))      'min gap sum work, delta tall, top　：軸力/ｆ2：最小隙間和時の圧縮／牽引力-歯先側
                Write(1, KWDOTIndex8(i))      'min gap sum work, delta tall, top　：軸力/ｆ2：最小隙間和時の圧縮／牽引力-歯先側クリアランス
                Write(1, KWDOTIndex9(i))      'min gap sum work, delta tall, top　：軸力/ｆ2：最小隙間和時の圧縮／牽引力-歯先側クリアランス－実隙間
                Write(1, KWDOTIndex10(i))      'min gap sum work, delta tall, top　：軸力/ベース温度：最小隙間和時の圧縮／牽引力-歯先側
                Write(1, KWDOTIndex11(i))     'min gap sum work, delta tall, top　：軸力/ベース温度：最小隙間和時の圧縮／牽引力-歯先側クリアランス
                Write(1, KWDOTIndex12(i))     'min gap sum work, delta tall, top　：軸力/ベース温度：最小隙間和時の圧縮／牽引力-歯先側クリアランス－実隙間

                ' KW DCT block, columns 13–24, with the same triple order.
                Write(1, KWDCTIndex1(i))      'min gap sum work, delta tall, top　：軸力/Ｈ：最小隙間和時の圧縮／牽引力-歯底側
                Write(1, KWDCTIndex2(i))      'min gap sum work, delta tall, top　：軸力/Ｈ：最小隙間和時の圧縮／牽引力-歯底側クリアランス
                Write(1, KWDCTIndex3(i))      'min gap sum work, delta tall, top　：軸力/Ｈ：最小隙間和時の圧縮／牽引力-歯底側クリアランス－実隙間
                Write(1, KWDCTIndex4(i))      'min gap sum work, delta tall, top　：軸力/ｆ：最小隙間和時の圧縮／牽引力-歯底側
                Write(1, KWDCTIndex5(i))      'min gap sum work, delta tall, top　：軸力/ｆ：最小隙間和時の圧縮／牽引力-歯底側クリアランス
                Write(1, KWDCTIndex6(i))      'min gap sum work, delta tall, top　：軸力/ｆ：最小隙間和時の圧縮／牽引力-歯底側クリアランス－実隙間
                Write(1, KWDCTIndex7(i))      'min gap sum work, delta tall, top　：軸力/ｆ2：最小隙間和時の圧縮／牽引力-歯底側
                Write(1, KWDCTIndex8(i))      'min gap sum work, delta tall, top　：軸力/ｆ2：最小隙間和時の圧縮／牽引力-歯底側クリアランス
                Write(1, KWDCTIndex9(i))      'min gap sum work, delta tall, top　：軸力/ｆ2：最小隙間和時の圧縮／牽引力-歯底側クリアランス－実隙間
                Write(1, KWDCTIndex10(i))      'min gap sum work, delta tall, top　：軸力/ベース温度：最小隙間和時の圧縮／牽引力-歯底側
                Write(1, KWDCTIndex11(i))     'min gap sum work, delta tall, top　：軸力/ベース温度：最小隙間和時の圧縮／牽引力-歯底側クリアランス
                Write(1, KWDCTIndex12(i))     'min gap sum work, delta tall, top　：軸力/ベース温度：最小隙間和時の圧縮／牽引力-歯底側クリアランス－実隙間

                ' KW EOT block, columns 25–36. KWEOTIndex10 is column 24 + 10 = 34.
                Write(1, KWEOTIndex1(i))      'min gap sum work, delta tall, top　：軸力/Ｈ：最小隙間和時の圧縮／牽引力-歯先側
                Write(1, KWEOTIndex2(i))      'min gap sum work, delta tall, top　：軸力/Ｈ：最小隙間和時の圧縮／牽引力-歯先側クリアランス
                Write(1, KWEOTIndex3(i))      'min gap sum work, delta tall, top　：軸力/Ｈ：最小隙間和時の圧縮／牽引力-歯先側クリアランス－実隙間
                Write(1, KWEOTIndex4(i))      'min gap sum work, delta tall, top　：軸力/ｆ：最小隙間和時の圧縮／牽引力-歯先側
                Write(1, KWEOTIndex5(i))      'min gap sum work, delta tall, top　：軸力/ｆ：最小隙間和時の圧縮／牽引力-歯先側クリアランス
                Write(1, KWEOTIndex6(i))      'min gap sum work, delta tall, top　：軸力/ｆ：最小隙間和時の圧縮／牽引力-歯先側クリアランス－実隙間
                Write(1, KWEOTIndex7(i))      'min gap sum work, delta tall, top　：軸力/ｆ2：最小隙間和時の圧縮／牽引力-歯先側
                Write(1, KWEOTIndex8(i))      'min gap sum work, delta tall, top　：軸力/ｆ2：最小隙間和時の圧縮／牽引力-歯先側クリアランス
                Write(1, KWEOTIndex9(i))      'min gap sum work, delta tall, top　：軸力/ｆ2：最小隙間和時の圧縮／牽引力-歯先側クリアランス－実隙間
                Write(1, KWEOTIndex10(i))      'min gap sum work, delta tall, top　：軸力/ベース温度：最小隙間和時の圧縮／牽引力-歯先側
                Write(1, KWEOTIndex11(i))     'min gap sum work, delta tall, top　：軸力/ベース温度：最小隙間和時の圧縮／牽引力-歯先側クリアランス
                Write(1, KWEOTIndex12(i))     'min gap sum work, delta tall, top　：軸力/ベース温度：最小隙間和時の圧縮／牽引力-歯先側クリアランス－実隙間

                ' KW ECT block, columns 37–48.
                Write(1, KWECTIndex1(i))      'min gap sum work, delta tall, top　：軸力/Ｈ：最小隙間和時の圧縮／牽引力-歯底側
                Write(1, KWECTIndex2(i))      'min gap sum work, delta tall, top　：軸力/Ｈ：最小隙間和時の圧縮／牽引力-歯底側クリアランス
                Write(1, KWECTIndex3(i))      'min gap sum work, delta tall, top　：軸力/Ｈ：最小隙間和時の圧縮／牽引力-歯底側クリアランス－実隙間
                Write(1, KWECTIndex4(i))      'min gap sum work, delta tall, top　：軸力/ｆ：最小隙間和時の圧縮／牽引力-歯底側
                Write(1, KWECTIndex5(i))      'min gap sum work, delta tall, top　：軸力/ｆ：最小隙間和時の圧縮／牽引力-歯底側クリアランス
                Write(1, KWECTIndex6(i))      'min gap sum work, delta tall, top　：軸力/ｆ：最小隙間和時の圧縮／牽引力-歯底側クリアランス－実隙間
                Write(1, KWECTIndex7(i))      'min gap sum work, delta tall, top　：軸力/ｆ2：最小隙間和時の圧縮／牽引力-歯底側
                Write(1, KWECTIndex8(i))      'min gap sum work, delta tall, top　：軸力/ｆ2：最小隙間和時の圧縮／牽引力-歯底側クリアランス
                Write(1, KWECTIndex9(i))      'min gap sum work, delta tall, top　：軸力/ｆ2：最小隙間和時の圧縮／牽引力-歯底側クリアランス－実隙間
                Write(1, KWECTIndex10(i))      'min gap sum work, delta tall, top　：軸力/ベース温度：最小隙間和時の圧縮／牽引力-歯底側
                Write(1, KWECTIndex11(i))     'min gap sum work, delta tall, top　：軸力/ベース温度：最小隙間和時の圧縮／牽引力-歯底側クリアランス
                WriteLine(1, KWECTIndex12(i))     'min gap sum work, delta tall, top　：軸力/ベース温度：最小隙間和時の圧縮／牽引力-歯底側クリアランス－実隙間

                Write(1, SGSWDOTIndex1(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯先側
                Write(1, SGSWDOTIndex2(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯先側クリアランス
                Write(1, SGSWDOTIndex3(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯先側クリアランス－実隙間g
                Write(1, SGSWDOTIndex4(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯先側　：f0勘定まで
                Write(1, SGSWDOTIndex5(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯先側クリアランス　：f0勘定まで
                Write(1, SGSWDOTIndex6(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯先側クリアランス－実隙間　：f0勘定まで
                Write(1, SGSWDOTIndex7(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯先側　：f02勘定まで
                Write(1, SGSWDOTIndex8(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯先側クリアランス　：f02勘定まで
                Write(1, SGSWDOTIndex9(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯先側クリアランス－実隙間　：f02勘定まで
                Write(1, SGSWDOTIndex10(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯先側　：fend勘定まで
                Write(1, SGSWDOTIndex11(i))     'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯先側クリアランス　：fend勘定まで
                Write(1, SGSWDOTIndex12(i))     'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯先側クリアランス－実隙間　：fend勘定まで

                ' SGSW DCT block, columns 13–24, with the same triple order.
                Write(1, SGSWDCTIndex1(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯底側
                Write(1, SGSWDCTIndex2(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯底側クリアランス
                Write(1, SGSWDCTIndex3(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯底側クリアランス－実隙間
                Write(1, SGSWDCTIndex4(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯底側　：f0勘定まで
                Write(1, SGSWDCTIndex5(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯底側クリアランス　：f0勘定まで
                Write(1, SGSWDCTIndex6(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯底側クリアランス－実隙間　：f0勘定まで
                Write(1, SGSWDCTIndex7(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯底側　：f02勘定まで
                Write(1, SGSWDCTIndex8(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯底側クリアランス　：f02勘定まで
                Write(1, SGSWDCTIndex9(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯底側クリアランス－実隙間　：f02勘定まで
                Write(1, SGSWDCTIndex10(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯底側　：fend勘定まで
                Write(1, SGSWDCTIndex11(i))     'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯底側クリアランス　：fend勘定まで
                Write(1, SGSWDCTIndex12(i))     'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯底側クリアランス－実隙間　：fend勘定まで

                ' SGSW EOT block, columns 25–36.
                Write(1, SGSWEOTIndex1(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯先側
                Write(1, SGSWEOTIndex2(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯先側クリアランス
                Write(1, SGSWEOTIndex3(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯先側クリアランス－実隙間
                Write(1, SGSWEOTIndex4(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯先側　：f0勘定まで
                Write(1, SGSWEOTIndex5(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯先側クリアランス　：f0勘定まで
                Write(1, SGSWEOTIndex6(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯先側クリアランス－実隙間　：f0勘定まで
                Write(1, SGSWEOTIndex7(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯先側　：f02勘定まで
                Write(1, SGSWEOTIndex8(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯先側クリアランス　：f02勘定まで
                Write(1, SGSWEOTIndex9(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯先側クリアランス－実隙間　：f02勘定まで
                Write(1, SGSWEOTIndex10(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯先側　：fend勘定まで
                Write(1, SGSWEOTIndex11(i))     'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯先側クリアランス　：fend勘定まで
                Write(1, SGSWEOTIndex12(i))     'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯先側クリアランス－実隙間　：fend勘定まで

                ' SGSW ECT block, columns 37–48.
                Write(1, SGSWECTIndex1(i))     'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯底側
                Write(1, SGSWECTIndex2(i))     'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯底側クリアランス
                Write(1, SGSWECTIndex3(i))     'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯底側クリアランス－実隙間
                Write(1, SGSWECTIndex4(i))     'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯底側　：f0勘定まで
                Write(1, SGSWECTIndex5(i))     'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯底側クリアランス　：f0勘定まで
                Write(1, SGSWECTIndex6(i))     'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯底側クリアランス－実隙間　：f0勘定まで
                Write(1, SGSWECTIndex7(i))     'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯底側　：f02勘定まで
                Write(1, SGSWECTIndex8(i))     'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯底側クリアランス　：f02勘定まで
                Write(1, SGSWECTIndex9(i))     'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯底側クリアランス－実隙間　：f02勘定まで
                Write(1, SGSWECTIndex10(i))     'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯底側　：fend勘定まで
                Write(1, SGSWECTIndex11(i))     'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯底側クリアランス　：fend勘定まで
                WriteLine(1, SGSWECTIndex12(i))     'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯底側クリアランス－実隙間　：fend勘定まで

                Write(1, SUGSWDOTIndex1(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 上部
                Write(1, SUGSWDOTIndex2(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 吸入側
                Write(1, SUGSWDOTIndex3(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 左部
                Write(1, SUGSWDOTIndex4(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 右部
                Write(1, SUGSWDOTIndex5(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 上部 クリアランス
                Write(1, SUGSWDOTIndex6(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 吸入側 クリアランス
                Write(1, SUGSWDOTIndex7(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 左部 クリアランス
                Write(1, SUGSWDOTIndex8(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 右部 クリアランス
                Write(1, SUGSWDOTIndex9(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 上部 クリアランス－実隙間
                Write(1, SUGSWDOTIndex10(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 吸入側 クリアランス－実隙間
                Write(1, SUGSWDOTIndex11(i))     'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 左部 クリアランス－実隙間
                Write(1, SUGSWDOTIndex12(i))     'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 右部 クリアランス－実隙間

                Write(1, SUGSWDCTIndex1(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 上部
                Write(1, SUGSWDCTIndex2(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 吸入側
                Write(1, SUGSWDCTIndex3(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 左部
                Write(1, SUGSWDCTIndex4(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 右部
                Write(1, SUGSWDCTIndex5(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 上部 クリアランス
                Write(1, SUGSWDCTIndex6(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 吸入側 クリアランス
                Write(1, SUGSWDCTIndex7(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 左部 クリアランス
                Write(1, SUGSWDCTIndex8(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 右部 クリアランス
                Write(1, SUGSWDCTIndex9(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 上部 クリアランス－実隙間
                Write(1, SUGSWDCTIndex10(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 吸入側 クリアランス－実隙間
                Write(1, SUGSWDCTIndex11(i))     'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 左部 クリアランス－実隙間
                Write(1, SUGSWDCTIndex12(i))     'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 右部 クリアランス－実隙間

                ' SUGSW EOT block, columns 25–36.
                Write(1, SUGSWEOTIndex1(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 上部
                Write(1, SUGSWEOTIndex2(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 吸入側
                Write(1, SUGSWEOTIndex3(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 左部
                Write(1, SUGSWEOTIndex4(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 右部
                Write(1, SUGSWEOTIndex5(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 上部 クリアランス
                Write(1, SUGSWEOTIndex6(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 吸入側 クリアランス
                Write(1, SUGSWEOTIndex7(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 左部 クリアランス
                Write(1, SUGSWEOTIndex8(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 右部 クリアランス
                Write(1, SUGSWEOTIndex9(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 上部 クリアランス－実隙間
                Write(1, SUGSWEOTIndex10(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 吸入側 クリアランス－実隙間
                Write(1, SUGSWEOTIndex11(i))     'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 左部 クリアランス－実隙間
                Write(1, SUGSWEOTIndex12(i))     'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 右部 クリアランス－実隙間

                ' SUGSW ECT block, columns 37–48.
                Write(1, SUGSWECTIndex1(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 上部
                Write(1, SUGSWECTIndex2(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 吸入側
                Write(1, SUGSWECTIndex3(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 左部
                Write(1, SUGSWECTIndex4(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 右部
                Write(1, SUGSWECTIndex5(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 上部 クリアランス
                Write(1, SUGSWECTIndex6(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 吸入側 クリアランス
                Write(1, SUGSWECTIndex7(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 左部 クリアランス
                Write(1, SUGSWECTIndex8(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 右部 クリアランス
                Write(1, SUGSWECTIndex9(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 上部 クリアランス－実隙間
                Write(1, SUGSWECTIndex10(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 吸入側 クリアランス－実隙間
                Write(1, SUGSWECTIndex11(i))     'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 左部 クリアランス－実隙間
                WriteLine(1, SUGSWECTIndex12(i))     'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 右部 クリアランス－実隙間

                Write(1, SGWDOTIndex1(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWDOTIndex2(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWDOTIndex3(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWDOTIndex4(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWDOTIndex5(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWDOTIndex6(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWDOTIndex7(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWDOTIndex8(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWDOTIndex9(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWDOTIndex10(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWDOTIndex11(i))     'min gap sum work, delta tall, top　：
                Write(1, SGWDOTIndex12(i))     'min gap sum work, delta tall, top　：
                ' SGW DCT block, columns 13–24.
                Write(1, SGWDCTIndex1(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWDCTIndex2(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWDCTIndex3(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWDCTIndex4(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWDCTIndex5(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWDCTIndex6(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWDCTIndex7(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWDCTIndex8(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWDCTIndex9(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWDCTIndex10(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWDCTIndex11(i))     'min gap sum work, delta tall, top　：
                Write(1, SGWDCTIndex12(i))     'min gap sum work, delta tall, top　：

                ' SGW EOT block, columns 25–36.
                Write(1, SGWEOTIndex1(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWEOTIndex2(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWEOTIndex3(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWEOTIndex4(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWEOTIndex5(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWEOTIndex6(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWEOTIndex7(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWEOTIndex8(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWEOTIndex9(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWEOTIndex10(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWEOTIndex11(i))     'min gap sum work, delta tall, top　：
                Write(1, SGWEOTIndex12(i))     'min gap sum work, delta tall, top　：
                ' SGW ECT block, columns 37–48.
                Write(1, SGWECTIndex1(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWECTIndex2(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWECTIndex3(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWECTIndex4(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWECTIndex5(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWECTIndex6(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWECTIndex7(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWECTIndex8(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWECTIndex9(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWECTIndex10(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWECTIndex11(i))     'min gap sum work, delta tall, top　：
                Write(1, SGWECTIndex12(i))     'min gap sum work, delta tall, top　：
                Write(1, SSWDOTIndex1(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWDOTIndex2(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWDOTIndex3(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWDOTIndex4(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWDOTIndex5(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWDOTIndex6(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWDOTIndex7(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWDOTIndex8(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWDOTIndex9(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWDOTIndex10(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWDOTIndex11(i))     'min gap sum work, delta tall, top　：
                Write(1, SSWDOTIndex12(i))     'min gap sum work, delta tall, top　：
                ' SSW DCT block, columns 61–72.
                Write(1, SSWDCTIndex1(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWDCTIndex2(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWDCTIndex3(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWDCTIndex4(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWDCTIndex5(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWDCTIndex6(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWDCTIndex7(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWDCTIndex8(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWDCTIndex9(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWDCTIndex10(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWDCTIndex11(i))     'min gap sum work, delta tall, top　：
                Write(1, SSWDCTIndex12(i))     'min gap sum work, delta tall, top　：
                ' SSW EOT block, columns 73–84.
                Write(1, SSWEOTIndex1(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWEOTIndex2(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWEOTIndex3(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWEOTIndex4(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWEOTIndex5(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWEOTIndex6(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWEOTIndex7(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWEOTIndex8(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWEOTIndex9(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWEOTIndex10(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWEOTIndex11(i))     'min gap sum work, delta tall, top　：
                Write(1, SSWEOTIndex12(i))     'min gap sum work, delta tall, top　：
                ' SSW ECT block, columns 85–96. SSWECTIndex12 is the last column, 96.
                Write(1, SSWECTIndex1(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWECTIndex2(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWECTIndex3(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWECTIndex4(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWECTIndex5(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWECTIndex6(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWECTIndex7(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWECTIndex8(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWECTIndex9(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWECTIndex10(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWECTIndex11(i))     'min gap sum work, delta tall, top　：
                WriteLine(1, SSWECTIndex12(i))     'min gap sum work, delta tall, top　：

                Write(1, FDOTIndex1(i))      'min gap sum work, delta tall, top　：
                Write(1, FDOTIndex2(i))      'min gap sum work, delta tall, top　：
                Write(1, FDOTIndex3(i))      'min gap sum work, delta tall, top　：
                Write(1, FDOTIndex4(i))      'min gap sum work, delta tall, top　：
                Write(1, FDOTIndex5(i))      'min gap sum work, delta tall, top　：
                Write(1, FDOTIndex6(i))      'min gap sum work, delta tall, top　：
                Write(1, FDOTIndex7(i))      'min gap sum work, delta tall, top　：
                Write(1, FDOTIndex8(i))      'min gap sum work, delta tall, top　：
                Write(1, FDOTIndex9(i))      'min gap sum work, delta tall, top　：
                Write(1, FDOTIndex10(i))      'min gap sum work, delta tall, top　：
                Write(1, FDOTIndex11(i))     'min gap sum work, delta tall, top　：
                Write(1, FDOTIndex12(i))     'min gap sum work, delta tall, top　：
                Write(1, FDCTIndex1(i))      'min gap sum work, delta tall, top　：
                Write(1, FDCTIndex2(i))      'min gap sum work, delta tall, top　：
                Write(1, FDCTIndex3(i))      'min gap sum work, delta tall, top　：
                Write(1, FDCTIndex4(i))      'min gap sum work, delta tall, top　：
                Write(1, FDCTIndex5(i))      'min gap sum work, delta tall, top　：
                Write(1, FDCTIndex6(i))      'min gap sum work, delta tall, top　：
                Write(1, FDCTIndex7(i))      'min gap sum work, delta tall, top　：
                Write(1, FDCTIndex8(i))      'min gap sum work, delta tall, top　：
                Write(1, FDCTIndex9(i))      'min gap sum work, delta tall, top　：
                Write(1, FDCTIndex10(i))      'min gap sum work, delta tall, top　：
                Write(1, FDCTIndex11(i))     'min gap sum work, delta tall, top　：
                Write(1, FDCTIndex12(i))     'min gap sum work, delta tall, top　：

                ' FEOT block, columns 25–36.
                Write(1, FEOTIndex1(i))      'min gap sum work, delta tall, top　：
                Write(1, FEOTIndex2(i))      'min gap sum work, delta tall, top　：
                Write(1, FEOTIndex3(i))      'min gap sum work, delta tall, top　：
                Write(1, FEOTIndex4(i))      'min gap sum work, delta tall, top　：
                Write(1, FEOTIndex5(i))      'min gap sum work, delta tall, top　：
                Write(1, FEOTIndex6(i))      'min gap sum work, delta tall, top　：
                Write(1, FEOTIndex7(i))      'min gap sum work, delta tall, top　：
                Write(1, FEOTIndex8(i))      'min gap sum work, delta tall, top　：
                Write(1, FEOTIndex9(i))      'min gap sum work, delta tall, top　：
                Write(1, FEOTIndex10(i))      'min gap sum work, delta tall, top　：
                Write(1, FEOTIndex11(i))     'min gap sum work, delta tall, top　：
                Write(1, FEOTIndex12(i))     'min gap sum work, delta tall, top　：
                ' FECT block, columns 37–48.
                Write(1, FECTIndex1(i))      'min gap sum work, delta tall, top　：
                Write(1, FECTIndex2(i))      'min gap sum work, delta tall, top　：
                Write(1, FECTIndex3(i))      'min gap sum work, delta tall, top　：
                Write(1, FECTIndex4(i))      'min gap sum work, delta tall, top　：
                Write(1, FECTIndex5(i))      'min gap sum work, delta tall, top　：
                Write(1, FECTIndex6(i))      'min gap sum work, delta tall, top　：
                Write(1, FECTIndex7(i))      'min gap sum work, delta tall, top　：
                Write(1, FECTIndex8(i))      'min gap sum work, delta tall, top　：
                Write(1, FECTIndex9(i))      'min gap sum work, delta tall, top　：
                Write(1, FECTIndex10(i))      'min gap sum work, delta tall, top　：
                Write(1, FECTIndex11(i))     'min gap sum work, delta tall, top　：
                WriteLine(1, FECTIndex12(i))     'min gap sum work, delta tall, top　：
            Next i           '隙間　終
        Else
            ' Writes cases 1 to MaxRec1 in order, reading the end value once when the loop starts.
            ' MaxRec1 = 5 gives 40 output lines and 2400 values. With MaxRec1 below 1, the loop
            ' does not run and nothing is written. Any result without an entry up to MaxRec1 stops
            ' the sub with the current output line unfinished.
            For i = 1 To MaxRec1
                Write(1, MGSWDOTIndex1(i))      'min gap sum work, delta tall, top　：最小隙間和歯先側仕事差分 上部
                Write(1, MGSWDOTIndex2(i))      'min gap sum work, delta tall, top　：最小隙間和歯先側仕事差分 吸入側
                Write(1, MGSWDOTIndex3(i))      'min gap sum work, delta tall, top　：最小隙間和歯先側仕事差分 左部
                Write(1, MGSWDOTIndex4(i))      'min gap sum work, delta tall, top　：最小隙間和歯先側仕事差分 右部
                Write(1, MGSWDOTIndex5(i))      'min gap sum work, delta tall, top　：最小隙間和歯先側仕事差分 上部 クリアランス
                Write(1, MGSWDOTIndex6(i))      'min gap sum work, delta tall, top　：最小隙間和歯先側仕事差分 吸入側 クリアランス
                Write(1, MGSWDOTIndex7(i))      'min gap sum work, delta tall, top　：最小隙間和歯先側仕事差分 左部 クリアランス
                Write(1, MGSWDOTIndex8(i))      'min gap sum work, delta tall, top　：最小隙間和歯先側仕事差分 右部 クリアランス
                Write(1, MGSWDOTIndex9(i))      'min gap sum work, delta tall, top　：最小隙間和歯先側仕事差分 上部 クリアランス－実隙間
                Write(1, MGSWDOTIndex10(i))      'min gap sum work, delta tall, top　：最小隙間和歯先側仕事差分 吸入側 クリアランス－実隙間
                Write(1, MGSWDOTIndex11(i))     'min gap sum work, delta tall, top　：最小隙間和歯先側仕事差分 左部 クリアランス－実隙間
                Write(1, MGSWDOTIndex12(i))     'min gap sum work, delta tall, top　：最小隙間和歯先側仕事差分 右部 クリアランス－実隙間

                Write(1, MGSWDCTIndex1(i))      'min gap sum work, delta tall, top　：最小隙間和歯底側仕事差分 上部
                Write(1, MGSWDCTIndex2(i))      'min gap sum work, delta tall, top　：最小隙間和歯底側仕事差分 吸入側
                Write(1, MGSWDCTIndex3(i))      'min gap sum work, delta tall, top　：最小隙間和歯底側仕事差分 左部
                Write(1, MGSWDCTIndex4(i))      'min gap sum work, delta tall, top　：最小隙間和歯底側仕事差分 右部
                Write(1, MGSWDCTIndex5(i))      'min gap sum work, delta tall, top　：最小隙間和歯底側仕事差分 上部 クリアランス
                Write(1, MGSWDCTIndex6(i))      'min gap sum work, delta tall, top　：最小隙間和歯底側仕事差分 吸入側 クリアランス
                Write(1, MGSWDCTIndex7(i))      'min gap sum work, delta tall, top　：最小隙間和歯底側仕事差分 左部 クリアランス
                Write(1, MGSWDCTIndex8(i))      'min gap sum work, delta tall, top　：最小隙間和歯底側仕事差分 右部 クリアランス
                Write(1, MGSWDCTIndex9(i))      'min gap sum work, delta tall, top　：最小隙間和歯底側仕事差分 上部 クリアランス－実隙間
                Write(1, MGSWDCTIndex10(i))      'min gap sum work, delta tall, top　：最小隙間和歯底側仕事差分 吸入側 クリアランス－実隙間
                Write(1, MGSWDCTIndex11(i))     'min gap sum work, delta tall, top　：最小隙間和歯底側仕事差分 左部 クリアランス－実隙間
                Write(1, MGSWDCTIndex12(i))     'min gap sum work, delta tall, top　：最小隙間和歯底側仕事差分 右部 クリアランス－実隙間

                ' MGSW EOT block, columns 25–36.
                Write(1, MGSWEOTIndex1(i))      'min gap sum work, delta tall, top　：最小隙間和歯先側仕事 上部
                Write(1, MGSWEOTIndex2(i))      'min gap sum work, delta tall, top　：最小隙間和歯先側仕事 吸入側
                Write(1, MGSWEOTIndex3(i))      'min gap sum work, delta tall, top　：最小隙間和歯先側仕事 左部
                Write(1, MGSWEOTIndex4(i))      'min gap sum work, delta tall, top　：最小隙間和歯先側仕事 右部
                Write(1, MGSWEOTIndex5(i))      'min gap sum work, delta tall, top　：最小隙間和歯先側仕事 上部 クリアランス
                Write(1, MGSWEOTIndex6(i))      'min gap sum work, delta tall, top　：最小隙間和歯先側仕事 吸入側 クリアランス
                Write(1, MGSWEOTIndex7(i))      'min gap sum work, delta tall, top　：最小隙間和歯先側仕事 左部 クリアランス
                Write(1, MGSWEOTIndex8(i))      'min gap sum work, delta tall, top　：最小隙間和歯先側仕事 右部 クリアランス
                Write(1, MGSWEOTIndex9(i))      'min gap sum work, delta tall, top　：最小隙間和歯先側仕事 上部 クリアランス－実隙間
                Write(1, MGSWEOTIndex10(i))      'min gap sum work, delta tall, top　：最小隙間和歯先側仕事 吸入側 クリアランス－実隙間
                Write(1, MGSWEOTIndex11(i))     'min gap sum work, delta tall, top　：最小隙間和歯先側仕事 左部 クリアランス－実隙間
                Write(1, MGSWEOTIndex12(i))     'min gap sum work, delta tall, top　：最小隙間和歯先側仕事 右部 クリアランス－実隙間

                ' MGSW ECT block, columns 37–48.
                Write(1, MGSWECTIndex1(i))      'min gap sum work, delta tall, top　：最小隙間和歯底側仕事 上部
                Write(1, MGSWECTIndex2(i))      'min gap sum work, delta tall, top　：最小隙間和歯底側仕事 吸入側
                Write(1, MGSWECTIndex3(i))      'min gap sum work, delta tall, top　：最小隙間和歯底側仕事 左部
                Write(1, MGSWECTIndex4(i))      'min gap sum work, delta tall, top　：最小隙間和歯底側仕事 右部
                Write(1, MGSWECTIndex5(i))      'min gap sum work, delta tall, top　：最小隙間和歯底側仕事 上部 クリアランス
                Write(1, MGSWECTIndex6(i))      'min gap sum work, delta tall, top　：最小隙間和歯底側仕事 吸入側 クリアランス
                Write(1, MGSWECTIndex7(i))      'min gap sum work, delta tall, top　：最小隙間和歯底側仕事 左部 クリアランス
                Write(1, MGSWECTIndex8(i))      'min gap sum work, delta tall, top　：最小隙間和歯底側仕事 右部 クリアランス
                Write(1, MGSWECTIndex9(i))      'min gap sum work, delta tall, top　：最小隙間和歯底側仕事 上部 クリアランス－実隙間
                Write(1, MGSWECTIndex10(i))      'min gap sum work, delta tall, top　：最小隙間和歯底側仕事 吸入側 クリアランス－実隙間
                Write(1, MGSWECTIndex11(i))     'min gap sum work, delta tall, top　：最小隙間和歯底側仕事 左部 クリアランス－実隙間
                WriteLine(1, MGSWECTIndex12(i))    'min gap sum work, delta tall, top　：最小隙間和歯底側仕事 右部 クリアランス－実隙間

                Write(1, MUGSWDOTIndex1(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)歯先側仕事差分 上部
                Write(1, MUGSWDOTIndex2(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)歯先側仕事差分 吸入側
                Write(1, MUGSWDOTIndex3(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)歯先側仕事差分 左部
                Write(1, MUGSWDOTIndex4(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)歯先側仕事差分 右部
                Write(1, MUGSWDOTIndex5(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)歯先側仕事差分 上部 クリアランス
                Write(1, MUGSWDOTIndex6(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)歯先側仕事差分 吸入側 クリアランス
                Write(1, MUGSWDOTIndex7(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)歯先側仕事差分 左部 クリアランス
                Write(1, MUGSWDOTIndex8(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)歯先側仕事差分 右部 クリアランス
                Write(1, MUGSWDOTIndex9(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)歯先側仕事差分 上部 クリアランス－実隙間
                Write(1, MUGSWDOTIndex10(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)歯先側仕事差分 吸入側 クリアランス－実隙間
                Write(1, MUGSWDOTIndex11(i))     'min gap sum work, delta tall, top　：最小隙間和(ケース上側)歯先側仕事差分 左部 クリアランス－実隙間
                Write(1, MUGSWDOTIndex12(i))     'min gap sum work, delta tall, top　：最小隙間和(ケース上側)歯先側仕事差分 右部 クリアランス－実隙間

                ' MUGSW DCT block, columns 13–24.
                Write(1, MUGSWDCTIndex1(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)歯底側仕事差分 上部
                Write(1, MUGSWDCTIndex2(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)歯底側仕事差分 吸入側
                Write(1, MUGSWDCTIndex3(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)歯底側仕事差分 左部
                Write(1, MUGSWDCTIndex4(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)歯底側仕事差分 右部
                Write(1, MUGSWDCTIndex5(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)歯底側仕事差分 上部 クリアランス
                Write(1, MUGSWDCTIndex6(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)歯底側仕事差分 吸入側 クリアランス
                Write(1, MUGSWDCTIndex7(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)歯底側仕事差分 左部 クリアランス
                Write(1, MUGSWDCTIndex8(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)歯底側仕事差分 右部 クリアランス
                Write(1, MUGSWDCTIndex9(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)歯底側仕事差分 上部 クリアランス－実隙間
                Write(1, MUGSWDCTIndex10(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)歯底側仕事差分 吸入側 クリアランス－実隙間
                Write(1, MUGSWDCTIndex11(i))     'min gap sum work, delta tall, top　：最小隙間和(ケース上側)歯底側仕事差分 左部 クリアランス－実隙間
                Write(1, MUGSWDCTIndex12(i))     'min gap sum work, delta tall, top　：最小隙間和(ケース上側)歯底側仕事差分 右部 クリアランス－実隙間

                ' MUGSW EOT block, columns 25–36.
                Write(1, MUGSWEOTIndex1(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)歯先側仕事 上部
                Write(1, MUGSWEOTIndex2(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)歯先側仕事 吸入側
                Write(1, MUGSWEOTIndex3(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)歯先側仕事 左部
                Write(1, MUGSWEOTIndex4(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)歯先側仕事 右部
                Write(1, MUGSWEOTIndex5(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)歯先側仕事 上部 クリアランス
                Write(1, MUGSWEOTIndex6(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)歯先側仕事 吸入側 クリアランス
                Write(1, MUGSWEOTIndex7(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)歯先側仕事 左部 クリアランス
                Write(1, MUGSWEOTIndex8(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)歯先側仕事 右部 クリアランス
                Write(1, MUGSWEOTIndex9(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)歯先側仕事 上部 クリアランス－実隙間
                Write(1, MUGSWEOTIndex10(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)歯先側仕事 吸入側 クリアランス－実隙間
                Write(1, MUGSWEOTIndex11(i))     'min gap sum work, delta tall, top　：最小隙間和(ケース上側)歯先側仕事 左部 クリアランス－実隙間
                Write(1, MUGSWEOTIndex12(i))     'min gap sum work, delta tall, top　：最小隙間和(ケース上側)歯先側仕事 右部 クリアランス－実隙間

                ' MUGSW ECT block, columns 37–48.
                Write(1, MUGSWECTIndex1(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)歯底側仕事 上部
                Write(1, MUGSWECTIndex2(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)歯底側仕事 吸入側
                Write(1, MUGSWECTIndex3(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)歯底側仕事 左部
                Write(1, MUGSWECTIndex4(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)歯底側仕事 右部
                Write(1, MUGSWECTIndex5(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)歯底側仕事 上部 クリアランス
                Write(1, MUGSWECTIndex6(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)歯底側仕事 吸入側 クリアランス
                Write(1, MUGSWECTIndex7(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)歯底側仕事 左部 クリアランス
                Write(1, MUGSWECTIndex8(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)歯底側仕事 右部 クリアランス
                Write(1, MUGSWECTIndex9(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)歯底側仕事 上部 クリアランス－実隙間
                Write(1, MUGSWECTIndex10(i))      'min gap sum work, delta tall, top　：最小隙間和(ケース上側)歯底側仕事 吸入側 クリアランス－実隙間
                Write(1, MUGSWECTIndex11(i))     'min gap sum work, delta tall, top　：最小隙間和(ケース上側)歯底側仕事 左部 クリアランス－実隙間
                WriteLine(1, MUGSWECTIndex12(i))     'min gap sum work, delta tall, top　：最小隙間和(ケース上側)歯底側仕事 右部 クリアランス－実隙間

                'Torqueに上限が無い場合(ータギヤあり)を出力 
                Write(1, MWDOTIndex1(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 上部
                Write(1, MWDOTIndex2(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 吸入側
                Write(1, MWDOTIndex3(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 左部
                Write(1, MWDOTIndex4(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 右部
                Write(1, MWDOTIndex5(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 上部 クリアランス
                Write(1, MWDOTIndex6(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 吸入側 クリアランス
                Write(1, MWDOTIndex7(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 左部 クリアランス
                Write(1, MWDOTIndex8(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 右部 クリアランス
                Write(1, MWDOTIndex9(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 上部 クリアランス－実隙間
                Write(1, MWDOTIndex10(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 吸入側 クリアランス－実隙間
                Write(1, MWDOTIndex11(i))     'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 左部 クリアランス－実隙間
                Write(1, MWDOTIndex12(i))     'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 右部 クリアランス－実隙間

                Write(1, MWDCTIndex1(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 上部
                Write(1, MWDCTIndex2(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 吸入側
                Write(1, MWDCTIndex3(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 左部
                Write(1, MWDCTIndex4(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 右部
                Write(1, MWDCTIndex5(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 上部 クリアランス
                Write(1, MWDCTIndex6(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 吸入側 クリアランス
                Write(1, MWDCTIndex7(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 左部 クリアランス
                Write(1, MWDCTIndex8(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 右部 クリアランス
                Write(1, MWDCTIndex9(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 上部 クリアランス－実隙間
                Write(1, MWDCTIndex10(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 吸入側 クリアランス－実隙間
                Write(1, MWDCTIndex11(i))     'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 左部 クリアランス－実隙間
                Write(1, MWDCTIndex12(i))     'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 右部 クリアランス－実隙間

                ' MW EOT block, columns 25–36.
                Write(1, MWEOTIndex1(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 上部
                Write(1, MWEOTIndex2(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 吸入側
                Write(1, MWEOTIndex3(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 左部
                Write(1, MWEOTIndex4(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 右部
                Write(1, MWEOTIndex5(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 上部 クリアランス
                Write(1, MWEOTIndex6(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 吸入側 クリアランス
                Write(1, MWEOTIndex7(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 左部 クリアランス
                Write(1, MWEOTIndex8(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 右部 クリアランス
                Write(1, MWEOTIndex9(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 上部 クリアランス－実隙間
                Write(1, MWEOTIndex10(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 吸入側 クリアランス－実隙間
                Write(1, MWEOTIndex11(i))     'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 左部 クリアランス－実隙間
                Write(1, MWEOTIndex12(i))     'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 右部 クリアランス－実隙間

                ' MW ECT block, columns 37–48.
                Write(1, MWECTIndex1(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 上部
                Write(1, MWECTIndex2(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 吸入側
                Write(1, MWECTIndex3(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 左部
                Write(1, MWECTIndex4(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 右部
                Write(1, MWECTIndex5(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 上部 クリアランス
                Write(1, MWECTIndex6(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 吸入側 クリアランス
                Write(1, MWECTIndex7(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 左部 クリアランス
                Write(1, MWECTIndex8(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 右部 クリアランス
                Write(1, MWECTIndex9(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 上部 クリアランス－実隙間
                Write(1, MWECTIndex10(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 吸入側 クリアランス－実隙間
                Write(1, MWECTIndex11(i))     'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 左部 クリアランス－実隙間
                Write(1, MWECTIndex12(i))     'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 右部 クリアランス－実隙間

                ' MSW starts at column 49 on the same output line.
                Write(1, MSWDOTIndex1(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯先側仕事 上部
                Write(1, MSWDOTIndex2(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯先側仕事 吸入側
                Write(1, MSWDOTIndex3(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯先側仕事 左部
                Write(1, MSWDOTIndex4(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯先側仕事 右部
                Write(1, MSWDOTIndex5(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯先側仕事 上部 クリアランス
                Write(1, MSWDOTIndex6(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯先側仕事 吸入側 クリアランス
                Write(1, MSWDOTIndex7(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯先側仕事 左部 クリアランス
                Write(1, MSWDOTIndex8(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯先側仕事 右部 クリアランス
                Write(1, MSWDOTIndex9(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯先側仕事 上部 クリアランス－実隙間
                Write(1, MSWDOTIndex10(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯先側仕事 吸入側 クリアランス－実隙間
                Write(1, MSWDOTIndex11(i))     'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯先側仕事 左部 クリアランス－実隙間
                Write(1, MSWDOTIndex12(i))     'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯先側仕事 右部 クリアランス－実隙間

                ' MSW DCT block, columns 61–72.
                Write(1, MSWDCTIndex1(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯底側仕事 上部
                Write(1, MSWDCTIndex2(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯底側仕事 吸入側
                Write(1, MSWDCTIndex3(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯底側仕事 左部
                Write(1, MSWDCTIndex4(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯底側仕事 右部
                Write(1, MSWDCTIndex5(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯底側仕事 上部 クリアランス
                Write(1, MSWDCTIndex6(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯底側仕事 吸入側 クリアランス
                Write(1, MSWDCTIndex7(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯底側仕事 左部 クリアランス
                Write(1, MSWDCTIndex8(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯底側仕事 右部 クリアランス
                Write(1, MSWDCTIndex9(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯底側仕事 上部 クリアランス－実隙間
                Write(1, MSWDCTIndex10(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯底側仕事 吸入側 クリアランス－実隙間
                Write(1, MSWDCTIndex11(i))     'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯底側仕事 左部 クリアランス－実隙間
                Write(1, MSWDCTIndex12(i))     'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯底側仕事 右部 クリアランス－実隙間

                ' MSW EOT block, columns 73–84.
                Write(1, MSWEOTIndex1(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯先側仕事 上部
                Write(1, MSWEOTIndex2(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯先側仕事 吸入側
                Write(1, MSWEOTIndex3(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯先側仕事 左部
                Write(1, MSWEOTIndex4(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯先側仕事 右部
                Write(1, MSWEOTIndex5(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯先側仕事 上部 クリアランス
                Write(1, MSWEOTIndex6(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯先側仕事 吸入側 クリアランス
                Write(1, MSWEOTIndex7(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯先側仕事 左部 クリアランス
                Write(1, MSWEOTIndex8(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯先側仕事 右部 クリアランス
                Write(1, MSWEOTIndex9(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯先側仕事 上部 クリアランス－実隙間
                Write(1, MSWEOTIndex10(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯先側仕事 吸入側 クリアランス－実隙間
                Write(1, MSWEOTIndex11(i))     'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯先側仕事 左部 クリアランス－実隙間
                Write(1, MSWEOTIndex12(i))     'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯先側仕事 右部 クリアランス－実隙間

                ' MSW ECT block, columns 85–96.
                Write(1, MSWECTIndex1(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯底側仕事 上部
                Write(1, MSWECTIndex2(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯底側仕事 吸入側
                Write(1, MSWECTIndex3(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯底側仕事 左部
                Write(1, MSWECTIndex4(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯底側仕事 右部
                Write(1, MSWECTIndex5(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯底側仕事 上部 クリアランス
                Write(1, MSWECTIndex6(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯底側仕事 吸入側 クリアランス
                Write(1, MSWECTIndex7(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯底側仕事 左部 クリアランス
                Write(1, MSWECTIndex8(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯底側仕事 右部 クリアランス
                Write(1, MSWECTIndex9(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯底側仕事 上部 クリアランス－実隙間
                Write(1, MSWECTIndex10(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯底側仕事 吸入側 クリアランス－実隙間
                Write(1, MSWECTIndex11(i))     'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯底側仕事 左部 クリアランス－実隙間
                WriteLine(1, MSWECTIndex12(i))     'min gap sum work, delta tall, top　：最小隙間和ロータトルク(Sモード)，歯底側仕事 右部 クリアランス－実隙間

                Write(1, KWDOTIndex1(i))      'min gap sum work, delta tall, top　：軸力/Ｈ：最小隙間和時の圧縮／牽引力-歯先側
                Write(1, KWDOTIndex2(i))      'min gap sum work, delta tall, top　：軸力/Ｈ：最小隙間和時の圧縮／牽引力-歯先側クリアランス
                Write(1, KWDOTIndex3(i))      'min gap sum work, delta tall, top　：軸力/Ｈ：最小隙間和時の圧縮／牽引力-歯先側クリアランス－実隙間
                Write(1, KWDOTIndex4(i))      'min gap sum work, delta tall, top　：軸力/ｆ：最小隙間和時の圧縮／牽引力-歯先側
                Write(1, KWDOTIndex5(i))      'min gap sum work, delta tall, top　：軸力/ｆ：最小隙間和時の圧縮／牽引力-歯先側クリアランス
                Write(1, KWDOTIndex6(i))      'min gap sum work, delta tall, top　：軸力/ｆ：最小隙間和時の圧縮／牽引力-歯先側クリアランス－実隙間
                Write(1, KWDOTIndex7(i))      'min gap sum work, delta tall, top　：軸力/ｆ2：最小隙間和時の圧縮／牽引力-歯先側
                Write(1, KWDOTIndex8(i))      'min gap sum work, delta tall, top　：軸力/ｆ2：最小隙間和時の圧縮／牽引力-歯先側クリアランス
                Write(1, KWDOTIndex9(i))      'min gap sum work, delta tall, top　：軸力/ｆ2：最小隙間和時の圧縮／牽引力-歯先側クリアランス－実隙間
                Write(1, KWDOTIndex10(i))      'min gap sum work, delta tall, top　：軸力/ベース温度：最小隙間和時の圧縮／牽引力-歯先側
                Write(1, KWDOTIndex11(i))     'min gap sum work, delta tall, top　：軸力/ベース温度：最小隙間和時の圧縮／牽引力-歯先側クリアランス
                Write(1, KWDOTIndex12(i))     'min gap sum work, delta tall, top　：軸力/ベース温度：最小隙間和時の圧縮／牽引力-歯先側クリアランス－実隙間

                ' KW DCT block, columns 13–24.
                Write(1, KWDCTIndex1(i))      'min gap sum work, delta tall, top　：軸力/Ｈ：最小隙間和時の圧縮／牽引力-歯底側
                Write(1, KWDCTIndex2(i))      'min gap sum work, delta tall, top　：軸力/Ｈ：最小隙間和時の圧縮／牽引力-歯底側クリアランス
                Write(1, KWDCTIndex3(i))      'min gap sum work, delta tall, top　：軸力/Ｈ：最小隙間和時の圧縮／牽引力-歯底側クリアランス－実隙間
                Write(1, KWDCTIndex4(i))      'min gap sum work, delta tall, top　：軸力/ｆ：最小隙間和時の圧縮／牽引力-歯底側
                Write(1, KWDCTIndex5(i))      'min gap sum work, delta tall, top　：軸力/ｆ：最小隙間和時の圧縮／牽引力-歯底側クリアランス
                Write(1, KWDCTIndex6(i))      'min gap sum work, delta tall, top　：軸力/ｆ：最小隙間和時の圧縮／牽引力-歯底側クリアランス－実隙間
                Write(1, KWDCTIndex7(i))      'min gap sum work, delta tall, top　：軸力/ｆ2：最小隙間和時の圧縮／牽引力-歯底側
                Write(1, KWDCTIndex8(i))      'min gap sum work, delta tall, top　：軸力/ｆ2：最小隙間和時の圧縮／牽引力-歯底側クリアランス
                Write(1, KWDCTIndex9(i))      'min gap sum work, delta tall, top　：軸力/ｆ2：最小隙間和時の圧縮／牽引力-歯底側クリアランス－実隙間
                Write(1, KWDCTIndex10(i))      'min gap sum work, delta tall, top　：軸力/ベース温度：最小隙間和時の圧縮／牽引力-歯底側
                Write(1, KWDCTIndex11(i))     'min gap sum work, delta tall, top　：軸力/ベース温度：最小隙間和時の圧縮／牽引力-歯底側クリアランス
                Write(1, KWDCTIndex12(i))     'min gap sum work, delta tall, top　：軸力/ベース温度：最小隙間和時の圧縮／牽引力-歯底側クリアランス－実隙間

                ' KW EOT block, columns 25–36.
                Write(1, KWEOTIndex1(i))      'min gap sum work, delta tall, top　：軸力/Ｈ：最小隙間和時の圧縮／牽引力-歯先側
                Write(1, KWEOTIndex2(i))      'min gap sum work, delta tall, top　：軸力/Ｈ：最小隙間和時の圧縮／牽引力-歯先側クリアランス
                Write(1, KWEOTIndex3(i))      'min gap sum work, delta tall, top　：軸力/Ｈ：最小隙間和時の圧縮／牽引力-歯先側クリアランス－実隙間
                Write(1, KWEOTIndex4(i))      'min gap sum work, delta tall, top　：軸力/ｆ：最小隙間和時の圧縮／牽引力-歯先側
                Write(1, KWEOTIndex5(i))      'min gap sum work, delta tall, top　：軸力/ｆ：最小隙間和時の圧縮／牽引力-歯先側クリアランス
                Write(1, KWEOTIndex6(i))      'min gap sum work, delta tall, top　：軸力/ｆ：最小隙間和時の圧縮／牽引力-歯先側クリアランス－実隙間
                Write(1, KWEOTIndex7(i))      'min gap sum work, delta tall, top　：軸力/ｆ2：最小隙間和時の圧縮／牽引力-歯先側
                Write(1, KWEOTIndex8(i))      'min gap sum work, delta tall, top　：軸力/ｆ2：最小隙間和時の圧縮／牽引力-歯先側クリアランス
                Write(1, KWEOTIndex9(i))      'min gap sum work, delta tall, top　：軸力/ｆ2：最小隙間和時の圧縮／牽引力-歯先側クリアランス－実隙間
                Write(1, KWEOTIndex10(i))      'min gap sum work, delta tall, top　：軸力/ベース温度：最小隙間和時の圧縮／牽引力-歯先側
                Write(1, KWEOTIndex11(i))     'min gap sum work, delta tall, top　：軸力/ベース温度：最小隙間和時の圧縮／牽引力-歯先側クリアランス
                Write(1, KWEOTIndex12(i))     'min gap sum work, delta tall, top　：軸力/ベース温度：最小隙間和時の圧縮／牽引力-歯先側クリアランス－実隙間

                ' KW ECT block, columns 37–48.
                Write(1, KWECTIndex1(i))      'min gap sum work, delta tall, top　：軸力/Ｈ：最小隙間和時の圧縮／牽引力-歯底側
                Write(1, KWECTIndex2(i))      'min gap sum work, delta tall, top　：軸力/Ｈ：最小隙間和時の圧縮／牽引力-歯底側クリアランス
                Write(1, KWECTIndex3(i))      'min gap sum work, delta tall, top　：軸力/Ｈ：最小隙間和時の圧縮／牽引力-歯底側クリアランス－実隙間
                Write(1, KWECTIndex4(i))      'min gap sum work, delta tall, top　：軸力/ｆ：最小隙間和時の圧縮／牽引力-歯底側
                Write(1, KWECTIndex5(i))      'min gap sum work, delta tall, top　：軸力/ｆ：最小隙間和時の圧縮／牽引力-歯底側クリアランス
                Write(1, KWECTIndex6(i))      'min gap sum work, delta tall, top　：軸力/ｆ：最小隙間和時の圧縮／牽引力-歯底側クリアランス－実隙間
                Write(1, KWECTIndex7(i))      'min gap sum work, delta tall, top　：軸力/ｆ2：最小隙間和時の圧縮／牽引力-歯底側
                Write(1, KWECTIndex8(i))      'min gap sum work, delta tall, top　：軸力/ｆ2：最小隙間和時の圧縮／牽引力-歯底側クリアランス
                Write(1, KWECTIndex9(i))      'min gap sum work, delta tall, top　：軸力/ｆ2：最小隙間和時の圧縮／牽引力-歯底側クリアランス－実隙間
                Write(1, KWECTIndex10(i))      'min gap sum work, delta tall, top　：軸力/ベース温度：最小隙間和時の圧縮／牽引力-歯底側
                Write(1, KWECTIndex11(i))     'min gap sum work, delta tall, top　：軸力/ベース温度：最小隙間和時の圧縮／牽引力-歯底側クリアランス
                WriteLine(1, KWECTIndex12(i))     'min gap sum work, delta tall, top　：軸力/ベース温度：最小隙間和時の圧縮／牽引力-歯底側クリアランス－実隙間

                Write(1, SGSWDOTIndex1(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯先側
                Write(1, SGSWDOTIndex2(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯先側クリアランス
                Write(1, SGSWDOTIndex3(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯先側クリアランス－実隙間g
                Write(1, SGSWDOTIndex4(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯先側　：f0勘定まで
                Write(1, SGSWDOTIndex5(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯先側クリアランス　：f0勘定まで
                Write(1, SGSWDOTIndex6(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯先側クリアランス－実隙間　：f0勘定まで
                Write(1, SGSWDOTIndex7(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯先側　：f02勘定まで
                Write(1, SGSWDOTIndex8(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯先側クリアランス　：f02勘定まで
                Write(1, SGSWDOTIndex9(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯先側クリアランス－実隙間　：f02勘定まで
                Write(1, SGSWDOTIndex10(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯先側　：fend勘定まで
                Write(1, SGSWDOTIndex11(i))     'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯先側クリアランス　：fend勘定まで
                Write(1, SGSWDOTIndex12(i))     'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯先側クリアランス－実隙間　：fend勘定まで

                ' SGSW DCT block, columns 13–24.
                Write(1, SGSWDCTIndex1(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯底側
                Write(1, SGSWDCTIndex2(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯底側クリアランス
                Write(1, SGSWDCTIndex3(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯底側クリアランス－実隙間
                Write(1, SGSWDCTIndex4(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯底側　：f0勘定まで
                Write(1, SGSWDCTIndex5(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯底側クリアランス　：f0勘定まで
                Write(1, SGSWDCTIndex6(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯底側クリアランス－実隙間　：f0勘定まで
                Write(1, SGSWDCTIndex7(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯底側　：f02勘定まで
                Write(1, SGSWDCTIndex8(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯底側クリアランス　：f02勘定まで
                Write(1, SGSWDCTIndex9(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯底側クリアランス－実隙間　：f02勘定まで
                Write(1, SGSWDCTIndex10(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯底側　：fend勘定まで
                Write(1, SGSWDCTIndex11(i))     'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯底側クリアランス　：fend勘定まで
                Write(1, SGSWDCTIndex12(i))     'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯底側クリアランス－実隙間　：fend勘定まで

                ' SGSW EOT block, columns 25–36.
                Write(1, SGSWEOTIndex1(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯先側
                Write(1, SGSWEOTIndex2(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯先側クリアランス
                Write(1, SGSWEOTIndex3(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯先側クリアランス－実隙間
                Write(1, SGSWEOTIndex4(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯先側　：f0勘定まで
                Write(1, SGSWEOTIndex5(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯先側クリアランス　：f0勘定まで
                Write(1, SGSWEOTIndex6(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯先側クリアランス－実隙間　：f0勘定まで
                Write(1, SGSWEOTIndex7(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯先側　：f02勘定まで
                Write(1, SGSWEOTIndex8(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯先側クリアランス　：f02勘定まで
                Write(1, SGSWEOTIndex9(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯先側クリアランス－実隙間　：f02勘定まで
                Write(1, SGSWEOTIndex10(i))      'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯先側　：fend勘定まで
                Write(1, SGSWEOTIndex11(i))     'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯先側クリアランス　：fend勘定まで
                Write(1, SGSWEOTIndex12(i))     'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯先側クリアランス－実隙間　：fend勘定まで

                ' SGSW ECT block, columns 37–48.
                Write(1, SGSWECTIndex1(i))     'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯底側
                Write(1, SGSWECTIndex2(i))     'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯底側クリアランス
                Write(1, SGSWECTIndex3(i))     'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯底側クリアランス－実隙間
                Write(1, SGSWECTIndex4(i))     'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯底側　：f0勘定まで
                Write(1, SGSWECTIndex5(i))     'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯底側クリアランス　：f0勘定まで
                Write(1, SGSWECTIndex6(i))     'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯底側クリアランス－実隙間　：f0勘定まで
                Write(1, SGSWECTIndex7(i))     'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯底側　：f02勘定まで
                Write(1, SGSWECTIndex8(i))     'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯底側クリアランス　：f02勘定まで
                Write(1, SGSWECTIndex9(i))     'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯底側クリアランス－実隙間　：f02勘定まで
                Write(1, SGSWECTIndex10(i))     'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯底側　：fend勘定まで
                Write(1, SGSWECTIndex11(i))     'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯底側クリアランス　：fend勘定まで
                WriteLine(1, SGSWECTIndex12(i))     'min gap sum work, delta tall, top　：最小隙間和時の差圧ガス流通仕事-歯底側クリアランス－実隙間　：fend勘定まで

                Write(1, SUGSWDOTIndex1(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 上部
                Write(1, SUGSWDOTIndex2(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 吸入側
                Write(1, SUGSWDOTIndex3(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 左部
                Write(1, SUGSWDOTIndex4(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 右部
                Write(1, SUGSWDOTIndex5(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 上部 クリアランス
                Write(1, SUGSWDOTIndex6(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 吸入側 クリアランス
                Write(1, SUGSWDOTIndex7(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 左部 クリアランス
                Write(1, SUGSWDOTIndex8(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 右部 クリアランス
                Write(1, SUGSWDOTIndex9(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 上部 クリアランス－実隙間
                Write(1, SUGSWDOTIndex10(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 吸入側 クリアランス－実隙間
                Write(1, SUGSWDOTIndex11(i))     'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 左部 クリアランス－実隙間
                Write(1, SUGSWDOTIndex12(i))     'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 右部 クリアランス－実隙間

                ' SUGSW DCT block, columns 13–24.
                Write(1, SUGSWDCTIndex1(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 上部
                Write(1, SUGSWDCTIndex2(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 吸入側
                Write(1, SUGSWDCTIndex3(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 左部
                Write(1, SUGSWDCTIndex4(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 右部
                Write(1, SUGSWDCTIndex5(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 上部 クリアランス
                Write(1, SUGSWDCTIndex6(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 吸入側 クリアランス
                Write(1, SUGSWDCTIndex7(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 左部 クリアランス
                Write(1, SUGSWDCTIndex8(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 右部 クリアランス
                Write(1, SUGSWDCTIndex9(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 上部 クリアランス－実隙間
                Write(1, SUGSWDCTIndex10(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 吸入側 クリアランス－実隙間
                Write(1, SUGSWDCTIndex11(i))     'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 左部 クリアランス－実隙間
                Write(1, SUGSWDCTIndex12(i))     'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 右部 クリアランス－実隙間

                ' SUGSW EOT block, columns 25–36.
                Write(1, SUGSWEOTIndex1(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 上部
                Write(1, SUGSWEOTIndex2(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 吸入側
                Write(1, SUGSWEOTIndex3(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 左部
                Write(1, SUGSWEOTIndex4(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 右部
                Write(1, SUGSWEOTIndex5(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 上部 クリアランス
                Write(1, SUGSWEOTIndex6(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 吸入側 クリアランス
                Write(1, SUGSWEOTIndex7(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 左部 クリアランス
                Write(1, SUGSWEOTIndex8(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 右部 クリアランス
                Write(1, SUGSWEOTIndex9(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 上部 クリアランス－実隙間
                Write(1, SUGSWEOTIndex10(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 吸入側 クリアランス－実隙間
                Write(1, SUGSWEOTIndex11(i))     'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 左部 クリアランス－実隙間
                Write(1, SUGSWEOTIndex12(i))     'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯先側仕事 右部 クリアランス－実隙間

                ' SUGSW ECT block, columns 37–48.
                Write(1, SUGSWECTIndex1(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 上部
                Write(1, SUGSWECTIndex2(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 吸入側
                Write(1, SUGSWECTIndex3(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 左部
                Write(1, SUGSWECTIndex4(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 右部
                Write(1, SUGSWECTIndex5(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 上部 クリアランス
                Write(1, SUGSWECTIndex6(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 吸入側 クリアランス
                Write(1, SUGSWECTIndex7(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 左部 クリアランス
                Write(1, SUGSWECTIndex8(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 右部 クリアランス
                Write(1, SUGSWECTIndex9(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 上部 クリアランス－実隙間
                Write(1, SUGSWECTIndex10(i))      'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 吸入側 クリアランス－実隙間
                Write(1, SUGSWECTIndex11(i))     'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 左部 クリアランス－実隙間
                WriteLine(1, SUGSWECTIndex12(i))     'min gap sum work, delta tall, top　：最小隙間和ロータトルク，歯底側仕事 右部 クリアランス－実隙間

                Write(1, SGWDOTIndex1(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWDOTIndex2(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWDOTIndex3(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWDOTIndex4(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWDOTIndex5(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWDOTIndex6(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWDOTIndex7(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWDOTIndex8(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWDOTIndex9(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWDOTIndex10(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWDOTIndex11(i))     'min gap sum work, delta tall, top　：
                Write(1, SGWDOTIndex12(i))     'min gap sum work, delta tall, top　：
                ' SGW DCT block, columns 13–24.
                Write(1, SGWDCTIndex1(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWDCTIndex2(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWDCTIndex3(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWDCTIndex4(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWDCTIndex5(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWDCTIndex6(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWDCTIndex7(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWDCTIndex8(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWDCTIndex9(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWDCTIndex10(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWDCTIndex11(i))     'min gap sum work, delta tall, top　：
                Write(1, SGWDCTIndex12(i))     'min gap sum work, delta tall, top　：

                ' SGW EOT block, columns 25–36.
                Write(1, SGWEOTIndex1(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWEOTIndex2(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWEOTIndex3(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWEOTIndex4(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWEOTIndex5(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWEOTIndex6(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWEOTIndex7(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWEOTIndex8(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWEOTIndex9(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWEOTIndex10(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWEOTIndex11(i))     'min gap sum work, delta tall, top　：
                Write(1, SGWEOTIndex12(i))     'min gap sum work, delta tall, top　：
                ' SGW ECT block, columns 37–48.
                Write(1, SGWECTIndex1(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWECTIndex2(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWECTIndex3(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWECTIndex4(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWECTIndex5(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWECTIndex6(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWECTIndex7(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWECTIndex8(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWECTIndex9(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWECTIndex10(i))      'min gap sum work, delta tall, top　：
                Write(1, SGWECTIndex11(i))     'min gap sum work, delta tall, top　：
                Write(1, SGWECTIndex12(i))     'min gap sum work, delta tall, top　：
                ' SSW DOT block, columns 49–60.
                Write(1, SSWDOTIndex1(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWDOTIndex2(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWDOTIndex3(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWDOTIndex4(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWDOTIndex5(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWDOTIndex6(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWDOTIndex7(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWDOTIndex8(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWDOTIndex9(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWDOTIndex10(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWDOTIndex11(i))     'min gap sum work, delta tall, top　：
                Write(1, SSWDOTIndex12(i))     'min gap sum work, delta tall, top　：
                ' SSW DCT block, columns 61–72.
                Write(1, SSWDCTIndex1(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWDCTIndex2(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWDCTIndex3(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWDCTIndex4(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWDCTIndex5(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWDCTIndex6(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWDCTIndex7(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWDCTIndex8(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWDCTIndex9(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWDCTIndex10(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWDCTIndex11(i))     'min gap sum work, delta tall, top　：
                Write(1, SSWDCTIndex12(i))     'min gap sum work, delta tall, top　：
                ' SSW EOT block, columns 73–84.
                Write(1, SSWEOTIndex1(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWEOTIndex2(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWEOTIndex3(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWEOTIndex4(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWEOTIndex5(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWEOTIndex6(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWEOTIndex7(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWEOTIndex8(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWEOTIndex9(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWEOTIndex10(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWEOTIndex11(i))     'min gap sum work, delta tall, top　：
                Write(1, SSWEOTIndex12(i))     'min gap sum work, delta tall, top　：
                ' SSW ECT block, columns 85–96.
                Write(1, SSWECTIndex1(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWECTIndex2(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWECTIndex3(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWECTIndex4(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWECTIndex5(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWECTIndex6(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWECTIndex7(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWECTIndex8(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWECTIndex9(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWECTIndex10(i))      'min gap sum work, delta tall, top　：
                Write(1, SSWECTIndex11(i))     'min gap sum work, delta tall, top　：
                WriteLine(1, SSWECTIndex12(i))     'min gap sum work, delta tall, top　：

                Write(1, FDOTIndex1(i))      'min gap sum work, delta tall, top　：
                Write(1, FDOTIndex2(i))      'min gap sum work, delta tall, top　：
                Write(1, FDOTIndex3(i))      'min gap sum work, delta tall, top　：
                Write(1, FDOTIndex4(i))      'min gap sum work, delta tall, top　：
                Write(1, FDOTIndex5(i))      'min gap sum work, delta tall, top　：
                Write(1, FDOTIndex6(i))      'min gap sum work, delta tall, top　：
                Write(1, FDOTIndex7(i))      'min gap sum work, delta tall, top　：
                Write(1, FDOTIndex8(i))      'min gap sum work, delta tall, top　：
                Write(1, FDOTIndex9(i))      'min gap sum work, delta tall, top　：
                Write(1, FDOTIndex10(i))      'min gap sum work, delta tall, top　：
                Write(1, FDOTIndex11(i))     'min gap sum work, delta tall, top　：
                Write(1, FDOTIndex12(i))     'min gap sum work, delta tall, top　：
                ' FDCT block, columns 13–24.
                Write(1, FDCTIndex1(i))      'min gap sum work, delta tall, top　：
                Write(1, FDCTIndex2(i))      'min gap sum work, delta tall, top　：
                Write(1, FDCTIndex3(i))      'min gap sum work, delta tall, top　：
                Write(1, FDCTIndex4(i))      'min gap sum work, delta tall, top　：
                Write(1, FDCTIndex5(i))      'min gap sum work, delta tall, top　：
                Write(1, FDCTIndex6(i))      'min gap sum work, delta tall, top　：
                Write(1, FDCTIndex7(i))      'min gap sum work, delta tall, top　：
                Write(1, FDCTIndex8(i))      'min gap sum work, delta tall, top　：
                Write(1, FDCTIndex9(i))      'min gap sum work, delta tall, top　：
                Write(1, FDCTIndex10(i))      'min gap sum work, delta tall, top　：
                Write(1, FDCTIndex11(i))     'min gap sum work, delta tall, top　：
                Write(1, FDCTIndex12(i))     'min gap sum work, delta tall, top　：

                ' FEOT block, columns 25–36.
                Write(1, FEOTIndex1(i))      'min gap sum work, delta tall, top　：
                Write(1, FEOTIndex2(i))      'min gap sum work, delta tall, top　：
                Write(1, FEOTIndex3(i))      'min gap sum work, delta tall, top　：
                Write(1, FEOTIndex4(i))      'min gap sum work, delta tall, top　：
                Write(1, FEOTIndex5(i))      'min gap sum work, delta tall, top　：
                Write(1, FEOTIndex6(i))      'min gap sum work, delta tall, top　：
                Write(1, FEOTIndex7(i))      'min gap sum work, delta tall, top　：
                Write(1, FEOTIndex8(i))      'min gap sum work, delta tall, top　：
                Write(1, FEOTIndex9(i))      'min gap sum work, delta tall, top　：
                Write(1, FEOTIndex10(i))      'min gap sum work, delta tall, top　：
                Write(1, FEOTIndex11(i))     'min gap sum work, delta tall, top　：
                Write(1, FEOTIndex12(i))     'min gap sum work, delta tall, top　：
                ' FECT block, columns 37–48.
                Write(1, FECTIndex1(i))      'min gap sum work, delta tall, top　：
                Write(1, FECTIndex2(i))      'min gap sum work, delta tall, top　：
                Write(1, FECTIndex3(i))      'min gap sum work, delta tall, top　：
                Write(1, FECTIndex4(i))      'min gap sum work, delta tall, top　：
                Write(1, FECTIndex5(i))      'min gap sum work, delta tall, top　：
                Write(1, FECTIndex6(i))      'min gap sum work, delta tall, top　：
                Write(1, FECTIndex7(i))      'min gap sum work, delta tall, top　：
                Write(1, FECTIndex8(i))      'min gap sum work, delta tall, top　：
                Write(1, FECTIndex9(i))      'min gap sum work, delta tall, top　：
                Write(1, FECTIndex10(i))      'min gap sum work, delta tall, top　：
                Write(1, FECTIndex11(i))     'min gap sum work, delta tall, top　：
                ' Ends the eighth and last output line of case i. The next pass starts case i + 1
                ' on a fresh line.
                WriteLine(1, FECTIndex12(i))     'min gap sum work, delta tall, top　：
            Next i         '隙間　終
        End If
    End Sub

End Module
