' Declares shared state only: eight Boolean flags, several Short and String scalars, and parallel
' arrays indexed 0 to 100 (101 entries). The same index across SassiName and each Single array
' belongs to one entry. No procedures are present, so nothing here fills or reads these values.
Option Strict Off
Option Explicit On
Module SasssiList
	Public Mado1 As Boolean
	Public Mado2 As Boolean
	Public Mado3 As Boolean
	Public Mado4 As Boolean
	Public Mado5 As Boolean
	Public Mado6 As Boolean
	Public Mado7 As Boolean
	Public Mado8 As Boolean
	Public MadoSyurui As String
	Public MadoType As Short
	Public SassiIndex As Short
	''' <summary>
	''' Every array from here to SassiSozaiYoso6 has bounds 0 to 100. When adding or moving an
	''' entry, write the same index in each array so the parallel arrays stay aligned.
	''' </summary>
	Public SassiName(100) As String
	Public SassiMitukeA(100) As Single
	Public SassiMitukeB(100) As Single
	Public SassiMitukeC(100) As Single
	Public SassiMitukeD(100) As Single
	Public SassiMitukeE(100) As Single
	Public SassiMitukeF(100) As Single
	Public SassiMitukeG(100) As Single
	Public SassiRosyutuA(100) As Single
	Public SassiRosyutuB(100) As Single
	Public SassiRosyutuC(100) As Single
	Public SassiRosyutuD(100) As Single
	Public SassiRosyutuE(100) As Single
	Public SassiRosyutuF(100) As Single
	Public SassiRosyutuG(100) As Single
	Public SassiUA(100) As Single
	Public SassiUB(100) As Single
	Public SassiUC(100) As Single
	Public SassiUD(100) As Single
	Public SassiUE(100) As Single
	Public SassiUF(100) As Single
	Public SassiUG(100) As Single
	Public SassiNisyaKyusyu(100) As Single
	Public SassiSozaiYoso1(100) As Single
	Public SassiSozaiYoso2(100) As Single
	Public SassiSozaiYoso3(100) As Single
	Public SassiSozaiYoso4(100) As Single
	Public SassiSozaiYoso5(100) As Single
	Public SassiSozaiYoso6(100) As Single
	Public MadoSyuruiRec As Short
	''' <summary>
	''' Single scalars that default to 0 and are not tied to any index of the arrays above.
	''' </summary>
	Public KaniGlassmenseki As Single
	Public KaniSassikanryu As Single
	Public KaniW As Single
	Public KaniH As Single
	Public KaniSassiMenseki As Single
End Module
