' Stand-in for the VB6 control arrays of Microsoft.VisualBasic.Compatibility (ButtonArray,
' PictureBoxArray, LabelArray), which no registry serves and Mono lacks. It holds only the
' members that the forms call: the designer's SetIndex, the handlers' GetIndex and Click, and
' the default Item.
Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public MustInherit Class ControlArray(Of T As Control)
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly controls As New Dictionary(Of Short, T)

        ''' <summary>
        ''' Raised when any control of the array is clicked, with that control as sender.
        ''' </summary>
        Public Event Click As EventHandler

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Short) As T
            Get
                Return controls(index)
            End Get
        End Property

        Public Sub SetIndex(ByVal control As T, ByVal index As Short)
            controls(index) = control
            AddHandler control.Click, AddressOf OnControlClick
        End Sub

        Public Function GetIndex(ByVal control As T) As Short
            Return controls.First(Function(pair) pair.Value Is control).Key
        End Function

        Private Sub OnControlClick(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent Click(sender, e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ButtonArray
        Inherits ControlArray(Of Button)

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class PictureBoxArray
        Inherits ControlArray(Of PictureBox)

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class LabelArray
        Inherits ControlArray(Of Label)

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class
End Namespace
