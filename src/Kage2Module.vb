Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Module Kage2Module
	''' <summary>
	''' Copies record Target of Kage into frmKage1; column 12 is never read, and an empty column 13
	''' gives K(R) a default of 1.
	''' </summary>
	Sub KageGetData()
		frmKage1.txtKageName.Text = CStr(Kage(1, Target))
		frmKage1.txtKageNumber.Text = CStr(Kage(2, Target))
		frmKage1.txtL1.Text = CStr(Kage(3, Target))
		frmKage1.txtL2.Text = CStr(Kage(4, Target))
		frmKage1.txtL3.Text = CStr(Kage(5, Target))
		frmKage1.txtL4.Text = CStr(Kage(6, Target))
		frmKage1.txtL5.Text = CStr(Kage(7, Target))
		frmKage1.txtL6.Text = CStr(Kage(8, Target))
		frmKage1.txtL7.Text = CStr(Kage(9, Target))
		frmKage1.txtL8.Text = CStr(Kage(10, Target))
		frmKage1.txtL9.Text = CStr(Kage(11, Target))
		frmKage1.txtHougaku.Text = CStr(HG(R))
		If CStr(Kage(13, Target)) = "" Then
			K(R) = 1
		Else 
			K(R) = Kage(13, Target)
		End If
	End Sub

	''' <summary>
	''' Writes the form back into record Target, the reverse of KageGetData, again skipping column
	''' 12.
	''' </summary>
	Sub KageSetData()
		Kage(1, Target) = frmKage1.txtKageName.Text
		' Column 2 is always overwritten with Target, whatever the form shows.
		Kage(2, Target) = Target
		Kage(3, Target) = frmKage1.txtL1.Text
		Kage(4, Target) = frmKage1.txtL2.Text
		Kage(5, Target) = frmKage1.txtL3.Text
		Kage(6, Target) = frmKage1.txtL4.Text
		Kage(7, Target) = frmKage1.txtL5.Text
		Kage(8, Target) = frmKage1.txtL6.Text
		Kage(9, Target) = frmKage1.txtL7.Text
		Kage(10, Target) = frmKage1.txtL8.Text
		Kage(11, Target) = frmKage1.txtL9.Text
		HG(R) = frmKage1.txtHougaku.Text
		' An empty K(R) is saved as 1, matching the load default.
		If CStr(K(R)) = "" Then
			Kage(13, Target) = 1
		Else 
			Kage(13, Target) = K(R)
		End If
	End Sub
End Module
