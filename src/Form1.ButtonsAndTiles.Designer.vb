Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Guna2BorderlessForm1 As Guna.UI2.WinForms.Guna2BorderlessForm
    Friend WithEvents Guna2Button1 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2Separator1 As Guna.UI2.WinForms.Guna2Separator
    Friend WithEvents Guna2TileButton8 As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents Guna2TileButton7 As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents Guna2TileButton6 As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents Guna2TileButton5 As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents Guna2TileButton4 As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents Guna2TileButton3 As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents Guna2TileButton2 As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents Guna2TileButton1 As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents Guna2TileButton11 As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents Guna2TileButton10 As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents Guna2TileButton9 As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents Guna2TileButton43 As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents Guna2TileButton38 As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents Guna2TileButton39 As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents Guna2TileButton40 As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents Guna2TileButton41 As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents Guna2TileButton42 As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents Guna2TileButton33 As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents Guna2TileButton34 As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents Guna2TileButton35 As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents Guna2TileButton36 As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents Guna2TileButton37 As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents Guna2TileButton28 As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents Guna2TileButton29 As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents Guna2TileButton30 As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents Guna2TileButton31 As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents Guna2TileButton32 As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents Guna2TileButton23 As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents Guna2TileButton24 As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents Guna2TileButton25 As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents Guna2TileButton26 As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents Guna2TileButton27 As Guna.UI2.WinForms.Guna2TileButton
End Class
