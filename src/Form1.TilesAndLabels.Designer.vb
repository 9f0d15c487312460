Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Guna2TileButton18 As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents Guna2TileButton19 As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents Guna2TileButton20 As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents Guna2TileButton21 As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents Guna2TileButton22 As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents Guna2TileButton13 As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents Guna2TileButton14 As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents Guna2TileButton15 As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents Guna2TileButton16 As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents Guna2TileButton17 As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents Guna2TileButton12 As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
