Option Strict Off
Option Explicit On
''' <summary>
''' Glass list of the kind chosen in frmKaikouSyurui (glassList.GOP flags). List row n is array
''' index n + 1. 選択 hands the row to layer KaikoIndex of frmKaikoubu, 追加 opens the add dialog of
''' the kind's list file.
''' </summary>
Partial Friend Class frmGlassList
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Name, R value, transmittance, reflectance and second reflectance of entry i, with the kind's
	''' coefficient sets in t, r and ra. Four-field kinds have one reflectance, used for both faces.
	''' frm1Tiiki reads the Low-E list (GOP8) into the T arrays.
	''' </summary>
	Private Function GlassData(ByVal i As Short, ByRef t() As Object, ByRef r() As Object, ByRef ra() As Object) As Object()
		' The flags are tested in a fixed order: GOP1, GOP2, GOP4, GOP3, GOP5, GOP8. If more than
		' one is set, the first match decides. Every other case, including GOP7 alone or no flag
		' at all, falls through to the T arrays.
		If GOP1 Then
			t = New Object() {GlassYoso3A, GlassYoso4A, GlassYoso5A, GlassYoso6A, GlassYoso7A, GlassYoso8A}
			r = New Object() {GlassYoso9A, GlassYoso10A, GlassYoso11A, GlassYoso12A, GlassYoso13A, GlassYoso14A}
			' Four-field kinds set ra to the same array object as r, so the third coefficient set
			' simply repeats the second.
			ra = r
			' Positions 3 and 4 both read GlassYoso16A. The result is five values long in every
			' branch, so callers can index v(4) without checking the kind.
			Return New Object() {GlassYoso1A(i), GlassYoso2A(i), GlassYoso15A(i), GlassYoso16A(i), GlassYoso16A(i)}
		ElseIf GOP2 Then
			t = New Object() {GlassYoso3B, GlassYoso4B, GlassYoso5B, GlassYoso6B, GlassYoso7B, GlassYoso8B}
			r = New Object() {GlassYoso9B, GlassYoso10B, GlassYoso11B, GlassYoso12B, GlassYoso13B, GlassYoso14B}
			ra = r
			Return New Object() {GlassYoso1B(i), GlassYoso2B(i), GlassYoso15B(i), GlassYoso16B(i), GlassYoso16B(i)}
		ElseIf GOP4 Then
			t = New Object() {GlassYoso3F, GlassYoso4F, GlassYoso5F, GlassYoso6F, GlassYoso7F, GlassYoso8F}
			r = New Object() {GlassYoso9F, GlassYoso10F, GlassYoso11F, GlassYoso12F, GlassYoso13F, GlassYoso14F}
			ra = r
			Return New Object() {GlassYoso1F(i), GlassYoso2F(i), GlassYoso15F(i), GlassYoso16F(i), GlassYoso16F(i)}
		ElseIf GOP3 Then
			t = New Object() {GlassYoso3S, GlassYoso4S, GlassYoso5S, GlassYoso6S, GlassYoso7S, GlassYoso8S}
			r = New Object() {GlassYoso9S, GlassYoso10S, GlassYoso11S, GlassYoso12S, GlassYoso13S, GlassYoso14S}
			' Five-field kinds have a separate A-suffixed set for ra. Their second reflectance
			' comes from the 17 arrays rather than repeating 16.
			ra = New Object() {GlassYoso9SA, GlassYoso10SA, GlassYoso11SA, GlassYoso12SA, GlassYoso13SA, GlassYoso14SA}
			Return New Object() {GlassYoso1S(i), GlassYoso2S(i), GlassYoso15S(i), GlassYoso16S(i), GlassYoso17S(i)}
		ElseIf GOP5 Then
			t = New Object() {GlassYoso3FL, GlassYoso4FL, GlassYoso5FL, GlassYoso6FL, GlassYoso7FL, GlassYoso8FL}
			r = New Object() {GlassYoso9FL, GlassYoso10FL, GlassYoso11FL, GlassYoso12FL, GlassYoso13FL, GlassYoso14FL}
			ra = New Object() {GlassYoso9FLA, GlassYoso10FLA, GlassYoso11FLA, GlassYoso12FLA, GlassYoso13FLA, GlassYoso14FLA}
			Return New Object() {GlassYoso1FL(i), GlassYoso2FL(i), GlassYoso15FL(i), GlassYoso16FL(i), GlassYoso17FL(i)}
		ElseIf GOP8 Then
			t = New Object() {GlassYoso3TLG, GlassYoso4TLG, GlassYoso5TLG, GlassYoso6TLG, GlassYoso7TLG, GlassYoso8TLG}
			r = New Object() {GlassYoso9TLG, GlassYoso10TLG, GlassYoso11TLG, GlassYoso12TLG, GlassYoso13TLG, GlassYoso14TLG}
			ra = New Object() {GlassYoso9TALG, GlassYoso10TALG, GlassYoso11TALG, GlassYoso12TALG, GlassYoso13TALG, GlassYoso14TALG}
		Else
			t = New Object() {GlassYoso3T, GlassYoso4T, GlassYoso5T, GlassYoso6T, GlassYoso7T, GlassYoso8T}
			r = New Object() {GlassYoso9T, GlassYoso10T, GlassYoso11T, GlassYoso12T, GlassYoso13T, GlassYoso14T}
			ra = New Object() {GlassYoso9TA, GlassYoso10TA, GlassYoso11TA, GlassYoso12TA, GlassYoso13TA, GlassYoso14TA}
		End If
		' This return is reached by GOP8 and by the Else case. For example, entry i = 3 yields
		' GlassYoso1T(3), GlassYoso2T(3), GlassYoso15T(3), GlassYoso16T(3) and GlassYoso17T(3).
		Return New Object() {GlassYoso1T(i), GlassYoso2T(i), GlassYoso15T(i), GlassYoso16T(i), GlassYoso17T(i)}
	End Function

	Private Sub List1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles List1.SelectedIndexChanged
		' SelectedIndex is -1 when no row is selected. There is no entry to show then, and
		' GlassData would be asked for entry 0.
		If List1.SelectedIndex = -1 Then Exit Sub
		Dim t(), r(), ra() As Object
		' List row n maps to entry n + 1, so row 0 reads entry 1. v(0) is not put in any box here.
		Dim v() As Object = GlassData(List1.SelectedIndex + 1, t, r, ra)
		txtNetu.Text = v(1)
		txtToka.Text = v(2)
		txtHansya.Text = v(3)
		txtHansya2.Text = v(4)
		' Join with no delimiter argument separates items with one space, so each box shows the
		' six values of one set on a single line.
		txtKeisu1.Text = Join(t.Select(Function(x) CStr(x)).ToArray())
		txtKeisu2.Text = Join(r.Select(Function(x) CStr(x)).ToArray())
		txtKeisu3.Text = Join(ra.Select(Function(x) CStr(x)).ToArray())
		' The second reflectance and the third set stay hidden unless their labels have text. For
		' four-field kinds they would only repeat txtHansya and txtKeisu2.
		txtHansya2.Visible = Label20.Text <> ""
		txtKeisu3.Visible = Label27.Text <> ""
	End Sub

	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		' Without a selection there is no entry to hand over, so the user is asked to pick one and
		' the form stays open.
		If List1.SelectedIndex = -1 Then
			MsgBox("リストから選択してください。", MsgBoxStyle.Information, "LESCOM")
			Exit Sub
		End If
		Dim t(), r(), ra() As Object
		' GlassData fills t, r and ra through ByRef as a side effect. They come after that call in
		' the argument list, and arguments are evaluated left to right, so SetKaikoSou receives
		' the filled arrays.
		SetKaikoSou(GlassData(List1.SelectedIndex + 1, t, r, ra), t, r, ra)
		Me.Close()
	End Sub

	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		' The four-field kinds (1, 2, 4) open frmGlassTuika, and GOP3, GOP5 and GOP7 open
		' frmGlassTuika2. With GOP8 or no flag set, the button does nothing.
		If GOP1 Or GOP2 Or GOP4 Then
			frmGlassTuika.Show()
		ElseIf GOP3 Or GOP5 Or GOP7 Then
			frmGlassTuika2.Show()
		End If
	End Sub

	''' <summary>frm1Tiiki (Low-E film kinds) has no close box; it goes with this list.</summary>
	Private Sub frmGlassList_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		' This handler runs on every close path, including Command1 and Command3, so picking an
		' entry also closes frm1Tiiki.
		If GOP8 Then frm1Tiiki.Close()
	End Sub

	Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
		' Closing without choosing leaves the frmKaikoubu layer unchanged; FormClosed still runs.
		Me.Close()
	End Sub
End Class
