Partial Class Form4
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
        MdiParent = My.Forms.MDIForm1
        My.Forms.MDIForm1.Show()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents _txtAtusa_0 As System.Windows.Forms.TextBox
    Public WithEvents _txtNetuyoryo_0 As System.Windows.Forms.TextBox
    Public WithEvents _txtNetudendo_0 As System.Windows.Forms.TextBox
    Public WithEvents _txtAtusa_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtNetuyoryo_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtNetudendo_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtAtusa_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtNetuyoryo_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtNetudendo_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtAtusa_3 As System.Windows.Forms.TextBox
    Public WithEvents _txtNetuyoryo_3 As System.Windows.Forms.TextBox
    Public WithEvents _txtNetudendo_3 As System.Windows.Forms.TextBox
    Public WithEvents _txtAtusa_4 As System.Windows.Forms.TextBox
    Public WithEvents _txtNetuyoryo_4 As System.Windows.Forms.TextBox
    Public WithEvents _txtNetudendo_4 As System.Windows.Forms.TextBox
    Public WithEvents _txtAtusa_5 As System.Windows.Forms.TextBox
    Public WithEvents _txtNetuyoryo_5 As System.Windows.Forms.TextBox
    Public WithEvents _txtNetudendo_5 As System.Windows.Forms.TextBox
    Public WithEvents _txtAtusa_6 As System.Windows.Forms.TextBox
    Public WithEvents _txtNetuyoryo_6 As System.Windows.Forms.TextBox
    Public WithEvents _txtNetudendo_6 As System.Windows.Forms.TextBox
    Public WithEvents _txtAtusa_7 As System.Windows.Forms.TextBox
    Public WithEvents _txtNetuyoryo_7 As System.Windows.Forms.TextBox
    Public WithEvents _txtNetudendo_7 As System.Windows.Forms.TextBox
    Public WithEvents _txtSouname_0 As System.Windows.Forms.TextBox
    Public WithEvents _txtSouname_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtSouname_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtSouname_3 As System.Windows.Forms.TextBox
    Public WithEvents _txtSouname_4 As System.Windows.Forms.TextBox
    Public WithEvents _txtSouname_5 As System.Windows.Forms.TextBox
    Public WithEvents _txtSouname_6 As System.Windows.Forms.TextBox
    Public WithEvents _txtSouname_7 As System.Windows.Forms.TextBox
    Public WithEvents _txtSoNameEisu_0 As System.Windows.Forms.TextBox
    Public WithEvents _txtSoNameEisu_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtSoNameEisu_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtSoNameEisu_3 As System.Windows.Forms.TextBox
    Public WithEvents _txtSoNameEisu_4 As System.Windows.Forms.TextBox
    Public WithEvents _txtSoNameEisu_5 As System.Windows.Forms.TextBox
    Public WithEvents _txtSoNameEisu_6 As System.Windows.Forms.TextBox
    Public WithEvents _txtSoNameEisu_7 As System.Windows.Forms.TextBox
    Public WithEvents _cmdSentaku_0 As System.Windows.Forms.Button
    Public WithEvents _cmdSakujyo_0 As System.Windows.Forms.Button
    Public WithEvents _cmdSentaku_1 As System.Windows.Forms.Button
    Public WithEvents _cmdSentaku_2 As System.Windows.Forms.Button
    Public WithEvents _cmdSentaku_3 As System.Windows.Forms.Button
    Public WithEvents _cmdSentaku_4 As System.Windows.Forms.Button
    Public WithEvents _cmdSentaku_5 As System.Windows.Forms.Button
    Public WithEvents _cmdSentaku_6 As System.Windows.Forms.Button
    Public WithEvents _cmdSentaku_7 As System.Windows.Forms.Button
    Public WithEvents _cmdSakujyo_1 As System.Windows.Forms.Button
    Public WithEvents _cmdSakujyo_2 As System.Windows.Forms.Button
    Public WithEvents _cmdSakujyo_3 As System.Windows.Forms.Button
    Public WithEvents _cmdSakujyo_4 As System.Windows.Forms.Button
    Public WithEvents _cmdSakujyo_5 As System.Windows.Forms.Button
    Public WithEvents _cmdSakujyo_6 As System.Windows.Forms.Button
    Public WithEvents _cmdSakujyo_7 As System.Windows.Forms.Button
    Public WithEvents _lblSouName_0 As System.Windows.Forms.Label
    Public WithEvents _lblAtusa_0 As System.Windows.Forms.Label
    Public WithEvents _lblNetuyoryo_0 As System.Windows.Forms.Label
    Public WithEvents _lblNetudendo_0 As System.Windows.Forms.Label
    Public WithEvents _lblSouName_1 As System.Windows.Forms.Label
    Public WithEvents _lblAtusa_1 As System.Windows.Forms.Label
End Class
