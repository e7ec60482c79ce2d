''' <summary>
''' Declares shared public module fields: a two-dimensional PSD table and parallel 0-to-50 arrays,
''' with a matching set of CHG arrays whose PSDCHG table has rows 0 to 44, not 0 to 36.
''' </summary>
Module Module5
    ''' <summary>
    ''' The bounds are upper indices, so this holds 37 by 51 elements, typed Object because it has
    ''' no As clause.
    ''' </summary>
    Public PSD(36, 50)
    Public TargetRec As Short
    Public maxrec
    Public Record As Short
    Public Names1(50)
    Public Names2(50)
    Public Names3(50)
    Public Names4(50)
    Public Names5(50)
    Public Names6(50)
    Public Names7(50)
    Public Names8(50)
    Public HType(50) As String
    Public HTypeIndex(50) As Short
    Public Netudentatu(50)
    Public ZenSosu(50)
    Public Cname(50)
    Public Cnameindex(50)
    Public CAtusa(50)
    Public CNetuyoryo(50)
    Public CNetuden(50)
    ''' <summary>
    ''' This has 45 rows against PSD's 37, so row indices above 36 exist only here.
    ''' </summary>
    Public PSDCHG(44, 50)
    Public Names1CHG(50)
    Public Names2CHG(50)
    Public Names3CHG(50)
    Public Names4CHG(50)
    Public Names5CHG(50)
    Public Names6CHG(50)
    Public Names7CHG(50)
    Public Names8CHG(50)
    Public NetudentatuCHG(50)
    Public CnameCHG(50)
    Public CAtusaCHG(50)
    Public CNetuyoryoCHG(50)
    Public CNetudenCHG(50)
End Module
