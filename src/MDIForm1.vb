<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class MDIForm1
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "

	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは、Windows フォーム デザイナで必要です。
    InitializeComponent()
	End Sub
	'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
    If Disposing Then
      ' components is only created in InitializeComponent, so it is checked before being disposed.
      If Not components Is Nothing Then
        components.Dispose()
      End If
    End If
    MyBase.Dispose(Disposing)
  End Sub

	'Windows フォーム デザイナで必要です。
	Private components As System.ComponentModel.IContainer
  Public ToolTip1 As System.Windows.Forms.ToolTip
  Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
  Public CommonDialog2Open As System.Windows.Forms.OpenFileDialog
  Public CommonDialog1Open As System.Windows.Forms.OpenFileDialog
  Public CommonDialog1Save As System.Windows.Forms.SaveFileDialog
  Public WithEvents mnuDataItem As Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray
  Public WithEvents mnuEditItem As Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray
  Public WithEvents mnuFileArray As Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray
  Public WithEvents mnuFileItem As Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MDIForm1))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.MainMenu1 = New System.Windows.Forms.MenuStrip()
		Me.CommonDialog2Open = New System.Windows.Forms.OpenFileDialog()
		Me.CommonDialog1Open = New System.Windows.Forms.OpenFileDialog()
		Me.CommonDialog1Save = New System.Windows.Forms.SaveFileDialog()
		Me.mnuDataItem = New Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray(Me.components)
		Me.mnuEditItem = New Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray(Me.components)
		Me.mnuFileArray = New Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray(Me.components)
		Me.mnuFileItem = New Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray(Me.components)
		CType(Me.mnuDataItem, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.mnuEditItem, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.mnuFileArray, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.mnuFileItem, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'MainMenu1
		'
		Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
		Me.MainMenu1.Name = "MainMenu1"
		Me.MainMenu1.Size = New System.Drawing.Size(1154, 24)
		Me.MainMenu1.TabIndex = 1
		'
		'MDIForm1
		'
		Me.BackColor = System.Drawing.SystemColors.AppWorkspace
		Me.ClientSize = New System.Drawing.Size(1154, 761)
		Me.Controls.Add(Me.MainMenu1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.IsMdiContainer = True
		Me.Location = New System.Drawing.Point(8, 114)
		Me.Name = "MDIForm1"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "LESASSIST"
		CType(Me.mnuDataItem, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.mnuEditItem, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.mnuFileArray, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.mnuFileItem, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region

  ''' <summary>
  ''' Clears only cboON1 and cboON4 for groups 0 and 1. Every other selection and text field is left
  ''' as it is.
  ''' </summary>
  Sub Clear()

    ' SelectedIndex -1 leaves the combo box with no selected item.
    frmSpace.cboON1(0).SelectedIndex = -1
    frmSpace.cboON1(1).SelectedIndex = -1
    frmSpace.cboON4(0).SelectedIndex = -1
    frmSpace.cboON4(1).SelectedIndex = -1

  End Sub

  ''' <summary>
  ''' Resets the three groups (indexes 0 to 2) of frmSpace fields to their starting values and
  ''' clears both check boxes.
  ''' </summary>
  Sub ClearFirstData()

    frmSpace.txtNumber.Text = ""
    frmSpace.txtKazu.Text = ""

    frmSpace.txtName.Text = ""
    frmSpace.txtMenseki.Text = ""

    frmSpace.txtOndo(0).Text = ""
    frmSpace.txtMaxOndo(0).Text = ""
    ' Only fields given a default value are turned red; fields set blank keep their current
    ' colour.
    frmSpace.txtMinOndo(0).ForeColor = System.Drawing.Color.Red
    ' A number assigned to Text is converted to a string, so this shows "0".
    frmSpace.txtMinOndo(0).Text = 0
    frmSpace.txtSitudo(0).ForeColor = System.Drawing.Color.Red
    frmSpace.txtSitudo(0).Text = 50
    frmSpace.txtMaxSitudo(0).ForeColor = System.Drawing.Color.Red
    frmSpace.txtMaxSitudo(0).Text = 50
    frmSpace.txtMinSitudo(0).ForeColor = System.Drawing.Color.Red
    frmSpace.txtMinSitudo(0).Text = 50
    frmSpace.txtYonetu(0).ForeColor = System.Drawing.Color.Red
    frmSpace.txtYonetu(0).Text = 1
    frmSpace.cboON1(0).SelectedIndex = -1
    frmSpace.cboOFF1(0).SelectedIndex = -1  '2010/05/14
    frmSpace.cboON2(0).SelectedIndex = -1   '2010/05/14
    frmSpace.cboOFF2(0).SelectedIndex = -1   '2010/05/14
    frmSpace.cboON3(0).SelectedIndex = -1   '2010/05/14
    frmSpace.cboOFF3(0).SelectedIndex = -1   '2010/05/14
    frmSpace.cboON4(0).SelectedIndex = -1
    frmSpace.cboOFF4(0).SelectedIndex = -1   '2010/05/14
    frmSpace.cboON5(0).SelectedIndex = -1   '2010/05/14
    frmSpace.cboOFF5(0).SelectedIndex = -1   '2010/05/14
    frmSpace.cboON6(0).SelectedIndex = -1   '2010/05/14
    frmSpace.cboOFF6(0).SelectedIndex = -1   '2010/05/14


    ' Group 1 defaults txtMaxOndo to 100 instead of txtMinOndo to 0.
    frmSpace.txtOndo(1).Text = ""
    frmSpace.txtMaxOndo(1).ForeColor = System.Drawing.Color.Red
    frmSpace.txtMaxOndo(1).Text = 100
    frmSpace.txtMinOndo(1).Text = ""
    frmSpace.txtSitudo(1).ForeColor = System.Drawing.Color.Red
    frmSpace.txtSitudo(1).Text = 50
    frmSpace.txtMaxSitudo(1).ForeColor = System.Drawing.Color.Red
    frmSpace.txtMaxSitudo(1).Text = 50
    frmSpace.txtMinSitudo(1).ForeColor = System.Drawing.Color.Red
    frmSpace.txtMinSitudo(1).Text = 50
    frmSpace.txtYonetu(1).ForeColor = System.Drawing.Color.Red
    frmSpace.txtYonetu(1).Text = 1
    frmSpace.cboON1(1).SelectedIndex = -1
    frmSpace.cboOFF1(1).SelectedIndex = -1  '2010/05/14
    frmSpace.cboON2(1).SelectedIndex = -1   '2010/05/14
    frmSpace.cboOFF2(1).SelectedIndex = -1   '2010/05/14
    frmSpace.cboON3(1).SelectedIndex = -1   '2010/05/14
    frmSpace.cboOFF3(1).SelectedIndex = -1   '2010/05/14
    frmSpace.cboON4(1).SelectedIndex = -1
    frmSpace.cboOFF4(1).SelectedIndex = -1   '2010/05/14
    frmSpace.cboON5(1).SelectedIndex = -1   '2010/05/14
    frmSpace.cboOFF5(1).SelectedIndex = -1   '2010/05/14
    frmSpace.cboON6(1).SelectedIndex = -1   '2010/05/14
    frmSpace.cboOFF6(1).SelectedIndex = -1   '2010/05/14
    ' Group 2 gets no default for txtOndo, txtMaxOndo, txtMinOndo or txtYonetu; only the txtSitudo
    ' fields are filled.
    frmSpace.txtOndo(2).Text = ""
    frmSpace.txtMaxOndo(2).Text = ""
    frmSpace.txtMinOndo(2).Text = ""
    frmSpace.txtSitudo(2).ForeColor = System.Drawing.Color.Red
    frmSpace.txtSitudo(2).Text = 50
    frmSpace.txtMaxSitudo(2).ForeColor = System.Drawing.Color.Red
    frmSpace.txtMaxSitudo(2).Text = 50
    frmSpace.txtMinSitudo(2).ForeColor = System.Drawing.Color.Red
    frmSpace.txtMinSitudo(2).Text = 50
    frmSpace.txtYonetu(2).Text = ""
    frmSpace.Check1.CheckState = System.Windows.Forms.CheckState.Unchecked
    frmSpace.Check2.CheckState = System.Windows.Forms.CheckState.Unchecked


  End Sub

  ''' <summary>
  ''' Shows every control of all eight layer rows, whatever value txtSosu holds.
  ''' </summary>
  Sub Complete()
    ' An Object loop variable is late-bound, so each control array lookup is resolved at run time.
    Dim Index As Object
    For Index = 0 To 7
      Form4.lblSouName(Index).Visible = True
      Form4.txtSouname(Index).Visible = True
      Form4.lblAtusa(Index).Visible = True
      Form4.txtAtusa(Index).Visible = True
      Form4.lblNetuyoryo(Index).Visible = True
      Form4.txtNetuyoryo(Index).Visible = True
      Form4.lblNetudendo(Index).Visible = True
      Form4.txtNetudendo(Index).Visible = True
      Form4.cmdSentaku(Index).Visible = True
      Form4.cmdSakujyo(Index).Visible = True
    Next Index

  End Sub

  ''' <summary>
  ''' Copies stored wall-layer record TargetRec into Form4. Every call overwrites all eight layers,
  ''' including ones beyond the layer count.
  ''' </summary>
  Sub GetData()

    Form4.txtSosu.Text = PSD(1, TargetRec)
    Form4.txtHekitai.Text = PSD(2, TargetRec)

    ' Each layer takes four PSD rows starting at 3 + 4 * layer, so layer 5 reads rows 23 to 26 and
    ' layer 7 ends at row 34.
    Form4.txtSouname(0).Text = PSD(3, TargetRec)
    Form4.txtAtusa(0).Text = PSD(4, TargetRec)
    Form4.txtNetuyoryo(0).Text = PSD(5, TargetRec)
    Form4.txtNetudendo(0).Text = PSD(6, TargetRec)

    Form4.txtSouname(1).Text = PSD(7, TargetRec)
    Form4.txtAtusa(1).Text = PSD(8, TargetRec)
    Form4.txtNetuyoryo(1).Text = PSD(9, TargetRec)
    Form4.txtNetudendo(1).Text = PSD(10, TargetRec)

    Form4.txtSouname(2).Text = PSD(11, TargetRec)
    Form4.txtAtusa(2).Text = PSD(12, TargetRec)
    Form4.txtNetuyoryo(2).Text = PSD(13, TargetRec)
    Form4.txtNetudendo(2).Text = PSD(14, TargetRec)

    Form4.txtSouname(3).Text = PSD(15, TargetRec)
    Form4.txtAtusa(3).Text = PSD(16, TargetRec)
    Form4.txtNetuyoryo(3).Text = PSD(17, TargetRec)
    Form4.txtNetudendo(3).Text = PSD(18, TargetRec)

    Form4.txtSouname(4).Text = PSD(19, TargetRec)
    Form4.txtAtusa(4).Text = PSD(20, TargetRec)
    Form4.txtNetuyoryo(4).Text = PSD(21, TargetRec)
    Form4.txtNetudendo(4).Text = PSD(22, TargetRec)

    Form4.txtSouname(5).Text = PSD(23, TargetRec)
    Form4.txtAtusa(5).Text = PSD(24, TargetRec)
    Form4.txtNetuyoryo(5).Text = PSD(25, TargetRec)
    Form4.txtNetudendo(5).Text = PSD(26, TargetRec)

    Form4.txtSouname(6).Text = PSD(27, TargetRec)
    Form4.txtAtusa(6).Text = PSD(28, TargetRec)
    Form4.txtNetuyoryo(6).Text = PSD(29, TargetRec)
    Form4.txtNetudendo(6).Text = PSD(30, TargetRec)


    Form4.txtSouname(7).Text = PSD(31, TargetRec)
    Form4.txtAtusa(7).Text = PSD(32, TargetRec)
    Form4.txtNetuyoryo(7).Text = PSD(33, TargetRec)
    Form4.txtNetudendo(7).Text = PSD(34, TargetRec)


    ' These values are indexed by Record, not TargetRec. SelectedIndex throws if
    ' HTypeIndex(Record) is below -1 or not less than the number of cboType items.
    Form4.cboType.SelectedIndex = HTypeIndex(Record)
    Form4.txtNetudentatu.Text = Netudentatu(Record)
    Form4.txtSoNameEisu(0).Text = Names1(Record)
    Form4.txtSoNameEisu(1).Text = Names2(Record)
    Form4.txtSoNameEisu(2).Text = Names3(Record)
    Form4.txtSoNameEisu(3).Text = Names4(Record)
    Form4.txtSoNameEisu(4).Text = Names5(Record)
    Form4.txtSoNameEisu(5).Text = Names6(Record)
    Form4.txtSoNameEisu(6).Text = Names7(Record)
    Form4.txtSoNameEisu(7).Text = Names8(Record)

  End Sub

End Class
