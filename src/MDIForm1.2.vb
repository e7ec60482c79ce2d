' Fills the frmSpace controls from the record chosen by TargetRec1. It reads DataTable columns 1
' to 49 and the SpaceCHK1 and SpaceCHK2 values for that record, then recomputes the fields that
' depend on txtOndo. The columns map to three control groups at array index 0, 1 and 2: index 0
' reads columns 5 to 23, index 1 reads columns 24 to 42, and index 2 reads columns 43 to 49 and
' has no combo boxes. TargetRec1, DataTable, SpaceCHK1, SpaceCHK2 and frmSpace are shared state
' read here and must be populated before the call. The second half picks one of four paths from
' the two check states, which decide whether txtOndo(0) is copied into txtMaxOndo(0) and
' txtOndo(1) into txtMinOndo(1), and fills all three group-2 fields with the mean of txtOndo(0)
' and txtOndo(1).
Partial Friend Class MDIForm1
    Inherits System.Windows.Forms.Form

#Disable Warning IDE1006 ' 命名スタイル
        Public Sub GetFirstData()
#Enable Warning IDE1006 ' 命名スタイル

#Disable Warning BC42016
        ' SpaceCHK1 and SpaceCHK2 are converted implicitly to CheckState, so the
        ' implicit-conversion warning BC42016 is suppressed around these two assignments; the
        ' check states set here drive the branch choice further down.
        frmSpace.Check1.CheckState = SpaceCHK1(TargetRec1)
#Enable Warning BC42016

#Disable Warning BC42016
        frmSpace.Check2.CheckState = SpaceCHK2(TargetRec1)
#Enable Warning BC42016

        ' Columns 1 to 4 fill the header boxes, and each later group reads a fixed block of
        ' columns, so inserting a column would shift every index after it.
        frmSpace.txtNumber.Text = CStr(DataTable(1, TargetRec1))
        frmSpace.txtKazu.Text = CStr(DataTable(2, TargetRec1))
        frmSpace.txtName.Text = CStr(DataTable(3, TargetRec1))
        frmSpace.txtMenseki.Text = CStr(DataTable(4, TargetRec1))

        frmSpace.txtOndo(0).Text = CStr(DataTable(5, TargetRec1))
        frmSpace.txtMaxOndo(0).Text = CStr(DataTable(6, TargetRec1))
        ' The highlight test compares the stored string exactly, so "0" turns red while "0.0" or "
        ' 0" stays black; ForeColor is set in both branches because the same controls are reused
        ' for every record, and a red left from the previous record would otherwise persist.
        If DataTable(7, TargetRec1) = "0" Then
            frmSpace.txtMinOndo(0).ForeColor = Color.Red
        Else
            frmSpace.txtMinOndo(0).ForeColor = Color.Black
        End If
        frmSpace.txtMinOndo(0).Text = CStr(DataTable(7, TargetRec1))
        ' The Situdo fields of each group turn red on exactly "50"; txtOndo(0) and txtMaxOndo(0)
        ' get no highlight at all.
        If DataTable(8, TargetRec1) = "50" Then
            frmSpace.txtSitudo(0).ForeColor = Color.Red
        Else
            frmSpace.txtSitudo(0).ForeColor = Color.Black
        End If
        frmSpace.txtSitudo(0).Text = CStr(DataTable(8, TargetRec1))
        If DataTable(9, TargetRec1) = "50" Then
            frmSpace.txtMaxSitudo(0).ForeColor = Color.Red
        Else
            frmSpace.txtMaxSitudo(0).ForeColor = Color.Black
        End If
        frmSpace.txtMaxSitudo(0).Text = CStr(DataTable(9, TargetRec1))
        If DataTable(10, TargetRec1) = "50" Then
            frmSpace.txtMinSitudo(0).ForeColor = Color.Red
        Else
            frmSpace.txtMinSitudo(0).ForeColor = Color.Black
        End If
        frmSpace.txtMinSitudo(0).Text = CStr(DataTable(10, TargetRec1))

        ' Column 11 uses "1" as its highlight value, unlike the "50" of the fields above.
        If DataTable(11, TargetRec1) = "1" Then
            frmSpace.txtYonetu(0).ForeColor = Color.Red
        Else
            frmSpace.txtYonetu(0).ForeColor = Color.Black
        End If
        frmSpace.txtYonetu(0).Text = CStr(DataTable(11, TargetRec1))

        ' Combo columns must hold integer strings: CInt throws on an empty or non-numeric value,
        ' and SelectedIndex throws ArgumentOutOfRangeException unless the number is -1 (no
        ' selection) or below the combo's item count. CInt rounds half to even, so "2.5" selects
        ' index 2.
        frmSpace.cboON1(0).SelectedIndex = CInt(DataTable(12, TargetRec1))
        frmSpace.cboOFF1(0).SelectedIndex = CInt(DataTable(13, TargetRec1))
        frmSpace.cboON2(0).SelectedIndex = CInt(DataTable(14, TargetRec1))
        frmSpace.cboOFF2(0).SelectedIndex = CInt(DataTable(15, TargetRec1))
        frmSpace.cboON3(0).SelectedIndex = CInt(DataTable(16, TargetRec1))
        frmSpace.cboOFF3(0).SelectedIndex = CInt(DataTable(17, TargetRec1))
        frmSpace.cboON4(0).SelectedIndex = CInt(DataTable(18, TargetRec1))
        frmSpace.cboOFF4(0).SelectedIndex = CInt(DataTable(19, TargetRec1))
        frmSpace.cboON5(0).SelectedIndex = CInt(DataTable(20, TargetRec1))
        frmSpace.cboOFF5(0).SelectedIndex = CInt(DataTable(21, TargetRec1))
        frmSpace.cboON6(0).SelectedIndex = CInt(DataTable(22, TargetRec1))
        frmSpace.cboOFF6(0).SelectedIndex = CInt(DataTable(23, TargetRec1))

        ' Group 1 repeats group 0's layout shifted by 19 columns, e.g. txtYonetu reads column 11
        ' for index 0 and column 30 for index 1; its highlights differ, with txtMaxOndo marked on
        ' "100" and txtMinOndo on nothing.
        frmSpace.txtOndo(1).Text = CStr(DataTable(24, TargetRec1))
        If DataTable(25, TargetRec1) = "100" Then
            frmSpace.txtMaxOndo(1).ForeColor = Color.Red
        Else
            frmSpace.txtMaxOndo(1).ForeColor = Color.Black
        End If
        frmSpace.txtMaxOndo(1).Text = CStr(DataTable(25, TargetRec1))
        frmSpace.txtMinOndo(1).Text = CStr(DataTable(26, TargetRec1))
        If DataTable(27, TargetRec1) = "50" Then
            frmSpace.txtSitudo(1).ForeColor = Color.Red
        Else
            frmSpace.txtSitudo(1).ForeColor = Color.Black
        End If
        frmSpace.txtSitudo(1).Text = CStr(DataTable(27, TargetRec1))
        If DataTable(28, TargetRec1) = "50" Then
            frmSpace.txtMaxSitudo(1).ForeColor = Color.Red
        Else
            frmSpace.txtMaxSitudo(1).ForeColor = Color.Black
        End If
        frmSpace.txtMaxSitudo(1).Text = CStr(DataTable(28, TargetRec1))
        If DataTable(29, TargetRec1) = "50" Then
            frmSpace.txtMinSitudo(1).ForeColor = Color.Red
        Else
            frmSpace.txtMinSitudo(1).ForeColor = Color.Black
        End If
        frmSpace.txtMinSitudo(1).Text = CStr(DataTable(29, TargetRec1))

        If DataTable(30, TargetRec1) = "1" Then
            frmSpace.txtYonetu(1).ForeColor = Color.Red
        Else
            frmSpace.txtYonetu(1).ForeColor = Color.Black
        End If
        frmSpace.txtYonetu(1).Text = CStr(DataTable(30, TargetRec1))

        frmSpace.cboON1(1).SelectedIndex = CInt(DataTable(31, TargetRec1))
        frmSpace.cboOFF1(1).SelectedIndex = CInt(DataTable(32, TargetRec1))
        frmSpace.cboON2(1).SelectedIndex = CInt(DataTable(33, TargetRec1))
        frmSpace.cboOFF2(1).SelectedIndex = CInt(DataTable(34, TargetRec1))
        frmSpace.cboON3(1).SelectedIndex = CInt(DataTable(35, TargetRec1))
        frmSpace.cboOFF3(1).SelectedIndex = CInt(DataTable(36, TargetRec1))
        frmSpace.cboON4(1).SelectedIndex = CInt(DataTable(37, TargetRec1))
        frmSpace.cboOFF4(1).SelectedIndex = CInt(DataTable(38, TargetRec1))
        frmSpace.cboON5(1).SelectedIndex = CInt(DataTable(39, TargetRec1))
        frmSpace.cboOFF5(1).SelectedIndex = CInt(DataTable(40, TargetRec1))
        frmSpace.cboON6(1).SelectedIndex = CInt(DataTable(41, TargetRec1))
        frmSpace.cboOFF6(1).SelectedIndex = CInt(DataTable(42, TargetRec1))

        ' Group 2 has only the seven text fields; the three txtOndo-related values loaded here can
        ' be overwritten below by the mean of groups 0 and 1.
        frmSpace.txtOndo(2).Text = CStr(DataTable(43, TargetRec1))
        frmSpace.txtMaxOndo(2).Text = CStr(DataTable(44, TargetRec1))
        frmSpace.txtMinOndo(2).Text = CStr(DataTable(45, TargetRec1))
        If DataTable(46, TargetRec1) = "50" Then
            frmSpace.txtSitudo(2).ForeColor = Color.Red
        Else
            frmSpace.txtSitudo(2).ForeColor = Color.Black
        End If
        frmSpace.txtSitudo(2).Text = CStr(DataTable(46, TargetRec1))
        If DataTable(47, TargetRec1) = "50" Then
            frmSpace.txtMaxSitudo(2).ForeColor = Color.Red
        Else
            frmSpace.txtMaxSitudo(2).ForeColor = Color.Black
        End If
        frmSpace.txtMaxSitudo(2).Text = CStr(DataTable(47, TargetRec1))
        If DataTable(48, TargetRec1) = "50" Then
            frmSpace.txtMinSitudo(2).ForeColor = Color.Red
        Else
            frmSpace.txtMinSitudo(2).ForeColor = Color.Black
        End If
        frmSpace.txtMinSitudo(2).Text = CStr(DataTable(48, TargetRec1))

        If DataTable(49, TargetRec1) = "1" Then
            frmSpace.txtYonetu(2).ForeColor = Color.Red
        Else
            frmSpace.txtYonetu(2).ForeColor = Color.Black
        End If
        frmSpace.txtYonetu(2).Text = CStr(DataTable(49, TargetRec1))

        ' Both are declared As Object, so Select Case i and the arithmetic on TempText are
        ' resolved late-bound at run time.
        Dim i As Object
        Dim TempText As Object

        ' Val reads the leading number of the text and returns 0 for empty or non-numeric text
        ' without throwing, which is why TempText can be taken before the IsNumeric check; Val
        ' always uses "." as the decimal point, so "21.5" gives 21.5 and "21abc" gives 21.
        TempText = Val(frmSpace.txtOndo(i).Text) '現在値を一時保存

        ' And binds tighter than Or, so this reads (Check1 unchecked And Check2 unchecked) Or
        ' (both SpaceCHK values not Nothing And both Unchecked); neither operator short-circuits,
        ' so every operand is evaluated. In this path txtOndo(0) is mirrored into txtMaxOndo(0)
        ' and txtOndo(1) into txtMinOndo(1).
        If frmSpace.Check1.CheckState = System.Windows.Forms.CheckState.Unchecked And frmSpace.Check2.CheckState = System.Windows.Forms.CheckState.Unchecked  Or Not IsNothing(SpaceCHK1(TargetRec1)) And Not IsNothing(SpaceCHK2(TargetRec1)) And SpaceCHK1(TargetRec1) = System.Windows.Forms.CheckState.Unchecked And SpaceCHK2(TargetRec1) = System.Windows.Forms.CheckState.Unchecked Then

            ' An empty entry clears the mirrored field for that index and all three group-2
            ' fields, then ends the method, so no mean is left computed from a blanked source.
            If frmSpace.txtOndo(i).Text = "" Then
                Select Case i
                    Case 0

                        '空白を代入（元通り）
                        frmSpace.txtMaxOndo(i).Text = ""
                        frmSpace.txtOndo(2).Text = ""
                        frmSpace.txtMaxOndo(2).Text = ""
                        frmSpace.txtMinOndo(2).Text = ""
                        Exit Sub
                    Case 1

                        '空白を代入（元通り）
                        frmSpace.txtMinOndo(i).Text = ""
                        frmSpace.txtOndo(2).Text = ""
                        frmSpace.txtMaxOndo(2).Text = ""
                        frmSpace.txtMinOndo(2).Text = ""
                        Exit Sub
                End Select
            End If
            If frmSpace.txtOndo(i).Text = "" Then
            Else
                ' Text that is not numeric is reported, cleared and the method ends, leaving the
                ' mirrored field and group 2 as they were.
                If Not IsNumeric(frmSpace.txtOndo(i).Text) Then
                    MsgBox("入力エラー！！" & vbCrLf & "数値として認められられない文字が入力されました。",
                        MsgBoxStyle.Critical + MsgBoxStyle.OkOnly,
                        "RENVETRO")
                    frmSpace.txtOndo(i).Text = ""
                    Exit Sub
                End If
            End If
            Select Case i

                ' Trace with txtOndo(0) = "20" and txtOndo(1) = "30": txtMaxOndo(0) becomes "20",
                ' and txtOndo(2), txtMaxOndo(2) and txtMinOndo(2) all become "25" from (20 + 30) /
                ' 2.
                Case 0                    '入力された文字列が0に該当する場合

                    '最大値に演算結果代入
                    frmSpace.txtMaxOndo(i).Text = CStr(TempText)

                    ' The mean needs both sides, so group 2 is written only when txtOndo(1) has
                    ' text and otherwise keeps its loaded values; / yields a Double, so 20 and 25
                    ' give "22.5".
                    If frmSpace.txtOndo(1).Text <> "" Then
                        ' 最大値(両方）を出す
                        frmSpace.txtOndo(2).Text = CStr((TempText + Val(frmSpace.txtOndo(1).Text)) / 2)
                        frmSpace.txtMaxOndo(2).Text = CStr((TempText + Val(frmSpace.txtOndo(1).Text)) / 2)
                        frmSpace.txtMinOndo(2).Text = CStr((TempText + Val(frmSpace.txtOndo(1).Text)) / 2)

                    Else
                        Exit Sub
                    End If

                ' Same as Case 0 with the roles swapped: the value goes to txtMinOndo(1) and is
                ' averaged with txtOndo(0).
                Case 1                    '入力された文字列が1に該当する場合

                    '最小値に演算結果代入
                    frmSpace.txtMinOndo(i).Text = CStr(TempText)
                    If frmSpace.txtOndo(0).Text <> "" Then
                        ' 最大値(両方）を出す
                        frmSpace.txtOndo(2).Text = CStr((TempText + Val(frmSpace.txtOndo(0).Text)) / 2)
                        frmSpace.txtMaxOndo(2).Text = CStr((TempText + Val(frmSpace.txtOndo(0).Text)) / 2)
                        frmSpace.txtMinOndo(2).Text = CStr((TempText + Val(frmSpace.txtOndo(0).Text)) / 2)
                    Else
                        Exit Sub
                    End If

            End Select
        ElseIf frmSpace.Check1.CheckState = System.Windows.Forms.CheckState.Unchecked And frmSpace.Check2.CheckState = System.Windows.Forms.CheckState.Checked  Or SpaceCHK1(TargetRec1) = System.Windows.Forms.CheckState.Unchecked And SpaceCHK2(TargetRec1) = System.Windows.Forms.CheckState.Checked Then
            ' This path, with Check2 checked and Check1 unchecked in the controls or in SpaceCHK,
            ' differs from the first only for index 1: txtMinOndo(1) is neither cleared on empty
            ' input nor overwritten, so it keeps the value loaded from column 26.
            If frmSpace.txtOndo(i).Text = "" Then
                Select Case i
                    Case 0

                        '空白を代入（元通り）
                        frmSpace.txtMaxOndo(i).Text = ""
                        frmSpace.txtOndo(2).Text = ""
                        frmSpace.txtMaxOndo(2).Text = ""
                        frmSpace.txtMinOndo(2).Text = ""
                        Exit Sub
                    Case 1

                        '空白を代入（元通り）
                        frmSpace.txtOndo(2).Text = ""
                        frmSpace.txtMaxOndo(2).Text = ""
                        frmSpace.txtMinOndo(2).Text = ""
                        Exit Sub
                End Select
            End If
            If frmSpace.txtOndo(i).Text = "" Then
            Else
                If Not IsNumeric(frmSpace.txtOndo(i).Text) Then
                    MsgBox("入力エラー！！" & vbCrLf & "数値として認められられない文字が入力されました。",
                        MsgBoxStyle.Critical + MsgBoxStyle.OkOnly,
                        "RENVETRO")
                    frmSpace.txtOndo(i).Text = ""
                    Exit Sub
                End If
            End If
            Select Case i

                Case 0                    '入力された文字列が0に該当する場合

                    '最大値に演算結果代入
                    frmSpace.txtMaxOndo(i).Text = CStr(TempText)

                    If frmSpace.txtOndo(1).Text <> "" Then
                        ' 最大値(両方）を出す
                        frmSpace.txtOndo(2).Text = CStr((TempText + Val(frmSpace.txtOndo(1).Text)) / 2)
                        frmSpace.txtMaxOndo(2).Text = CStr((TempText + Val(frmSpace.txtOndo(1).Text)) / 2)
                        frmSpace.txtMinOndo(2).Text = CStr((TempText + Val(frmSpace.txtOndo(1).Text)) / 2)
                    Else
                        Exit Sub
                    End If

                ' No write to txtMinOndo(1) here; only group 2 is refreshed from the mean.
                Case 1                    '入力された文字列が1に該当する場合

                    If frmSpace.txtOndo(0).Text <> "" Then
                        ' 最大値(両方）を出す
                        frmSpace.txtOndo(2).Text = CStr((TempText + Val(frmSpace.txtOndo(0).Text)) / 2)
                        frmSpace.txtMaxOndo(2).Text = CStr((TempText + Val(frmSpace.txtOndo(0).Text)) / 2)
                        frmSpace.txtMinOndo(2).Text = CStr((TempText + Val(frmSpace.txtOndo(0).Text)) / 2)
                    Else
                        Exit Sub
                    End If
            End Select
        ElseIf frmSpace.Check1.CheckState = System.Windows.Forms.CheckState.Checked And frmSpace.Check2.CheckState = System.Windows.Forms.CheckState.Unchecked  Or SpaceCHK1(TargetRec1) = System.Windows.Forms.CheckState.Checked And SpaceCHK2(TargetRec1) = System.Windows.Forms.CheckState.Unchecked Then
            ' Path for Check1 checked and Check2 unchecked, the reverse of the previous one:
            ' txtMaxOndo(0) keeps its loaded column-6 value while index 1 is still mirrored into
            ' txtMinOndo(1).
            If frmSpace.txtOndo(i).Text = "" Then
                Select Case i
                    Case 0

                        '空白を代入（元通り）
                        frmSpace.txtOndo(2).Text = ""
                        frmSpace.txtMaxOndo(2).Text = ""
                        frmSpace.txtMinOndo(2).Text = ""
                        Exit Sub
                    Case 1

                        '空白を代入（元通り）
                        frmSpace.txtMinOndo(i).Text = ""
                        frmSpace.txtOndo(2).Text = ""
                        frmSpace.txtMaxOndo(2).Text = ""
                        frmSpace.txtMinOndo(2).Text = ""
                        Exit Sub
                End Select
            End If
            If frmSpace.txtOndo(i).Text = "" Then
            Else
                If Not IsNumeric(frmSpace.txtOndo(i).Text) Then
                    MsgBox("入力エラー！！" & vbCrLf & "数値として認められられない文字が入力されました。",
                        MsgBoxStyle.Critical + MsgBoxStyle.OkOnly,
                        "RENVETRO")
                    frmSpace.txtOndo(i).Text = ""
                    Exit Sub
                End If
            End If
            Select Case i

                ' Index 0 skips the mirror into txtMaxOndo(0) and only refreshes group 2.
                Case 0                    '入力された文字列が0に該当する場合

                    If frmSpace.txtOndo(1).Text <> "" Then
                        ' 最大値(両方）を出す
                        frmSpace.txtOndo(2).Text = CStr((TempText + Val(frmSpace.txtOndo(1).Text)) / 2)
                        frmSpace.txtMaxOndo(2).Text = CStr((TempText + Val(frmSpace.txtOndo(1).Text)) / 2)
                        frmSpace.txtMinOndo(2).Text = CStr((TempText + Val(frmSpace.txtOndo(1).Text)) / 2)
                    Else
                        Exit Sub
                    End If

                Case 1                    '入力された文字列が1に該当する場合
                    '最小値に演算結果代入
                    frmSpace.txtMinOndo(i).Text = CStr(TempText)
                    If frmSpace.txtOndo(0).Text <> "" Then
                        ' 最大値(両方）を出す
                        frmSpace.txtOndo(2).Text = CStr((TempText + Val(frmSpace.txtOndo(0).Text)) / 2)
                        frmSpace.txtMaxOndo(2).Text = CStr((TempText + Val(frmSpace.txtOndo(0).Text)) / 2)
                        frmSpace.txtMinOndo(2).Text = CStr((TempText + Val(frmSpace.txtOndo(0).Text)) / 2)
                    Else
                        Exit Sub
                    End If
            End Select
        Else
            ' Remaining combinations, such as both checked, skip the IsNumeric check and both
            ' mirrors, so only group 2 is cleared or recomputed. Non-numeric text here reaches Val
            ' and counts as its leading number, e.g. "abc" as 0 and "12x" as 12.
            Select Case i

                Case 0                    '入力された文字列が0に該当する場合

                    ' Empty input clears group 2 without an explicit exit; the method still ends
                    ' because nothing follows this Select.
                    If frmSpace.txtOndo(i).Text = "" Then
                        frmSpace.txtOndo(2).Text = ""
                        frmSpace.txtMaxOndo(2).Text = ""
                        frmSpace.txtMinOndo(2).Text = ""

                    Else
                        If frmSpace.txtOndo(1).Text <> "" Then
                            ' 最大値(両方）を出す
                            frmSpace.txtOndo(2).Text = CStr((TempText + Val(frmSpace.txtOndo(1).Text)) / 2)
                            frmSpace.txtMaxOndo(2).Text = CStr((TempText + Val(frmSpace.txtOndo(1).Text)) / 2)
                            frmSpace.txtMinOndo(2).Text = CStr((TempText + Val(frmSpace.txtOndo(1).Text)) / 2)
                        Else
                            Exit Sub
                        End If
                    End If

                Case 1                    '入力された文字列が1に該当する場合

                    If frmSpace.txtOndo(i).Text = "" Then
                        frmSpace.txtOndo(2).Text = ""
                        frmSpace.txtMaxOndo(2).Text = ""
                        frmSpace.txtMinOndo(2).Text = ""

                    Else

                        ' Same averaging as index 0, with txtOndo(0) as the other operand.
                        If frmSpace.txtOndo(0).Text <> "" Then
                            ' 最大値(両方）を出す
                            frmSpace.txtOndo(2).Text = CStr((TempText + Val(frmSpace.txtOndo(0).Text)) / 2)
                            frmSpace.txtMaxOndo(2).Text = CStr((TempText + Val(frmSpace.txtOndo(0).Text)) / 2)
                            frmSpace.txtMinOndo(2).Text = CStr((TempText + Val(frmSpace.txtOndo(0).Text)) / 2)

                        Else
                            Exit Sub
                        End If
                    End If

            End Select
        End If

    End Sub
End Class
