' Calls TypeShomeiHozon16 then TypeShomeiHozon16A, skipping both when DataTable(1081, BCHG) is
' "0".
Option Strict Off
Option Explicit On

Partial Friend Class frmCheckYN
	Inherits System.Windows.Forms.Form
	
	Public Sub Hozon16()
        If DataTable(1080, BCHG) = "0" Or IsNothing(DataTable(1080, BCHG)) Then
        Else
        End If

        If DataTable(1081, BCHG) = "0" Then Exit Sub
        ' The two routines always run in this order.
        TypeShomeiHozon16()
        TypeShomeiHozon16A()
    End Sub
End Class
