Partial Class frmKakuData
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナによって生成されたコード "

<System.Diagnostics.DebuggerNonUserCode()>
Public Sub New()
    MyBase.New()

    'この呼び出しは、Windows フォーム デザイナで必要です。
    InitializeComponent()
    '親フォーム設定
    Me.MdiParent = MDIForm1
    'MDIフォームを表示
    MDIForm1.Show()
End Sub

'フォームが Dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
<System.Diagnostics.DebuggerNonUserCode()>
Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
    If Disposing Then
        If Not components Is Nothing Then
            components.Dispose()
        End If
    End If
    MyBase.Dispose(Disposing)
End Sub

Public WithEvents Command1 As System.Windows.Forms.Button
Public WithEvents Command15 As System.Windows.Forms.Button
Public WithEvents Command3 As System.Windows.Forms.Button
Public WithEvents cmdGaiki As System.Windows.Forms.Button
Public WithEvents cmdKigu As System.Windows.Forms.Button
Public WithEvents cmdJintai As System.Windows.Forms.Button
Public WithEvents cmdSyomei As System.Windows.Forms.Button
Public WithEvents cmdKagu As System.Windows.Forms.Button
Public WithEvents cmdSukima2 As System.Windows.Forms.Button
Public WithEvents cmdSukima1 As System.Windows.Forms.Button
Public WithEvents cmdUsuiMajikiri As System.Windows.Forms.Button
Public WithEvents cmdMajikiri2 As System.Windows.Forms.Button
Public WithEvents cmdDomayuka As System.Windows.Forms.Button
Public WithEvents cmdYuka2 As System.Windows.Forms.Button
Public WithEvents cmdTenjyo2 As System.Windows.Forms.Button
Public WithEvents cmdGarasu As System.Windows.Forms.Button
Public WithEvents cmdUsui As System.Windows.Forms.Button
Public WithEvents cmdGaiheki As System.Windows.Forms.Button
Public WithEvents cmdYane As System.Windows.Forms.Button
Public WithEvents _lblOK_32 As System.Windows.Forms.Label
Public WithEvents _lblOK_4 As System.Windows.Forms.Label
Public WithEvents _lblOK_0 As System.Windows.Forms.Label
Public WithEvents _lblOK_1 As System.Windows.Forms.Label
Public WithEvents _lblOK_2 As System.Windows.Forms.Label
Public WithEvents _lblOK_3 As System.Windows.Forms.Label
Public WithEvents _lblOK_5 As System.Windows.Forms.Label
Public WithEvents _lblOK_7 As System.Windows.Forms.Label
Public WithEvents _lblOK_8 As System.Windows.Forms.Label
Public WithEvents _lblOK_10 As System.Windows.Forms.Label
Public WithEvents _lblOK_11 As System.Windows.Forms.Label
Public WithEvents _lblOK_12 As System.Windows.Forms.Label
Public WithEvents _lblOK_13 As System.Windows.Forms.Label
Public WithEvents _lblOK_15 As System.Windows.Forms.Label
Public WithEvents _lblOK_16 As System.Windows.Forms.Label
Public WithEvents _lblOK_18 As System.Windows.Forms.Label
Public WithEvents _lblOK_19 As System.Windows.Forms.Label
Public WithEvents Frame1 As System.Windows.Forms.GroupBox
Public WithEvents Command14 As System.Windows.Forms.Button
Public WithEvents Command13 As System.Windows.Forms.Button
Public WithEvents Command12 As System.Windows.Forms.Button
Public WithEvents Command11 As System.Windows.Forms.Button
Public WithEvents Command10 As System.Windows.Forms.Button
Public WithEvents Command9 As System.Windows.Forms.Button
Public WithEvents Command8 As System.Windows.Forms.Button
Public WithEvents Command7 As System.Windows.Forms.Button
Public WithEvents Command6 As System.Windows.Forms.Button
Public WithEvents Command5 As System.Windows.Forms.Button
Public WithEvents Command4 As System.Windows.Forms.Button
Public WithEvents Command2 As System.Windows.Forms.Button
Public WithEvents _lblOK_31 As System.Windows.Forms.Label
Public WithEvents _lblOK_30 As System.Windows.Forms.Label
Public WithEvents _lblOK_29 As System.Windows.Forms.Label
Public WithEvents _lblOK_28 As System.Windows.Forms.Label
Public WithEvents _lblOK_27 As System.Windows.Forms.Label
Public WithEvents _lblOK_26 As System.Windows.Forms.Label
Public WithEvents _lblOK_25 As System.Windows.Forms.Label
Public WithEvents _lblOK_24 As System.Windows.Forms.Label
Public WithEvents _lblOK_23 As System.Windows.Forms.Label
Public WithEvents _lblOK_22 As System.Windows.Forms.Label
Public WithEvents _lblOK_21 As System.Windows.Forms.Label

#End Region
End Class
