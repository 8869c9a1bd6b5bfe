' Stand-in for the control arrays of Microsoft.VisualBasic.Compatibility.VB6, the VB6
' compatibility library, which is not to be had here. Only the members that the program's
' designers and handlers call: New(IContainer), SetIndex, GetIndex, the default Item(Short),
' ISupportInitialize, and the Click / TextChanged events raised with the member control as sender.
Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public MustInherit Class ControlArrayBase(Of T As Control)
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly members As New SortedDictionary(Of Short, T)

        ''' <summary>
        ''' Only Click and TextChanged of each member are passed on in this stub, with the member as
        ''' sender; the library's arrays, such as ButtonArray, also raise the members' other events,
        ''' such as MouseDown and KeyPress.
        ''' </summary>
        Public Event Click As EventHandler
        Public Event TextChanged As EventHandler

        Protected Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Sub SetIndex(ByVal o As T, ByVal index As Short)
            members(index) = o
            AddHandler o.Click, AddressOf MemberClick
            AddHandler o.TextChanged, AddressOf MemberTextChanged
        End Sub

        Public Function GetIndex(ByVal o As T) As Short
            For Each pair As KeyValuePair(Of Short, T) In members
                If pair.Value Is o Then Return pair.Key
            Next
            Throw New ArgumentException("not a member of this control array")
        End Function

        Default Public ReadOnly Property Item(ByVal index As Short) As T
            Get
                Return members(index)
            End Get
        End Property

        Private Sub MemberClick(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent Click(sender, e)
        End Sub

        Private Sub MemberTextChanged(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent TextChanged(sender, e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class LabelArray
        Inherits ControlArrayBase(Of Label)
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class TextBoxArray
        Inherits ControlArrayBase(Of TextBox)
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class ButtonArray
        Inherits ControlArrayBase(Of Button)
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class ComboBoxArray
        Inherits ControlArrayBase(Of ComboBox)
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class CheckBoxArray
        Inherits ControlArrayBase(Of CheckBox)
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

End Namespace
