' Declares part of a Windows Forms form class: the labels, one button, a group box and the text
' boxes that the rest of the class and outside code can read and fill.
Partial Friend Class frmKaikoubu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets methods in the class handle these controls' events through a Handles clause.
    ''' Each field is Nothing until a control is assigned to it.
    ''' </summary>
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Command2 As System.Windows.Forms.Button
    ''' <summary>
    ''' These text boxes are Public, so code outside the form can read or set their Text directly.
    ''' </summary>
    Public WithEvents txtSassiName As System.Windows.Forms.TextBox
    Public WithEvents txtSassiSozai As System.Windows.Forms.TextBox
    Public WithEvents txtFrameNisyaSyutoku As System.Windows.Forms.TextBox
    Public WithEvents txtW As System.Windows.Forms.TextBox
    Public WithEvents txtH As System.Windows.Forms.TextBox
    Public WithEvents txtGlassMenseki As System.Windows.Forms.TextBox
    Public WithEvents txtSassiMenseki As System.Windows.Forms.TextBox
    Public WithEvents txtSassiKanryuritu As System.Windows.Forms.TextBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents Label11 As System.Windows.Forms.Label

    Public Sub Complete()
        Dim aTmp

    End Sub
End Class
