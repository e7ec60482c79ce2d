' Stand-in for the VB6 compatibility library (Microsoft.VisualBasic.Compatibility.VB6), which can't be had here.
' It holds only what the upgraded designers and code call: the control-array types (SetIndex, GetIndex, Item,
' GetItem, and the events of any member raised on the array) and the twips / item-string helpers.
Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public Module Support
        ''' <summary>
        ''' Both axes use a fixed 15 twips a pixel in this stub, unlike the library, which takes
        ''' twips per pixel from the screen's DPI and gives 15 only at 96 DPI.
        ''' </summary>
        Private Const TwipsPerPixel As Single = 15

        Public Function TwipsToPixelsX(ByVal twips As Double) As Single
            Return CSng(twips / TwipsPerPixel)
        End Function

        Public Function TwipsToPixelsY(ByVal twips As Double) As Single
            Return CSng(twips / TwipsPerPixel)
        End Function

        Public Function PixelsToTwipsX(ByVal pixels As Double) As Single
            Return CSng(pixels * TwipsPerPixel)
        End Function

        Public Function PixelsToTwipsY(ByVal pixels As Double) As Single
            Return CSng(pixels * TwipsPerPixel)
        End Function

        Public Function GetItemString(ByVal list As ListControl, ByVal index As Integer) As String
            Dim combo = TryCast(list, ComboBox)
            If combo IsNot Nothing Then Return If(index < combo.Items.Count, combo.GetItemText(combo.Items(index)), "")
            Dim box = DirectCast(list, ListBox)
            Return If(index < box.Items.Count, box.GetItemText(box.Items(index)), "")
        End Function
    End Module

    ''' <summary>Members by index; each member's events are raised by the array with the member as sender.</summary>
    Public MustInherit Class BaseControlArray(Of T As Component)
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly members As New SortedDictionary(Of Short, T)

        Public Event Click As EventHandler
        Public Event TextChanged As EventHandler
        Public Event Enter As EventHandler
        Public Event CheckedChanged As EventHandler
        Public Event SelectedIndexChanged As EventHandler
        Public Event KeyPress As KeyPressEventHandler
        Public Event MouseDown As MouseEventHandler

        Protected Sub New()
        End Sub

        Protected Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Sub SetIndex(ByVal member As T, ByVal index As Short)
            members(index) = member
            Hook(member)
        End Sub

        Public Function GetIndex(ByVal member As T) As Short
            For Each pair In members
                If pair.Value Is member Then Return pair.Key
            Next
            Return -1
        End Function

        Default Public ReadOnly Property Item(ByVal index As Short) As T
            Get
                Return members(index)
            End Get
        End Property

        Public Function GetItem(ByVal index As Short) As T
            Return members(index)
        End Function

        Public ReadOnly Property Count() As Short
            Get
                Return CShort(members.Count)
            End Get
        End Property

        Protected Overridable Sub Hook(ByVal member As T)
            Dim control = TryCast(member, Control)
            If control Is Nothing Then Return
            AddHandler control.Click, AddressOf OnClick
            AddHandler control.TextChanged, AddressOf OnTextChanged
            AddHandler control.Enter, AddressOf OnEnter
            AddHandler control.KeyPress, AddressOf OnKeyPress
            AddHandler control.MouseDown, AddressOf OnMouseDown
        End Sub

        Protected Sub OnClick(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent Click(sender, e)
        End Sub

        Protected Sub OnTextChanged(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent TextChanged(sender, e)
        End Sub

        Protected Sub OnEnter(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent Enter(sender, e)
        End Sub

        Protected Sub OnCheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent CheckedChanged(sender, e)
        End Sub

        Protected Sub OnSelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent SelectedIndexChanged(sender, e)
        End Sub

        Protected Sub OnKeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
            RaiseEvent KeyPress(sender, e)
        End Sub

        Protected Sub OnMouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
            RaiseEvent MouseDown(sender, e)
        End Sub
    End Class

    Public Class TextBoxArray
        Inherits BaseControlArray(Of TextBox)
        Public Sub New()
        End Sub
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class LabelArray
        Inherits BaseControlArray(Of Label)
        Public Sub New()
        End Sub
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class ButtonArray
        Inherits BaseControlArray(Of Button)
        Public Sub New()
        End Sub
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class GroupBoxArray
        Inherits BaseControlArray(Of GroupBox)
        Public Sub New()
        End Sub
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class ComboBoxArray
        Inherits BaseControlArray(Of ComboBox)
        Public Sub New()
        End Sub
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
        Protected Overrides Sub Hook(ByVal member As ComboBox)
            MyBase.Hook(member)
            AddHandler member.SelectedIndexChanged, AddressOf OnSelectedIndexChanged
        End Sub
    End Class

    Public Class RadioButtonArray
        Inherits BaseControlArray(Of RadioButton)
        Public Sub New()
        End Sub
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
        Protected Overrides Sub Hook(ByVal member As RadioButton)
            MyBase.Hook(member)
            AddHandler member.CheckedChanged, AddressOf OnCheckedChanged
        End Sub
    End Class

    Public Class ToolStripMenuItemArray
        Inherits BaseControlArray(Of ToolStripMenuItem)
        Public Sub New()
        End Sub
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
        Protected Overrides Sub Hook(ByVal member As ToolStripMenuItem)
            AddHandler member.Click, AddressOf OnClick
        End Sub
    End Class
End Namespace
