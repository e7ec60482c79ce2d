<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmHekitaiType
	Inherits System.Windows.Forms.Form

	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		InitializeComponent()
	End Sub

	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub

	Private components As System.ComponentModel.IContainer
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Command1 As System.Windows.Forms.Button

	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.Command1 = New System.Windows.Forms.Button()
		Me.SuspendLayout()
		'
		'Label1
		'
		Me.Label1.Location = New System.Drawing.Point(16, 16)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(470, 190)
		Me.Label1.Text = "熱伝達のタイプを選ぶと、室外側・室内側の熱伝達抵抗値(㎡・K/W)に次の値が入ります。" & vbCrLf & vbCrLf & _
		  "A：外気に接する壁体　　　　　室外側 0.043　室内側 0.111" & vbCrLf & _
		  "B：室内どうしを仕切る壁体　　室外側 0.111　室内側 0.111" & vbCrLf & _
		  "C：室外側 0.043　室内側 0.111" & vbCrLf & _
		  "D：室外側 0.111　室内側 0.111" & vbCrLf & _
		  "E：室外側 0.111　室内側 0.111" & vbCrLf & _
		  "F：室外側 0.111　室内側 0.111　（その他の層の名称・厚さ・熱容量・熱伝導率を入力します）" & vbCrLf & vbCrLf & _
		  "値は選んだ後に書き換えることができます。"
		'
		'Command1
		'
		Me.Command1.Location = New System.Drawing.Point(200, 214)
		Me.Command1.Name = "Command1"
		Me.Command1.Size = New System.Drawing.Size(100, 28)
		Me.Command1.TabIndex = 0
		Me.Command1.Text = "閉じる"
		'
		'frmHekitaiType
		'
		Me.AcceptButton = Me.Command1
		Me.ClientSize = New System.Drawing.Size(500, 254)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.Command1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmHekitaiType"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "熱伝達のタイプの説明"
		Me.ResumeLayout(False)
	End Sub
End Class
