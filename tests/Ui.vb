<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Answers the program's modal boxes (MsgBox, InputBox, ShowDialog forms) during a test: a timer on the
''' test's thread finds each modal form, records its text and the text of its controls, and answers it.
''' </summary>
Public Class Ui
    Implements IDisposable

    Public ReadOnly Seen As New List(Of String)
    Private ReadOnly answers As New Queue(Of Func(Of Form, Boolean))
    Private ReadOnly known As New HashSet(Of Form)
    Private WithEvents timer As New Timer With {.Interval = 150}

    ''' <summary>Forms shown when the watcher starts are the program's own and are left alone.</summary>
    Public Sub New()
        For Each f As Form In Application.OpenForms
            If f.Visible Then known.Add(f)
        Next
        timer.Start()
    End Sub

    ''' <summary>Queues an answer: a button whose text contains one of the words (はい, OK, Yes ...).</summary>
    Public Function Click(ParamArray words() As String) As Ui
        answers.Enqueue(Function(f) ClickButton(f, words))
        Return Me
    End Function

    ''' <summary>Queues an answer that fills the box's text field (InputBox) and presses OK.</summary>
    Public Function Type(ByVal text As String) As Ui
        answers.Enqueue(Function(f)
                            Dim box = All(f).OfType(Of TextBox)().FirstOrDefault()
                            If box IsNot Nothing Then box.Text = text
                            Return ClickButton(f, {"OK", "&OK"})
                        End Function)
        Return Me
    End Function

    ''' <summary>Queues any other answer, given the modal form.</summary>
    Public Function Answer(ByVal act As Func(Of Form, Boolean)) As Ui
        answers.Enqueue(act)
        Return Me
    End Function

    Public ReadOnly Property Text As String
        Get
            Return String.Join(vbLf, Seen)
        End Get
    End Property

    Private Sub Tick(sender As Object, e As EventArgs) Handles timer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If known.Contains(f) OrElse Not f.Modal OrElse Not f.Visible Then Continue For
            known.Add(f)
            ' Mono draws a MsgBox's message itself and keeps it in a private field of the box's form.
            Dim message = f.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).
                Where(Function(x) x.FieldType Is GetType(String) AndAlso x.DeclaringType Is f.GetType()).Select(Function(x) CStr(x.GetValue(f)))
            Seen.Add(f.Text & ": " & String.Join(" | ", message.Concat(All(f).Select(Function(c) c.Text)).Where(Function(s) s <> "")))
            Dim act = If(answers.Count > 0, answers.Dequeue(), Function(x As Form) ClickButton(x, {"OK", "はい", "Yes"}))
            If Not act(f) Then f.Close()
        Next
    End Sub

    Public Shared Function All(ByVal c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(All(x)))
    End Function

    Private Shared Function ClickButton(ByVal f As Form, ByVal words As String()) As Boolean
        Dim b = All(f).OfType(Of Button)().FirstOrDefault(Function(x) words.Any(Function(w) x.Text.Replace("&", "").Contains(w.Replace("&", ""))))
        If b Is Nothing Then Return False
        b.PerformClick()
        Return True
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Stop()
        timer.Dispose()
    End Sub
End Class

''' <summary>
''' Each test starts as the program does after a fresh start: no window open, no data file left open by
''' an earlier test. An exception in one of the program's event handlers fails the test with its own message.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    Private ReadOnly faults As New List(Of Exception)

    Protected Sub New()
        FileSystem.Reset()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(x) Not x.IsMdiChild).ToList()
            f.Dispose()
        Next
        Application.DoEvents()
        AddHandler Application.ThreadException, AddressOf Fault
    End Sub

    Private Sub Fault(sender As Object, e As Threading.ThreadExceptionEventArgs)
        faults.Add(e.Exception)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        RemoveHandler Application.ThreadException, AddressOf Fault
        If faults.Count > 0 Then Throw New AggregateException("The program failed in an event handler", faults)
    End Sub
End Class
