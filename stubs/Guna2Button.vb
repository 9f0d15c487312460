' Stand-in for Guna.UI2.WinForms (not served by the package registry here): a button that paints
' its FillColor, rounded by BorderRadius on the corners that CustomizableEdges leaves on, and its
' Text in ForeColor and Font.
Namespace Guna.UI2.WinForms
    Public Class Guna2Button
        Inherits Control

        Private _fillColor As Color = Color.RoyalBlue

        Public Property BorderRadius As Integer
        Public Property TextAlign As HorizontalAlignment = HorizontalAlignment.Center
        Public Property Animated As Boolean
        Public Property UseTransparentBackground As Boolean
        ''' <summary>
        ''' CustomizableEdges is used when painting, but Animated, DisabledState, HoverState and
        ''' ShadowDecoration are only stored. The library's button changes its colours on hover and
        ''' when disabled, and can draw a shadow.
        ''' </summary>
        Public ReadOnly Property CustomizableEdges As New CustomizableEdges()
        Public ReadOnly Property DisabledState As New ControlState()
        Public ReadOnly Property HoverState As New ControlState()
        Public ReadOnly Property ShadowDecoration As New ShadowDecoration()

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint Or
                     ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.ResizeRedraw, True)
            ForeColor = Color.White
        End Sub

        Public Property FillColor As Color
            Get
                Return _fillColor
            End Get
            Set(value As Color)
                _fillColor = value
                Invalidate()
            End Set
        End Property

        ''' <summary>The outline that is filled: a rectangle whose enabled corners are rounded.</summary>
        Protected Overridable Function Outline() As GraphicsPath
            Dim r As Rectangle = ClientRectangle
            Dim d As Integer = Math.Min(BorderRadius * 2, Math.Min(r.Width, r.Height))
            Dim path As New GraphicsPath()
            If d <= 0 Then
                path.AddRectangle(r)
                Return path
            End If
            Corner(path, CustomizableEdges.TopLeft, New Rectangle(r.X, r.Y, d, d), 180, r.Location)
            Corner(path, CustomizableEdges.TopRight, New Rectangle(r.Right - d, r.Y, d, d), 270, New Point(r.Right, r.Y))
            Corner(path, CustomizableEdges.BottomRight, New Rectangle(r.Right - d, r.Bottom - d, d, d), 0, New Point(r.Right, r.Bottom))
            Corner(path, CustomizableEdges.BottomLeft, New Rectangle(r.X, r.Bottom - d, d, d), 90, New Point(r.X, r.Bottom))
            path.CloseFigure()
            Return path
        End Function

        Private Shared Sub Corner(path As GraphicsPath, rounded As Boolean, arc As Rectangle, startAngle As Single, square As Point)
            If rounded Then
                path.AddArc(arc, startAngle, 90)
            Else
                path.AddLine(square, square)
            End If
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
            Using path As GraphicsPath = Outline(), fill As New SolidBrush(FillColor)
                e.Graphics.FillPath(fill, path)
            End Using
            Dim align As TextFormatFlags = TextFormatFlags.HorizontalCenter
            If TextAlign = HorizontalAlignment.Left Then align = TextFormatFlags.Left
            If TextAlign = HorizontalAlignment.Right Then align = TextFormatFlags.Right
            TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, ForeColor,
                                  align Or TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak)
            MyBase.OnPaint(e)
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            Invalidate()
            MyBase.OnTextChanged(e)
        End Sub
    End Class

    ''' <summary>A tile of the board: a Guna2Button by another name.</summary>
    Public Class Guna2TileButton
        Inherits Guna2Button
    End Class

    ''' <summary>A round Guna2Button.</summary>
    Public Class Guna2CircleButton
        Inherits Guna2Button

        ''' <summary>
        ''' Guna2CircleButton replaces the outline with an ellipse over the client area, so
        ''' BorderRadius and CustomizableEdges have no effect on it.
        ''' </summary>
        Protected Overrides Function Outline() As GraphicsPath
            Dim path As New GraphicsPath()
            path.AddEllipse(ClientRectangle)
            Return path
        End Function
    End Class
End Namespace
