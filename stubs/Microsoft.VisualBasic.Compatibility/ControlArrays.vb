' Stand-in for the control arrays of the VB6 compatibility library (Microsoft.VisualBasic.Compatibility.VB6),
' which cannot be had here. Only what the forms call: New(container), SetIndex, GetIndex, the default Item,
' a Click event raised with the clicked control as sender, and ISupportInitialize for the designer.
Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public Class ControlArray(Of T As Control)
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly _controls As New Dictionary(Of Short, T)
        Private ReadOnly _indices As New Dictionary(Of T, Short)

        ''' <summary>
        ''' Only Click is relayed in this stub; the library's control arrays also pass on the
        ''' controls' other events, such as MouseDown or KeyPress, with the control as sender.
        ''' </summary>
        Public Event Click As EventHandler

        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Sub SetIndex(ByVal control As T, ByVal index As Short)
            _controls(index) = control
            _indices(control) = index
            AddHandler control.Click, AddressOf ControlClick
        End Sub

        Public Function GetIndex(ByVal control As T) As Short
            Return _indices(control)
        End Function

        Default Public ReadOnly Property Item(ByVal index As Short) As T
            Get
                Return _controls(index)
            End Get
        End Property

        Private Sub ControlClick(ByVal sender As Object, ByVal e As EventArgs)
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

    Public Class LabelArray
        Inherits ControlArray(Of Label)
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

    Public Class TextBoxArray
        Inherits ControlArray(Of TextBox)
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

End Namespace
