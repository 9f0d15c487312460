''' <summary>
''' Acts as a settings window over Form1. It copies thirty-five saved strings from My.Settings onto
''' Form1's tile buttons, saves a screenshot of the current screen's working area as a PNG, and
''' stores a chosen color name in My.Settings. Form1 is reached through Visual Basic's default form
''' instance, so every change lands on that shared instance. Color choices are written to disk at
''' once with Save, while copying the tile texts only reads settings and saves nothing.
''' </summary>
Public Class Form3
    Private Sub Guna2Button1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        ' Hide keeps this form's instance and its state alive, so it can be shown again without
        ' being rebuilt.
        Me.Hide()
    End Sub

    Private Sub Label2_MouseHover(sender As Object, e As EventArgs) Handles Label2.MouseHover
        ' MouseHover fires only after the pointer rests briefly, so the red appears with a small
        ' delay. MouseLeave then always sets black, whatever color the label had at design time.
        Label2.ForeColor = Color.Red
    End Sub

    Private Sub Label2_MouseLeave(sender As Object, e As EventArgs) Handles Label2.MouseLeave
        Label2.ForeColor = Color.Black
    End Sub

    Private Sub Guna2Button1_Click_1(sender As Object, e As EventArgs) Handles Guna2Button1.Click
        ' The settings go to the tiles in a fixed, non-sequential order. Set1 to Set5 fill buttons
        ' 2, 9, 10, 11 and 12. Each later group of five fills its buttons in descending order, so
        ' Set6 goes to button 17 and Set10 to button 13. Only the Text of each tile changes.
        ' Remapping a tile means editing its pair here.
        Form1.Guna2TileButton2.Text = My.Settings.Set1
        Form1.Guna2TileButton9.Text = My.Settings.Set2
        Form1.Guna2TileButton10.Text = My.Settings.Set3
        Form1.Guna2TileButton11.Text = My.Settings.Set4
        Form1.Guna2TileButton12.Text = My.Settings.Set5
        Form1.Guna2TileButton17.Text = My.Settings.Set6
        Form1.Guna2TileButton16.Text = My.Settings.Set7
        Form1.Guna2TileButton15.Text = My.Settings.Set8
        Form1.Guna2TileButton14.Text = My.Settings.Set9
        Form1.Guna2TileButton13.Text = My.Settings.Set10
        Form1.Guna2TileButton22.Text = My.Settings.Set11
        Form1.Guna2TileButton21.Text = My.Settings.Set12
        Form1.Guna2TileButton20.Text = My.Settings.Set13
        Form1.Guna2TileButton19.Text = My.Settings.Set14
        Form1.Guna2TileButton18.Text = My.Settings.Set15
        Form1.Guna2TileButton27.Text = My.Settings.Set16
        Form1.Guna2TileButton26.Text = My.Settings.Set17
        Form1.Guna2TileButton25.Text = My.Settings.Set18
        Form1.Guna2TileButton24.Text = My.Settings.Set19
        Form1.Guna2TileButton23.Text = My.Settings.Set20
        Form1.Guna2TileButton32.Text = My.Settings.Set21
        Form1.Guna2TileButton31.Text = My.Settings.Set22
        Form1.Guna2TileButton30.Text = My.Settings.Set23
        Form1.Guna2TileButton29.Text = My.Settings.Set24
        Form1.Guna2TileButton28.Text = My.Settings.Set25
        Form1.Guna2TileButton37.Text = My.Settings.Set26
        Form1.Guna2TileButton36.Text = My.Settings.Set27
        Form1.Guna2TileButton35.Text = My.Settings.Set28
        Form1.Guna2TileButton34.Text = My.Settings.Set29
        Form1.Guna2TileButton33.Text = My.Settings.Set30
        Form1.Guna2TileButton42.Text = My.Settings.Set31
        Form1.Guna2TileButton41.Text = My.Settings.Set32
        Form1.Guna2TileButton40.Text = My.Settings.Set33
        Form1.Guna2TileButton39.Text = My.Settings.Set34
        Form1.Guna2TileButton38.Text = My.Settings.Set35
    End Sub

    Private Sub Guna2Button1_MouseHover(sender As Object, e As EventArgs) Handles Guna2Button1.MouseHover
        ' Green marks the hovered button, and the matching MouseLeave handler restores black.
        Guna2Button1.ForeColor = Color.Green
    End Sub

    Private Sub Guna2Button1_MouseLeave(sender As Object, e As EventArgs) Handles Guna2Button1.MouseLeave
        Guna2Button1.ForeColor = Color.Black
    End Sub

    Private Sub Guna2Button2_MouseHover(sender As Object, e As EventArgs) Handles Guna2Button2.MouseHover
        Guna2Button2.ForeColor = Color.Green
    End Sub

    Private Sub Guna2Button2_MouseLeave(sender As Object, e As EventArgs) Handles Guna2Button2.MouseLeave
        Guna2Button2.ForeColor = Color.Black
    End Sub

    Private Sub Guna2Button2_Click(sender As Object, e As EventArgs) Handles Guna2Button2.Click
        ' Hidden first, and the board repainted where it stood, so this settings window is not
        ' drawn into the capture.
        Me.Hide()
        ' Refresh repaints Form1 synchronously. DoEvents then lets the pending paint messages for
        ' the other windows uncovered by Hide run before any pixels are read.
        Form1.Refresh()
        Application.DoEvents()
        ' The working area belongs to the monitor that shows Form1 and leaves out the taskbar. On
        ' a secondary monitor its Location can be non-zero or negative, which is why it is passed
        ' as the capture source.
        Dim bnds As Rectangle = Screen.FromHandle(Form1.Handle).WorkingArea

        Using bmp As Bitmap = New Bitmap(bnds.Width, bnds.Height)

            Using g As Graphics = Graphics.FromImage(bmp)
                ' The bitmap has the same size as the working area, so the copy fills it exactly
                ' from its top-left corner.
                g.CopyFromScreen(bnds.Location, New Point(0, 0), bnds.Size)
            End Using

            Dim sfd As SaveFileDialog = New SaveFileDialog()
            sfd.Filter = "PNG Image|*.png"
            sfd.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop

            ' If the dialog is cancelled, nothing is written, and this form stays hidden either
            ' way. Leaving the outer Using disposes the bitmap.
            Using sfd
                If sfd.ShowDialog() = DialogResult.OK Then
                    bmp.Save(sfd.FileName, System.Drawing.Imaging.ImageFormat.Png)
                End If
            End Using
        End Using
    End Sub

    Private Sub Guna2Panel2_Click(sender As Object, e As EventArgs) Handles Guna2Panel2.Click
        ' This only previews the swatch in Guna2Panel1. The stored value is a plain name string,
        ' not the panel's FillColor, so the nine handlers below must each keep their name matched
        ' to their own swatch.
        Guna2Panel1.FillColor = Guna2Panel2.FillColor
        My.Settings.Color = "Orange"
        My.Settings.Save()
    End Sub

    Private Sub Guna2Panel3_Click(sender As Object, e As EventArgs) Handles Guna2Panel3.Click
        Guna2Panel1.FillColor = Guna2Panel3.FillColor
        My.Settings.Color = "Blue"
        My.Settings.Save()
    End Sub

    Private Sub Guna2Panel4_Click(sender As Object, e As EventArgs) Handles Guna2Panel4.Click
        Guna2Panel1.FillColor = Guna2Panel4.FillColor
        My.Settings.Color = "Yellow"
        My.Settings.Save()
    End Sub

    Private Sub Guna2Panel7_Click(sender As Object, e As EventArgs) Handles Guna2Panel7.Click
        Guna2Panel1.FillColor = Guna2Panel7.FillColor
        My.Settings.Color = "Red"
        My.Settings.Save()
    End Sub

    Private Sub Guna2Panel6_Click(sender As Object, e As EventArgs) Handles Guna2Panel6.Click
        Guna2Panel1.FillColor = Guna2Panel6.FillColor
        My.Settings.Color = "Lime"
        My.Settings.Save()
    End Sub

    Private Sub Guna2Panel5_Click(sender As Object, e As EventArgs) Handles Guna2Panel5.Click
        Guna2Panel1.FillColor = Guna2Panel5.FillColor
        My.Settings.Color = "Pink"
        My.Settings.Save()
    End Sub

    Private Sub Guna2Panel10_Click(sender As Object, e As EventArgs) Handles Guna2Panel10.Click
        Guna2Panel1.FillColor = Guna2Panel10.FillColor
        My.Settings.Color = "Violet"
        My.Settings.Save()
    End Sub

    Private Sub Guna2Panel9_Click(sender As Object, e As EventArgs) Handles Guna2Panel9.Click
        Guna2Panel1.FillColor = Guna2Panel9.FillColor
        My.Settings.Color = "White"
        My.Settings.Save()
    End Sub

    Private Sub Guna2Panel8_Click(sender As Object, e As EventArgs) Handles Guna2Panel8.Click
        Guna2Panel1.FillColor = Guna2Panel8.FillColor
        My.Settings.Color = "Gray"
        My.Settings.Save()
    End Sub
End Class
