' Declares twelve month tables of 16 by 32 elements, a matching 16-element total array per month,
' and one overall Total array. It also holds a result file name and five Short values. Twelve
' output Subs follow, one per month, and all share the same signature and body. Each takes a Short
' and a String by reference and declares two locals but contains no statements. Calling any of
' them therefore returns at once and leaves the tables, totals and arguments as they were.
Option Strict Off
Option Explicit On

Module samplemodule

    ''' <summary>
    ''' Declared without As, so under Option Strict Off each is an Object array. Bounds 0 to 15 by 0
    ''' to 31 give 16 × 32 = 512 elements per month, each Nothing until assigned.
    ''' </summary>
    Public JANUARY(15, 31) ''データテーブル1(1月)
    Public FEBURARY(15, 31) ''データテーブル2(2月)
    Public March(15, 31) ''データテーブル3(3月)
    Public April(15, 31) ''データテーブル4(4月)
    Public May(15, 31) ''データテーブル5(5月)
    Public June(15, 31) ''データテーブル6(6月)
    Public July(15, 31) ''データテーブル7(7月)
    Public August(15, 31) ''データテーブル8(8月)
    Public September(15, 31) ''データテーブル9(9月)
    Public Octorber(15, 31) ''データテーブル10(10月)
    Public Norvember(15, 31) ''データテーブル11(11月)
    Public December(15, 31) ''データテーブル12(12月)

    ''' <summary>
    ''' The 0-to-15 bound matches the first dimension of the month tables, so there is one total
    ''' slot for each of their 16 rows.
    ''' </summary>
    Public JanuaryTotal(15) ''データテーブル1(1月合計用)
    Public FeburaryTotal(15) ''データテーブル2(2月合計用)
    Public MarchTotal(15) ''データテーブル3(3月合計用)
    Public AprilTotal(15) ''データテーブル4(4月合計用)
    Public MayTotal(15) ''データテーブル5(5月合計用)
    Public JuneTotal(15) ''データテーブル6(6月合計用)
    Public JulyTotal(15) ''データテーブル7(7月合計用)
    Public AugustTotal(15) ''データテーブル8(8月合計用)
    Public SeptemberTotal(15) ''データテーブル9(9月合計用)
    Public OctorberTotal(15) ''データテーブル10(10月合計用)
    Public NorvemberTotal(15) ''データテーブル11(11月合計用)
    Public DecemberTotal(15) ''データテーブル12(12月合計用)

    ''' <summary>
    ''' Same untyped 16-slot shape as the monthly totals, separate from all twelve of them.
    ''' </summary>
    Public Total(15) ''データテーブル合計用

    Public ResultFilename As String
    ''' <summary>
    ''' These Short values default to 0 and can hold -32768 to 32767.
    ''' </summary>
    Public SensibleHeat As Short
    Public SensibleCool As Short
    Public TotalHeat As Short
    Public TotalCool As Short
    Public GraphRec1 As Short

    ''' <summary>
    ''' A and S are ByRef, so a body that assigned them would change the caller's variables. As
    ''' written, neither is read or assigned, so the caller's values come back unchanged.
    ''' </summary>
    Public Sub JANUARYOUT(ByRef A As Short, ByRef S As String)
        Dim Row As Short
        Dim Item As Object
    End Sub
    Public Sub FEBURARYOUT(ByRef A As Short, ByRef S As String)
        Dim Row As Short
        Dim Item As Object
    End Sub
    Public Sub MARCHOUT(ByRef A As Short, ByRef S As String)
        Dim Row As Short
        Dim Item As Object
    End Sub
    Public Sub AprilOut(ByRef A As Short, ByRef S As String)
        Dim Row As Short
        Dim Item As Object
    End Sub
    Public Sub MayOut(ByRef A As Short, ByRef S As String)
        Dim Row As Short
        Dim Item As Object
    End Sub
    Public Sub JuneOut(ByRef A As Short, ByRef S As String)
        Dim Row As Short
        Dim Item As Object
    End Sub
    Public Sub JulyOut(ByRef A As Short, ByRef S As String)
        Dim Row As Short
        Dim Item As Object
    End Sub
    Public Sub AugustOut(ByRef A As Short, ByRef S As String)
        Dim Row As Short
        Dim Item As Object
    End Sub
    Public Sub SeptemberOut(ByRef A As Short, ByRef S As String)
        Dim Row As Short
        Dim Item As Object
    End Sub
    Public Sub OctorberOut(ByRef A As Short, ByRef S As String)
        Dim Row As Short
        Dim Item As Object
    End Sub
    Public Sub NorvemberOut(ByRef A As Short, ByRef S As String)
        Dim Row As Short
        Dim Item As Object
    End Sub
    ''' <summary>
    ''' Same signature and empty body as the other eleven month Subs, so changes to one are not
    ''' picked up by the rest.
    ''' </summary>
    Public Sub DecemberOut(ByRef A As Short, ByRef S As String)
        Dim Row As Short
        Dim Item As Object
    End Sub
End Module
