' Stand-in for Guna.UI2.WinForms (not served by the package registry here): a panel painted in
' its FillColor, and a separator line of FillColor, FillThickness thick.
Namespace Guna.UI2.WinForms
    Public Class Guna2Panel
        Inherits Panel

        Private _fillColor As Color = Color.Transparent

        Public Property FillColor As Color
            Get
                Return _fillColor
            End Get
            Set(value As Color)
                _fillColor = value
                Invalidate()
            End Set
        End Property

        ''' <summary>
        ''' This stub fills the whole client area with square corners and no border, unlike Guna's
        ''' panel, which rounds BorderRadius corners and draws a border.
        ''' </summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Using fill As New SolidBrush(FillColor)
                e.Graphics.FillRectangle(fill, ClientRectangle)
            End Using
            MyBase.OnPaint(e)
        End Sub
    End Class

    Public Class Guna2Separator
        Inherits Control

        Public Property FillColor As Color = Color.Silver
        Public Property FillThickness As Integer = 1
        Public Property UseTransparentBackground As Boolean

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint, True)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Using line As New Pen(FillColor, FillThickness)
                e.Graphics.DrawLine(line, 0, Height \ 2, Width, Height \ 2)
            End Using
            MyBase.OnPaint(e)
        End Sub
    End Class
End Namespace
