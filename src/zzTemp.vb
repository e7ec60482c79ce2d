Partial Friend Class frmCheckYN
    Inherits Form
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Command1 As Button
    Friend WithEvents Command2 As Button
    Friend WithEvents Command3 As Button
    Friend WithEvents ProgressBar2 As ProgressBar
    Friend WithEvents ListBox1 As ListBox
End Class
