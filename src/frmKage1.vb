' Edits shadow-shape records (影形状) one at a time. Each record's name, number, nine lengths L-1 to
' L-9, direction and zoom are held in the shared arrays Kage (slot, record), HG and K, indexed by
' Target and R, which the navigation handlers move together, while Max counts the saved records.
' GetData copies the record at Target into the text boxes and SetData writes the boxes back. The
' forward, back and menu buttons compare the boxes with the stored record and will not leave while
' they differ, until 登録 (cmdTouroku) validates and saves them. Every edit to a length or direction
' box is filtered for numbers and then redraws the elevation, plan and compass through Grafic,
' while Kakudai and Syukusyo only change K(R).
Option Strict Off
Option Explicit On
Partial Friend Class frmKage1
	Inherits System.Windows.Forms.Form

	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは、Windows フォーム デザイナーで必要です。
		InitializeComponent()
		' The form becomes a child window of MDIForm1, and the parent is shown so the child has a
		' visible container to open in.
		MdiParent = MDIForm1
		MDIForm1.Show()
	End Sub

    ''' <summary>
    ''' Loads record Target into the boxes: Kage slot 2 goes to the number box and slots 3 to 11 go
    ''' to L-1 to L-9 in order. The direction is read from HG by R, not by Target, so R must already
    ''' point at the same record. K(R) is not read here, and setting each box fires its TextChanged
    ''' handler, which redraws the picture.
    ''' </summary>
    Sub GetData()
        '影形状配列から読み込む
        txtKageName.Text = Kage(1, Target)
        txtKageNumber.Text = Kage(2, Target)
        txtL1.Text = Kage(3, Target)
        txtL2.Text = Kage(4, Target)
        txtL3.Text = Kage(5, Target)
        txtL4.Text = Kage(6, Target)
        txtL5.Text = Kage(7, Target)
        txtL6.Text = Kage(8, Target)
        txtL7.Text = Kage(9, Target)
        txtL8.Text = Kage(10, Target)
        txtL9.Text = Kage(11, Target)
        txtHougaku.Text = HG(R)

    End Sub
    ''' <summary>
    ''' 作図: draws the shape being entered into Picture1, fitted to the free part of the picture (the
    ''' L-n boxes lie over it) and zoomed by K(R). Above, the wall face (立面) L-6 wide and L-3 high with
    ''' the window (L-1 from the A side, L-2 wide; L-4 below the top, L-5 high) and the eaves at its
    ''' top; below, the plan (平面): the eaves depth L-7 (dashed), the A side wing wall L-9 and the B
    ''' side wing wall L-8. Each length is drawn as a dimension marked with its L-n name; top right,
    ''' the direction the wall faces (方角, north up, clockwise).
    ''' </summary>
    Public Sub Grafic()
        If Picture1 Is Nothing Then Exit Sub
        ' Index 0 of L and of t is unused, so L(n) and t(n) line up with the L-n names used in the
        ' drawing.
        Dim L(9) As Single
        Dim t() As System.Windows.Forms.TextBox = {Nothing, txtL1, txtL2, txtL3, txtL4, txtL5, txtL6, txtL7, txtL8, txtL9}
        Dim i As Short
        For i = 1 To 9
            ' Val reads only the leading number of the text, so an empty box gives 0 and "2.5m"
            ' gives 2.5.
            If Not t(i) Is Nothing Then L(i) = Val(t(i).Text)
        Next i
        ' The bitmap is at least 1×1, so a collapsed picture box still gives a valid Bitmap size.
        Dim bmp As New Bitmap(Math.Max(Picture1.ClientSize.Width, 1), Math.Max(Picture1.ClientSize.Height, 1))
        Dim g As Graphics = Graphics.FromImage(bmp)
        ' The elevation origin lies to the right of the L-3 box and below the L-7 box, converted
        ' into Picture1's own coordinates by subtracting Picture1's Left and Top, so the drawing
        ' stays clear of the boxes placed over the picture.
        Dim x0 As Single = txtL3.Right - Picture1.Left + 40, y0 As Single = txtL7.Bottom - Picture1.Top + 45
        Dim yp As Single = txtL8.Bottom - Picture1.Top + 28
        ' The scale is the smallest of three fits: L-6 across the free width, L-3 into the height
        ' above the L-8 box, and the deepest of L-7, L-8 and L-9 into the plan area below yp. Each
        ' divisor is at least 0.1, so a zero length cannot divide by zero. For example, 400 free
        ' pixels for L-6 = 8 gives 50, 200 for L-3 = 3 gives 66.7, and 150 for a depth of 1 gives
        ' 150, so s = 50.
        Dim s As Single = Math.Min(Math.Min((bmp.Width - x0 - 45) / Math.Max(L(6), 0.1), (txtL8.Top - Picture1.Top - 35 - y0) / Math.Max(L(3), 0.1)), (bmp.Height - yp - 8) / Math.Max(Math.Max(L(7), L(8)), Math.Max(L(9), 0.1)))
        ' The zoom applies only when K(R) is positive, so repeated shrinking down to 0 or below
        ' falls back to the fitted scale. For example, s = 50 with K(R) = 1.2 draws at 60 pixels
        ' per unit.
        If Val(K(R)) > 0 Then s = s * Val(K(R))
        Dim w As Single = L(6) * s, h As Single = L(3) * s
        ' Writes a label centred on (x, y) over a box filled with Label1's back colour, which
        ' blanks the dimension line behind the text.
        Dim Mark = Sub(n As String, x As Single, y As Single)
                      Dim z As SizeF = g.MeasureString(n, Font)
                      g.FillRectangle(New SolidBrush(Label1.BackColor), x - z.Width / 2, y - z.Height / 2, z.Width, z.Height)
                      g.DrawString(n, Font, Brushes.Black, x - z.Width / 2, y - z.Height / 2)
                  End Sub
        ' Draws a gray dimension line with a 4-pixel tick across each end, then centres the name
        ' on it. A zero-length span draws nothing. A horizontal span gets vertical ticks (dy = 4),
        ' and any other span gets horizontal ticks.
        Dim Dimension = Sub(n As String, xa As Single, ya As Single, xb As Single, yb As Single)
                            If xa = xb And ya = yb Then Exit Sub
                            Dim dx As Single = If(ya = yb, 0, 4), dy As Single = If(ya = yb, 4, 0)
                            g.DrawLine(Pens.Gray, xa, ya, xb, yb)
                            g.DrawLine(Pens.Gray, xa - dx, ya - dy, xa + dx, ya + dy)
                            g.DrawLine(Pens.Gray, xb - dx, yb - dy, xb + dx, yb + dy)
                            Mark(n, (xa + xb) / 2, (ya + yb) / 2)
                        End Sub
        g.Clear(Picture1.BackColor)
        g.DrawString("立面", Font, Brushes.Black, x0 - 40, y0 - 45)
        ' With eaves present (L-7 > 0), a 5-pixel dark band along the top edge of the wall marks
        ' them in elevation.
        If L(7) > 0 Then g.FillRectangle(Brushes.DimGray, x0 - 2, y0 - 5, w + 4, 5)
        g.DrawRectangle(Pens.Black, x0, y0, w, h)
        If L(2) > 0 And L(5) > 0 Then
            ' The window is drawn only when both its width L-2 and its height L-5 are positive.
            ' Its corner is offset by L-1 from the left (A) edge and by L-4 from the top.
            g.FillRectangle(Brushes.LightSkyBlue, x0 + L(1) * s, y0 + L(4) * s, L(2) * s, L(5) * s)
            g.DrawRectangle(Pens.Blue, x0 + L(1) * s, y0 + L(4) * s, L(2) * s, L(5) * s)
        End If
        Dimension("L-1", x0, y0 - 18, x0 + L(1) * s, y0 - 18)
        Dimension("L-2", x0 + L(1) * s, y0 - 18, x0 + (L(1) + L(2)) * s, y0 - 18)
        Dimension("L-3", x0 - 16, y0, x0 - 16, y0 + h)
        Dimension("L-4", x0 + w + 16, y0, x0 + w + 16, y0 + L(4) * s)
        Dimension("L-5", x0 + w + 16, y0 + L(4) * s, x0 + w + 16, y0 + (L(4) + L(5)) * s)
        Dimension("L-6", x0, y0 + h + 16, x0 + w, y0 + h + 16)
        g.DrawString("平面", Font, Brushes.Black, x0 - 40, yp - 30)
        ' In plan the wall runs along yp, and the eaves depth L-7 is a dashed rectangle as wide as
        ' the wall that extends downward.
        If L(7) > 0 Then g.DrawRectangle(New Pen(Color.DimGray) With {.DashStyle = Drawing2D.DashStyle.Dash}, x0, yp, w, L(7) * s)
        g.DrawLine(New Pen(Color.Black, 3), x0, yp, x0 + w, yp)
        ' Wing walls hang down from the wall ends: L-9 from the A (left) end and L-8 from the B
        ' (right) end, drawn only when positive.
        If L(9) > 0 Then g.DrawLine(New Pen(Color.Red, 3), x0, yp, x0, yp + L(9) * s)
        If L(8) > 0 Then g.DrawLine(New Pen(Color.Red, 3), x0 + w, yp, x0 + w, yp + L(8) * s)
        If w > 0 Then g.DrawString("A", Font, Brushes.Black, x0 - 5, yp - 20) : g.DrawString("B", Font, Brushes.Black, x0 + w - 5, yp - 20)
        Dimension("L-7", x0 + w / 2, yp, x0 + w / 2, yp + L(7) * s)
        Dimension("L-8", x0 + w + 16, yp, x0 + w + 16, yp + L(8) * s)
        Dimension("L-9", x0 - 16, yp, x0 - 16, yp + L(9) * s)
        ' The direction is in degrees. The compass is a circle of radius 25 centred at (cx, 60)
        ' near the right edge.
        Dim a As Double = Val(txtHougaku.Text) * Math.PI / 180, cx As Single = bmp.Width - 40
        g.DrawEllipse(Pens.Black, cx - 25, 35, 50, 50)
        g.DrawString("北", Font, Brushes.Black, cx - 8, 16)
        If txtHougaku.Text <> "" Then
            ' Sin gives x and minus cos gives y because screen y grows downward, so 0° points up
            ' to 北 and the angle turns clockwise. For example, 90 ends at (cx + 25, 60), pointing
            ' right.
            g.DrawLine(New Pen(Color.Red, 2), cx, 60, CSng(cx + 25 * Math.Sin(a)), CSng(60 - 25 * Math.Cos(a)))
            g.FillEllipse(Brushes.Red, CSng(cx + 25 * Math.Sin(a)) - 4, CSng(60 - 25 * Math.Cos(a)) - 4, 8, 8)
        End If
        g.Dispose()
        ' The previous image is disposed before being replaced, so each redraw does not leave a
        ' bitmap behind.
        If Not Picture1.Image Is Nothing Then Picture1.Image.Dispose()
        Picture1.Image = bmp
    End Sub

    ''' <summary>
    ''' Raises K(R) by 0.1, for example from 1 to 1.1. Nothing is redrawn here, so the picture
    ''' changes only at the next Grafic call.
    ''' </summary>
    Sub Kakudai()
        K(R) = K(R) + 0.1    'ピクチャーボックスを0.1倍に拡大
    End Sub

    ''' <summary>
    ''' Clears every box for a new record. Each cleared box whose text changes fires its TextChanged
    ''' handler, which redraws.
    ''' </summary>
    Sub NewData()
        txtKageName.Text = ""
        txtKageNumber.Text = ""
        txtL1.Text = ""
        txtL2.Text = ""
        txtL3.Text = ""
        txtL4.Text = ""
        txtL5.Text = ""
        txtL6.Text = ""
        txtL7.Text = ""
        txtL8.Text = ""
        txtL9.Text = ""
        txtHougaku.Text = ""
        '倍率をデフォルトに戻す
        K(R) = 1
        Exit Sub
    End Sub

    ''' <summary>
    ''' Writes the boxes into record Target. Slot 2 receives Target itself rather than the number
    ''' box, so a saved record's number always equals its position. The direction goes to HG(R), so
    ''' R must match Target.
    ''' </summary>
    Sub SetData()
        Kage(1, Target) = txtKageName.Text
        Kage(2, Target) = Target
        Kage(3, Target) = txtL1.Text
        Kage(4, Target) = txtL2.Text
        Kage(5, Target) = txtL3.Text
        Kage(6, Target) = txtL4.Text
        Kage(7, Target) = txtL5.Text
        Kage(8, Target) = txtL6.Text
        Kage(9, Target) = txtL7.Text
        Kage(10, Target) = txtL8.Text
        Kage(11, Target) = txtL9.Text
        HG(R) = txtHougaku.Text

        ' A K(R) of 0 (or never set, as after opening a file) becomes 1, so slot 13 and K(R) agree.
        If K(R) = 0 Then
            K(R) = 1
            Kage(13, Target) = 1
        Else
            Kage(13, Target) = K(R)
        End If
    End Sub

    ''' <summary>
    ''' Lowers K(R) by 0.1 without redrawing. Once it reaches 0 or below, Grafic ignores it and
    ''' draws at the fitted scale.
    ''' </summary>
    Sub Syukusyo()
        K(R) = K(R) - 0.1    'ピクチャーボックスを0.1倍に縮小
    End Sub

    Private Sub cmdFF_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFF.Click


        Dim Ans As Short
        ' Twenty records is the upper limit, so forward does nothing at record 20.
        If Target = 20 Then Exit Sub

        ' An unsaved new record (Target > Max) matches neither case, so forward does nothing there
        ' except return focus to the name box.
        Select Case Target
            Case Max    '最終レコードである場合
                ' Compares the name, L-1 to L-9 and the direction with the stored record. Any
                ' difference blocks the move until the record is saved.
                If txtKageName.Text <> Kage(1, Target) Or txtL1.Text <> Kage(3, Target) Or txtL2.Text <> Kage(4, Target) Or txtL3.Text <> Kage(5, Target) Or txtL4.Text <> Kage(6, Target) Or txtL5.Text <> Kage(7, Target) Or txtL6.Text <> Kage(8, Target) Or txtL7.Text <> Kage(9, Target) Or txtL8.Text <> Kage(10, Target) Or txtL9.Text <> Kage(11, Target) Or txtHougaku.Text <> HG(R) Then
                    MsgBox(Target & "番目に登録された影データが変更されています。" & vbCrLf & "登録ボタンを押してください。", MsgBoxStyle.Critical, "LESCOM")
                Else
                    '新規レコードの入力か確認
                    Ans = MsgBox("影データを追加しますか？", 20, "LESCOM")
                    If Ans = MsgBoxResult.No Then Exit Sub
                    '新規データの倍率をデフォルトに戻す
                    Target = Max + 1
                    R = Max + 1
                    NewData()
                    Grafic()

                    ' Set after NewData, because NewData clears the number box.
                    txtKageNumber.Text = Target
                    lblRec.Text = Trim(Str(Target)) + "/新規"
                End If
            ' Moving forward within the saved records loads the next one, keeping R in step with
            ' Target.
            Case Is < Max   '途中のレコードである場合
                If txtKageName.Text <> Kage(1, Target) Or txtL1.Text <> Kage(3, Target) Or txtL2.Text <> Kage(4, Target) Or txtL3.Text <> Kage(5, Target) Or txtL4.Text <> Kage(6, Target) Or txtL5.Text <> Kage(7, Target) Or txtL6.Text <> Kage(8, Target) Or txtL7.Text <> Kage(9, Target) Or txtL8.Text <> Kage(10, Target) Or txtL9.Text <> Kage(11, Target) Or txtHougaku.Text <> HG(R) Then
                    MsgBox(Target & "番目に登録された影データが変更されています。" & vbCrLf & "登録ボタンを押してください。", MsgBoxStyle.Critical, "LESCOM")
                Else
                    Target = Target + 1
                    R = R + 1
                    GetData()
                    Grafic()

                    lblRec.Text = Trim(Str(Target)) + "/" + Trim(Str(Max))
                End If
        End Select
        txtKageName.Focus()
    End Sub
    ''' <summary>
    ''' Steps back one record. Record 1 has nowhere to go. An unsaved new record (every slot
    ''' Nothing) is left after confirmation if anything was typed, or directly if the boxes are
    ''' empty. A saved record can be left only when its boxes and zoom match what is stored.
    ''' </summary>
    Private Sub cmdRew_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRew.Click
        Dim Ans As Object
        Dim msg, b1, title As Object

        msg = "今入力中の新規影データが失われます。よろしいですか？"
        b1 = 20
        title = "LESCOM"
        '最初のレコードから呼び出された場合

        If Target = 1 Then Exit Sub
        '新規レコードである場合
        If IsNothing(Kage(1, Target)) And IsNothing(Kage(2, Target)) And IsNothing(Kage(3, Target)) And IsNothing(Kage(4, Target)) And IsNothing(Kage(5, Target)) And IsNothing(Kage(6, Target)) And IsNothing(Kage(7, Target)) And IsNothing(Kage(8, Target)) And IsNothing(Kage(9, Target)) And IsNothing(Kage(10, Target)) And IsNothing(Kage(11, Target)) And IsNothing(HG(R)) And IsNothing(Kage(13, Target)) Then
            'レコード入力状態が基本値のままでない場合
            If txtKageName.Text <> "" Or txtL1.Text <> "" Or txtL2.Text <> "" Or txtL3.Text <> "" Or txtL4.Text <> "" Or txtL5.Text <> "" Or txtL6.Text <> "" Or txtL7.Text <> "" Or txtL8.Text <> "" Or txtL9.Text <> "" Or txtHougaku.Text <> "" Then
                Ans = MsgBox(msg, b1, title)
                If Ans = MsgBoxResult.Yes Then

                    ' The new record is dropped simply by moving back. Max is unchanged, since it
                    ' only grows on save.
                    Target = Target - 1
                    R = Target
                    GetData()
                    Grafic()
                    lblRec.Text = Trim(Str(Target)) + "/" + Trim(Str(Max))
                    Exit Sub
                End If
                Exit Sub
            End If
            'レコード入力状態が基本値のままの場合は直接前のレコードへ戻る
            Target = Target - 1
            R = Target
            GetData()
            Grafic()
            lblRec.Text = Trim(Str(Target)) + "/" + Trim(Str(Max))
        ElseIf txtKageName.Text <> Kage(1, Target) Or txtL1.Text <> Kage(3, Target) Or txtL2.Text <> Kage(4, Target) Or txtL3.Text <> Kage(5, Target) Or txtL4.Text <> Kage(6, Target) Or txtL5.Text <> Kage(7, Target) Or txtL6.Text <> Kage(8, Target) Or txtL7.Text <> Kage(9, Target) Or txtL8.Text <> Kage(10, Target) Or txtL9.Text <> Kage(11, Target) Or txtHougaku.Text <> HG(R) Or K(R) <> IIf(CStr(Kage(13, Target)) = "", 1, Kage(13, Target)) Then
            MsgBox(Target & "番目に登録された影データが変更されています。" & vbCrLf & "登録ボタンを押してください。", MsgBoxStyle.Critical, "LESCOM")
        Else
            Target = Target - 1
            R = Target
            GetData()
            Grafic()
            lblRec.Text = Trim(Str(Target)) + "/" + Trim(Str(Max))
        End If
        txtKageName.Focus()
    End Sub
    ''' <summary>
    ''' Validates the boxes in a fixed order, stopping at the first problem with focus on its box,
    ''' then saves through SetData. Required items come first, then window consistency, then the
    ''' optional parts, each answered "none" by a Yes/No prompt (style 52, Exclamation plus Yes/No).
    ''' </summary>
    Private Sub cmdTouroku_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTouroku.Click
        Dim Ans As Object
        Dim msg, b1, title As Object
        msg = "窓はありませんか？"
        title = "LESCOM"
        Dim msg1, msg2, msg3 As Object
        msg3 = "Ｂ側の袖壁はありませんか？"
        msg2 = "ひさし部分はありませんか？"
        msg1 = "Ａ側の袖壁はありませんか？"
        b1 = 52

        If txtKageName.Text = "" Then
            MsgBox("影形状名称を入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
            txtKageName.Focus()
            Exit Sub
        End If
        If txtL3.Text = "" Then
            MsgBox("Ｌ－３の長さを入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
            txtL3.Focus()
            Exit Sub
        End If
        If txtL6.Text = "" Then
            MsgBox("Ｌ－６の長さを入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
            txtL6.Focus()
            Exit Sub
        End If
        ' An entry that reads as 0, such as "0" or "0.0", is refused for the wall width and
        ' height, because they set the drawing scale.
        If Val(txtL6.Text) = 0 And txtL6.Text <> "" Then
            MsgBox("Ｌ－６の長さが不適切です。", MsgBoxStyle.Exclamation, "LESCOM")
            txtL6.Focus()
            Exit Sub
        End If
        If Val(txtL3.Text) = 0 And txtL3.Text <> "" Then
            MsgBox("Ｌ－３の長さが不適切です。", MsgBoxStyle.Exclamation, "LESCOM")
            txtL3.Focus()
            Exit Sub
        End If
        ' Once any window position or height is non-zero, a typed L-2 of 0 is rejected. An empty
        ' L-2 is left to the window prompt below.
        If Val(txtL1.Text) <> 0 Or Val(txtL4.Text) <> 0 Or Val(txtL5.Text) <> 0 Then
            If Val(txtL2.Text) = 0 And txtL2.Text <> "" Then
                MsgBox("Ｌ－２の長さが不適切です。", MsgBoxStyle.Exclamation, "LESCOM")
                txtL2.Focus()
                Exit Sub
            End If
        End If

        If Val(txtL1.Text) <> 0 Or Val(txtL2.Text) <> 0 Or Val(txtL4.Text) <> 0 Then
            If Val(txtL5.Text) = 0 And txtL5.Text <> "" Then
                MsgBox("Ｌ－５の長さが不適切です。", MsgBoxStyle.Exclamation, "LESCOM")
                txtL5.Focus()
                Exit Sub
            End If
        End If

        ' If any of the four window boxes is empty, Yes ("no window") sets all four to 0,
        ' including those already filled. For example, L-1 = 1.5 with L-2 empty becomes L-1 = 0.
        ' No demands the empty boxes in the order L-1, L-2, L-4, L-5.
        If txtL1.Text = "" Or txtL2.Text = "" Or txtL4.Text = "" Or txtL5.Text = "" Then
            Ans = MsgBox(msg, b1, title)
            If Ans = MsgBoxResult.Yes Then
                txtL1.Text = 0
                txtL2.Text = 0
                txtL4.Text = 0
                txtL5.Text = 0
            Else
                If txtL1.Text = "" Then
                    MsgBox("Ｌ－１の長さを入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
                    txtL1.Focus()
                    Exit Sub
                End If
                If txtL2.Text = "" Then
                    MsgBox("Ｌ－２の長さを入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
                    txtL2.Focus()
                    Exit Sub
                End If
                If txtL4.Text = "" Then
                    MsgBox("Ｌ－４の長さを入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
                    txtL4.Focus()
                    Exit Sub
                End If
                If txtL5.Text = "" Then
                    MsgBox("Ｌ－５の長さを入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
                    txtL5.Focus()
                    Exit Sub
                End If
            End If
        End If


        ' The optional parts are asked about in the order B-side wing wall (L-8), eaves (L-7),
        ' then A-side wing wall (L-9). Yes stores 0, which also fires a redraw through that box's
        ' TextChanged handler.
        If txtL8.Text = "" Then
            Ans = MsgBox(msg3, b1, title)
            If Ans = MsgBoxResult.Yes Then
                txtL8.Text = 0
            Else
                MsgBox("Ｌ－８の長さを入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
                txtL8.Focus()
                Exit Sub
            End If
        End If
        If txtL7.Text = "" Then
            Ans = MsgBox(msg2, b1, title)
            If Ans = MsgBoxResult.Yes Then
                txtL7.Text = 0
            Else
                MsgBox("Ｌ－７の長さを入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
                txtL7.Focus()
                Exit Sub
            End If
        End If
        If txtL9.Text = "" Then
            Ans = MsgBox(msg1, b1, title)
            If Ans = MsgBoxResult.Yes Then
                txtL9.Text = 0
            Else
                MsgBox("Ｌ－９の長さを入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
                txtL9.Focus()
                Exit Sub
            End If
        End If
        If txtHougaku.Text = "" Then
            MsgBox("方角を入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
            txtHougaku.Focus()
            Exit Sub
        End If


        SetData()
        ' Saving a record past the last one makes it the new last record, so Max grows by one, and
        ' the label changes from "/新規" to a count.
        If Target > Max Then
            Max = Max + 1
            lblRec.Text = Trim(Str(Target)) + "/" + Trim(Str(Max))
        End If
    End Sub
    Private Sub Command1_Click()
        Me.Close()
        Form1.Show()
    End Sub
    ''' <summary>
    ''' Returns to frmMenu, with the same unsaved-change guards as going back: an unsaved new record
    ''' with typed text needs confirmation, and a saved record must match its boxes and zoom. The
    ''' Pic flags are set before the menu is shown, and Pic5 is also set once at least one record is
    ''' saved (Max &gt; 0).
    ''' </summary>
    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        Dim Ans As Object
        Dim msg, b1, title As Object
        msg = "今入力中の新規影データが失われます。よろしいですか？"
        b1 = 20
        title = "LESCOM"

        If IsNothing(Kage(1, Target)) And IsNothing(Kage(2, Target)) And IsNothing(Kage(3, Target)) And IsNothing(Kage(4, Target)) And IsNothing(Kage(5, Target)) And IsNothing(Kage(6, Target)) And IsNothing(Kage(7, Target)) And IsNothing(Kage(8, Target)) And IsNothing(Kage(9, Target)) And IsNothing(Kage(10, Target)) And IsNothing(Kage(11, Target)) And IsNothing(HG(R)) And IsNothing(Kage(13, Target)) Then
            'レコード入力状態が基本値のままの場合
            If txtKageName.Text <> "" Or txtL1.Text <> "" Or txtL2.Text <> "" Or txtL3.Text <> "" Or txtL4.Text <> "" Or txtL5.Text <> "" Or txtL6.Text <> "" Or txtL7.Text <> "" Or txtL8.Text <> "" Or txtL9.Text <> "" Or txtHougaku.Text <> "" Then
                'レコード入力状態が基本値のままでない場合
                Ans = MsgBox(msg, b1, title)
                If Ans = MsgBoxResult.Yes Then
                    Me.Close()
                    frmMenu.Show()
                    Exit Sub
                End If
                Exit Sub
            End If
        Else
            If txtKageName.Text <> Kage(1, Target) Or txtL1.Text <> Kage(3, Target) Or txtL2.Text <> Kage(4, Target) Or txtL3.Text <> Kage(5, Target) Or txtL4.Text <> Kage(6, Target) Or txtL5.Text <> Kage(7, Target) Or txtL6.Text <> Kage(8, Target) Or txtL7.Text <> Kage(9, Target) Or txtL8.Text <> Kage(10, Target) Or txtL9.Text <> Kage(11, Target) Or txtHougaku.Text <> HG(R) Or K(R) <> IIf(CStr(Kage(13, Target)) = "", 1, Kage(13, Target)) Then
                MsgBox(Target & "番目に登録された影データが変更されています。" & vbCrLf & "登録ボタンを押してください。", MsgBoxStyle.Critical, "LESCOM")
                Exit Sub
            Else
                If Max = 0 Then
                    Pic1A = 0
                    Pic2A = 0
                    Pic3A = 0
                    Pic4A = 0
                    Pic5A = 1
                    Pic6A = 0
                Else
                    Pic1A = 0
                    Pic2A = 0
                    Pic3A = 0
                    Pic4A = 0
                    Pic5A = 1
                    Pic6A = 0
                    Pic5 = 1
                End If
                Me.Close()
                frmMenu.Show()
            End If

        End If
        ' Reached both when an unsaved new record has empty boxes and after the saved-record
        ' branch above. It sets the same flags, closes this form, and shows frmMenu.
        Pic1A = 0
        Pic2A = 0
        Pic3A = 0
        Pic4A = 0
        Pic5A = 1
        Pic6A = 0
        Me.Close()
        frmMenu.Close()
        frmMenu.Show()
    End Sub

    Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
    End Sub

    Private Sub Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Exit Sub
    End Sub

    Private Sub frmKage1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' With no file name, record 1 is either empty, giving a fresh new record with Max = 0 and
        ' zoom 1, or filled, and then shown with its stored zoom.
        If Filename = "" Then
            ' Compared as text (the old-file import stores numbers), a Nothing slot gives "", so a
            ' never-filled first record also takes this branch.
            If Kage(1, 1) & "" = "" And Kage(2, 1) & "" = "" And Kage(3, 1) & "" = "" And Kage(4, 1) & "" = "" And Kage(5, 1) & "" = "" And Kage(6, 1) & "" = "" And Kage(7, 1) & "" = "" And Kage(8, 1) & "" = "" And Kage(9, 1) & "" = "" And Kage(10, 1) & "" = "" And Kage(11, 1) & "" = "" And HG(1) & "" = "" And Kage(13, 1) & "" = "" Then
                txtKageNumber.Text = 1
                Target = 1
                R = 1 '新規データの倍率をデフォルトに戻す
                Max = 0
                K(R) = 1
                lblRec.Text = "1/新規"

            Else
                Target = 1
                R = 1 '新規データの倍率をデフォルトに戻す
                txtKageName.Text = Kage(1, Target)
                txtKageNumber.Text = Kage(2, Target)
                txtL1.Text = Kage(3, Target)
                txtL2.Text = Kage(4, Target)
                txtL3.Text = Kage(5, Target)
                txtL4.Text = Kage(6, Target)
                txtL5.Text = Kage(7, Target)
                txtL6.Text = Kage(8, Target)
                txtL7.Text = Kage(9, Target)
                txtL8.Text = Kage(10, Target)
                txtL9.Text = Kage(11, Target)
                txtHougaku.Text = HG(R)
                ' An empty zoom slot gives the default of 1, so the drawing scale is never
                ' multiplied by 0.
                If CStr(Kage(13, Target)) = "" Then
                    K(R) = 1
                Else
                    K(R) = Kage(13, Target)
                End If
                ' Called explicitly so the picture is drawn again once K(R) has been restored,
                ' because the box assignments above redrew before the zoom was set.
                Grafic()
                lblRec.Text = Trim(Str(Target)) + "/" + Trim(Str(Max))

            End If
        Else
            ' When a file name is set, record 1 is shown as stored. The number box falls back to 1
            ' when slot 2 is empty. Redraws come from the box TextChanged handlers, and K(R) is
            ' left as it is, which SetData later treats as 1.
            Target = 1
            R = 1 '新規データの倍率をデフォルトに戻す
            txtKageName.Text = Kage(1, Target)
            If IsNothing(Max) Then
                txtKageNumber.Text = 1
            Else

                If Kage(2, Target) = Nothing Then
                    txtKageNumber.Text = 1
                Else
                    txtKageNumber.Text = Kage(2, Target)
                End If

            End If
            txtL1.Text = Kage(3, Target)
            txtL2.Text = Kage(4, Target)
            txtL3.Text = Kage(5, Target)
            txtL4.Text = Kage(6, Target)
            txtL5.Text = Kage(7, Target)
            txtL6.Text = Kage(8, Target)
            txtL7.Text = Kage(9, Target)
            txtL8.Text = Kage(10, Target)
            txtL9.Text = Kage(11, Target)
            txtHougaku.Text = HG(R)
            ' Max = 0 means nothing has been saved yet, so the label shows "新規" instead of a
            ' count.
            If Max = 0 Then
                lblRec.Text = Trim(Str(Target)) + "/新規"
            Else
                lblRec.Text = Trim(Str(Target)) + "/" + Trim(Str(Max))
            End If
        End If
    End Sub
    Private Sub frmKage1_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        Dim Kgn, Kgn2, Kgl1, Kgl2, Kgl3, Kgl4, Kgl5, Kgl6, Kgl7, Kgl8, Kgl9, HGk As Object
        Kgn = txtKageName.Text
        Kgn2 = txtKageNumber.Text
        Kgl1 = txtL1.Text
        Kgl2 = txtL2.Text
        Kgl3 = txtL3.Text
        Kgl4 = txtL4.Text
        Kgl5 = txtL5.Text
        Kgl6 = txtL6.Text
        Kgl7 = txtL7.Text
        Kgl8 = txtL8.Text
        Kgl9 = txtL9.Text
        HGk = txtHougaku.Text

    End Sub

    Private Sub txtHougaku_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtHougaku.TextChanged
        ' An empty box, a lone comma, or six spaces is cleared and redrawn without a message.
        ' Clearing a changed box fires this handler again, which then finds "".
        If txtHougaku.Text = "" Or txtHougaku.Text = "," Or txtHougaku.Text = "      " Then
            Grafic()
            txtHougaku.Text = ""

            Exit Sub
        End If
        ' Anything IsNumeric rejects is cleared after the message. The clearing fires this handler
        ' again, and the value then falls through to the range check and the redraw.
        If Not IsNumeric(txtHougaku.Text) Then
            MsgBox("入力エラー！！" & vbCrLf & "数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
            txtHougaku.Text = ""

        End If
        ' Values above 360 or below 0 are refused. For example, "400" is cleared and "360" is kept.
        If Val(txtHougaku.Text) > 360 Or Val(txtHougaku.Text) < 0 Then
            MsgBox("方角は0から360までの値を入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
            txtHougaku.Text = ""

        End If
        Grafic()
    End Sub

    ''' <summary>
    ''' The comma is refused because the box clears itself and frmError1 opens modally. The key
    ''' itself is not suppressed (Handled is set only for code 0), so the comma lands in the emptied
    ''' box and TextChanged then clears the lone ",".
    ''' </summary>
    Private Sub txtHougaku_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtHougaku.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If KeyAscii = 44 Then '入力された文字が","の場合は無効
            txtHougaku.Text = ""
            frmError1.ShowDialog()
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub txtKageName_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtKageName.TextChanged
        Dim stxt As Object
        stxt = txtKageName.Text
    End Sub

    Private Sub txtL1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtL1.TextChanged
        ' Same filter as the direction box but with no range check. Values IsNumeric accepts,
        ' including negative ones, reach Grafic as typed.
        If txtL1.Text = "" Or txtL1.Text = "," Or txtL1.Text = "      " Then
            txtL1.Text = ""
            Grafic()

            Exit Sub
        End If
        Dim ans
        ans = txtL1.Text
        If Not IsNumeric(ans) Then
            MsgBox("入力エラー！！" & vbCrLf & "数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
            ans = ""
            txtL1.Text = ""

        End If
        Grafic()
    End Sub

    ''' <summary>
    ''' The comma handling is the same as for the direction box: clear, show frmError1, and let
    ''' TextChanged remove the comma that still arrives.
    ''' </summary>
    Private Sub txtL1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtL1.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = 44 Then '入力された文字が","の場合は無効
            Dim strBlank
            strBlank = ""
            txtL1.Text = ""
            frmError1.ShowDialog()
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' L-2, the window width, uses the L-1 filter. A value of 0 hides the window in the drawing.
    ''' </summary>
    Private Sub txtL2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtL2.TextChanged
        If txtL2.Text = "" Or txtL2.Text = "," Or txtL2.Text = "      " Then
            txtL2.Text = ""
            Grafic()

            Exit Sub
        End If
        If Not IsNumeric(txtL2.Text) Then
            MsgBox("入力エラー！！" & vbCrLf & "数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
            txtL2.Text = ""

        End If
        Grafic()
    End Sub

    ''' <summary>
    ''' Comma handling as for L-1.
    ''' </summary>
    Private Sub txtL2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtL2.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If KeyAscii = 44 Then '入力された文字が","の場合は無効
            txtL2.Text = ""
            frmError1.ShowDialog()
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' L-3, the wall height, uses the L-1 filter. Its value feeds the vertical fit of the scale in
    ''' Grafic.
    ''' </summary>
    Private Sub txtL3_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtL3.TextChanged
        If txtL3.Text = "" Or txtL3.Text = "," Or txtL3.Text = "      " Then
            txtL3.Text = ""
            Grafic()

            Exit Sub
        End If
        If Not IsNumeric(txtL3.Text) Then
            MsgBox("入力エラー！！" & vbCrLf & "数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
            txtL3.Text = ""

        End If
        Grafic()
    End Sub

    ''' <summary>
    ''' Comma handling as for L-1.
    ''' </summary>
    Private Sub txtL3_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtL3.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If KeyAscii = 44 Then '入力された文字が","の場合は無効
            txtL3.Text = ""
            frmError1.ShowDialog()
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' L-4, the window's distance below the top, uses the L-1 filter.
    ''' </summary>
    Private Sub txtL4_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtL4.TextChanged
        If txtL4.Text = "" Or txtL4.Text = "," Or txtL4.Text = "      " Then
            txtL4.Text = ""
            Grafic()

            Exit Sub
        End If
        If Not IsNumeric(txtL4.Text) Then
            MsgBox("入力エラー！！" & vbCrLf & "数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
            txtL4.Text = ""

        End If
        Grafic()
    End Sub

    ''' <summary>
    ''' Comma handling as for L-1.
    ''' </summary>
    Private Sub txtL4_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtL4.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If KeyAscii = 44 Then '入力された文字が","の場合は無効
            txtL4.Text = ""
            frmError1.ShowDialog()
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' L-5, the window height, uses the L-1 filter. A value of 0 hides the window in the drawing.
    ''' </summary>
    Private Sub txtL5_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtL5.TextChanged
        If txtL5.Text = "" Or txtL5.Text = "," Or txtL5.Text = "      " Then
            txtL5.Text = ""
            Grafic()

            Exit Sub
        End If
        If Not IsNumeric(txtL5.Text) Then
            MsgBox("入力エラー！！" & vbCrLf & "数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
            txtL5.Text = ""

        End If
        Grafic()
    End Sub

    ''' <summary>
    ''' Comma handling as for L-1.
    ''' </summary>
    Private Sub txtL5_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtL5.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If KeyAscii = 44 Then '入力された文字が","の場合は無効
            txtL5.Text = ""
            frmError1.ShowDialog()
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' L-6, the wall width, uses the L-1 filter. Its value feeds the horizontal fit of the scale,
    ''' and 0 collapses the wall to a line.
    ''' </summary>
    Private Sub txtL6_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtL6.TextChanged
        If txtL6.Text = "" Or txtL6.Text = "," Or txtL6.Text = "      " Then
            txtL6.Text = ""
            Grafic()

            Exit Sub
        End If
        If Not IsNumeric(txtL6.Text) Then
            MsgBox("入力エラー！！" & vbCrLf & "数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
            txtL6.Text = ""

        End If
        Grafic()
    End Sub

    ''' <summary>
    ''' Comma handling as for L-1.
    ''' </summary>
    Private Sub txtL6_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtL6.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If KeyAscii = 44 Then '入力された文字が","の場合は無効
            txtL6.Text = ""
            frmError1.ShowDialog()
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' L-7, the eaves depth, uses the L-1 filter. A positive value adds the eaves band in elevation
    ''' and the dashed outline in plan.
    ''' </summary>
    Private Sub txtL7_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtL7.TextChanged
        If txtL7.Text = "" Or txtL7.Text = "," Or txtL7.Text = "      " Then
            txtL7.Text = ""
            Grafic()
            Exit Sub
        End If
        If Not IsNumeric(txtL7.Text) Then
            MsgBox("入力エラー！！" & vbCrLf & "数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
            txtL7.Text = ""

        End If
        Grafic()
    End Sub

    ''' <summary>
    ''' Comma handling as for L-1.
    ''' </summary>
    Private Sub txtL7_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtL7.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If KeyAscii = 44 Then '入力された文字が","の場合は無効
            txtL7.Text = ""
            frmError1.ShowDialog()
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' L-8, the B-side wing wall, uses the L-1 filter. Its value feeds the plan-depth fit of the
    ''' scale.
    ''' </summary>
    Private Sub txtL8_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtL8.TextChanged
        If txtL8.Text = "" Or txtL8.Text = "," Or txtL8.Text = "      " Then
            txtL8.Text = ""
            Grafic()

            Exit Sub
        End If
        If Not IsNumeric(txtL8.Text) Then
            MsgBox("入力エラー！！" & vbCrLf & "数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
            txtL8.Text = ""

        End If
        Grafic()
    End Sub

    ''' <summary>
    ''' Comma handling as for L-1.
    ''' </summary>
    Private Sub txtL8_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtL8.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If KeyAscii = 44 Then '入力された文字が","の場合は無効
            txtL8.Text = ""
            frmError1.ShowDialog()
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' L-9, the A-side wing wall, uses the L-1 filter. Its value feeds the plan-depth fit of the
    ''' scale.
    ''' </summary>
    Private Sub txtL9_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtL9.TextChanged
        If txtL9.Text = "" Or txtL9.Text = "," Or txtL9.Text = "      " Then
            txtL9.Text = ""
            Grafic()

            Exit Sub
        End If
        If Not IsNumeric(txtL9.Text) Then
            MsgBox("入力エラー！！" & vbCrLf & "数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
            txtL9.Text = ""

        End If
        Grafic()
    End Sub

    ''' <summary>
    ''' Comma handling as for L-1.
    ''' </summary>
    Private Sub txtL9_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtL9.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If KeyAscii = 44 Then '入力された文字が","の場合は無効
            txtL9.Text = ""
            frmError1.ShowDialog()
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

End Class
