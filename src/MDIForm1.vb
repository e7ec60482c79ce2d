<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class MDIForm1
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "

	''' <summary>
	''' Runs the designer setup first, so the menu strip, every menu item and the dialogs exist
	''' before any handler or other code reads these public fields.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは、Windows フォーム デザイナで必要です。
    InitializeComponent()
	End Sub
	'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
    ' Objects owned by components, such as ToolTip1 and the four menu item arrays, are disposed
    ' only when Dispose is called directly, not when the form is finalized.
    If Disposing Then
      ' components is only created in InitializeComponent, so it is checked before being disposed.
      If Not components Is Nothing Then
        components.Dispose()
      End If
    End If
    ' The base call runs in both cases, so the form's own window and child controls are released
    ' after the container.
    MyBase.Dispose(Disposing)
  End Sub

	'Windows フォーム デザイナで必要です。
	Private components As System.ComponentModel.IContainer
  ''' <summary>
  ''' Created with components as its owner in InitializeComponent, so it is disposed together with
  ''' the form.
  ''' </summary>
  Public ToolTip1 As System.Windows.Forms.ToolTip
  ''' <summary>
  ''' Holds the six top-level menus in the order they are added; it is also set as MainMenuStrip,
  ''' which in an MDI container is the strip that child form menus are merged into.
  ''' </summary>
  Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
  ''' <summary>
  ''' The three file dialogs are only created in InitializeComponent; no title, filter or file name
  ''' is set on them there.
  ''' </summary>
  Public CommonDialog2Open As System.Windows.Forms.OpenFileDialog
  Public CommonDialog1Open As System.Windows.Forms.OpenFileDialog
  Public CommonDialog1Save As System.Windows.Forms.SaveFileDialog
  ''' <summary>
  ''' Each ToolStripMenuItemArray groups items by the index passed to SetIndex, so one handler can
  ''' tell them apart; mnuFileItem holds indexes 0 to 5, mnuEditItem 0 to 2, and mnuDataItem and
  ''' mnuFileArray only 0.
  ''' </summary>
  Public WithEvents mnuDataItem As Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray
  Public WithEvents mnuEditItem As Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray
  Public WithEvents mnuFileArray As Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray
  Public WithEvents mnuFileItem As Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray
  Public WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
  Public WithEvents mnuEdit As System.Windows.Forms.ToolStripMenuItem
  Public WithEvents mnuData As System.Windows.Forms.ToolStripMenuItem
  Public WithEvents mnuBuzai As System.Windows.Forms.ToolStripMenuItem
  Public WithEvents mnuKage As System.Windows.Forms.ToolStripMenuItem
  Public WithEvents mnuSpace As System.Windows.Forms.ToolStripMenuItem
  ''' <summary>
  ''' _mnuFileItem_0 to _mnuFileItem_5 appear in this order in the File menu, followed by
  ''' mnuOldLescomItem and then _mnuFileArray_0.
  ''' </summary>
  Public WithEvents _mnuFileItem_0 As System.Windows.Forms.ToolStripMenuItem
  Public WithEvents _mnuFileItem_1 As System.Windows.Forms.ToolStripMenuItem
  Public WithEvents _mnuFileItem_2 As System.Windows.Forms.ToolStripMenuItem
  Public WithEvents _mnuFileItem_3 As System.Windows.Forms.ToolStripMenuItem
  Public WithEvents _mnuFileItem_4 As System.Windows.Forms.ToolStripMenuItem
  Public WithEvents _mnuFileItem_5 As System.Windows.Forms.ToolStripMenuItem
  ''' <summary>
  ''' Starts hidden with the text "-" and sits last in the File menu.
  ''' </summary>
  Public WithEvents _mnuFileArray_0 As System.Windows.Forms.ToolStripMenuItem
  Public WithEvents _mnuEditItem_0 As System.Windows.Forms.ToolStripMenuItem
  Public WithEvents _mnuEditItem_1 As System.Windows.Forms.ToolStripMenuItem
  Public WithEvents _mnuEditItem_2 As System.Windows.Forms.ToolStripMenuItem
  Public WithEvents _mnuDataItem_0 As System.Windows.Forms.ToolStripMenuItem
  ''' <summary>
  ''' mnuBuzai, mnuKage and mnuSpace each get four items with the same captions (first data, last
  ''' data, select by name, new), and each item is wired to its own Click handler instead of going
  ''' through an array.
  ''' </summary>
  Public WithEvents mnuBuzaiItem As System.Windows.Forms.ToolStripMenuItem
  Public WithEvents mnuBuzai2Item As System.Windows.Forms.ToolStripMenuItem
  Public WithEvents mnuBuzai3Item As System.Windows.Forms.ToolStripMenuItem
  Public WithEvents mnuBuzai4Item As System.Windows.Forms.ToolStripMenuItem
  Public WithEvents mnuKageItem As System.Windows.Forms.ToolStripMenuItem
  Public WithEvents mnuKage2Item As System.Windows.Forms.ToolStripMenuItem
  Public WithEvents mnuKage3Item As System.Windows.Forms.ToolStripMenuItem
  Public WithEvents mnuKage4Item As System.Windows.Forms.ToolStripMenuItem
  Public WithEvents mnuSpaceItem As System.Windows.Forms.ToolStripMenuItem
  Public WithEvents mnuSpace2Item As System.Windows.Forms.ToolStripMenuItem
  Public WithEvents mnuSpace3Item As System.Windows.Forms.ToolStripMenuItem
  Public WithEvents mnuSpace4Item As System.Windows.Forms.ToolStripMenuItem
  ''' <summary>
  ''' Not registered with mnuFileItem, so it has no index and reaches code only through
  ''' mnuOldLescomItem_Click.
  ''' </summary>
  Public WithEvents mnuOldLescomItem As System.Windows.Forms.ToolStripMenuItem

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
		Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuEdit = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuData = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuBuzai = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuKage = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuSpace = New System.Windows.Forms.ToolStripMenuItem()
		Me._mnuFileItem_0 = New System.Windows.Forms.ToolStripMenuItem()
		Me._mnuFileItem_1 = New System.Windows.Forms.ToolStripMenuItem()
		Me._mnuFileItem_2 = New System.Windows.Forms.ToolStripMenuItem()
		Me._mnuFileItem_3 = New System.Windows.Forms.ToolStripMenuItem()
		Me._mnuFileItem_4 = New System.Windows.Forms.ToolStripMenuItem()
		Me._mnuFileItem_5 = New System.Windows.Forms.ToolStripMenuItem()
		Me._mnuFileArray_0 = New System.Windows.Forms.ToolStripMenuItem()
		Me._mnuEditItem_0 = New System.Windows.Forms.ToolStripMenuItem()
		Me._mnuEditItem_1 = New System.Windows.Forms.ToolStripMenuItem()
		Me._mnuEditItem_2 = New System.Windows.Forms.ToolStripMenuItem()
		Me._mnuDataItem_0 = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuBuzaiItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuBuzai2Item = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuBuzai3Item = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuBuzai4Item = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuKageItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuKage2Item = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuKage3Item = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuKage4Item = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuSpaceItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuSpace2Item = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuSpace3Item = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuSpace4Item = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuOldLescomItem = New System.Windows.Forms.ToolStripMenuItem()
		CType(Me.mnuDataItem, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.mnuEditItem, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.mnuFileArray, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.mnuFileItem, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'MainMenu1
		'
		Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuEdit, Me.mnuData, Me.mnuBuzai, Me.mnuKage, Me.mnuSpace})
		Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
		Me.MainMenu1.Name = "MainMenu1"
		Me.MainMenu1.Size = New System.Drawing.Size(1154, 24)
		Me.MainMenu1.TabIndex = 1
		'
		'mnuFile
		'
		Me.mnuFile.Name = "mnuFile"
		Me.mnuFile.Text = "ファイル(&F)"
		Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me._mnuFileItem_0, Me._mnuFileItem_1, Me._mnuFileItem_2, Me._mnuFileItem_3, Me._mnuFileItem_4, Me._mnuFileItem_5, Me.mnuOldLescomItem, Me._mnuFileArray_0})
		'
		'_mnuFileItem_0
		'
		Me._mnuFileItem_0.Name = "_mnuFileItem_0"
		Me._mnuFileItem_0.Text = "新規作成(&N)"
		Me.mnuFileItem.SetIndex(Me._mnuFileItem_0, CType(0, Short))
		'
		'_mnuFileItem_1
		'
		Me._mnuFileItem_1.Name = "_mnuFileItem_1"
		Me._mnuFileItem_1.Text = "開く(&O)..."
		Me.mnuFileItem.SetIndex(Me._mnuFileItem_1, CType(1, Short))
		'
		'_mnuFileItem_2
		'
		Me._mnuFileItem_2.Name = "_mnuFileItem_2"
		Me._mnuFileItem_2.Text = "上書き保存(&S)"
		Me.mnuFileItem.SetIndex(Me._mnuFileItem_2, CType(2, Short))
		'
		'_mnuFileItem_3
		'
		Me._mnuFileItem_3.Name = "_mnuFileItem_3"
		Me._mnuFileItem_3.Text = "名前を付けて保存(&A)..."
		Me.mnuFileItem.SetIndex(Me._mnuFileItem_3, CType(3, Short))
		'
		'_mnuFileItem_4
		'
		Me._mnuFileItem_4.Name = "_mnuFileItem_4"
		Me._mnuFileItem_4.Text = "印刷(&P)"
		Me.mnuFileItem.SetIndex(Me._mnuFileItem_4, CType(4, Short))
		'
		'_mnuFileItem_5
		'
		Me._mnuFileItem_5.Name = "_mnuFileItem_5"
		Me._mnuFileItem_5.Text = "終了(&X)"
		Me.mnuFileItem.SetIndex(Me._mnuFileItem_5, CType(5, Short))
		'
		'mnuOldLescomItem
		'
		Me.mnuOldLescomItem.Name = "mnuOldLescomItem"
		Me.mnuOldLescomItem.Text = "旧LESCOMファイルを開く..."
		'
		'_mnuFileArray_0
		'
		Me._mnuFileArray_0.Name = "_mnuFileArray_0"
		Me._mnuFileArray_0.Text = "-"
		Me._mnuFileArray_0.Visible = False
		Me.mnuFileArray.SetIndex(Me._mnuFileArray_0, CType(0, Short))
		'
		'mnuEdit
		'
		Me.mnuEdit.Name = "mnuEdit"
		Me.mnuEdit.Text = "編集(&E)"
		Me.mnuEdit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me._mnuEditItem_0, Me._mnuEditItem_1, Me._mnuEditItem_2})
		'
		'_mnuEditItem_0
		'
		Me._mnuEditItem_0.Name = "_mnuEditItem_0"
		Me._mnuEditItem_0.Text = "切り取り(&T)"
		Me.mnuEditItem.SetIndex(Me._mnuEditItem_0, CType(0, Short))
		'
		'_mnuEditItem_1
		'
		Me._mnuEditItem_1.Name = "_mnuEditItem_1"
		Me._mnuEditItem_1.Text = "コピー(&C)"
		Me.mnuEditItem.SetIndex(Me._mnuEditItem_1, CType(1, Short))
		'
		'_mnuEditItem_2
		'
		Me._mnuEditItem_2.Name = "_mnuEditItem_2"
		Me._mnuEditItem_2.Text = "貼り付け(&P)"
		Me.mnuEditItem.SetIndex(Me._mnuEditItem_2, CType(2, Short))
		'
		'mnuData
		'
		Me.mnuData.Name = "mnuData"
		Me.mnuData.Text = "データ(&D)"
		Me.mnuData.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me._mnuDataItem_0})
		'
		'_mnuDataItem_0
		'
		Me._mnuDataItem_0.Name = "_mnuDataItem_0"
		Me._mnuDataItem_0.Text = "データ"
		Me.mnuDataItem.SetIndex(Me._mnuDataItem_0, CType(0, Short))
		'
		'mnuBuzai
		'
		Me.mnuBuzai.Name = "mnuBuzai"
		Me.mnuBuzai.Text = "部材"
		Me.mnuBuzai.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuBuzaiItem, Me.mnuBuzai2Item, Me.mnuBuzai3Item, Me.mnuBuzai4Item})
		'
		'mnuBuzaiItem
		'
		Me.mnuBuzaiItem.Name = "mnuBuzaiItem"
		Me.mnuBuzaiItem.Text = "最初のデータ"
		'
		'mnuBuzai2Item
		'
		Me.mnuBuzai2Item.Name = "mnuBuzai2Item"
		Me.mnuBuzai2Item.Text = "最後のデータ"
		'
		'mnuBuzai3Item
		'
		Me.mnuBuzai3Item.Name = "mnuBuzai3Item"
		Me.mnuBuzai3Item.Text = "名前で選択..."
		'
		'mnuBuzai4Item
		'
		Me.mnuBuzai4Item.Name = "mnuBuzai4Item"
		Me.mnuBuzai4Item.Text = "新規作成"
		'
		'mnuKage
		'
		Me.mnuKage.Name = "mnuKage"
		Me.mnuKage.Text = "影"
		Me.mnuKage.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuKageItem, Me.mnuKage2Item, Me.mnuKage3Item, Me.mnuKage4Item})
		'
		'mnuKageItem
		'
		Me.mnuKageItem.Name = "mnuKageItem"
		Me.mnuKageItem.Text = "最初のデータ"
		'
		'mnuKage2Item
		'
		Me.mnuKage2Item.Name = "mnuKage2Item"
		Me.mnuKage2Item.Text = "最後のデータ"
		'
		'mnuKage3Item
		'
		Me.mnuKage3Item.Name = "mnuKage3Item"
		Me.mnuKage3Item.Text = "名前で選択..."
		'
		'mnuKage4Item
		'
		Me.mnuKage4Item.Name = "mnuKage4Item"
		Me.mnuKage4Item.Text = "新規作成"
		'
		'mnuSpace
		'
		Me.mnuSpace.Name = "mnuSpace"
		Me.mnuSpace.Text = "スペース"
		Me.mnuSpace.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSpaceItem, Me.mnuSpace2Item, Me.mnuSpace3Item, Me.mnuSpace4Item})
		'
		'mnuSpaceItem
		'
		Me.mnuSpaceItem.Name = "mnuSpaceItem"
		Me.mnuSpaceItem.Text = "最初のデータ"
		'
		'mnuSpace2Item
		'
		Me.mnuSpace2Item.Name = "mnuSpace2Item"
		Me.mnuSpace2Item.Text = "最後のデータ"
		'
		'mnuSpace3Item
		'
		Me.mnuSpace3Item.Name = "mnuSpace3Item"
		Me.mnuSpace3Item.Text = "名前で選択..."
		'
		'mnuSpace4Item
		'
		Me.mnuSpace4Item.Name = "mnuSpace4Item"
		Me.mnuSpace4Item.Text = "新規作成"
		AddHandler Me.mnuFile.Click, AddressOf Me.mnuFile_Click
		AddHandler Me.mnuEdit.Click, AddressOf Me.mnuEdit_Click
		AddHandler Me.mnuData.Click, AddressOf Me.mnuData_Click
		AddHandler Me.mnuBuzaiItem.Click, AddressOf Me.mnuBuzaiItem_Click
		AddHandler Me.mnuBuzai2Item.Click, AddressOf Me.mnuBuzai2Item_Click
		AddHandler Me.mnuBuzai3Item.Click, AddressOf Me.mnuBuzai3Item_Click
		AddHandler Me.mnuBuzai4Item.Click, AddressOf Me.mnuBuzai4Item_Click
		AddHandler Me.mnuKageItem.Click, AddressOf Me.mnuKageItem_Click
		AddHandler Me.mnuKage2Item.Click, AddressOf Me.mnuKage2Item_Click
		AddHandler Me.mnuKage3Item.Click, AddressOf Me.mnuKage3Item_Click
		AddHandler Me.mnuKage4Item.Click, AddressOf Me.mnuKage4Item_Click
		AddHandler Me.mnuSpaceItem.Click, AddressOf Me.mnuSpaceItem_Click
		AddHandler Me.mnuSpace2Item.Click, AddressOf Me.mnuSpace2Item_Click
		AddHandler Me.mnuSpace3Item.Click, AddressOf Me.mnuSpace3Item_Click
		AddHandler Me.mnuSpace4Item.Click, AddressOf Me.mnuSpace4Item_Click
		AddHandler Me.mnuOldLescomItem.Click, AddressOf Me.mnuOldLescomItem_Click
		'
		'MDIForm1
		'
		Me.BackColor = System.Drawing.SystemColors.AppWorkspace
		Me.ClientSize = New System.Drawing.Size(1154, 761)
		Me.Controls.Add(Me.MainMenu1)
		Me.MainMenuStrip = Me.MainMenu1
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
    ' cboON4 is cleared together with cboON1, while cboON2, cboON3, cboON5, cboON6 and every
    ' cboOFF box keep their selection; ClearFirstData resets all of them.
    frmSpace.cboON4(0).SelectedIndex = -1
    frmSpace.cboON4(1).SelectedIndex = -1

  End Sub

  ''' <summary>
  ''' Resets the three groups (indexes 0 to 2) of frmSpace fields to their starting values and
  ''' clears both check boxes.
  ''' </summary>
  Sub ClearFirstData()

    ' The fields that are not indexed by group are blanked before the per-group arrays are reset.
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
    ' All three humidity fields of a group start at 50, so the maximum and minimum start equal to
    ' the main value.
    frmSpace.txtSitudo(0).Text = 50
    frmSpace.txtMaxSitudo(0).ForeColor = System.Drawing.Color.Red
    frmSpace.txtMaxSitudo(0).Text = 50
    frmSpace.txtMinSitudo(0).ForeColor = System.Drawing.Color.Red
    frmSpace.txtMinSitudo(0).Text = 50
    frmSpace.txtYonetu(0).ForeColor = System.Drawing.Color.Red
    frmSpace.txtYonetu(0).Text = 1
    ' All twelve ON/OFF combo boxes of the group are deselected here, unlike Clear, which touches
    ' only cboON1 and cboON4.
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
    ' The same twelve combo boxes are reset for group 1; no combo box with index 2 is reset
    ' anywhere in this method.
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
    ' Both check boxes are cleared only after all three groups have been reset.
    frmSpace.Check1.CheckState = System.Windows.Forms.CheckState.Unchecked
    frmSpace.Check2.CheckState = System.Windows.Forms.CheckState.Unchecked


  End Sub

  ''' <summary>
  ''' Shows every control of all eight layer rows, whatever value txtSosu holds.
  ''' </summary>
  Sub Complete()
    ' An Object loop variable is late-bound, so each control array lookup is resolved at run time.
    Dim Index As Object
    ' The fixed bound 7 means every one of these Form4 control arrays must have indexes 0 to 7, or
    ' the lookup fails at run time.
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

    ' PSD takes the row number first and the record second; rows 1 and 2 fill txtSosu and
    ' txtHekitai before the layer rows begin at row 3.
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


    ' These rows are read for every TargetRec even when the record has fewer layers, since nothing
    ' here checks txtSosu first, so PSD must reach row 34.
    Form4.txtSouname(7).Text = PSD(31, TargetRec)
    Form4.txtAtusa(7).Text = PSD(32, TargetRec)
    Form4.txtNetuyoryo(7).Text = PSD(33, TargetRec)
    Form4.txtNetudendo(7).Text = PSD(34, TargetRec)


    ' These values are indexed by Record, not TargetRec. SelectedIndex throws if
    ' HTypeIndex(Record) is below -1 or not less than the number of cboType items.
    Form4.cboType.SelectedIndex = HTypeIndex(Record)
    ' If Record and TargetRec differ, the layer rows and these fields come from two different
    ' records.
    Form4.txtNetudentatu.Text = Netudentatu(Record)
    ' Names1 to Names8 map one to one onto txtSoNameEisu(0) to txtSoNameEisu(7), with one separate
    ' array for each layer.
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
