' Holds shared layer state for frmKaikoubu: per-layer index arrays, coefficient arrays and their
' CHG counterparts, each covering indices 0 to 15. It also holds SetKaikoSou, which fills the text
' boxes of one layer. The caller chooses the layer by setting KaikoIndex before the call.
Option Strict Off
Option Explicit On
Module kaikoubu
	
	Public KaikoSO1, KaikoSO2, KaikoSO3, KaikoSO4, KaikoSO5 As Boolean
	Public KaikoIndex As Short
	''' <summary>
	''' Every array declared with (15) holds 16 entries, indices 0 to 15.
	''' </summary>
	Public KDOTIndex1(15), KDOTIndex2(15), KDOTIndex3(15) As Object
	Public KDOTIndex4(15), KDOTIndex5(15), KDOTIndex6(15) As Object
	Public KSatDOTIndex1(15), KSatDOTIndex2(15), KSatDOTIndex3(15) As Object
	Public KSatDOTIndex4(15), KSatDOTIndex5(15), KSatDOTIndex6(15) As Object
	Public KSunDOTIndex1(15), KSunDOTIndex2(15), KSunDOTIndex3(15) As Object
	Public KSunDOTIndex4(15), KSunDOTIndex5(15), KSunDOTIndex6(15) As Object
	Public KDCTIndex1(15), KDCTIndex2(15), KDCTIndex3(15) As Object
	Public KDCTIndex4(15), KDCTIndex5(15), KDCTIndex6(15) As Object
	Public KSatCTIndex1(15), KSatCTIndex2(15), KSatCTIndex3(15) As Object
	Public KSatCTIndex4(15), KSatCTIndex5(15), KSatCTIndex6(15) As Object
	Public KSunCTIndex1(15), KSunCTIndex2(15), KSunCTIndex3(15) As Object
	Public KSunCTIndex4(15), KSunCTIndex5(15), KSunCTIndex6(15) As Object
	Public KEOTIndex1(15), KEOTIndex2(15), KEOTIndex3(15) As Object
	Public KEOTIndex4(15), KEOTIndex5(15), KEOTIndex6(15) As Object
	Public KSatEOTIndex1(15), KSatEOTIndex2(15), KSatEOTIndex3(15) As Object
	Public KSatEOTIndex4(15), KSatEOTIndex5(15), KSatEOTIndex6(15) As Object
	Public KSunEOTIndex1(15), KSunEOTIndex2(15), KSunEOTIndex3(15) As Object
	Public KSunEOTIndex4(15), KSunEOTIndex5(15), KSunEOTIndex6(15) As Object
	Public KECTIndex1(15), KECTIndex2(15), KECTIndex3(15) As Object
	Public KECTIndex4(15), KECTIndex5(15), KECTIndex6(15) As Object
	Public KSatECTIndex1(15), KSatECTIndex2(15), KSatECTIndex3(15) As Object
	Public KSatECTIndex4(15), KSatECTIndex5(15), KSatECTIndex6(15) As Object
	Public KSunECTIndex1(15), KSunECTIndex2(15), KSunECTIndex3(15) As Object
	Public KSunECTIndex4(15), KSunECTIndex5(15), KSunECTIndex6(15) As Object
	
	Public Kaiko1(15), Kaiko2(15), Kaiko3(15), Kaiko4(15) As Object
	Public Kaiko5(15), Kaiko6(15) As Object
	Public Kaiko1CHG(15), Kaiko2CHG(15), Kaiko3CHG(15), Kaiko4CHG(15) As Object
	Public Kaiko5CHG(15), Kaiko6CHG(15) As Object
	
	Public Kaikokage1(15), Kaikokage2(15), Kaikokage3(15), Kaikokage4(15) As Object
	Public Kaikokage5(15), Kaikokage6(15) As Object
	Public Kaikokage1CHG(15), Kaikokage2CHG(15), Kaikokage3CHG(15), Kaikokage4CHG(15) As Object
	Public Kaikokage5CHG(15), Kaikokage6CHG(15) As Object

	''' <summary>
	''' Writes a layer picked in frmGlassList or frmBlindList into layer KaikoIndex of frmKaikoubu, as
	''' frmZairyo writes a material into Form4: v holds name, R value, transmittance, reflectance and
	''' second reflectance at normal incidence; t, r and ra the six incidence-angle coefficients of
	''' transmittance, reflectance and second reflectance. A Nothing value leaves its box as it is.
	''' </summary>
	Sub SetKaikoSou(ByVal v() As Object, ByVal t() As Object, ByVal r() As Object, ByVal ra() As Object)
		' KaikoIndex is copied once, so every box below belongs to the same layer.
		Dim L As Short = KaikoIndex
		Dim n As Short
		' The values join in the order v, t, r, ra, which must match the order of boxes. With 5
		' values in v and 6 each in t, r and ra, index 5 goes to txtToukakeisu1, index 11 to
		' txtHansyakeisu1 and index 22 to txtHansyakeisu6A.
		Dim vals As New List(Of Object)(v)
		vals.AddRange(t)
		vals.AddRange(r)
		' Without ra, only 17 values are written, and the six second-reflectance boxes keep their
		' current text.
		If Not ra Is Nothing Then vals.AddRange(ra)
		With frmKaikoubu
			Dim boxes() As TextBox = {.txtSouname(L), .txtNetuteikouti(L), .txt90TokaRitu(L), .txt90HansyaRitu(L), .txt90HansyaRituA(L), _
				.txtToukakeisu1(L), .txtToukakeisu2(L), .txtToukakeisu3(L), .txtToukakeisu4(L), .txtToukakeisu5(L), .txtToukakeisu6(L), _
				.txtHansyakeisu1(L), .txtHansyakeisu2(L), .txtHansyakeisu3(L), .txtHansyakeisu4(L), .txtHansyakeisu5(L), .txtHansyakeisu6(L), _
				.txtHansyakeisu1A(L), .txtHansyakeisu2A(L), .txtHansyakeisu3A(L), .txtHansyakeisu4A(L), .txtHansyakeisu5A(L), .txtHansyakeisu6A(L)}
			' The loop counts values, not boxes, so the combined input must not exceed the 23
			' boxes or boxes(n) throws.
			For n = 0 To vals.Count - 1
				' CStr formats numbers using the current culture, so 0.85 may appear with a comma
				' as its decimal separator.
				If Not IsNothing(vals(n)) Then boxes(n).Text = CStr(vals(n))
			Next n
		End With
	End Sub
End Module
