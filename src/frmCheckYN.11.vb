Option Strict Off
Option Explicit On

Partial Friend Class frmCheckYN
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Returns at once when called, since its body holds no statements.
    ''' </summary>
    Sub Hozon17A()

    End Sub
End Class
