Partial Friend Class frmZairyo
    Inherits Form
    Friend WithEvents Command1 As Button
    Friend WithEvents Command3 As Button
    Friend WithEvents Command4 As Button
    Friend WithEvents Frame4 As GroupBox
    Friend WithEvents Label12 As Label
    Friend WithEvents Option1 As RadioButton
    Friend WithEvents Option2 As RadioButton
    Friend WithEvents Option3 As RadioButton
    Friend WithEvents Option4 As RadioButton
    Friend WithEvents Option5 As RadioButton
    Friend WithEvents Option6 As RadioButton
    Friend WithEvents Option7 As RadioButton
    Friend WithEvents Option8 As RadioButton
    Friend WithEvents Option9 As RadioButton
    Friend WithEvents Option10 As RadioButton
    Friend WithEvents Option11 As RadioButton
    Friend WithEvents Option12 As RadioButton
End Class
