' Stand-in for Microsoft.VisualBasic.Compatibility (the VB6 compatibility library), which is not
' to be had here: only the members that MRef calls. TextBoxArray gathers Form1's indexed text boxes
' and raises one MouseDown for all of them; the Support functions convert twips and pixels.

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

    Public Module Support
        Private Const TwipsPerInch As Double = 1440

        Private Function ScreenDpi(ByVal horizontal As Boolean) As Double
            Using g As Graphics = Graphics.FromHwnd(IntPtr.Zero)
                Return If(horizontal, g.DpiX, g.DpiY)
            End Using
        End Function

        Public Function TwipsToPixelsX(ByVal twips As Double) As Double
            Return twips * ScreenDpi(True) / TwipsPerInch
        End Function

        Public Function TwipsToPixelsY(ByVal twips As Double) As Double
            Return twips * ScreenDpi(False) / TwipsPerInch
        End Function

        Public Function PixelsToTwipsX(ByVal pixels As Double) As Double
            Return pixels * TwipsPerInch / ScreenDpi(True)
        End Function

        Public Function PixelsToTwipsY(ByVal pixels As Double) As Double
            Return pixels * TwipsPerInch / ScreenDpi(False)
        End Function
    End Module

End Namespace
