' Declares the controls of a Windows Forms form: text boxes grouped by a trailing index from 0 to
' 3 (a _txtNetuteikouti box plus six numbered _txtToukakeisu and six numbered _txtHansyakeisu
' boxes per index), further indexed text box series, buttons, the single text boxes txtSosu and
' txtKaikoubu, and two group boxes. Every field is Public and WithEvents, so other code can reach
' the controls through the form instance and Handles clauses can bind to their events.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Friend Class frmKaikoubu
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナーで生成されたコード "
	''' <summary>
	''' The number before the underscore picks one of six boxes in a series, and the suffix after it
	''' picks the index set; code that walks these boxes must use both parts, as in
	''' _txtHansyakeisu1_3 for series item 1 of set 3.
	''' </summary>
	Public WithEvents _txtHansyakeisu1_3 As System.Windows.Forms.TextBox
	Public WithEvents _txtToukakeisu6_3 As System.Windows.Forms.TextBox
	Public WithEvents _txtToukakeisu5_3 As System.Windows.Forms.TextBox
	Public WithEvents _txtToukakeisu4_3 As System.Windows.Forms.TextBox
	Public WithEvents _txtToukakeisu3_3 As System.Windows.Forms.TextBox
	Public WithEvents _txtToukakeisu2_3 As System.Windows.Forms.TextBox
	Public WithEvents _txtToukakeisu1_3 As System.Windows.Forms.TextBox
	Public WithEvents _txtNetuteikouti_3 As System.Windows.Forms.TextBox
	Public WithEvents _txtHansyakeisu6_2 As System.Windows.Forms.TextBox
	Public WithEvents _txtHansyakeisu5_2 As System.Windows.Forms.TextBox
	Public WithEvents _txtHansyakeisu4_2 As System.Windows.Forms.TextBox
	Public WithEvents _txtHansyakeisu3_2 As System.Windows.Forms.TextBox
	Public WithEvents _txtHansyakeisu2_2 As System.Windows.Forms.TextBox
	Public WithEvents _txtHansyakeisu1_2 As System.Windows.Forms.TextBox
	Public WithEvents _txtToukakeisu6_2 As System.Windows.Forms.TextBox
	Public WithEvents _txtToukakeisu5_2 As System.Windows.Forms.TextBox
	Public WithEvents _txtToukakeisu4_2 As System.Windows.Forms.TextBox
	Public WithEvents _txtToukakeisu3_2 As System.Windows.Forms.TextBox
	Public WithEvents _txtToukakeisu2_2 As System.Windows.Forms.TextBox
	Public WithEvents _txtToukakeisu1_2 As System.Windows.Forms.TextBox
	Public WithEvents _txtNetuteikouti_2 As System.Windows.Forms.TextBox
	Public WithEvents _txtHansyakeisu6_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtHansyakeisu5_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtHansyakeisu4_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtHansyakeisu3_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtHansyakeisu2_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtHansyakeisu1_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtToukakeisu6_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtToukakeisu5_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtToukakeisu4_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtToukakeisu3_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtToukakeisu2_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtToukakeisu1_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtNetuteikouti_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtHansyakeisu6_0 As System.Windows.Forms.TextBox
	Public WithEvents _txtHansyakeisu5_0 As System.Windows.Forms.TextBox
	Public WithEvents _txtHansyakeisu4_0 As System.Windows.Forms.TextBox
	Public WithEvents _txtHansyakeisu3_0 As System.Windows.Forms.TextBox
	Public WithEvents _txtHansyakeisu2_0 As System.Windows.Forms.TextBox
	Public WithEvents _txtHansyakeisu1_0 As System.Windows.Forms.TextBox
	Public WithEvents _txtToukakeisu6_0 As System.Windows.Forms.TextBox
	Public WithEvents _txtToukakeisu5_0 As System.Windows.Forms.TextBox
	Public WithEvents _txtToukakeisu4_0 As System.Windows.Forms.TextBox
	Public WithEvents _txtToukakeisu3_0 As System.Windows.Forms.TextBox
	Public WithEvents _txtToukakeisu2_0 As System.Windows.Forms.TextBox
	Public WithEvents _txtToukakeisu1_0 As System.Windows.Forms.TextBox
	''' <summary>
	''' Set 0 closes here; each set from 0 to 2 declares its boxes in the order Netuteikouti,
	''' Toukakeisu 1 to 6, Hansyakeisu 1 to 6, reading upward from this line.
	''' </summary>
	Public WithEvents _txtNetuteikouti_0 As System.Windows.Forms.TextBox
	''' <summary>
	''' Because these fields are WithEvents, assigning a new control to one detaches the old
	''' control's Handles bindings and attaches them to the new one.
	''' </summary>
	Public WithEvents txtSosu As System.Windows.Forms.TextBox
	Public WithEvents cmdRew As System.Windows.Forms.Button
	Public WithEvents cmdFF As System.Windows.Forms.Button
	Public WithEvents cmdAdd As System.Windows.Forms.Button
	Public WithEvents txtKaikoubu As System.Windows.Forms.TextBox
	''' <summary>
	''' Frame3 and Frame5 are GroupBox containers; controls placed inside them take their positions
	''' relative to the group box, not the form.
	''' </summary>
	Public WithEvents Frame3 As System.Windows.Forms.GroupBox
	Public WithEvents Frame5 As System.Windows.Forms.GroupBox
	''' <summary>
	''' The _txtSikibetu, _txt90HansyaRituA, _txt90HansyaRitu and _txt90TokaRitu series use the same
	''' trailing index scheme as the sets above, with no numbered item within a series.
	''' </summary>
	Public WithEvents _txtSikibetu_3 As System.Windows.Forms.TextBox
	Public WithEvents _txtSikibetu_2 As System.Windows.Forms.TextBox
	Public WithEvents _txtSikibetu_1 As System.Windows.Forms.TextBox
	Public WithEvents _txt90HansyaRituA_3 As System.Windows.Forms.TextBox
	Public WithEvents _txt90HansyaRituA_2 As System.Windows.Forms.TextBox
	Public WithEvents _txt90HansyaRituA_0 As System.Windows.Forms.TextBox
	Public WithEvents _txt90HansyaRitu_3 As System.Windows.Forms.TextBox
	Public WithEvents _txt90HansyaRitu_2 As System.Windows.Forms.TextBox
	Public WithEvents _txt90HansyaRitu_1 As System.Windows.Forms.TextBox
	Public WithEvents _txt90TokaRitu_3 As System.Windows.Forms.TextBox
	Public WithEvents _txt90TokaRitu_2 As System.Windows.Forms.TextBox
	Public WithEvents _txt90HansyaRitu_0 As System.Windows.Forms.TextBox
	Public WithEvents _txt90TokaRitu_0 As System.Windows.Forms.TextBox
	Public WithEvents _txtSouname_3 As System.Windows.Forms.TextBox
	''' <summary>
	''' _cmdSentaku_3 is a Button amid text boxes, carrying the same index suffix as _txtSouname_3
	''' beside it.
	''' </summary>
	Public WithEvents _cmdSentaku_3 As System.Windows.Forms.Button
	Public WithEvents _txtSouname_2 As System.Windows.Forms.TextBox
#End Region 
End Class
