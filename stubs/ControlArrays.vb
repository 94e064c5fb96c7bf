' Stand-in for the control arrays of Microsoft.VisualBasic.Compatibility.VB6, which can't be had here.
' Only what Bemessen calls: the constructor with a container, SetIndex, GetIndex, the default
' indexer, ISupportInitialize, and the TextChanged / Click events of the members.
Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public MustInherit Class ControlArray(Of T As Control)
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly members As New Dictionary(Of Short, T)

        Protected Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Short) As T
            Get
                Return members(index)
            End Get
        End Property

        Public Sub SetIndex(ByVal member As T, ByVal index As Short)
            members(index) = member
            Hook(member)
        End Sub

        Public Function GetIndex(ByVal member As T) As Short
            For Each pair As KeyValuePair(Of Short, T) In members
                If pair.Value Is member Then Return pair.Key
            Next
            Return -1
        End Function

        ''' <summary>Joins a new member's events to the array's events.</summary>
        Protected Overridable Sub Hook(ByVal member As T)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' Forwards no events of its labels; the library's LabelArray raises Click and the other events
    ''' of its members.
    ''' </summary>
    Public Class LabelArray
        Inherits ControlArray(Of Label)
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class GroupBoxArray
        Inherits ControlArray(Of GroupBox)
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class TextBoxArray
        Inherits ControlArray(Of TextBox)
        ''' <summary>
        ''' Only TextChanged is passed on here; the library's TextBoxArray forwards its members'
        ''' other events as well.
        ''' </summary>
        Public Event TextChanged As EventHandler

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub

        Protected Overrides Sub Hook(ByVal member As TextBox)
            AddHandler member.TextChanged, Sub(sender, e) RaiseEvent TextChanged(sender, e)
        End Sub
    End Class

    Public Class PictureBoxArray
        Inherits ControlArray(Of PictureBox)
        Public Event Click As EventHandler

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub

        Protected Overrides Sub Hook(ByVal member As PictureBox)
            AddHandler member.Click, Sub(sender, e) RaiseEvent Click(sender, e)
        End Sub
    End Class

    Public Module Support
        Public Function FontChangeBold(ByVal font As Font, ByVal bold As Boolean) As Font
            Dim style As FontStyle = If(bold, font.Style Or FontStyle.Bold, font.Style And Not FontStyle.Bold)
            Return New Font(font, style)
        End Function
    End Module
End Namespace
