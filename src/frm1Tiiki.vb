''' <summary>
''' Fills in a place for Form1. Each Command handler closes this form, shows Form1 and writes a
''' fixed place name, latitude and longitude into its txtTimei, txtIdo and txtKeido boxes. Checking
''' or unchecking RadioButton1 instead relabels frmGlassList's reflectance captions and reloads its
''' list from a data file.
''' </summary>
Friend Class frm1Tiiki
	Inherits System.Windows.Forms.Form
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		Close()
		Form1.Show()
		Form1.txtTimei.Text = "Sapporo"
		' CStr formats the Double with the current culture, so on a machine whose decimal
		' separator is a comma the box shows 43,05 rather than 43.05.
		Form1.txtIdo.Text = CStr(43.05)
		Form1.txtKeido.Text = CStr(141.333)
		Form1.Show()

	End Sub
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		Close()
		Form1.Show()
		Form1.txtTimei.Text = "Asahikawa"
		Form1.txtIdo.Text = CStr(43.767)
		Form1.txtKeido.Text = CStr(142.367)
		Form1.Show()


	End Sub
	
	Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		Close()
		Form1.Show()
		Form1.txtTimei.Text = "Nemuro"
		Form1.txtIdo.Text = CStr(43.333)
		Form1.txtKeido.Text = CStr(145.583)
		Form1.Show()

	End Sub
	
	Private Sub Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		Close()
		Form1.Show()
		Form1.txtTimei.Text = "Muroran"
		Form1.txtIdo.Text = CStr(42.333)
		Form1.txtKeido.Text = CStr(140.967)
		Form1.Show()

	End Sub
	
	Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Dim a As Integer
        frmGlassList.List1.Items.Clear()
        frmGlassList.Label3.Text = "日射反射率(ガラス面）（－）"
        frmGlassList.Label20.Text = "日射反射率(膜面）（－）"
        frmGlassList.Label19.Text = "日射反射率(ガラス面）（－）"
        frmGlassList.Label27.Text = "日射反射率(膜面）（－）"
        ChDrive((My.Application.Info.DirectoryPath))
        ChDir((My.Application.Info.DirectoryPath))
        ' Records are stored from index 1, so slot 0 of each glassList array is not written, and
        ' after the loop a is one past the last record read.
        a = 1
        FileOpen(1, My.Application.Info.DirectoryPath & "\DATA\glassListLowE-G", OpenMode.Input)
        Do While Not EOF(1)
            ' Each record is five delimited fields, read in order into the same index a of five
            ' arrays; only the first field is added to List1.
            Input(1, glassList.GlassYoso1T(a))
            Input(1, glassList.GlassYoso2T(a))
            Input(1, glassList.GlassYoso15T(a))
            Input(1, glassList.GlassYoso16T(a))
            Input(1, glassList.GlassYoso17T(a))
            frmGlassList.List1.Items.Add(glassList.GlassYoso1T(a))
            a = a + 1
        Loop
        FileClose(1)
	End Sub
End Class
