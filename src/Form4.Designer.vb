<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
        Me.Guna2BorderlessForm1 = New Guna.UI2.WinForms.Guna2BorderlessForm(Me.components)
        Me.Guna2Panel1 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Guna2TextBox2 = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Guna2TextBox1 = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Guna2Separator1 = New Guna.UI2.WinForms.Guna2Separator()
        Me.Guna2CircleButton1 = New Guna.UI2.WinForms.Guna2CircleButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Guna2CircleButton2 = New Guna.UI2.WinForms.Guna2CircleButton()
        Me.Guna2CircleButton3 = New Guna.UI2.WinForms.Guna2CircleButton()
        Me.Guna2CircleButton5 = New Guna.UI2.WinForms.Guna2CircleButton()
        Me.Guna2CircleButton4 = New Guna.UI2.WinForms.Guna2CircleButton()
        Me.Guna2CircleButton6 = New Guna.UI2.WinForms.Guna2CircleButton()
        Me.Guna2CircleButton7 = New Guna.UI2.WinForms.Guna2CircleButton()
        Me.Guna2CircleButton8 = New Guna.UI2.WinForms.Guna2CircleButton()
        Me.Guna2CircleButton9 = New Guna.UI2.WinForms.Guna2CircleButton()
        Me.Guna2CircleButton10 = New Guna.UI2.WinForms.Guna2CircleButton()
        Me.Guna2CircleButton11 = New Guna.UI2.WinForms.Guna2CircleButton()
        Me.Guna2CircleButton12 = New Guna.UI2.WinForms.Guna2CircleButton()
        Me.Guna2CircleButton13 = New Guna.UI2.WinForms.Guna2CircleButton()
        Me.Guna2CircleButton14 = New Guna.UI2.WinForms.Guna2CircleButton()
        Me.Guna2CircleButton15 = New Guna.UI2.WinForms.Guna2CircleButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Guna2Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Guna2BorderlessForm1
        '
        Me.Guna2BorderlessForm1.BorderRadius = 10
        Me.Guna2BorderlessForm1.ContainerControl = Me
        Me.Guna2BorderlessForm1.DockIndicatorTransparencyValue = 0.6R
        Me.Guna2BorderlessForm1.TransparentWhileDrag = True
        '
        'Guna2Panel1
        '
        Me.Guna2Panel1.Controls.Add(Me.Guna2TextBox2)
        Me.Guna2Panel1.Controls.Add(Me.Guna2TextBox1)
        Me.Guna2Panel1.Controls.Add(Me.Label11)
        Me.Guna2Panel1.Controls.Add(Me.Label10)
        Me.Guna2Panel1.Controls.Add(Me.Label9)
        Me.Guna2Panel1.Controls.Add(Me.Label4)
        Me.Guna2Panel1.Controls.Add(Me.Label2)
        Me.Guna2Panel1.Controls.Add(Me.Label1)
        Me.Guna2Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Guna2Panel1.FillColor = System.Drawing.Color.White
        Me.Guna2Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel1.Name = "Guna2Panel1"
        Me.Guna2Panel1.Size = New System.Drawing.Size(293, 73)
        Me.Guna2Panel1.TabIndex = 0
        '
        'Guna2TextBox2
        '
        Me.Guna2TextBox2.BackColor = System.Drawing.Color.Transparent
        Me.Guna2TextBox2.BorderColor = System.Drawing.Color.White
        Me.Guna2TextBox2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Guna2TextBox2.DefaultText = "00"
        Me.Guna2TextBox2.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Guna2TextBox2.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.Guna2TextBox2.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Guna2TextBox2.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Guna2TextBox2.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Guna2TextBox2.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2TextBox2.ForeColor = System.Drawing.Color.Black
        Me.Guna2TextBox2.HoverState.BorderColor = System.Drawing.Color.White
        Me.Guna2TextBox2.HoverState.FillColor = System.Drawing.Color.White
        Me.Guna2TextBox2.Location = New System.Drawing.Point(208, 19)
        Me.Guna2TextBox2.Margin = New System.Windows.Forms.Padding(9, 12, 9, 12)
        Me.Guna2TextBox2.Name = "Guna2TextBox2"
        Me.Guna2TextBox2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Guna2TextBox2.PlaceholderText = ""
        Me.Guna2TextBox2.SelectedText = ""
        Me.Guna2TextBox2.Size = New System.Drawing.Size(51, 38)
        Me.Guna2TextBox2.TabIndex = 30
        '
        'Guna2TextBox1
        '
        Me.Guna2TextBox1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2TextBox1.BorderColor = System.Drawing.Color.White
        Me.Guna2TextBox1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Guna2TextBox1.DefaultText = "00"
        Me.Guna2TextBox1.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Guna2TextBox1.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.Guna2TextBox1.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Guna2TextBox1.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Guna2TextBox1.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Guna2TextBox1.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2TextBox1.ForeColor = System.Drawing.Color.Black
        Me.Guna2TextBox1.HoverState.BorderColor = System.Drawing.Color.White
        Me.Guna2TextBox1.HoverState.FillColor = System.Drawing.Color.White
        Me.Guna2TextBox1.Location = New System.Drawing.Point(79, 19)
        Me.Guna2TextBox1.Margin = New System.Windows.Forms.Padding(9, 12, 9, 12)
        Me.Guna2TextBox1.Name = "Guna2TextBox1"
        Me.Guna2TextBox1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Guna2TextBox1.PlaceholderText = ""
        Me.Guna2TextBox1.SelectedText = ""
        Me.Guna2TextBox1.Size = New System.Drawing.Size(54, 38)
        Me.Guna2TextBox1.TabIndex = 29
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Segoe UI Semibold", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(127, 20)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(28, 37)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "-"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Segoe UI Semibold", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(189, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(24, 37)
        Me.Label10.TabIndex = 13
        Me.Label10.Text = ":"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Segoe UI Semibold", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(151, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(54, 37)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = "00 "
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(256, 42)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(25, 15)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "AM"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Semibold", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(64, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 37)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = ":"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Semibold", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(19, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 37)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "00 "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Guna2Separator1
        '
        Me.Guna2Separator1.FillColor = System.Drawing.Color.DarkGray
        Me.Guna2Separator1.Location = New System.Drawing.Point(0, 344)
        Me.Guna2Separator1.Name = "Guna2Separator1"
        Me.Guna2Separator1.Size = New System.Drawing.Size(293, 10)
        Me.Guna2Separator1.TabIndex = 1
        '
        'Guna2CircleButton1
        '
        Me.Guna2CircleButton1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CircleButton1.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Guna2CircleButton1.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Guna2CircleButton1.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Guna2CircleButton1.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Guna2CircleButton1.FillColor = System.Drawing.Color.White
        Me.Guna2CircleButton1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Guna2CircleButton1.ForeColor = System.Drawing.Color.White
        Me.Guna2CircleButton1.HoverState.BorderColor = System.Drawing.Color.White
        Me.Guna2CircleButton1.HoverState.CustomBorderColor = System.Drawing.Color.White
        Me.Guna2CircleButton1.HoverState.FillColor = System.Drawing.Color.White
        Me.Guna2CircleButton1.Location = New System.Drawing.Point(12, 79)
        Me.Guna2CircleButton1.Name = "Guna2CircleButton1"
        Me.Guna2CircleButton1.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CircleButton1.Size = New System.Drawing.Size(269, 259)
        Me.Guna2CircleButton1.TabIndex = 2
        Me.Guna2CircleButton1.UseTransparentBackground = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(224, 359)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(27, 20)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Ok"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(38, 359)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 20)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Cancel"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Guna2CircleButton2
        '
        Me.Guna2CircleButton2.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Guna2CircleButton2.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Guna2CircleButton2.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Guna2CircleButton2.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Guna2CircleButton2.FillColor = System.Drawing.Color.LightCyan
        Me.Guna2CircleButton2.Font = New System.Drawing.Font("Segoe UI", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2CircleButton2.ForeColor = System.Drawing.Color.Black
        Me.Guna2CircleButton2.Location = New System.Drawing.Point(12, 305)
        Me.Guna2CircleButton2.Name = "Guna2CircleButton2"
        Me.Guna2CircleButton2.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CircleButton2.Size = New System.Drawing.Size(40, 33)
        Me.Guna2CircleButton2.TabIndex = 13
        Me.Guna2CircleButton2.Text = "AM"
        '
        'Guna2CircleButton3
        '
        Me.Guna2CircleButton3.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Guna2CircleButton3.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Guna2CircleButton3.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Guna2CircleButton3.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Guna2CircleButton3.FillColor = System.Drawing.Color.White
        Me.Guna2CircleButton3.Font = New System.Drawing.Font("Segoe UI", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2CircleButton3.ForeColor = System.Drawing.Color.Black
        Me.Guna2CircleButton3.Location = New System.Drawing.Point(241, 305)
        Me.Guna2CircleButton3.Name = "Guna2CircleButton3"
        Me.Guna2CircleButton3.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CircleButton3.Size = New System.Drawing.Size(40, 33)
        Me.Guna2CircleButton3.TabIndex = 14
        Me.Guna2CircleButton3.Text = "PM"
        '
        'Guna2CircleButton5
        '
        Me.Guna2CircleButton5.Animated = True
        Me.Guna2CircleButton5.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CircleButton5.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Guna2CircleButton5.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Guna2CircleButton5.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Guna2CircleButton5.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Guna2CircleButton5.FillColor = System.Drawing.Color.White
        Me.Guna2CircleButton5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2CircleButton5.ForeColor = System.Drawing.Color.Black
        Me.Guna2CircleButton5.HoverState.FillColor = System.Drawing.Color.White
        Me.Guna2CircleButton5.Location = New System.Drawing.Point(119, 276)
        Me.Guna2CircleButton5.Name = "Guna2CircleButton5"
        Me.Guna2CircleButton5.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CircleButton5.Size = New System.Drawing.Size(53, 53)
        Me.Guna2CircleButton5.TabIndex = 16
        Me.Guna2CircleButton5.Text = "6"
        Me.Guna2CircleButton5.UseTransparentBackground = True
        '
        'Guna2CircleButton4
        '
        Me.Guna2CircleButton4.Animated = True
        Me.Guna2CircleButton4.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CircleButton4.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Guna2CircleButton4.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Guna2CircleButton4.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Guna2CircleButton4.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Guna2CircleButton4.FillColor = System.Drawing.Color.White
        Me.Guna2CircleButton4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Guna2CircleButton4.ForeColor = System.Drawing.Color.Black
        Me.Guna2CircleButton4.HoverState.FillColor = System.Drawing.Color.White
        Me.Guna2CircleButton4.Location = New System.Drawing.Point(119, 88)
        Me.Guna2CircleButton4.Name = "Guna2CircleButton4"
        Me.Guna2CircleButton4.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CircleButton4.Size = New System.Drawing.Size(53, 53)
        Me.Guna2CircleButton4.TabIndex = 17
        Me.Guna2CircleButton4.Text = "12"
        Me.Guna2CircleButton4.UseTransparentBackground = True
        '
        'Guna2CircleButton6
        '
        Me.Guna2CircleButton6.Animated = True
        Me.Guna2CircleButton6.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CircleButton6.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Guna2CircleButton6.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Guna2CircleButton6.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Guna2CircleButton6.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Guna2CircleButton6.FillColor = System.Drawing.Color.White
        Me.Guna2CircleButton6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Guna2CircleButton6.ForeColor = System.Drawing.Color.Black
        Me.Guna2CircleButton6.HoverState.FillColor = System.Drawing.Color.White
        Me.Guna2CircleButton6.Location = New System.Drawing.Point(80, 97)
        Me.Guna2CircleButton6.Name = "Guna2CircleButton6"
        Me.Guna2CircleButton6.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CircleButton6.Size = New System.Drawing.Size(53, 53)
        Me.Guna2CircleButton6.TabIndex = 18
        Me.Guna2CircleButton6.Text = "11"
        Me.Guna2CircleButton6.UseTransparentBackground = True
        '
        'Guna2CircleButton7
        '
        Me.Guna2CircleButton7.Animated = True
        Me.Guna2CircleButton7.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CircleButton7.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Guna2CircleButton7.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Guna2CircleButton7.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Guna2CircleButton7.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Guna2CircleButton7.FillColor = System.Drawing.Color.White
        Me.Guna2CircleButton7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Guna2CircleButton7.ForeColor = System.Drawing.Color.Black
        Me.Guna2CircleButton7.HoverState.FillColor = System.Drawing.Color.White
        Me.Guna2CircleButton7.Location = New System.Drawing.Point(38, 129)
        Me.Guna2CircleButton7.Name = "Guna2CircleButton7"
        Me.Guna2CircleButton7.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CircleButton7.Size = New System.Drawing.Size(53, 53)
        Me.Guna2CircleButton7.TabIndex = 19
        Me.Guna2CircleButton7.Text = "10"
        Me.Guna2CircleButton7.UseTransparentBackground = True
        '
        'Guna2CircleButton8
        '
        Me.Guna2CircleButton8.Animated = True
        Me.Guna2CircleButton8.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CircleButton8.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Guna2CircleButton8.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Guna2CircleButton8.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Guna2CircleButton8.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Guna2CircleButton8.FillColor = System.Drawing.Color.White
        Me.Guna2CircleButton8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2CircleButton8.ForeColor = System.Drawing.Color.Black
        Me.Guna2CircleButton8.HoverState.FillColor = System.Drawing.Color.White
        Me.Guna2CircleButton8.Location = New System.Drawing.Point(12, 179)
        Me.Guna2CircleButton8.Name = "Guna2CircleButton8"
        Me.Guna2CircleButton8.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CircleButton8.Size = New System.Drawing.Size(53, 53)
        Me.Guna2CircleButton8.TabIndex = 20
        Me.Guna2CircleButton8.Text = "9"
        Me.Guna2CircleButton8.UseTransparentBackground = True
        '
        'Guna2CircleButton9
        '
        Me.Guna2CircleButton9.Animated = True
        Me.Guna2CircleButton9.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CircleButton9.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Guna2CircleButton9.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Guna2CircleButton9.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Guna2CircleButton9.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Guna2CircleButton9.FillColor = System.Drawing.Color.White
        Me.Guna2CircleButton9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2CircleButton9.ForeColor = System.Drawing.Color.Black
        Me.Guna2CircleButton9.HoverState.FillColor = System.Drawing.Color.White
        Me.Guna2CircleButton9.Location = New System.Drawing.Point(38, 229)
        Me.Guna2CircleButton9.Name = "Guna2CircleButton9"
        Me.Guna2CircleButton9.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CircleButton9.Size = New System.Drawing.Size(53, 53)
        Me.Guna2CircleButton9.TabIndex = 21
        Me.Guna2CircleButton9.Text = "8"
        Me.Guna2CircleButton9.UseTransparentBackground = True
        '
        'Guna2CircleButton10
        '
        Me.Guna2CircleButton10.Animated = True
        Me.Guna2CircleButton10.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CircleButton10.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Guna2CircleButton10.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Guna2CircleButton10.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Guna2CircleButton10.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Guna2CircleButton10.FillColor = System.Drawing.Color.White
        Me.Guna2CircleButton10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2CircleButton10.ForeColor = System.Drawing.Color.Black
        Me.Guna2CircleButton10.HoverState.FillColor = System.Drawing.Color.White
        Me.Guna2CircleButton10.Location = New System.Drawing.Point(71, 269)
        Me.Guna2CircleButton10.Name = "Guna2CircleButton10"
        Me.Guna2CircleButton10.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CircleButton10.Size = New System.Drawing.Size(53, 53)
        Me.Guna2CircleButton10.TabIndex = 22
        Me.Guna2CircleButton10.Text = "7"
        Me.Guna2CircleButton10.UseTransparentBackground = True
        '
        'Guna2CircleButton11
        '
        Me.Guna2CircleButton11.Animated = True
        Me.Guna2CircleButton11.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CircleButton11.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Guna2CircleButton11.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Guna2CircleButton11.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Guna2CircleButton11.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Guna2CircleButton11.FillColor = System.Drawing.Color.White
        Me.Guna2CircleButton11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2CircleButton11.ForeColor = System.Drawing.Color.Black
        Me.Guna2CircleButton11.HoverState.FillColor = System.Drawing.Color.White
        Me.Guna2CircleButton11.Location = New System.Drawing.Point(158, 97)
        Me.Guna2CircleButton11.Name = "Guna2CircleButton11"
        Me.Guna2CircleButton11.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CircleButton11.Size = New System.Drawing.Size(53, 53)
        Me.Guna2CircleButton11.TabIndex = 23
        Me.Guna2CircleButton11.Text = "1"
        Me.Guna2CircleButton11.UseTransparentBackground = True
        '
        'Guna2CircleButton12
        '
        Me.Guna2CircleButton12.Animated = True
        Me.Guna2CircleButton12.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CircleButton12.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Guna2CircleButton12.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Guna2CircleButton12.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Guna2CircleButton12.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Guna2CircleButton12.FillColor = System.Drawing.Color.White
        Me.Guna2CircleButton12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2CircleButton12.ForeColor = System.Drawing.Color.Black
        Me.Guna2CircleButton12.HoverState.FillColor = System.Drawing.Color.White
        Me.Guna2CircleButton12.Location = New System.Drawing.Point(198, 129)
        Me.Guna2CircleButton12.Name = "Guna2CircleButton12"
        Me.Guna2CircleButton12.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CircleButton12.Size = New System.Drawing.Size(53, 53)
        Me.Guna2CircleButton12.TabIndex = 24
        Me.Guna2CircleButton12.Text = "2"
        Me.Guna2CircleButton12.UseTransparentBackground = True
        '
        'Guna2CircleButton13
        '
        Me.Guna2CircleButton13.Animated = True
        Me.Guna2CircleButton13.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CircleButton13.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Guna2CircleButton13.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Guna2CircleButton13.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Guna2CircleButton13.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Guna2CircleButton13.FillColor = System.Drawing.Color.White
        Me.Guna2CircleButton13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2CircleButton13.ForeColor = System.Drawing.Color.Black
        Me.Guna2CircleButton13.HoverState.FillColor = System.Drawing.Color.White
        Me.Guna2CircleButton13.Location = New System.Drawing.Point(218, 179)
        Me.Guna2CircleButton13.Name = "Guna2CircleButton13"
        Me.Guna2CircleButton13.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CircleButton13.Size = New System.Drawing.Size(53, 53)
        Me.Guna2CircleButton13.TabIndex = 25
        Me.Guna2CircleButton13.Text = "3"
        Me.Guna2CircleButton13.UseTransparentBackground = True
        '
        'Guna2CircleButton14
        '
        Me.Guna2CircleButton14.Animated = True
        Me.Guna2CircleButton14.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CircleButton14.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Guna2CircleButton14.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Guna2CircleButton14.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Guna2CircleButton14.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Guna2CircleButton14.FillColor = System.Drawing.Color.White
        Me.Guna2CircleButton14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2CircleButton14.ForeColor = System.Drawing.Color.Black
        Me.Guna2CircleButton14.HoverState.FillColor = System.Drawing.Color.White
        Me.Guna2CircleButton14.Location = New System.Drawing.Point(198, 229)
        Me.Guna2CircleButton14.Name = "Guna2CircleButton14"
        Me.Guna2CircleButton14.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CircleButton14.Size = New System.Drawing.Size(53, 53)
        Me.Guna2CircleButton14.TabIndex = 26
        Me.Guna2CircleButton14.Text = "4"
        Me.Guna2CircleButton14.UseTransparentBackground = True
        '
        'Guna2CircleButton15
        '
        Me.Guna2CircleButton15.Animated = True
        Me.Guna2CircleButton15.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CircleButton15.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Guna2CircleButton15.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Guna2CircleButton15.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Guna2CircleButton15.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Guna2CircleButton15.FillColor = System.Drawing.Color.White
        Me.Guna2CircleButton15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2CircleButton15.ForeColor = System.Drawing.Color.Black
        Me.Guna2CircleButton15.HoverState.FillColor = System.Drawing.Color.White
        Me.Guna2CircleButton15.Location = New System.Drawing.Point(168, 269)
        Me.Guna2CircleButton15.Name = "Guna2CircleButton15"
        Me.Guna2CircleButton15.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CircleButton15.Size = New System.Drawing.Size(53, 53)
        Me.Guna2CircleButton15.TabIndex = 27
        Me.Guna2CircleButton15.Text = "5"
        Me.Guna2CircleButton15.UseTransparentBackground = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(136, 189)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(19, 30)
        Me.Label7.TabIndex = 28
        Me.Label7.Text = "."
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(293, 393)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Guna2CircleButton15)
        Me.Controls.Add(Me.Guna2CircleButton14)
        Me.Controls.Add(Me.Guna2CircleButton13)
        Me.Controls.Add(Me.Guna2CircleButton12)
        Me.Controls.Add(Me.Guna2CircleButton11)
        Me.Controls.Add(Me.Guna2CircleButton10)
        Me.Controls.Add(Me.Guna2CircleButton9)
        Me.Controls.Add(Me.Guna2CircleButton8)
        Me.Controls.Add(Me.Guna2CircleButton7)
        Me.Controls.Add(Me.Guna2CircleButton6)
        Me.Controls.Add(Me.Guna2CircleButton4)
        Me.Controls.Add(Me.Guna2CircleButton5)
        Me.Controls.Add(Me.Guna2CircleButton3)
        Me.Controls.Add(Me.Guna2CircleButton2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Guna2CircleButton1)
        Me.Controls.Add(Me.Guna2Separator1)
        Me.Controls.Add(Me.Guna2Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form4"
        Me.Guna2Panel1.ResumeLayout(False)
        Me.Guna2Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Guna2BorderlessForm1 As Guna.UI2.WinForms.Guna2BorderlessForm
    Friend WithEvents Guna2Panel1 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2Separator1 As Guna.UI2.WinForms.Guna2Separator
    Friend WithEvents Guna2CircleButton1 As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents Label4 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Guna2CircleButton3 As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents Guna2CircleButton2 As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents Guna2CircleButton5 As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents Guna2CircleButton4 As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents Guna2CircleButton10 As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents Guna2CircleButton9 As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents Guna2CircleButton8 As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents Guna2CircleButton7 As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents Guna2CircleButton6 As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents Guna2CircleButton15 As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents Guna2CircleButton14 As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents Guna2CircleButton13 As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents Guna2CircleButton12 As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents Guna2CircleButton11 As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents Label7 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Guna2TextBox2 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2TextBox1 As Guna.UI2.WinForms.Guna2TextBox
End Class
