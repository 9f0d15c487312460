' Stand-in for Guna.UI2.WinForms (not served by the package registry here): lets the user drag
' its ContainerControl, a borderless form, by the form's background.
Namespace Guna.UI2.WinForms
    ''' <summary>
    ''' ResizeForm, BorderRadius and TransparentWhileDrag are only stored here, whereas the
    ''' library's component resizes, rounds and fades the form with them.
    ''' </summary>
    Public Class Guna2BorderlessForm
        Inherits Component

        Private WithEvents Target As ContainerControl
        Private grip As Point

        Public Property BorderRadius As Integer
        Public Property DockIndicatorTransparencyValue As Double
        Public Property ResizeForm As Boolean = True
        Public Property TransparentWhileDrag As Boolean

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property ContainerControl As ContainerControl
            Get
                Return Target
            End Get
            Set(value As ContainerControl)
                Target = value
            End Set
        End Property

        Private Sub Target_MouseDown(sender As Object, e As MouseEventArgs) Handles Target.MouseDown
            grip = e.Location
        End Sub

        Private Sub Target_MouseMove(sender As Object, e As MouseEventArgs) Handles Target.MouseMove
            If e.Button = MouseButtons.Left Then
                Target.Location = New Point(Target.Left + e.X - grip.X, Target.Top + e.Y - grip.Y)
            End If
        End Sub
    End Class
End Namespace
