' Stand-in for Microsoft.VisualBasic.Compatibility (the VB6 compatibility library), which is not
' to be had here: only the members that MRef calls. TextBoxArray gathers Form1's indexed text boxes
' and raises one MouseDown for all of them.

Namespace Global.Microsoft.VisualBasic.Compatibility.VB6

    Public Class TextBoxArray
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize

        Private ReadOnly boxes As New Dictionary(Of Short, TextBox)

        Public Event MouseDown As MouseEventHandler

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Short) As TextBox
            Get
                Return boxes(index)
            End Get
        End Property

        Public Sub SetIndex(ByVal box As TextBox, ByVal index As Short)
            boxes(index) = box
            AddHandler box.MouseDown, AddressOf Box_MouseDown
        End Sub

        Private Sub Box_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
            RaiseEvent MouseDown(sender, e)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
