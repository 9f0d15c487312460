' Stand-in for Guna.UI2.WinForms (not served by the package registry here): an editable text box
' framed in BorderColor, starting with DefaultText and showing PlaceholderText while empty.
Namespace Guna.UI2.WinForms
    Public Class Guna2TextBox
        Inherits Control

        Private WithEvents Box As New TextBox() With {.BorderStyle = BorderStyle.None, .BackColor = Color.White}
        Private WithEvents Placeholder As New Label() With {.BackColor = Color.White, .ForeColor = Color.Gray}

        Public Property BorderColor As Color = Color.Silver
        ''' <summary>
        ''' DisabledState, FocusedState and HoverState are only stored, and the frame is always
        ''' drawn in BorderColor. The library's text box switches to those states' border and fill
        ''' colours on focus, on hover and while disabled.
        ''' </summary>
        Public ReadOnly Property DisabledState As New ControlState()
        Public ReadOnly Property FocusedState As New ControlState()
        Public ReadOnly Property HoverState As New ControlState()

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint Or ControlStyles.ResizeRedraw, True)
            Controls.Add(Placeholder)
            Controls.Add(Box)
            Placeholder.BringToFront()
        End Sub

        Public Overrides Property Text As String
            Get
                Return Box.Text
            End Get
            Set(value As String)
                Box.Text = value
            End Set
        End Property

        Public WriteOnly Property DefaultText As String
            Set(value As String)
                Text = value
            End Set
        End Property

        Public Property PlaceholderText As String
            Get
                Return Placeholder.Text
            End Get
            Set(value As String)
                Placeholder.Text = value
            End Set
        End Property

        Public Property PasswordChar As Char
            Get
                Return Box.PasswordChar
            End Get
            Set(value As Char)
                Box.PasswordChar = value
            End Set
        End Property

        Public Property SelectedText As String
            Get
                Return Box.SelectedText
            End Get
            Set(value As String)
                Box.SelectedText = value
            End Set
        End Property

        Private Sub Box_TextChanged(sender As Object, e As EventArgs) Handles Box.TextChanged
            Placeholder.Visible = Box.Text = ""
            OnTextChanged(e)
        End Sub

        Private Sub Placeholder_Click(sender As Object, e As EventArgs) Handles Placeholder.Click
            Box.Focus()
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            Box.SetBounds(4, Math.Max(1, (Height - Box.Height) \ 2), Math.Max(1, Width - 8), Box.Height)
            Placeholder.Bounds = Box.Bounds
            MyBase.OnLayout(e)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            e.Graphics.Clear(Color.White)
            Using frame As New Pen(BorderColor)
                e.Graphics.DrawRectangle(frame, 0, 0, Width - 1, Height - 1)
            End Using
            MyBase.OnPaint(e)
        End Sub
    End Class
End Namespace
