<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class frmSpace
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナによって生成されたコード "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        InitializeComponent()
        Me.MdiParent = MDIForm1
        MDIForm1.Show()
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Private components As System.ComponentModel.IContainer
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents txtNumber As System.Windows.Forms.TextBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents txtKazu As System.Windows.Forms.TextBox
    Public WithEvents lblRec As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents txtName As System.Windows.Forms.TextBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents txtMenseki As System.Windows.Forms.TextBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents _txtOndo_0 As System.Windows.Forms.TextBox
    Public WithEvents _txtOndo_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtOndo_2 As System.Windows.Forms.TextBox
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents _txtMaxOndo_0 As System.Windows.Forms.TextBox
    Public WithEvents _txtMaxOndo_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtMaxOndo_2 As System.Windows.Forms.TextBox
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents _txtMinOndo_0 As System.Windows.Forms.TextBox
    Public WithEvents _txtMinOndo_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtMinOndo_2 As System.Windows.Forms.TextBox
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents _txtSitudo_0 As System.Windows.Forms.TextBox
    Public WithEvents _txtSitudo_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtSitudo_2 As System.Windows.Forms.TextBox
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents _txtMaxSitudo_0 As System.Windows.Forms.TextBox
    Public WithEvents _txtMaxSitudo_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtMaxSitudo_2 As System.Windows.Forms.TextBox
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents _txtMinSitudo_0 As System.Windows.Forms.TextBox
    Public WithEvents _txtMinSitudo_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtMinSitudo_2 As System.Windows.Forms.TextBox
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents _txtYonetu_0 As System.Windows.Forms.TextBox
    Public WithEvents _txtYonetu_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtYonetu_2 As System.Windows.Forms.TextBox
    Public WithEvents Check1 As System.Windows.Forms.CheckBox
    Public WithEvents Check2 As System.Windows.Forms.CheckBox
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents _cboON1_0 As System.Windows.Forms.ComboBox
    Public WithEvents _cboOFF1_0 As System.Windows.Forms.ComboBox
    Public WithEvents _cboON1_1 As System.Windows.Forms.ComboBox
    Public WithEvents _cboOFF1_1 As System.Windows.Forms.ComboBox
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents _cboON2_0 As System.Windows.Forms.ComboBox
    Public WithEvents _cboOFF2_0 As System.Windows.Forms.ComboBox
    Public WithEvents _cboON2_1 As System.Windows.Forms.ComboBox
    Public WithEvents _cboOFF2_1 As System.Windows.Forms.ComboBox
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents _cboON3_0 As System.Windows.Forms.ComboBox
    Public WithEvents _cboOFF3_0 As System.Windows.Forms.ComboBox
    Public WithEvents _cboON3_1 As System.Windows.Forms.ComboBox
    Public WithEvents _cboOFF3_1 As System.Windows.Forms.ComboBox
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents _cboON4_0 As System.Windows.Forms.ComboBox
    Public WithEvents _cboOFF4_0 As System.Windows.Forms.ComboBox
    Public WithEvents _cboON4_1 As System.Windows.Forms.ComboBox
    Public WithEvents _cboOFF4_1 As System.Windows.Forms.ComboBox
    Public WithEvents Label26 As System.Windows.Forms.Label
    Public WithEvents _cboON5_0 As System.Windows.Forms.ComboBox
    Public WithEvents _cboOFF5_0 As System.Windows.Forms.ComboBox
    Public WithEvents _cboON5_1 As System.Windows.Forms.ComboBox
    Public WithEvents _cboOFF5_1 As System.Windows.Forms.ComboBox
    Public WithEvents Label27 As System.Windows.Forms.Label
    Public WithEvents _cboON6_0 As System.Windows.Forms.ComboBox
    Public WithEvents _cboOFF6_0 As System.Windows.Forms.ComboBox
    Public WithEvents _cboON6_1 As System.Windows.Forms.ComboBox
    Public WithEvents _cboOFF6_1 As System.Windows.Forms.ComboBox
    Public WithEvents cmdTouroku As System.Windows.Forms.Button
    Public WithEvents cmdKakuData As System.Windows.Forms.Button
    Public WithEvents cmdModoru As System.Windows.Forms.Button
    Public WithEvents txtOndo As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtMaxOndo As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtMinOndo As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtSitudo As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtMaxSitudo As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtMinSitudo As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtYonetu As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents cboON1 As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    Public WithEvents cboOFF1 As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    Public WithEvents cboON2 As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    Public WithEvents cboOFF2 As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    Public WithEvents cboON3 As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    Public WithEvents cboOFF3 As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    Public WithEvents cboON4 As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    Public WithEvents cboOFF4 As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    Public WithEvents cboON5 As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    Public WithEvents cboOFF5 As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    Public WithEvents cboON6 As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    Public WithEvents cboOFF6 As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        ' Hour lists of the ON/OFF combos: item 0 is blank (no hour), item n (1 to 25) is hour n - 1.
        Dim Jikan As Object() = {"", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24"}
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtNumber = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtKazu = New System.Windows.Forms.TextBox()
        Me.lblRec = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtMenseki = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me._txtOndo_0 = New System.Windows.Forms.TextBox()
        Me._txtOndo_1 = New System.Windows.Forms.TextBox()
        Me._txtOndo_2 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me._txtMaxOndo_0 = New System.Windows.Forms.TextBox()
        Me._txtMaxOndo_1 = New System.Windows.Forms.TextBox()
        Me._txtMaxOndo_2 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me._txtMinOndo_0 = New System.Windows.Forms.TextBox()
        Me._txtMinOndo_1 = New System.Windows.Forms.TextBox()
        Me._txtMinOndo_2 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me._txtSitudo_0 = New System.Windows.Forms.TextBox()
        Me._txtSitudo_1 = New System.Windows.Forms.TextBox()
        Me._txtSitudo_2 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me._txtMaxSitudo_0 = New System.Windows.Forms.TextBox()
        Me._txtMaxSitudo_1 = New System.Windows.Forms.TextBox()
        Me._txtMaxSitudo_2 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me._txtMinSitudo_0 = New System.Windows.Forms.TextBox()
        Me._txtMinSitudo_1 = New System.Windows.Forms.TextBox()
        Me._txtMinSitudo_2 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me._txtYonetu_0 = New System.Windows.Forms.TextBox()
        Me._txtYonetu_1 = New System.Windows.Forms.TextBox()
        Me._txtYonetu_2 = New System.Windows.Forms.TextBox()
        Me.Check1 = New System.Windows.Forms.CheckBox()
        Me.Check2 = New System.Windows.Forms.CheckBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me._cboON1_0 = New System.Windows.Forms.ComboBox()
        Me._cboOFF1_0 = New System.Windows.Forms.ComboBox()
        Me._cboON1_1 = New System.Windows.Forms.ComboBox()
        Me._cboOFF1_1 = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me._cboON2_0 = New System.Windows.Forms.ComboBox()
        Me._cboOFF2_0 = New System.Windows.Forms.ComboBox()
        Me._cboON2_1 = New System.Windows.Forms.ComboBox()
        Me._cboOFF2_1 = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me._cboON3_0 = New System.Windows.Forms.ComboBox()
        Me._cboOFF3_0 = New System.Windows.Forms.ComboBox()
        Me._cboON3_1 = New System.Windows.Forms.ComboBox()
        Me._cboOFF3_1 = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me._cboON4_0 = New System.Windows.Forms.ComboBox()
        Me._cboOFF4_0 = New System.Windows.Forms.ComboBox()
        Me._cboON4_1 = New System.Windows.Forms.ComboBox()
        Me._cboOFF4_1 = New System.Windows.Forms.ComboBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me._cboON5_0 = New System.Windows.Forms.ComboBox()
        Me._cboOFF5_0 = New System.Windows.Forms.ComboBox()
        Me._cboON5_1 = New System.Windows.Forms.ComboBox()
        Me._cboOFF5_1 = New System.Windows.Forms.ComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me._cboON6_0 = New System.Windows.Forms.ComboBox()
        Me._cboOFF6_0 = New System.Windows.Forms.ComboBox()
        Me._cboON6_1 = New System.Windows.Forms.ComboBox()
        Me._cboOFF6_1 = New System.Windows.Forms.ComboBox()
        Me.cmdTouroku = New System.Windows.Forms.Button()
        Me.cmdKakuData = New System.Windows.Forms.Button()
        Me.cmdModoru = New System.Windows.Forms.Button()
        Me.txtOndo = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtMaxOndo = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtMinOndo = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtSitudo = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtMaxSitudo = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtMinSitudo = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtYonetu = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.cboON1 = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.cboOFF1 = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.cboON2 = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.cboOFF2 = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.cboON3 = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.cboOFF3 = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.cboON4 = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.cboOFF4 = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.cboON5 = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.cboOFF5 = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.cboON6 = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.cboOFF6 = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        CType(Me.txtOndo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMaxOndo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMinOndo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSitudo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMaxSitudo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMinSitudo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYonetu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboON1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOFF1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboON2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOFF2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboON3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOFF3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboON4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOFF4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboON5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOFF5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboON6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOFF6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 20)
        Me.Label1.Text = "スペース番号"
        Me.txtNumber.Location = New System.Drawing.Point(110, 12)
        Me.txtNumber.Name = "txtNumber"
        Me.txtNumber.Size = New System.Drawing.Size(50, 22)
        Me.txtNumber.TabIndex = 0
        Me.txtNumber.ReadOnly = True
        Me.Label2.Location = New System.Drawing.Point(180, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 20)
        Me.Label2.Text = "スペース数"
        Me.txtKazu.Location = New System.Drawing.Point(260, 12)
        Me.txtKazu.Name = "txtKazu"
        Me.txtKazu.Size = New System.Drawing.Size(40, 22)
        Me.txtKazu.TabIndex = 1
        Me.txtKazu.MaxLength = 2
        Me.lblRec.Location = New System.Drawing.Point(620, 12)
        Me.lblRec.Name = "lblRec"
        Me.lblRec.Size = New System.Drawing.Size(120, 22)
        Me.lblRec.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label3.Location = New System.Drawing.Point(12, 47)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 20)
        Me.Label3.Text = "スペース名称"
        Me.txtName.Location = New System.Drawing.Point(110, 44)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(220, 22)
        Me.txtName.TabIndex = 2
        Me.txtName.MaxLength = 22
        Me.Label4.Location = New System.Drawing.Point(350, 47)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 20)
        Me.Label4.Text = "床面積(m2)"
        Me.txtMenseki.Location = New System.Drawing.Point(440, 44)
        Me.txtMenseki.Name = "txtMenseki"
        Me.txtMenseki.Size = New System.Drawing.Size(80, 22)
        Me.txtMenseki.TabIndex = 3
        Me.txtMenseki.MaxLength = 10
        Me.Label5.Location = New System.Drawing.Point(150, 84)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 20)
        Me.Label5.Text = "夏期"
        Me.Label6.Location = New System.Drawing.Point(230, 84)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 20)
        Me.Label6.Text = "冬期"
        Me.Label7.Location = New System.Drawing.Point(310, 84)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(64, 20)
        Me.Label7.Text = "中間期"
        Me.Label8.Location = New System.Drawing.Point(12, 111)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 20)
        Me.Label8.Text = "設定温度(℃)"
        Me._txtOndo_0.Location = New System.Drawing.Point(150, 108)
        Me._txtOndo_0.Name = "_txtOndo_0"
        Me._txtOndo_0.Size = New System.Drawing.Size(64, 22)
        Me._txtOndo_0.TabIndex = 4
        Me._txtOndo_1.Location = New System.Drawing.Point(230, 108)
        Me._txtOndo_1.Name = "_txtOndo_1"
        Me._txtOndo_1.Size = New System.Drawing.Size(64, 22)
        Me._txtOndo_1.TabIndex = 5
        Me._txtOndo_2.Location = New System.Drawing.Point(310, 108)
        Me._txtOndo_2.Name = "_txtOndo_2"
        Me._txtOndo_2.Size = New System.Drawing.Size(64, 22)
        Me._txtOndo_2.TabIndex = 6
        Me.Label9.Location = New System.Drawing.Point(12, 139)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 20)
        Me.Label9.Text = "上限温度(℃)"
        Me._txtMaxOndo_0.Location = New System.Drawing.Point(150, 136)
        Me._txtMaxOndo_0.Name = "_txtMaxOndo_0"
        Me._txtMaxOndo_0.Size = New System.Drawing.Size(64, 22)
        Me._txtMaxOndo_0.TabIndex = 7
        Me._txtMaxOndo_1.Location = New System.Drawing.Point(230, 136)
        Me._txtMaxOndo_1.Name = "_txtMaxOndo_1"
        Me._txtMaxOndo_1.Size = New System.Drawing.Size(64, 22)
        Me._txtMaxOndo_1.TabIndex = 8
        Me._txtMaxOndo_2.Location = New System.Drawing.Point(310, 136)
        Me._txtMaxOndo_2.Name = "_txtMaxOndo_2"
        Me._txtMaxOndo_2.Size = New System.Drawing.Size(64, 22)
        Me._txtMaxOndo_2.TabIndex = 9
        Me.Label10.Location = New System.Drawing.Point(12, 167)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(120, 20)
        Me.Label10.Text = "下限温度(℃)"
        Me._txtMinOndo_0.Location = New System.Drawing.Point(150, 164)
        Me._txtMinOndo_0.Name = "_txtMinOndo_0"
        Me._txtMinOndo_0.Size = New System.Drawing.Size(64, 22)
        Me._txtMinOndo_0.TabIndex = 10
        Me._txtMinOndo_1.Location = New System.Drawing.Point(230, 164)
        Me._txtMinOndo_1.Name = "_txtMinOndo_1"
        Me._txtMinOndo_1.Size = New System.Drawing.Size(64, 22)
        Me._txtMinOndo_1.TabIndex = 11
        Me._txtMinOndo_2.Location = New System.Drawing.Point(310, 164)
        Me._txtMinOndo_2.Name = "_txtMinOndo_2"
        Me._txtMinOndo_2.Size = New System.Drawing.Size(64, 22)
        Me._txtMinOndo_2.TabIndex = 12
        Me.Label11.Location = New System.Drawing.Point(12, 195)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(120, 20)
        Me.Label11.Text = "設定湿度(%)"
        Me._txtSitudo_0.Location = New System.Drawing.Point(150, 192)
        Me._txtSitudo_0.Name = "_txtSitudo_0"
        Me._txtSitudo_0.Size = New System.Drawing.Size(64, 22)
        Me._txtSitudo_0.TabIndex = 13
        Me._txtSitudo_1.Location = New System.Drawing.Point(230, 192)
        Me._txtSitudo_1.Name = "_txtSitudo_1"
        Me._txtSitudo_1.Size = New System.Drawing.Size(64, 22)
        Me._txtSitudo_1.TabIndex = 14
        Me._txtSitudo_2.Location = New System.Drawing.Point(310, 192)
        Me._txtSitudo_2.Name = "_txtSitudo_2"
        Me._txtSitudo_2.Size = New System.Drawing.Size(64, 22)
        Me._txtSitudo_2.TabIndex = 15
        Me.Label12.Location = New System.Drawing.Point(12, 223)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(120, 20)
        Me.Label12.Text = "上限湿度(%)"
        Me._txtMaxSitudo_0.Location = New System.Drawing.Point(150, 220)
        Me._txtMaxSitudo_0.Name = "_txtMaxSitudo_0"
        Me._txtMaxSitudo_0.Size = New System.Drawing.Size(64, 22)
        Me._txtMaxSitudo_0.TabIndex = 16
        Me._txtMaxSitudo_1.Location = New System.Drawing.Point(230, 220)
        Me._txtMaxSitudo_1.Name = "_txtMaxSitudo_1"
        Me._txtMaxSitudo_1.Size = New System.Drawing.Size(64, 22)
        Me._txtMaxSitudo_1.TabIndex = 17
        Me._txtMaxSitudo_2.Location = New System.Drawing.Point(310, 220)
        Me._txtMaxSitudo_2.Name = "_txtMaxSitudo_2"
        Me._txtMaxSitudo_2.Size = New System.Drawing.Size(64, 22)
        Me._txtMaxSitudo_2.TabIndex = 18
        Me.Label13.Location = New System.Drawing.Point(12, 251)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(120, 20)
        Me.Label13.Text = "下限湿度(%)"
        Me._txtMinSitudo_0.Location = New System.Drawing.Point(150, 248)
        Me._txtMinSitudo_0.Name = "_txtMinSitudo_0"
        Me._txtMinSitudo_0.Size = New System.Drawing.Size(64, 22)
        Me._txtMinSitudo_0.TabIndex = 19
        Me._txtMinSitudo_1.Location = New System.Drawing.Point(230, 248)
        Me._txtMinSitudo_1.Name = "_txtMinSitudo_1"
        Me._txtMinSitudo_1.Size = New System.Drawing.Size(64, 22)
        Me._txtMinSitudo_1.TabIndex = 20
        Me._txtMinSitudo_2.Location = New System.Drawing.Point(310, 248)
        Me._txtMinSitudo_2.Name = "_txtMinSitudo_2"
        Me._txtMinSitudo_2.Size = New System.Drawing.Size(64, 22)
        Me._txtMinSitudo_2.TabIndex = 21
        Me.Label14.Location = New System.Drawing.Point(12, 279)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(120, 20)
        Me.Label14.Text = "予熱時間"
        Me._txtYonetu_0.Location = New System.Drawing.Point(150, 276)
        Me._txtYonetu_0.Name = "_txtYonetu_0"
        Me._txtYonetu_0.Size = New System.Drawing.Size(64, 22)
        Me._txtYonetu_0.TabIndex = 22
        Me._txtYonetu_1.Location = New System.Drawing.Point(230, 276)
        Me._txtYonetu_1.Name = "_txtYonetu_1"
        Me._txtYonetu_1.Size = New System.Drawing.Size(64, 22)
        Me._txtYonetu_1.TabIndex = 23
        Me._txtYonetu_2.Location = New System.Drawing.Point(310, 276)
        Me._txtYonetu_2.Name = "_txtYonetu_2"
        Me._txtYonetu_2.Size = New System.Drawing.Size(64, 22)
        Me._txtYonetu_2.TabIndex = 24
        Me.Check1.Location = New System.Drawing.Point(400, 136)
        Me.Check1.Name = "Check1"
        Me.Check1.Size = New System.Drawing.Size(330, 22)
        Me.Check1.TabIndex = 25
        Me.Check1.Text = "夏期の上限温度を設定温度と別に入力する"
        Me.Check2.Location = New System.Drawing.Point(400, 164)
        Me.Check2.Name = "Check2"
        Me.Check2.Size = New System.Drawing.Size(330, 22)
        Me.Check2.TabIndex = 26
        Me.Check2.Text = "冬期の下限温度を設定温度と別に入力する"
        Me.Label15.Location = New System.Drawing.Point(12, 316)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(135, 20)
        Me.Label15.Text = "空調運転時間（時）"
        Me.Label16.Location = New System.Drawing.Point(150, 316)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(64, 20)
        Me.Label16.Text = "夏期"
        Me.Label17.Location = New System.Drawing.Point(400, 316)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(64, 20)
        Me.Label17.Text = "冬期"
        Me.Label18.Location = New System.Drawing.Point(150, 340)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(64, 20)
        Me.Label18.Text = "ON"
        Me.Label19.Location = New System.Drawing.Point(230, 340)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(64, 20)
        Me.Label19.Text = "OFF"
        Me.Label20.Location = New System.Drawing.Point(400, 340)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(64, 20)
        Me.Label20.Text = "ON"
        Me.Label21.Location = New System.Drawing.Point(480, 340)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(64, 20)
        Me.Label21.Text = "OFF"
        Me.Label22.Location = New System.Drawing.Point(110, 367)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(30, 20)
        Me.Label22.Text = "1"
        Me._cboON1_0.Location = New System.Drawing.Point(150, 364)
        Me._cboON1_0.Name = "_cboON1_0"
        Me._cboON1_0.Size = New System.Drawing.Size(64, 22)
        Me._cboON1_0.TabIndex = 27
        Me._cboON1_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboON1_0.Items.AddRange(Jikan)
        Me._cboOFF1_0.Location = New System.Drawing.Point(230, 364)
        Me._cboOFF1_0.Name = "_cboOFF1_0"
        Me._cboOFF1_0.Size = New System.Drawing.Size(64, 22)
        Me._cboOFF1_0.TabIndex = 28
        Me._cboOFF1_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboOFF1_0.Items.AddRange(Jikan)
        Me._cboON1_1.Location = New System.Drawing.Point(400, 364)
        Me._cboON1_1.Name = "_cboON1_1"
        Me._cboON1_1.Size = New System.Drawing.Size(64, 22)
        Me._cboON1_1.TabIndex = 29
        Me._cboON1_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboON1_1.Items.AddRange(Jikan)
        Me._cboOFF1_1.Location = New System.Drawing.Point(480, 364)
        Me._cboOFF1_1.Name = "_cboOFF1_1"
        Me._cboOFF1_1.Size = New System.Drawing.Size(64, 22)
        Me._cboOFF1_1.TabIndex = 30
        Me._cboOFF1_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboOFF1_1.Items.AddRange(Jikan)
        Me.Label23.Location = New System.Drawing.Point(110, 395)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(30, 20)
        Me.Label23.Text = "2"
        Me._cboON2_0.Location = New System.Drawing.Point(150, 392)
        Me._cboON2_0.Name = "_cboON2_0"
        Me._cboON2_0.Size = New System.Drawing.Size(64, 22)
        Me._cboON2_0.TabIndex = 31
        Me._cboON2_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboON2_0.Items.AddRange(Jikan)
        Me._cboOFF2_0.Location = New System.Drawing.Point(230, 392)
        Me._cboOFF2_0.Name = "_cboOFF2_0"
        Me._cboOFF2_0.Size = New System.Drawing.Size(64, 22)
        Me._cboOFF2_0.TabIndex = 32
        Me._cboOFF2_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboOFF2_0.Items.AddRange(Jikan)
        Me._cboON2_1.Location = New System.Drawing.Point(400, 392)
        Me._cboON2_1.Name = "_cboON2_1"
        Me._cboON2_1.Size = New System.Drawing.Size(64, 22)
        Me._cboON2_1.TabIndex = 33
        Me._cboON2_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboON2_1.Items.AddRange(Jikan)
        Me._cboOFF2_1.Location = New System.Drawing.Point(480, 392)
        Me._cboOFF2_1.Name = "_cboOFF2_1"
        Me._cboOFF2_1.Size = New System.Drawing.Size(64, 22)
        Me._cboOFF2_1.TabIndex = 34
        Me._cboOFF2_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboOFF2_1.Items.AddRange(Jikan)
        Me.Label24.Location = New System.Drawing.Point(110, 423)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(30, 20)
        Me.Label24.Text = "3"
        Me._cboON3_0.Location = New System.Drawing.Point(150, 420)
        Me._cboON3_0.Name = "_cboON3_0"
        Me._cboON3_0.Size = New System.Drawing.Size(64, 22)
        Me._cboON3_0.TabIndex = 35
        Me._cboON3_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboON3_0.Items.AddRange(Jikan)
        Me._cboOFF3_0.Location = New System.Drawing.Point(230, 420)
        Me._cboOFF3_0.Name = "_cboOFF3_0"
        Me._cboOFF3_0.Size = New System.Drawing.Size(64, 22)
        Me._cboOFF3_0.TabIndex = 36
        Me._cboOFF3_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboOFF3_0.Items.AddRange(Jikan)
        Me._cboON3_1.Location = New System.Drawing.Point(400, 420)
        Me._cboON3_1.Name = "_cboON3_1"
        Me._cboON3_1.Size = New System.Drawing.Size(64, 22)
        Me._cboON3_1.TabIndex = 37
        Me._cboON3_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboON3_1.Items.AddRange(Jikan)
        Me._cboOFF3_1.Location = New System.Drawing.Point(480, 420)
        Me._cboOFF3_1.Name = "_cboOFF3_1"
        Me._cboOFF3_1.Size = New System.Drawing.Size(64, 22)
        Me._cboOFF3_1.TabIndex = 38
        Me._cboOFF3_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboOFF3_1.Items.AddRange(Jikan)
        Me.Label25.Location = New System.Drawing.Point(110, 451)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(30, 20)
        Me.Label25.Text = "4"
        Me._cboON4_0.Location = New System.Drawing.Point(150, 448)
        Me._cboON4_0.Name = "_cboON4_0"
        Me._cboON4_0.Size = New System.Drawing.Size(64, 22)
        Me._cboON4_0.TabIndex = 39
        Me._cboON4_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboON4_0.Items.AddRange(Jikan)
        Me._cboOFF4_0.Location = New System.Drawing.Point(230, 448)
        Me._cboOFF4_0.Name = "_cboOFF4_0"
        Me._cboOFF4_0.Size = New System.Drawing.Size(64, 22)
        Me._cboOFF4_0.TabIndex = 40
        Me._cboOFF4_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboOFF4_0.Items.AddRange(Jikan)
        Me._cboON4_1.Location = New System.Drawing.Point(400, 448)
        Me._cboON4_1.Name = "_cboON4_1"
        Me._cboON4_1.Size = New System.Drawing.Size(64, 22)
        Me._cboON4_1.TabIndex = 41
        Me._cboON4_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboON4_1.Items.AddRange(Jikan)
        Me._cboOFF4_1.Location = New System.Drawing.Point(480, 448)
        Me._cboOFF4_1.Name = "_cboOFF4_1"
        Me._cboOFF4_1.Size = New System.Drawing.Size(64, 22)
        Me._cboOFF4_1.TabIndex = 42
        Me._cboOFF4_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboOFF4_1.Items.AddRange(Jikan)
        Me.Label26.Location = New System.Drawing.Point(110, 479)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(30, 20)
        Me.Label26.Text = "5"
        Me._cboON5_0.Location = New System.Drawing.Point(150, 476)
        Me._cboON5_0.Name = "_cboON5_0"
        Me._cboON5_0.Size = New System.Drawing.Size(64, 22)
        Me._cboON5_0.TabIndex = 43
        Me._cboON5_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboON5_0.Items.AddRange(Jikan)
        Me._cboOFF5_0.Location = New System.Drawing.Point(230, 476)
        Me._cboOFF5_0.Name = "_cboOFF5_0"
        Me._cboOFF5_0.Size = New System.Drawing.Size(64, 22)
        Me._cboOFF5_0.TabIndex = 44
        Me._cboOFF5_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboOFF5_0.Items.AddRange(Jikan)
        Me._cboON5_1.Location = New System.Drawing.Point(400, 476)
        Me._cboON5_1.Name = "_cboON5_1"
        Me._cboON5_1.Size = New System.Drawing.Size(64, 22)
        Me._cboON5_1.TabIndex = 45
        Me._cboON5_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboON5_1.Items.AddRange(Jikan)
        Me._cboOFF5_1.Location = New System.Drawing.Point(480, 476)
        Me._cboOFF5_1.Name = "_cboOFF5_1"
        Me._cboOFF5_1.Size = New System.Drawing.Size(64, 22)
        Me._cboOFF5_1.TabIndex = 46
        Me._cboOFF5_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboOFF5_1.Items.AddRange(Jikan)
        Me.Label27.Location = New System.Drawing.Point(110, 507)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(30, 20)
        Me.Label27.Text = "6"
        Me._cboON6_0.Location = New System.Drawing.Point(150, 504)
        Me._cboON6_0.Name = "_cboON6_0"
        Me._cboON6_0.Size = New System.Drawing.Size(64, 22)
        Me._cboON6_0.TabIndex = 47
        Me._cboON6_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboON6_0.Items.AddRange(Jikan)
        Me._cboOFF6_0.Location = New System.Drawing.Point(230, 504)
        Me._cboOFF6_0.Name = "_cboOFF6_0"
        Me._cboOFF6_0.Size = New System.Drawing.Size(64, 22)
        Me._cboOFF6_0.TabIndex = 48
        Me._cboOFF6_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboOFF6_0.Items.AddRange(Jikan)
        Me._cboON6_1.Location = New System.Drawing.Point(400, 504)
        Me._cboON6_1.Name = "_cboON6_1"
        Me._cboON6_1.Size = New System.Drawing.Size(64, 22)
        Me._cboON6_1.TabIndex = 49
        Me._cboON6_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboON6_1.Items.AddRange(Jikan)
        Me._cboOFF6_1.Location = New System.Drawing.Point(480, 504)
        Me._cboOFF6_1.Name = "_cboOFF6_1"
        Me._cboOFF6_1.Size = New System.Drawing.Size(64, 22)
        Me._cboOFF6_1.TabIndex = 50
        Me._cboOFF6_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboOFF6_1.Items.AddRange(Jikan)
        Me.cmdTouroku.Location = New System.Drawing.Point(150, 540)
        Me.cmdTouroku.Name = "cmdTouroku"
        Me.cmdTouroku.Size = New System.Drawing.Size(100, 30)
        Me.cmdTouroku.TabIndex = 51
        Me.cmdTouroku.Text = "登録"
        Me.cmdKakuData.Location = New System.Drawing.Point(270, 540)
        Me.cmdKakuData.Name = "cmdKakuData"
        Me.cmdKakuData.Size = New System.Drawing.Size(180, 30)
        Me.cmdKakuData.TabIndex = 52
        Me.cmdKakuData.Text = "スペースデータ（続き）"
        Me.cmdModoru.Location = New System.Drawing.Point(470, 540)
        Me.cmdModoru.Name = "cmdModoru"
        Me.cmdModoru.Size = New System.Drawing.Size(100, 30)
        Me.cmdModoru.TabIndex = 53
        Me.cmdModoru.Text = "戻る"
        '
        'control arrays
        '
        Me.txtOndo.SetIndex(Me._txtOndo_0, CShort(0))
        Me.txtOndo.SetIndex(Me._txtOndo_1, CShort(1))
        Me.txtOndo.SetIndex(Me._txtOndo_2, CShort(2))
        Me.txtMaxOndo.SetIndex(Me._txtMaxOndo_0, CShort(0))
        Me.txtMaxOndo.SetIndex(Me._txtMaxOndo_1, CShort(1))
        Me.txtMaxOndo.SetIndex(Me._txtMaxOndo_2, CShort(2))
        Me.txtMinOndo.SetIndex(Me._txtMinOndo_0, CShort(0))
        Me.txtMinOndo.SetIndex(Me._txtMinOndo_1, CShort(1))
        Me.txtMinOndo.SetIndex(Me._txtMinOndo_2, CShort(2))
        Me.txtSitudo.SetIndex(Me._txtSitudo_0, CShort(0))
        Me.txtSitudo.SetIndex(Me._txtSitudo_1, CShort(1))
        Me.txtSitudo.SetIndex(Me._txtSitudo_2, CShort(2))
        Me.txtMaxSitudo.SetIndex(Me._txtMaxSitudo_0, CShort(0))
        Me.txtMaxSitudo.SetIndex(Me._txtMaxSitudo_1, CShort(1))
        Me.txtMaxSitudo.SetIndex(Me._txtMaxSitudo_2, CShort(2))
        Me.txtMinSitudo.SetIndex(Me._txtMinSitudo_0, CShort(0))
        Me.txtMinSitudo.SetIndex(Me._txtMinSitudo_1, CShort(1))
        Me.txtMinSitudo.SetIndex(Me._txtMinSitudo_2, CShort(2))
        Me.txtYonetu.SetIndex(Me._txtYonetu_0, CShort(0))
        Me.txtYonetu.SetIndex(Me._txtYonetu_1, CShort(1))
        Me.txtYonetu.SetIndex(Me._txtYonetu_2, CShort(2))
        Me.cboON1.SetIndex(Me._cboON1_0, CShort(0))
        Me.cboOFF1.SetIndex(Me._cboOFF1_0, CShort(0))
        Me.cboON1.SetIndex(Me._cboON1_1, CShort(1))
        Me.cboOFF1.SetIndex(Me._cboOFF1_1, CShort(1))
        Me.cboON2.SetIndex(Me._cboON2_0, CShort(0))
        Me.cboOFF2.SetIndex(Me._cboOFF2_0, CShort(0))
        Me.cboON2.SetIndex(Me._cboON2_1, CShort(1))
        Me.cboOFF2.SetIndex(Me._cboOFF2_1, CShort(1))
        Me.cboON3.SetIndex(Me._cboON3_0, CShort(0))
        Me.cboOFF3.SetIndex(Me._cboOFF3_0, CShort(0))
        Me.cboON3.SetIndex(Me._cboON3_1, CShort(1))
        Me.cboOFF3.SetIndex(Me._cboOFF3_1, CShort(1))
        Me.cboON4.SetIndex(Me._cboON4_0, CShort(0))
        Me.cboOFF4.SetIndex(Me._cboOFF4_0, CShort(0))
        Me.cboON4.SetIndex(Me._cboON4_1, CShort(1))
        Me.cboOFF4.SetIndex(Me._cboOFF4_1, CShort(1))
        Me.cboON5.SetIndex(Me._cboON5_0, CShort(0))
        Me.cboOFF5.SetIndex(Me._cboOFF5_0, CShort(0))
        Me.cboON5.SetIndex(Me._cboON5_1, CShort(1))
        Me.cboOFF5.SetIndex(Me._cboOFF5_1, CShort(1))
        Me.cboON6.SetIndex(Me._cboON6_0, CShort(0))
        Me.cboOFF6.SetIndex(Me._cboOFF6_0, CShort(0))
        Me.cboON6.SetIndex(Me._cboON6_1, CShort(1))
        Me.cboOFF6.SetIndex(Me._cboOFF6_1, CShort(1))
        '
        'frmSpace
        '
        Me.ClientSize = New System.Drawing.Size(760, 590)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtNumber)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtKazu)
        Me.Controls.Add(Me.lblRec)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtMenseki)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me._txtOndo_0)
        Me.Controls.Add(Me._txtOndo_1)
        Me.Controls.Add(Me._txtOndo_2)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me._txtMaxOndo_0)
        Me.Controls.Add(Me._txtMaxOndo_1)
        Me.Controls.Add(Me._txtMaxOndo_2)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me._txtMinOndo_0)
        Me.Controls.Add(Me._txtMinOndo_1)
        Me.Controls.Add(Me._txtMinOndo_2)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me._txtSitudo_0)
        Me.Controls.Add(Me._txtSitudo_1)
        Me.Controls.Add(Me._txtSitudo_2)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me._txtMaxSitudo_0)
        Me.Controls.Add(Me._txtMaxSitudo_1)
        Me.Controls.Add(Me._txtMaxSitudo_2)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me._txtMinSitudo_0)
        Me.Controls.Add(Me._txtMinSitudo_1)
        Me.Controls.Add(Me._txtMinSitudo_2)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me._txtYonetu_0)
        Me.Controls.Add(Me._txtYonetu_1)
        Me.Controls.Add(Me._txtYonetu_2)
        Me.Controls.Add(Me.Check1)
        Me.Controls.Add(Me.Check2)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me._cboON1_0)
        Me.Controls.Add(Me._cboOFF1_0)
        Me.Controls.Add(Me._cboON1_1)
        Me.Controls.Add(Me._cboOFF1_1)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me._cboON2_0)
        Me.Controls.Add(Me._cboOFF2_0)
        Me.Controls.Add(Me._cboON2_1)
        Me.Controls.Add(Me._cboOFF2_1)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me._cboON3_0)
        Me.Controls.Add(Me._cboOFF3_0)
        Me.Controls.Add(Me._cboON3_1)
        Me.Controls.Add(Me._cboOFF3_1)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me._cboON4_0)
        Me.Controls.Add(Me._cboOFF4_0)
        Me.Controls.Add(Me._cboON4_1)
        Me.Controls.Add(Me._cboOFF4_1)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me._cboON5_0)
        Me.Controls.Add(Me._cboOFF5_0)
        Me.Controls.Add(Me._cboON5_1)
        Me.Controls.Add(Me._cboOFF5_1)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me._cboON6_0)
        Me.Controls.Add(Me._cboOFF6_0)
        Me.Controls.Add(Me._cboON6_1)
        Me.Controls.Add(Me._cboOFF6_1)
        Me.Controls.Add(Me.cmdTouroku)
        Me.Controls.Add(Me.cmdKakuData)
        Me.Controls.Add(Me.cmdModoru)
        Me.Name = "frmSpace"
        Me.Text = "スペースデータ"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.txtOndo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMaxOndo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMinOndo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSitudo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMaxSitudo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMinSitudo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYonetu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboON1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOFF1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboON2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOFF2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboON3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOFF3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboON4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOFF4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboON5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOFF5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboON6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOFF6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
#End Region
End Class
