' Stand-in for the control arrays of the VB6 compatibility library (Microsoft.VisualBasic.Compatibility),
' which is not to be had here. It holds only what the Sudoku form calls: the constructor, SetIndex,
' BeginInit/EndInit and, for text boxes, the default Item(index).
Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public MustInherit Class ControlArray(Of T As System.Windows.Forms.Control)
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize

        Protected ReadOnly Controls As New System.Collections.Generic.Dictionary(Of Short, T)

        Protected Sub New(ByVal Container As System.ComponentModel.IContainer)
            Container.Add(Me)
        End Sub

        Public Sub SetIndex(ByVal o As T, ByVal Index As Short)
            Controls(Index) = o
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class TextBoxArray
        Inherits ControlArray(Of System.Windows.Forms.TextBox)

        Public Sub New(ByVal Container As System.ComponentModel.IContainer)
            MyBase.New(Container)
        End Sub

        Default Public ReadOnly Property Item(ByVal Index As Short) As System.Windows.Forms.TextBox
            Get
                Return Controls(Index)
            End Get
        End Property
    End Class

    Public Class GroupBoxArray
        Inherits ControlArray(Of System.Windows.Forms.GroupBox)

        Public Sub New(ByVal Container As System.ComponentModel.IContainer)
            MyBase.New(Container)
        End Sub
    End Class

End Namespace
