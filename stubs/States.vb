' Stand-in for Guna.UI2.WinForms (not served by the package registry here): the option groups
' that the designers set on its controls. They only hold what is set.
Namespace Guna.UI2.WinForms
    ''' <summary>Which corners BorderRadius rounds.</summary>
    Public Class CustomizableEdges
        Public Property TopLeft As Boolean = True
        Public Property TopRight As Boolean = True
        Public Property BottomLeft As Boolean = True
        Public Property BottomRight As Boolean = True
    End Class

    ''' <summary>The colours of a control while disabled, hovered or focused.</summary>
    Public Class ControlState
        Public Property BorderColor As Color
        Public Property CustomBorderColor As Color
        Public Property FillColor As Color
        Public Property ForeColor As Color
        Public Property PlaceholderForeColor As Color
    End Class

    Public Class ShadowDecoration
        Public Property Mode As Enums.ShadowMode
    End Class
End Namespace

Namespace Guna.UI2.WinForms.Enums
    Public Enum ShadowMode
        Circle
    End Enum
End Namespace
