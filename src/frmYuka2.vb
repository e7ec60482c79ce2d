' Copies one record's data from twelve rows of form controls into the shared DataTable, then
' derives per-row values from the stored combo selections. Each row contributes five values: txt1,
' txt2, the SelectedIndex of cboHekitai, txt4 and txt5. These go to five consecutive DataTable
' slots for record TargetRec1, and Text1 adds one more slot. The Yuka2Heki1 to Yuka2Heki12 arrays
' are then filled at position Rec from the combo slots, so the copy must run before the derivation
' reads those slots back.
Partial Friend Class frmYuka2
	Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナーで生成されたコード "
#End Region 
	
	''' <summary>
	''' Rows 0 to 7 land in slots 524 + 5 × row, so row 3 fills 539 to 543. Rows 8 to 11 use 1242 +
	''' 5 × (row − 8), so row 10 fills 1252 to 1256.
	''' </summary>
	Sub SetYuka2Data()
		
		DataTable(524, TargetRec1) = txt1.Item(0).Text
		DataTable(525, TargetRec1) = txt2.Item(0).Text
		' SelectedIndex is stored as a number, with -1 meaning no item is chosen; the checks
		' further down depend on that value.
		DataTable(526, TargetRec1) = cboHekitai.Item(0).SelectedIndex
		DataTable(527, TargetRec1) = txt4.Item(0).Text
		DataTable(528, TargetRec1) = txt5.Item(0).Text
		
		DataTable(529, TargetRec1) = txt1.Item(1).Text
		DataTable(530, TargetRec1) = txt2.Item(1).Text
		DataTable(531, TargetRec1) = cboHekitai.Item(1).SelectedIndex
		DataTable(532, TargetRec1) = txt4.Item(1).Text
		DataTable(533, TargetRec1) = txt5.Item(1).Text
		
		DataTable(534, TargetRec1) = txt1.Item(2).Text
		DataTable(535, TargetRec1) = txt2.Item(2).Text
		DataTable(536, TargetRec1) = cboHekitai.Item(2).SelectedIndex
		DataTable(537, TargetRec1) = txt4.Item(2).Text
		DataTable(538, TargetRec1) = txt5.Item(2).Text
		
		DataTable(539, TargetRec1) = txt1.Item(3).Text
		DataTable(540, TargetRec1) = txt2.Item(3).Text
		DataTable(541, TargetRec1) = cboHekitai.Item(3).SelectedIndex
		DataTable(542, TargetRec1) = txt4.Item(3).Text
		DataTable(543, TargetRec1) = txt5.Item(3).Text
		
		DataTable(544, TargetRec1) = txt1.Item(4).Text
		DataTable(545, TargetRec1) = txt2.Item(4).Text
		DataTable(546, TargetRec1) = cboHekitai.Item(4).SelectedIndex
		DataTable(547, TargetRec1) = txt4.Item(4).Text
		DataTable(548, TargetRec1) = txt5.Item(4).Text
		
		DataTable(549, TargetRec1) = txt1.Item(5).Text
		DataTable(550, TargetRec1) = txt2.Item(5).Text
		DataTable(551, TargetRec1) = cboHekitai.Item(5).SelectedIndex
		DataTable(552, TargetRec1) = txt4.Item(5).Text
		DataTable(553, TargetRec1) = txt5.Item(5).Text
		
		DataTable(554, TargetRec1) = txt1.Item(6).Text
		DataTable(555, TargetRec1) = txt2.Item(6).Text
		DataTable(556, TargetRec1) = cboHekitai.Item(6).SelectedIndex
		DataTable(557, TargetRec1) = txt4.Item(6).Text
		DataTable(558, TargetRec1) = txt5.Item(6).Text
		
		DataTable(559, TargetRec1) = txt1.Item(7).Text
		DataTable(560, TargetRec1) = txt2.Item(7).Text
		DataTable(561, TargetRec1) = cboHekitai.Item(7).SelectedIndex
		DataTable(562, TargetRec1) = txt4.Item(7).Text
		DataTable(563, TargetRec1) = txt5.Item(7).Text
		
		' The second block does not continue from 563; slots from 564 up to 1241 are not written
		' here.
		DataTable(1242, TargetRec1) = txt1.Item(8).Text
		DataTable(1243, TargetRec1) = txt2.Item(8).Text
		DataTable(1244, TargetRec1) = cboHekitai.Item(8).SelectedIndex
		DataTable(1245, TargetRec1) = txt4.Item(8).Text
		DataTable(1246, TargetRec1) = txt5.Item(8).Text
		
		DataTable(1247, TargetRec1) = txt1.Item(9).Text
		DataTable(1248, TargetRec1) = txt2.Item(9).Text
		DataTable(1249, TargetRec1) = cboHekitai.Item(9).SelectedIndex
		DataTable(1250, TargetRec1) = txt4.Item(9).Text
		DataTable(1251, TargetRec1) = txt5.Item(9).Text
		
		DataTable(1252, TargetRec1) = txt1.Item(10).Text
		DataTable(1253, TargetRec1) = txt2.Item(10).Text
		DataTable(1254, TargetRec1) = cboHekitai.Item(10).SelectedIndex
		DataTable(1255, TargetRec1) = txt4.Item(10).Text
		DataTable(1256, TargetRec1) = txt5.Item(10).Text
		
		DataTable(1257, TargetRec1) = txt1.Item(11).Text
		DataTable(1258, TargetRec1) = txt2.Item(11).Text
		DataTable(1259, TargetRec1) = cboHekitai.Item(11).SelectedIndex
		DataTable(1260, TargetRec1) = txt4.Item(11).Text
		DataTable(1261, TargetRec1) = txt5.Item(11).Text
		
		
		' Text1 goes to the single slot 1093, which lies outside both row blocks.
		DataTable(1093, TargetRec1) = Text1.Text
		
		
		' Reads the combo slot back from DataTable rather than from the control. A value of -1
		' gives an empty string; otherwise the zero-based index becomes one-based, so index 2
		' stores 3. The arrays are indexed by Rec while DataTable uses TargetRec1.
		If DataTable(526, TargetRec1) = -1 Then
			Yuka2Heki1(Rec) = ""
		Else
			Yuka2Heki1(Rec) = DataTable(526, TargetRec1) + 1
		End If
		If DataTable(531, TargetRec1) = -1 Then
			Yuka2Heki2(Rec) = ""
		Else
			Yuka2Heki2(Rec) = DataTable(531, TargetRec1) + 1
		End If
		If DataTable(536, TargetRec1) = -1 Then
			Yuka2Heki3(Rec) = ""
		Else
			Yuka2Heki3(Rec) = DataTable(536, TargetRec1) + 1
		End If
		If DataTable(541, TargetRec1) = -1 Then
			Yuka2Heki4(Rec) = ""
		Else
			Yuka2Heki4(Rec) = DataTable(541, TargetRec1) + 1
		End If
		If DataTable(546, TargetRec1) = -1 Then
			Yuka2Heki5(Rec) = ""
		Else
			Yuka2Heki5(Rec) = DataTable(546, TargetRec1) + 1
		End If
		If DataTable(551, TargetRec1) = -1 Then
			Yuka2Heki6(Rec) = ""
		Else
			Yuka2Heki6(Rec) = DataTable(551, TargetRec1) + 1
		End If
		If DataTable(556, TargetRec1) = -1 Then
			Yuka2Heki7(Rec) = ""
		Else
			Yuka2Heki7(Rec) = DataTable(556, TargetRec1) + 1
		End If
		If DataTable(561, TargetRec1) = -1 Then
			Yuka2Heki8(Rec) = ""
		Else
			Yuka2Heki8(Rec) = DataTable(561, TargetRec1) + 1
		End If
		' Rows 8 to 11 feed Yuka2Heki9 to Yuka2Heki12 from combo slots 1244, 1249, 1254 and 1259,
		' following the five-slot stride of the second block.
		If DataTable(1244, TargetRec1) = -1 Then
			Yuka2Heki9(Rec) = ""
		Else
			Yuka2Heki9(Rec) = DataTable(1244, TargetRec1) + 1
		End If
		If DataTable(1249, TargetRec1) = -1 Then
			Yuka2Heki10(Rec) = ""
		Else
			Yuka2Heki10(Rec) = DataTable(1249, TargetRec1) + 1
		End If
		If DataTable(1254, TargetRec1) = -1 Then
			Yuka2Heki11(Rec) = ""
		Else
			Yuka2Heki11(Rec) = DataTable(1254, TargetRec1) + 1
		End If
		If DataTable(1259, TargetRec1) = -1 Then
			Yuka2Heki12(Rec) = ""
		Else
			Yuka2Heki12(Rec) = DataTable(1259, TargetRec1) + 1
		End If
		
	End Sub
	
	
End Class
