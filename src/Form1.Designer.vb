Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New ComponentModel.Container()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(Form1))
        Guna2BorderlessForm1 = New Guna.UI2.WinForms.Guna2BorderlessForm(components)
        Guna2Button1 = New Guna.UI2.WinForms.Guna2Button()
        Guna2Separator1 = New Guna.UI2.WinForms.Guna2Separator()
        Guna2TileButton1 = New Guna.UI2.WinForms.Guna2TileButton()
        Guna2TileButton2 = New Guna.UI2.WinForms.Guna2TileButton()
        Guna2TileButton3 = New Guna.UI2.WinForms.Guna2TileButton()
        Guna2TileButton4 = New Guna.UI2.WinForms.Guna2TileButton()
        Guna2TileButton5 = New Guna.UI2.WinForms.Guna2TileButton()
        Guna2TileButton6 = New Guna.UI2.WinForms.Guna2TileButton()
        Guna2TileButton7 = New Guna.UI2.WinForms.Guna2TileButton()
        Guna2TileButton8 = New Guna.UI2.WinForms.Guna2TileButton()
        Guna2TileButton9 = New Guna.UI2.WinForms.Guna2TileButton()
        Guna2TileButton10 = New Guna.UI2.WinForms.Guna2TileButton()
        Guna2TileButton11 = New Guna.UI2.WinForms.Guna2TileButton()
        Guna2TileButton12 = New Guna.UI2.WinForms.Guna2TileButton()
        Guna2TileButton13 = New Guna.UI2.WinForms.Guna2TileButton()
        Guna2TileButton14 = New Guna.UI2.WinForms.Guna2TileButton()
        Guna2TileButton15 = New Guna.UI2.WinForms.Guna2TileButton()
        Guna2TileButton16 = New Guna.UI2.WinForms.Guna2TileButton()
        Guna2TileButton17 = New Guna.UI2.WinForms.Guna2TileButton()
        Guna2TileButton18 = New Guna.UI2.WinForms.Guna2TileButton()
        Guna2TileButton19 = New Guna.UI2.WinForms.Guna2TileButton()
        Guna2TileButton20 = New Guna.UI2.WinForms.Guna2TileButton()
        Guna2TileButton21 = New Guna.UI2.WinForms.Guna2TileButton()
        Guna2TileButton22 = New Guna.UI2.WinForms.Guna2TileButton()
        Guna2TileButton23 = New Guna.UI2.WinForms.Guna2TileButton()
        Guna2TileButton24 = New Guna.UI2.WinForms.Guna2TileButton()
        Guna2TileButton25 = New Guna.UI2.WinForms.Guna2TileButton()
        Guna2TileButton26 = New Guna.UI2.WinForms.Guna2TileButton()
        Guna2TileButton27 = New Guna.UI2.WinForms.Guna2TileButton()
        Guna2TileButton28 = New Guna.UI2.WinForms.Guna2TileButton()
        Guna2TileButton29 = New Guna.UI2.WinForms.Guna2TileButton()
        Guna2TileButton30 = New Guna.UI2.WinForms.Guna2TileButton()
        Guna2TileButton31 = New Guna.UI2.WinForms.Guna2TileButton()
        Guna2TileButton32 = New Guna.UI2.WinForms.Guna2TileButton()
        Guna2TileButton33 = New Guna.UI2.WinForms.Guna2TileButton()
        Guna2TileButton34 = New Guna.UI2.WinForms.Guna2TileButton()
        Guna2TileButton35 = New Guna.UI2.WinForms.Guna2TileButton()
        Guna2TileButton36 = New Guna.UI2.WinForms.Guna2TileButton()
        Guna2TileButton37 = New Guna.UI2.WinForms.Guna2TileButton()
        Guna2TileButton38 = New Guna.UI2.WinForms.Guna2TileButton()
        Guna2TileButton39 = New Guna.UI2.WinForms.Guna2TileButton()
        Guna2TileButton40 = New Guna.UI2.WinForms.Guna2TileButton()
        Guna2TileButton41 = New Guna.UI2.WinForms.Guna2TileButton()
        Guna2TileButton42 = New Guna.UI2.WinForms.Guna2TileButton()
        Guna2TileButton43 = New Guna.UI2.WinForms.Guna2TileButton()
        Label1 = New Label()
        Label4 = New Label()
        Label5 = New Label()
        Label2 = New Label()
        SuspendLayout()
        ' 
        ' Guna2BorderlessForm1
        ' 
        Guna2BorderlessForm1.BorderRadius = 10
        Guna2BorderlessForm1.ContainerControl = Me
        Guna2BorderlessForm1.DockIndicatorTransparencyValue = 0.6R
        Guna2BorderlessForm1.ResizeForm = False
        Guna2BorderlessForm1.TransparentWhileDrag = True
        ' 
        ' Guna2Button1
        ' 
        Guna2Button1.BorderRadius = 35
        Guna2Button1.CustomizableEdges.BottomLeft = False
        Guna2Button1.DisabledState.BorderColor = Color.DarkGray
        Guna2Button1.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2Button1.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2Button1.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2Button1.Font = New Font("Segoe UI", 20.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Guna2Button1.ForeColor = Color.White
        Guna2Button1.Location = New Point(-3, 779)
        Guna2Button1.Name = "Guna2Button1"
        Guna2Button1.Size = New Size(80, 77)
        Guna2Button1.TabIndex = 0
        Guna2Button1.Text = "⚙️"
        ' 
        ' Guna2Separator1
        ' 
        Guna2Separator1.BackColor = Color.Transparent
        Guna2Separator1.FillColor = Color.Black
        Guna2Separator1.FillThickness = 2
        Guna2Separator1.Location = New Point(83, 800)
        Guna2Separator1.Name = "Guna2Separator1"
        Guna2Separator1.Size = New Size(1139, 22)
        Guna2Separator1.TabIndex = 1
        Guna2Separator1.UseTransparentBackground = True
        ' 
        ' Guna2TileButton1
        ' 
        Guna2TileButton1.BorderRadius = 20
        Guna2TileButton1.CustomizableEdges.BottomLeft = False
        Guna2TileButton1.CustomizableEdges.BottomRight = False
        Guna2TileButton1.CustomizableEdges.TopRight = False
        Guna2TileButton1.DisabledState.BorderColor = Color.DarkGray
        Guna2TileButton1.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2TileButton1.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2TileButton1.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2TileButton1.Font = New Font("Segoe UI", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Guna2TileButton1.ForeColor = Color.White
        Guna2TileButton1.Location = New Point(24, 22)
        Guna2TileButton1.Name = "Guna2TileButton1"
        Guna2TileButton1.Size = New Size(166, 78)
        Guna2TileButton1.TabIndex = 2
        Guna2TileButton1.Text = "SUNDAY."
        ' 
        ' Guna2TileButton2
        ' 
        Guna2TileButton2.Animated = True
        Guna2TileButton2.BackColor = Color.Transparent
        Guna2TileButton2.DisabledState.BorderColor = Color.DarkGray
        Guna2TileButton2.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2TileButton2.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2TileButton2.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2TileButton2.FillColor = Color.Gray
        Guna2TileButton2.Font = New Font("Segoe UI", 11.25F)
        Guna2TileButton2.ForeColor = Color.Black
        Guna2TileButton2.Location = New Point(24, 106)
        Guna2TileButton2.Name = "Guna2TileButton2"
        Guna2TileButton2.Size = New Size(166, 122)
        Guna2TileButton2.TabIndex = 3
        Guna2TileButton2.Text = "No sched at the moment."
        Guna2TileButton2.UseTransparentBackground = True
        ' 
        ' Guna2TileButton3
        ' 
        Guna2TileButton3.DisabledState.BorderColor = Color.DarkGray
        Guna2TileButton3.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2TileButton3.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2TileButton3.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2TileButton3.Font = New Font("Segoe UI", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Guna2TileButton3.ForeColor = Color.White
        Guna2TileButton3.Location = New Point(196, 22)
        Guna2TileButton3.Name = "Guna2TileButton3"
        Guna2TileButton3.Size = New Size(166, 78)
        Guna2TileButton3.TabIndex = 4
        Guna2TileButton3.Text = "MONDAY."
        ' 
        ' Guna2TileButton4
        ' 
        Guna2TileButton4.DisabledState.BorderColor = Color.DarkGray
        Guna2TileButton4.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2TileButton4.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2TileButton4.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2TileButton4.Font = New Font("Segoe UI", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Guna2TileButton4.ForeColor = Color.White
        Guna2TileButton4.Location = New Point(368, 22)
        Guna2TileButton4.Name = "Guna2TileButton4"
        Guna2TileButton4.Size = New Size(166, 78)
        Guna2TileButton4.TabIndex = 5
        Guna2TileButton4.Text = "TUESDAY."
        ' 
        ' Guna2TileButton5
        ' 
        Guna2TileButton5.DisabledState.BorderColor = Color.DarkGray
        Guna2TileButton5.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2TileButton5.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2TileButton5.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2TileButton5.Font = New Font("Segoe UI", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Guna2TileButton5.ForeColor = Color.White
        Guna2TileButton5.Location = New Point(540, 22)
        Guna2TileButton5.Name = "Guna2TileButton5"
        Guna2TileButton5.Size = New Size(166, 78)
        Guna2TileButton5.TabIndex = 6
        Guna2TileButton5.Text = "WEDNESDAY."
        ' 
        ' Guna2TileButton6
        ' 
        Guna2TileButton6.DisabledState.BorderColor = Color.DarkGray
        Guna2TileButton6.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2TileButton6.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2TileButton6.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2TileButton6.Font = New Font("Segoe UI", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Guna2TileButton6.ForeColor = Color.White
        Guna2TileButton6.Location = New Point(712, 22)
        Guna2TileButton6.Name = "Guna2TileButton6"
        Guna2TileButton6.Size = New Size(166, 78)
        Guna2TileButton6.TabIndex = 7
        Guna2TileButton6.Text = "THURSDAY."
        ' 
        ' Guna2TileButton7
        ' 
        Guna2TileButton7.DisabledState.BorderColor = Color.DarkGray
        Guna2TileButton7.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2TileButton7.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2TileButton7.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2TileButton7.Font = New Font("Segoe UI", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Guna2TileButton7.ForeColor = Color.White
        Guna2TileButton7.Location = New Point(884, 22)
        Guna2TileButton7.Name = "Guna2TileButton7"
        Guna2TileButton7.Size = New Size(166, 78)
        Guna2TileButton7.TabIndex = 8
        Guna2TileButton7.Text = "FRIDAY."
        ' 
        ' Guna2TileButton8
        ' 
        Guna2TileButton8.BorderRadius = 20
        Guna2TileButton8.CustomizableEdges.BottomLeft = False
        Guna2TileButton8.CustomizableEdges.BottomRight = False
        Guna2TileButton8.CustomizableEdges.TopLeft = False
        Guna2TileButton8.DisabledState.BorderColor = Color.DarkGray
        Guna2TileButton8.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2TileButton8.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2TileButton8.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2TileButton8.Font = New Font("Segoe UI", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Guna2TileButton8.ForeColor = Color.White
        Guna2TileButton8.Location = New Point(1056, 22)
        Guna2TileButton8.Name = "Guna2TileButton8"
        Guna2TileButton8.Size = New Size(166, 78)
        Guna2TileButton8.TabIndex = 9
        Guna2TileButton8.Text = "SATURDAY."
        ' 
        ' Guna2TileButton9
        ' 
        Guna2TileButton9.Animated = True
        Guna2TileButton9.BackColor = Color.Transparent
        Guna2TileButton9.DisabledState.BorderColor = Color.DarkGray
        Guna2TileButton9.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2TileButton9.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2TileButton9.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2TileButton9.FillColor = Color.Gray
        Guna2TileButton9.Font = New Font("Segoe UI", 11.25F)
        Guna2TileButton9.ForeColor = Color.Black
        Guna2TileButton9.Location = New Point(24, 234)
        Guna2TileButton9.Name = "Guna2TileButton9"
        Guna2TileButton9.Size = New Size(166, 122)
        Guna2TileButton9.TabIndex = 10
        Guna2TileButton9.Text = "No sched at the moment."
        Guna2TileButton9.UseTransparentBackground = True
        ' 
        ' Guna2TileButton10
        ' 
        Guna2TileButton10.Animated = True
        Guna2TileButton10.BackColor = Color.Transparent
        Guna2TileButton10.DisabledState.BorderColor = Color.DarkGray
        Guna2TileButton10.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2TileButton10.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2TileButton10.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2TileButton10.FillColor = Color.Gray
        Guna2TileButton10.Font = New Font("Segoe UI", 11.25F)
        Guna2TileButton10.ForeColor = Color.Black
        Guna2TileButton10.Location = New Point(24, 362)
        Guna2TileButton10.Name = "Guna2TileButton10"
        Guna2TileButton10.Size = New Size(166, 122)
        Guna2TileButton10.TabIndex = 11
        Guna2TileButton10.Text = "No sched at the moment."
        Guna2TileButton10.UseTransparentBackground = True
        ' 
        ' Guna2TileButton11
        ' 
        Guna2TileButton11.Animated = True
        Guna2TileButton11.BackColor = Color.Transparent
        Guna2TileButton11.DisabledState.BorderColor = Color.DarkGray
        Guna2TileButton11.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2TileButton11.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2TileButton11.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2TileButton11.FillColor = Color.Gray
        Guna2TileButton11.Font = New Font("Segoe UI", 11.25F)
        Guna2TileButton11.ForeColor = Color.Black
        Guna2TileButton11.Location = New Point(24, 490)
        Guna2TileButton11.Name = "Guna2TileButton11"
        Guna2TileButton11.Size = New Size(166, 122)
        Guna2TileButton11.TabIndex = 12
        Guna2TileButton11.Text = "No sched at the moment."
        Guna2TileButton11.UseTransparentBackground = True
        ' 
        ' Guna2TileButton12
        ' 
        Guna2TileButton12.Animated = True
        Guna2TileButton12.BackColor = Color.Transparent
        Guna2TileButton12.DisabledState.BorderColor = Color.DarkGray
        Guna2TileButton12.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2TileButton12.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2TileButton12.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2TileButton12.FillColor = Color.Gray
        Guna2TileButton12.Font = New Font("Segoe UI", 11.25F)
        Guna2TileButton12.ForeColor = Color.Black
        Guna2TileButton12.Location = New Point(24, 618)
        Guna2TileButton12.Name = "Guna2TileButton12"
        Guna2TileButton12.Size = New Size(166, 122)
        Guna2TileButton12.TabIndex = 13
        Guna2TileButton12.Text = "No sched at the moment."
        Guna2TileButton12.UseTransparentBackground = True
        ' 
        ' Guna2TileButton13
        ' 
        Guna2TileButton13.Animated = True
        Guna2TileButton13.BackColor = Color.Transparent
        Guna2TileButton13.DisabledState.BorderColor = Color.DarkGray
        Guna2TileButton13.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2TileButton13.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2TileButton13.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2TileButton13.FillColor = Color.Gray
        Guna2TileButton13.Font = New Font("Segoe UI", 11.25F)
        Guna2TileButton13.ForeColor = Color.Black
        Guna2TileButton13.Location = New Point(196, 618)
        Guna2TileButton13.Name = "Guna2TileButton13"
        Guna2TileButton13.Size = New Size(166, 122)
        Guna2TileButton13.TabIndex = 18
        Guna2TileButton13.Text = "No sched at the moment."
        Guna2TileButton13.UseTransparentBackground = True
        ' 
        ' Guna2TileButton14
        ' 
        Guna2TileButton14.Animated = True
        Guna2TileButton14.BackColor = Color.Transparent
        Guna2TileButton14.DisabledState.BorderColor = Color.DarkGray
        Guna2TileButton14.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2TileButton14.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2TileButton14.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2TileButton14.FillColor = Color.Gray
        Guna2TileButton14.Font = New Font("Segoe UI", 11.25F)
        Guna2TileButton14.ForeColor = Color.Black
        Guna2TileButton14.Location = New Point(196, 490)
        Guna2TileButton14.Name = "Guna2TileButton14"
        Guna2TileButton14.Size = New Size(166, 122)
        Guna2TileButton14.TabIndex = 17
        Guna2TileButton14.Text = "No sched at the moment."
        Guna2TileButton14.UseTransparentBackground = True
        ' 
        ' Guna2TileButton15
        ' 
        Guna2TileButton15.Animated = True
        Guna2TileButton15.BackColor = Color.Transparent
        Guna2TileButton15.DisabledState.BorderColor = Color.DarkGray
        Guna2TileButton15.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2TileButton15.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2TileButton15.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2TileButton15.FillColor = Color.Gray
        Guna2TileButton15.Font = New Font("Segoe UI", 11.25F)
        Guna2TileButton15.ForeColor = Color.Black
        Guna2TileButton15.Location = New Point(196, 362)
        Guna2TileButton15.Name = "Guna2TileButton15"
        Guna2TileButton15.Size = New Size(166, 122)
        Guna2TileButton15.TabIndex = 16
        Guna2TileButton15.Text = "No sched at the moment."
        Guna2TileButton15.UseTransparentBackground = True
        ' 
        ' Guna2TileButton16
        ' 
        Guna2TileButton16.Animated = True
        Guna2TileButton16.BackColor = Color.Transparent
        Guna2TileButton16.DisabledState.BorderColor = Color.DarkGray
        Guna2TileButton16.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2TileButton16.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2TileButton16.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2TileButton16.FillColor = Color.Gray
        Guna2TileButton16.Font = New Font("Segoe UI", 11.25F)
        Guna2TileButton16.ForeColor = Color.Black
        Guna2TileButton16.Location = New Point(196, 234)
        Guna2TileButton16.Name = "Guna2TileButton16"
        Guna2TileButton16.Size = New Size(166, 122)
        Guna2TileButton16.TabIndex = 15
        Guna2TileButton16.Text = "No sched at the moment."
        Guna2TileButton16.UseTransparentBackground = True
        ' 
        ' Guna2TileButton17
        ' 
        Guna2TileButton17.Animated = True
        Guna2TileButton17.BackColor = Color.Transparent
        Guna2TileButton17.DisabledState.BorderColor = Color.DarkGray
        Guna2TileButton17.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2TileButton17.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2TileButton17.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2TileButton17.FillColor = Color.Gray
        Guna2TileButton17.Font = New Font("Segoe UI", 11.25F)
        Guna2TileButton17.ForeColor = Color.Black
        Guna2TileButton17.Location = New Point(196, 106)
        Guna2TileButton17.Name = "Guna2TileButton17"
        Guna2TileButton17.Size = New Size(166, 122)
        Guna2TileButton17.TabIndex = 14
        Guna2TileButton17.Text = "No sched at the moment."
        Guna2TileButton17.UseTransparentBackground = True
        ' 
        ' Guna2TileButton18
        ' 
        Guna2TileButton18.Animated = True
        Guna2TileButton18.BackColor = Color.Transparent
        Guna2TileButton18.DisabledState.BorderColor = Color.DarkGray
        Guna2TileButton18.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2TileButton18.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2TileButton18.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2TileButton18.FillColor = Color.Gray
        Guna2TileButton18.Font = New Font("Segoe UI", 11.25F)
        Guna2TileButton18.ForeColor = Color.Black
        Guna2TileButton18.Location = New Point(368, 618)
        Guna2TileButton18.Name = "Guna2TileButton18"
        Guna2TileButton18.Size = New Size(166, 122)
        Guna2TileButton18.TabIndex = 23
        Guna2TileButton18.Text = "No sched at the moment."
        Guna2TileButton18.UseTransparentBackground = True
        ' 
        ' Guna2TileButton19
        ' 
        Guna2TileButton19.Animated = True
        Guna2TileButton19.BackColor = Color.Transparent
        Guna2TileButton19.DisabledState.BorderColor = Color.DarkGray
        Guna2TileButton19.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2TileButton19.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2TileButton19.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2TileButton19.FillColor = Color.Gray
        Guna2TileButton19.Font = New Font("Segoe UI", 11.25F)
        Guna2TileButton19.ForeColor = Color.Black
        Guna2TileButton19.Location = New Point(368, 490)
        Guna2TileButton19.Name = "Guna2TileButton19"
        Guna2TileButton19.Size = New Size(166, 122)
        Guna2TileButton19.TabIndex = 22
        Guna2TileButton19.Text = "No sched at the moment."
        Guna2TileButton19.UseTransparentBackground = True
        ' 
        ' Guna2TileButton20
        ' 
        Guna2TileButton20.Animated = True
        Guna2TileButton20.BackColor = Color.Transparent
        Guna2TileButton20.DisabledState.BorderColor = Color.DarkGray
        Guna2TileButton20.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2TileButton20.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2TileButton20.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2TileButton20.FillColor = Color.Gray
        Guna2TileButton20.Font = New Font("Segoe UI", 11.25F)
        Guna2TileButton20.ForeColor = Color.Black
        Guna2TileButton20.Location = New Point(368, 362)
        Guna2TileButton20.Name = "Guna2TileButton20"
        Guna2TileButton20.Size = New Size(166, 122)
        Guna2TileButton20.TabIndex = 21
        Guna2TileButton20.Text = "No sched at the moment."
        Guna2TileButton20.UseTransparentBackground = True
        ' 
        ' Guna2TileButton21
        ' 
        Guna2TileButton21.Animated = True
        Guna2TileButton21.BackColor = Color.Transparent
        Guna2TileButton21.DisabledState.BorderColor = Color.DarkGray
        Guna2TileButton21.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2TileButton21.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2TileButton21.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2TileButton21.FillColor = Color.Gray
        Guna2TileButton21.Font = New Font("Segoe UI", 11.25F)
        Guna2TileButton21.ForeColor = Color.Black
        Guna2TileButton21.Location = New Point(368, 234)
        Guna2TileButton21.Name = "Guna2TileButton21"
        Guna2TileButton21.Size = New Size(166, 122)
        Guna2TileButton21.TabIndex = 20
        Guna2TileButton21.Text = "No sched at the moment."
        Guna2TileButton21.UseTransparentBackground = True
        ' 
        ' Guna2TileButton22
        ' 
        Guna2TileButton22.Animated = True
        Guna2TileButton22.BackColor = Color.Transparent
        Guna2TileButton22.DisabledState.BorderColor = Color.DarkGray
        Guna2TileButton22.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2TileButton22.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2TileButton22.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2TileButton22.FillColor = Color.Gray
        Guna2TileButton22.Font = New Font("Segoe UI", 11.25F)
        Guna2TileButton22.ForeColor = Color.Black
        Guna2TileButton22.Location = New Point(368, 106)
        Guna2TileButton22.Name = "Guna2TileButton22"
        Guna2TileButton22.Size = New Size(166, 122)
        Guna2TileButton22.TabIndex = 19
        Guna2TileButton22.Text = "No sched at the moment."
        Guna2TileButton22.UseTransparentBackground = True
        ' 
        ' Guna2TileButton23
        ' 
        Guna2TileButton23.Animated = True
        Guna2TileButton23.BackColor = Color.Transparent
        Guna2TileButton23.DisabledState.BorderColor = Color.DarkGray
        Guna2TileButton23.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2TileButton23.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2TileButton23.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2TileButton23.FillColor = Color.Gray
        Guna2TileButton23.Font = New Font("Segoe UI", 11.25F)
        Guna2TileButton23.ForeColor = Color.Black
        Guna2TileButton23.Location = New Point(540, 618)
        Guna2TileButton23.Name = "Guna2TileButton23"
        Guna2TileButton23.Size = New Size(166, 122)
        Guna2TileButton23.TabIndex = 28
        Guna2TileButton23.Text = "No sched at the moment."
        Guna2TileButton23.UseTransparentBackground = True
        ' 
        ' Guna2TileButton24
        ' 
        Guna2TileButton24.Animated = True
        Guna2TileButton24.BackColor = Color.Transparent
        Guna2TileButton24.DisabledState.BorderColor = Color.DarkGray
        Guna2TileButton24.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2TileButton24.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2TileButton24.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2TileButton24.FillColor = Color.Gray
        Guna2TileButton24.Font = New Font("Segoe UI", 11.25F)
        Guna2TileButton24.ForeColor = Color.Black
        Guna2TileButton24.Location = New Point(540, 490)
        Guna2TileButton24.Name = "Guna2TileButton24"
        Guna2TileButton24.Size = New Size(166, 122)
        Guna2TileButton24.TabIndex = 27
        Guna2TileButton24.Text = "No sched at the moment."
        Guna2TileButton24.UseTransparentBackground = True
        ' 
        ' Guna2TileButton25
        ' 
        Guna2TileButton25.Animated = True
        Guna2TileButton25.BackColor = Color.Transparent
        Guna2TileButton25.DisabledState.BorderColor = Color.DarkGray
        Guna2TileButton25.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2TileButton25.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2TileButton25.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2TileButton25.FillColor = Color.Gray
        Guna2TileButton25.Font = New Font("Segoe UI", 11.25F)
        Guna2TileButton25.ForeColor = Color.Black
        Guna2TileButton25.Location = New Point(540, 362)
        Guna2TileButton25.Name = "Guna2TileButton25"
        Guna2TileButton25.Size = New Size(166, 122)
        Guna2TileButton25.TabIndex = 26
        Guna2TileButton25.Text = "No sched at the moment."
        Guna2TileButton25.UseTransparentBackground = True
        ' 
        ' Guna2TileButton26
        ' 
        Guna2TileButton26.Animated = True
        Guna2TileButton26.BackColor = Color.Transparent
        Guna2TileButton26.DisabledState.BorderColor = Color.DarkGray
        Guna2TileButton26.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2TileButton26.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2TileButton26.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2TileButton26.FillColor = Color.Gray
        Guna2TileButton26.Font = New Font("Segoe UI", 11.25F)
        Guna2TileButton26.ForeColor = Color.Black
        Guna2TileButton26.Location = New Point(540, 234)
        Guna2TileButton26.Name = "Guna2TileButton26"
        Guna2TileButton26.Size = New Size(166, 122)
        Guna2TileButton26.TabIndex = 25
        Guna2TileButton26.Text = "No sched at the moment."
        Guna2TileButton26.UseTransparentBackground = True
        ' 
        ' Guna2TileButton27
        ' 
        Guna2TileButton27.Animated = True
        Guna2TileButton27.BackColor = Color.Transparent
        Guna2TileButton27.DisabledState.BorderColor = Color.DarkGray
        Guna2TileButton27.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2TileButton27.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2TileButton27.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2TileButton27.FillColor = Color.Gray
        Guna2TileButton27.Font = New Font("Segoe UI", 11.25F)
        Guna2TileButton27.ForeColor = Color.Black
        Guna2TileButton27.Location = New Point(540, 106)
        Guna2TileButton27.Name = "Guna2TileButton27"
        Guna2TileButton27.Size = New Size(166, 122)
        Guna2TileButton27.TabIndex = 24
        Guna2TileButton27.Text = "No sched at the moment."
        Guna2TileButton27.UseTransparentBackground = True
        ' 
        ' Guna2TileButton28
        ' 
        Guna2TileButton28.Animated = True
        Guna2TileButton28.BackColor = Color.Transparent
        Guna2TileButton28.DisabledState.BorderColor = Color.DarkGray
        Guna2TileButton28.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2TileButton28.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2TileButton28.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2TileButton28.FillColor = Color.Gray
        Guna2TileButton28.Font = New Font("Segoe UI", 11.25F)
        Guna2TileButton28.ForeColor = Color.Black
        Guna2TileButton28.Location = New Point(712, 618)
        Guna2TileButton28.Name = "Guna2TileButton28"
        Guna2TileButton28.Size = New Size(166, 122)
        Guna2TileButton28.TabIndex = 33
        Guna2TileButton28.Text = "No sched at the moment."
        Guna2TileButton28.UseTransparentBackground = True
        ' 
        ' Guna2TileButton29
        ' 
        Guna2TileButton29.Animated = True
        Guna2TileButton29.BackColor = Color.Transparent
        Guna2TileButton29.DisabledState.BorderColor = Color.DarkGray
        Guna2TileButton29.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2TileButton29.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2TileButton29.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2TileButton29.FillColor = Color.Gray
        Guna2TileButton29.Font = New Font("Segoe UI", 11.25F)
        Guna2TileButton29.ForeColor = Color.Black
        Guna2TileButton29.Location = New Point(712, 490)
        Guna2TileButton29.Name = "Guna2TileButton29"
        Guna2TileButton29.Size = New Size(166, 122)
        Guna2TileButton29.TabIndex = 32
        Guna2TileButton29.Text = "No sched at the moment."
        Guna2TileButton29.UseTransparentBackground = True
        ' 
        ' Guna2TileButton30
        ' 
        Guna2TileButton30.Animated = True
        Guna2TileButton30.BackColor = Color.Transparent
        Guna2TileButton30.DisabledState.BorderColor = Color.DarkGray
        Guna2TileButton30.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2TileButton30.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2TileButton30.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2TileButton30.FillColor = Color.Gray
        Guna2TileButton30.Font = New Font("Segoe UI", 11.25F)
        Guna2TileButton30.ForeColor = Color.Black
        Guna2TileButton30.Location = New Point(712, 362)
        Guna2TileButton30.Name = "Guna2TileButton30"
        Guna2TileButton30.Size = New Size(166, 122)
        Guna2TileButton30.TabIndex = 31
        Guna2TileButton30.Text = "No sched at the moment."
        Guna2TileButton30.UseTransparentBackground = True
        ' 
        ' Guna2TileButton31
        ' 
        Guna2TileButton31.Animated = True
        Guna2TileButton31.BackColor = Color.Transparent
        Guna2TileButton31.DisabledState.BorderColor = Color.DarkGray
        Guna2TileButton31.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2TileButton31.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2TileButton31.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2TileButton31.FillColor = Color.Gray
        Guna2TileButton31.Font = New Font("Segoe UI", 11.25F)
        Guna2TileButton31.ForeColor = Color.Black
        Guna2TileButton31.Location = New Point(712, 234)
        Guna2TileButton31.Name = "Guna2TileButton31"
        Guna2TileButton31.Size = New Size(166, 122)
        Guna2TileButton31.TabIndex = 30
        Guna2TileButton31.Text = "No sched at the moment."
        Guna2TileButton31.UseTransparentBackground = True
        ' 
        ' Guna2TileButton32
        ' 
        Guna2TileButton32.Animated = True
        Guna2TileButton32.BackColor = Color.Transparent
        Guna2TileButton32.DisabledState.BorderColor = Color.DarkGray
        Guna2TileButton32.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2TileButton32.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2TileButton32.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2TileButton32.FillColor = Color.Gray
        Guna2TileButton32.Font = New Font("Segoe UI", 11.25F)
        Guna2TileButton32.ForeColor = Color.Black
        Guna2TileButton32.Location = New Point(712, 106)
        Guna2TileButton32.Name = "Guna2TileButton32"
        Guna2TileButton32.Size = New Size(166, 122)
        Guna2TileButton32.TabIndex = 29
        Guna2TileButton32.Text = "No sched at the moment."
        Guna2TileButton32.UseTransparentBackground = True
        ' 
        ' Guna2TileButton33
        ' 
        Guna2TileButton33.Animated = True
        Guna2TileButton33.BackColor = Color.Transparent
        Guna2TileButton33.DisabledState.BorderColor = Color.DarkGray
        Guna2TileButton33.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2TileButton33.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2TileButton33.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2TileButton33.FillColor = Color.Gray
        Guna2TileButton33.Font = New Font("Segoe UI", 11.25F)
        Guna2TileButton33.ForeColor = Color.Black
        Guna2TileButton33.Location = New Point(884, 618)
        Guna2TileButton33.Name = "Guna2TileButton33"
        Guna2TileButton33.Size = New Size(166, 122)
        Guna2TileButton33.TabIndex = 38
        Guna2TileButton33.Text = "No sched at the moment."
        Guna2TileButton33.UseTransparentBackground = True
        ' 
        ' Guna2TileButton34
        ' 
        Guna2TileButton34.Animated = True
        Guna2TileButton34.BackColor = Color.Transparent
        Guna2TileButton34.DisabledState.BorderColor = Color.DarkGray
        Guna2TileButton34.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2TileButton34.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2TileButton34.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2TileButton34.FillColor = Color.Gray
        Guna2TileButton34.Font = New Font("Segoe UI", 11.25F)
        Guna2TileButton34.ForeColor = Color.Black
        Guna2TileButton34.Location = New Point(884, 490)
        Guna2TileButton34.Name = "Guna2TileButton34"
        Guna2TileButton34.Size = New Size(166, 122)
        Guna2TileButton34.TabIndex = 37
        Guna2TileButton34.Text = "No sched at the moment."
        Guna2TileButton34.UseTransparentBackground = True
        ' 
        ' Guna2TileButton35
        ' 
        Guna2TileButton35.Animated = True
        Guna2TileButton35.BackColor = Color.Transparent
        Guna2TileButton35.DisabledState.BorderColor = Color.DarkGray
        Guna2TileButton35.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2TileButton35.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2TileButton35.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2TileButton35.FillColor = Color.Gray
        Guna2TileButton35.Font = New Font("Segoe UI", 11.25F)
        Guna2TileButton35.ForeColor = Color.Black
        Guna2TileButton35.Location = New Point(884, 362)
        Guna2TileButton35.Name = "Guna2TileButton35"
        Guna2TileButton35.Size = New Size(166, 122)
        Guna2TileButton35.TabIndex = 36
        Guna2TileButton35.Text = "No sched at the moment."
        Guna2TileButton35.UseTransparentBackground = True
        ' 
        ' Guna2TileButton36
        ' 
        Guna2TileButton36.Animated = True
        Guna2TileButton36.BackColor = Color.Transparent
        Guna2TileButton36.DisabledState.BorderColor = Color.DarkGray
        Guna2TileButton36.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2TileButton36.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2TileButton36.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2TileButton36.FillColor = Color.Gray
        Guna2TileButton36.Font = New Font("Segoe UI", 11.25F)
        Guna2TileButton36.ForeColor = Color.Black
        Guna2TileButton36.Location = New Point(884, 234)
        Guna2TileButton36.Name = "Guna2TileButton36"
        Guna2TileButton36.Size = New Size(166, 122)
        Guna2TileButton36.TabIndex = 35
        Guna2TileButton36.Text = "No sched at the moment."
        Guna2TileButton36.UseTransparentBackground = True
        ' 
        ' Guna2TileButton37
        ' 
        Guna2TileButton37.Animated = True
        Guna2TileButton37.BackColor = Color.Transparent
        Guna2TileButton37.DisabledState.BorderColor = Color.DarkGray
        Guna2TileButton37.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2TileButton37.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2TileButton37.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2TileButton37.FillColor = Color.Gray
        Guna2TileButton37.Font = New Font("Segoe UI", 11.25F)
        Guna2TileButton37.ForeColor = Color.Black
        Guna2TileButton37.Location = New Point(884, 106)
        Guna2TileButton37.Name = "Guna2TileButton37"
        Guna2TileButton37.Size = New Size(166, 122)
        Guna2TileButton37.TabIndex = 34
        Guna2TileButton37.Text = "No sched at the moment."
        Guna2TileButton37.UseTransparentBackground = True
        ' 
        ' Guna2TileButton38
        ' 
        Guna2TileButton38.Animated = True
        Guna2TileButton38.BackColor = Color.Transparent
        Guna2TileButton38.DisabledState.BorderColor = Color.DarkGray
        Guna2TileButton38.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2TileButton38.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2TileButton38.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2TileButton38.FillColor = Color.Gray
        Guna2TileButton38.Font = New Font("Segoe UI", 11.25F)
        Guna2TileButton38.ForeColor = Color.Black
        Guna2TileButton38.Location = New Point(1056, 618)
        Guna2TileButton38.Name = "Guna2TileButton38"
        Guna2TileButton38.Size = New Size(166, 122)
        Guna2TileButton38.TabIndex = 43
        Guna2TileButton38.Text = "No sched at the moment."
        Guna2TileButton38.UseTransparentBackground = True
        ' 
        ' Guna2TileButton39
        ' 
        Guna2TileButton39.Animated = True
        Guna2TileButton39.BackColor = Color.Transparent
        Guna2TileButton39.DisabledState.BorderColor = Color.DarkGray
        Guna2TileButton39.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2TileButton39.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2TileButton39.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2TileButton39.FillColor = Color.Gray
        Guna2TileButton39.Font = New Font("Segoe UI", 11.25F)
        Guna2TileButton39.ForeColor = Color.Black
        Guna2TileButton39.Location = New Point(1056, 490)
        Guna2TileButton39.Name = "Guna2TileButton39"
        Guna2TileButton39.Size = New Size(166, 122)
        Guna2TileButton39.TabIndex = 42
        Guna2TileButton39.Text = "No sched at the moment."
        Guna2TileButton39.UseTransparentBackground = True
        ' 
        ' Guna2TileButton40
        ' 
        Guna2TileButton40.Animated = True
        Guna2TileButton40.BackColor = Color.Transparent
        Guna2TileButton40.DisabledState.BorderColor = Color.DarkGray
        Guna2TileButton40.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2TileButton40.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2TileButton40.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2TileButton40.FillColor = Color.Gray
        Guna2TileButton40.Font = New Font("Segoe UI", 11.25F)
        Guna2TileButton40.ForeColor = Color.Black
        Guna2TileButton40.Location = New Point(1056, 362)
        Guna2TileButton40.Name = "Guna2TileButton40"
        Guna2TileButton40.Size = New Size(166, 122)
        Guna2TileButton40.TabIndex = 41
        Guna2TileButton40.Text = "No sched at the moment."
        Guna2TileButton40.UseTransparentBackground = True
        ' 
        ' Guna2TileButton41
        ' 
        Guna2TileButton41.Animated = True
        Guna2TileButton41.BackColor = Color.Transparent
        Guna2TileButton41.DisabledState.BorderColor = Color.DarkGray
        Guna2TileButton41.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2TileButton41.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2TileButton41.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2TileButton41.FillColor = Color.Gray
        Guna2TileButton41.Font = New Font("Segoe UI", 11.25F)
        Guna2TileButton41.ForeColor = Color.Black
        Guna2TileButton41.Location = New Point(1056, 234)
        Guna2TileButton41.Name = "Guna2TileButton41"
        Guna2TileButton41.Size = New Size(166, 122)
        Guna2TileButton41.TabIndex = 40
        Guna2TileButton41.Text = "No sched at the moment."
        Guna2TileButton41.UseTransparentBackground = True
        ' 
        ' Guna2TileButton42
        ' 
        Guna2TileButton42.Animated = True
        Guna2TileButton42.BackColor = Color.Transparent
        Guna2TileButton42.DisabledState.BorderColor = Color.DarkGray
        Guna2TileButton42.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2TileButton42.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2TileButton42.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2TileButton42.FillColor = Color.Gray
        Guna2TileButton42.Font = New Font("Segoe UI", 11.25F)
        Guna2TileButton42.ForeColor = Color.Black
        Guna2TileButton42.Location = New Point(1056, 106)
        Guna2TileButton42.Name = "Guna2TileButton42"
        Guna2TileButton42.Size = New Size(166, 122)
        Guna2TileButton42.TabIndex = 39
        Guna2TileButton42.Text = "No sched at the moment."
        Guna2TileButton42.UseTransparentBackground = True
        ' 
        ' Guna2TileButton43
        ' 
        Guna2TileButton43.BorderRadius = 20
        Guna2TileButton43.CustomizableEdges.TopLeft = False
        Guna2TileButton43.CustomizableEdges.TopRight = False
        Guna2TileButton43.DisabledState.BorderColor = Color.DarkGray
        Guna2TileButton43.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2TileButton43.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2TileButton43.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2TileButton43.Font = New Font("Segoe UI", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Guna2TileButton43.ForeColor = Color.White
        Guna2TileButton43.Location = New Point(24, 746)
        Guna2TileButton43.Name = "Guna2TileButton43"
        Guna2TileButton43.Size = New Size(1198, 25)
        Guna2TileButton43.TabIndex = 44
        ' 
        ' Label1
        ' 
        Label1.AutoSize = True
        Label1.BackColor = Color.Transparent
        Label1.Cursor = Cursors.Hand
        Label1.Font = New Font("Segoe UI", 14.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label1.Location = New Point(83, 820)
        Label1.Name = "Label1"
        Label1.Size = New Size(93, 25)
        Label1.TabIndex = 45
        Label1.Text = "🧹 Renew"
        ' 
        ' Label4
        ' 
        Label4.AutoSize = True
        Label4.BackColor = Color.Transparent
        Label4.Cursor = Cursors.Hand
        Label4.Font = New Font("Segoe UI", 14.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label4.Location = New Point(1039, 820)
        Label4.Name = "Label4"
        Label4.Size = New Size(103, 25)
        Label4.TabIndex = 48
        Label4.Text = "- Minimize"
        ' 
        ' Label5
        ' 
        Label5.AutoSize = True
        Label5.BackColor = Color.Transparent
        Label5.Cursor = Cursors.Hand
        Label5.Font = New Font("Segoe UI", 14.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label5.Location = New Point(1148, 820)
        Label5.Name = "Label5"
        Label5.Size = New Size(74, 25)
        Label5.TabIndex = 49
        Label5.Text = "❌ Quit"
        ' 
        ' Label2
        ' 
        Label2.AutoSize = True
        Label2.BackColor = Color.Transparent
        Label2.Cursor = Cursors.Hand
        Label2.Font = New Font("Segoe UI", 14.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label2.Location = New Point(182, 820)
        Label2.Name = "Label2"
        Label2.Size = New Size(108, 25)
        Label2.TabIndex = 50
        Label2.Text = "❌ C-Select"
        ' 
        ' Form1
        ' 
        AutoScaleDimensions = New SizeF(6F, 13F)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = SystemColors.ActiveCaption
        ClientSize = New Size(1250, 854)
        Controls.Add(Label2)
        Controls.Add(Label5)
        Controls.Add(Label4)
        Controls.Add(Label1)
        Controls.Add(Guna2TileButton43)
        Controls.Add(Guna2TileButton38)
        Controls.Add(Guna2TileButton39)
        Controls.Add(Guna2TileButton40)
        Controls.Add(Guna2TileButton41)
        Controls.Add(Guna2TileButton42)
        Controls.Add(Guna2TileButton33)
        Controls.Add(Guna2TileButton34)
        Controls.Add(Guna2TileButton35)
        Controls.Add(Guna2TileButton36)
        Controls.Add(Guna2TileButton37)
        Controls.Add(Guna2TileButton28)
        Controls.Add(Guna2TileButton29)
        Controls.Add(Guna2TileButton30)
        Controls.Add(Guna2TileButton31)
        Controls.Add(Guna2TileButton32)
        Controls.Add(Guna2TileButton23)
        Controls.Add(Guna2TileButton24)
        Controls.Add(Guna2TileButton25)
        Controls.Add(Guna2TileButton26)
        Controls.Add(Guna2TileButton27)
        Controls.Add(Guna2TileButton18)
        Controls.Add(Guna2TileButton19)
        Controls.Add(Guna2TileButton20)
        Controls.Add(Guna2TileButton21)
        Controls.Add(Guna2TileButton22)
        Controls.Add(Guna2TileButton13)
        Controls.Add(Guna2TileButton14)
        Controls.Add(Guna2TileButton15)
        Controls.Add(Guna2TileButton16)
        Controls.Add(Guna2TileButton17)
        Controls.Add(Guna2TileButton12)
        Controls.Add(Guna2TileButton11)
        Controls.Add(Guna2TileButton10)
        Controls.Add(Guna2TileButton9)
        Controls.Add(Guna2TileButton8)
        Controls.Add(Guna2TileButton7)
        Controls.Add(Guna2TileButton6)
        Controls.Add(Guna2TileButton5)
        Controls.Add(Guna2TileButton4)
        Controls.Add(Guna2TileButton3)
        Controls.Add(Guna2TileButton2)
        Controls.Add(Guna2TileButton1)
        Controls.Add(Guna2Separator1)
        Controls.Add(Guna2Button1)
        FormBorderStyle = FormBorderStyle.None
        Icon = CType(resources.GetObject("$this.Icon"), Icon)
        Name = "Form1"
        StartPosition = FormStartPosition.CenterScreen
        Text = "Form1"
        ResumeLayout(False)
        PerformLayout()
    End Sub

End Class
