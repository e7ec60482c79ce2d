' Marks one location radio button on the form from the name held in Timei, which this code reads
' but never sets. TiikiData walks an ElseIf chain of string literals and checks the button whose
' literal equals Timei. Callers must set Timei before calling it, and the controls must already
' exist, because it writes their Checked property. Checking a radio button clears the other radio
' buttons in its container, so a single location ends up marked.
Option Strict Off
Option Explicit On
Partial Friend Class frmTosoTiiki
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Declared WithEvents so that handlers in the partial class can bind to these buttons with
	''' Handles clauses; within this file, TiikiData is the only code that sets their Checked state.
	''' </summary>
	Public WithEvents OptOsaka As System.Windows.Forms.RadioButton
	Public WithEvents OptHiroshima As System.Windows.Forms.RadioButton
	Public WithEvents OptYonago As System.Windows.Forms.RadioButton
	Public WithEvents OptTokyo As System.Windows.Forms.RadioButton
	Public WithEvents OptShizuoka As System.Windows.Forms.RadioButton
	Public WithEvents OptNagoya As System.Windows.Forms.RadioButton
	Public WithEvents OptMatumoto As System.Windows.Forms.RadioButton
	Public WithEvents OptMaebashi As System.Windows.Forms.RadioButton
	Public WithEvents OptUtunomiya As System.Windows.Forms.RadioButton
	Public WithEvents OptToyama As System.Windows.Forms.RadioButton
	Public WithEvents OptNiigata As System.Windows.Forms.RadioButton
	Public WithEvents OptFukushima As System.Windows.Forms.RadioButton
	Public WithEvents OptYamagata As System.Windows.Forms.RadioButton
	Public WithEvents OptSendai As System.Windows.Forms.RadioButton
	Public WithEvents OptMorioka As System.Windows.Forms.RadioButton
	Public WithEvents OptAkita As System.Windows.Forms.RadioButton
	Public WithEvents OptHachinohe As System.Windows.Forms.RadioButton
	Public WithEvents OptAomori As System.Windows.Forms.RadioButton
	Public WithEvents OptMuroran As System.Windows.Forms.RadioButton
	Public WithEvents optNemuro As System.Windows.Forms.RadioButton
	Public WithEvents OptSapporo As System.Windows.Forms.RadioButton
	Public WithEvents OptAsahikawa As System.Windows.Forms.RadioButton
	
	''' <summary>
	''' If Timei matches none of the literals, every button is left unchanged and any earlier
	''' selection stays marked. Examples are an empty or misspelled name. The chain stops at the
	''' first match, so a duplicate literal placed later would never be reached.
	''' </summary>
	Public Sub TiikiData()
		
		
		' Each literal must match Timei as it is written here. The set mixes lowercase keys such
		' as "nemuro" with capitalized ones such as "Wakkanai", so a caller's spelling of each
		' name has to follow the literal used in its branch.
		If Timei = "nemuro" Then
			optNemuro.Checked = True
		ElseIf Timei = "asahikawa" Then 
			OptAsahikawa.Checked = True
		ElseIf Timei = "sapporo" Then 
			OptSapporo.Checked = True
		ElseIf Timei = "muroran" Then 
			OptMuroran.Checked = True
		ElseIf Timei = "aomori" Then 
			OptAomori.Checked = True
		ElseIf Timei = "hachinohe" Then 
			OptHachinohe.Checked = True
		ElseIf Timei = "morioka" Then 
			OptMorioka.Checked = True
		ElseIf Timei = "akita" Then 
			OptAkita.Checked = True
		ElseIf Timei = "yamagata" Then 
			OptYamagata.Checked = True
		ElseIf Timei = "sendai" Then 
			OptSendai.Checked = True
		ElseIf Timei = "fukushima" Then 
			OptFukushima.Checked = True
		ElseIf Timei = "niigata" Then 
			OptNiigata.Checked = True
		ElseIf Timei = "utunomiya" Then 
			OptUtunomiya.Checked = True
		ElseIf Timei = "maebashi" Then 
			OptMaebashi.Checked = True
		ElseIf Timei = "toyama" Then 
			OptToyama.Checked = True
		ElseIf Timei = "Tokyo" Then 
			OptTokyo.Checked = True
		ElseIf Timei = "matumoto" Then 
			OptMatumoto.Checked = True
		ElseIf Timei = "shizuoka" Then 
			OptShizuoka.Checked = True
		ElseIf Timei = "nagoya" Then 
			OptNagoya.Checked = True
		ElseIf Timei = "osaka" Then 
			OptOsaka.Checked = True
		ElseIf Timei = "yonago" Then 
			OptYonago.Checked = True
		ElseIf Timei = "hiroshima" Then 
			OptHiroshima.Checked = True
		ElseIf Timei = "takamatu" Then 
			OptTakamatu.Checked = True
		ElseIf Timei = "kochi" Then 
			OptKochi.Checked = True
		ElseIf Timei = "fukuoka" Then 
			OptFukuoka.Checked = True
		ElseIf Timei = "kumamoto" Then 
			OptKumamoto.Checked = True
		ElseIf Timei = "kagoshima" Then 
			OptKagoshima.Checked = True
		ElseIf Timei = "naha" Then 
			OptNaha.Checked = True
			
		ElseIf Timei = "Wakkanai" Then 
			OptWakkanai.Checked = True
		ElseIf Timei = "Rumoi" Then 
			OptRumoi.Checked = True
		ElseIf Timei = "Suttu" Then 
			OptSuttu.Checked = True
		ElseIf Timei = "Hakodate" Then 
			OptHakodate.Checked = True
		ElseIf Timei = "Urakawa" Then 
			OptUrakawa.Checked = True
		ElseIf Timei = "Obihiro" Then 
			OptObihiro.Checked = True
		ElseIf Timei = "Abashiri" Then 
			OptAbashiri.Checked = True
		ElseIf Timei = "Kitami" Then 
			OptKitami.Checked = True
			
		ElseIf Timei = "Miyako" Then 
			OptMiyako.Checked = True
		ElseIf Timei = "Sakata" Then 
			OptSakata.Checked = True
		ElseIf Timei = "Onahama" Then 
			OptOnahama.Checked = True
		ElseIf Timei = "Takada" Then 
			OptTakada.Checked = True
		ElseIf Timei = "Wajima" Then 
			OptWajima.Checked = True
		ElseIf Timei = "Tateno" Then 
			' The key "Tateno" selects the button named OptTate. Key text and control names do not
			' always line up, so trace a location by its literal rather than by its control name.
			OptTate.Checked = True
		ElseIf Timei = "Tyoshi" Then 
			OptTyoshi.Checked = True
		ElseIf Timei = "Oshima" Then 
			OptOshima.Checked = True
		ElseIf Timei = "Hatijyojima" Then 
			' In the same way, "Hatijyojima" maps to OptHatijyo. Further down, "MinamiDaitojima",
			' "Titijima", "Minamitorishima" and "Ishigakijima" also map to shortened control
			' names.
			OptHatijyo.Checked = True
		ElseIf Timei = "Omaezaki" Then 
			OptOmaezaki.Checked = True
		ElseIf Timei = "Kofu" Then 
			OptKofu.Checked = True
		ElseIf Timei = "Fukui" Then 
			OptFukui.Checked = True
		ElseIf Timei = "Maizuru" Then 
			OptMaizuru.Checked = True
		ElseIf Timei = "Hikone" Then 
			OptHikone.Checked = True
		ElseIf Timei = "Nara" Then 
			OptNara.Checked = True
		ElseIf Timei = "Shionomisaki" Then 
			OptShionomisaki.Checked = True
		ElseIf Timei = "Hamada" Then 
			OptHamada.Checked = True
		ElseIf Timei = "Matuyama" Then 
			OptMatuyama.Checked = True
		ElseIf Timei = "Ashizuri" Then 
			OptAshizuri.Checked = True
			
		ElseIf Timei = "Izuhara" Then 
			OptIzuhara.Checked = True
		ElseIf Timei = "Shimonoseki" Then 
			OptShimonoseki.Checked = True
		ElseIf Timei = "Oita" Then 
			OptOita.Checked = True
		ElseIf Timei = "Saga" Then 
			OptSaga.Checked = True
		ElseIf Timei = "Nagasaki" Then 
			OptNagasaki.Checked = True
		ElseIf Timei = "Miyazaki" Then 
			OptMiyazaki.Checked = True
		ElseIf Timei = "MinamiDaitojima" Then 
			OptMinamiDaito.Checked = True
		ElseIf Timei = "Titijima" Then 
			OptTiti.Checked = True
		ElseIf Timei = "Minamitorishima" Then 
			OptMinamiTori.Checked = True
		ElseIf Timei = "Naze" Then 
			OptNaze.Checked = True
		ElseIf Timei = "Ishigakijima" Then 
			OptIshigaki.Checked = True
		ElseIf Timei = "Miyakojima" Then 
			' This is the last branch, and the chain has no Else, so an unmatched name falls
			' through silently. Adding a location needs both a radio button and a new branch with
			' its literal here.
			OptMiyakojima.Checked = True
			
		End If
		
	End Sub
End Class
