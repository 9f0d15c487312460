''' <summary>
''' The slot editor. A tile of the board sets Label1 to its day and Label2 to its slot key
''' ("Schedule1" to "Schedule5") before it shows this form; Form4 writes the time range into
''' Guna2TextBox2.
''' </summary>
Public Class Form2

    Private ReadOnly Days() As String = {"SUNDAY", "MONDAY", "TUESDAY", "WEDNESDAY", "THURSDAY", "FRIDAY", "SATURDAY"}
    ' The tile number of each setting, Set1 first, as Form1_Load pairs them.
    Private ReadOnly Tiles() As Integer = {2, 9, 10, 11, 12, 17, 16, 15, 14, 13, 22, 21, 20, 19, 18, 27, 26, 25, 24, 23,
                                           32, 31, 30, 29, 28, 37, 36, 35, 34, 33, 42, 41, 40, 39, 38}

    Private Sub Guna2Button1_Click(sender As Object, e As EventArgs) Handles Guna2Button1.Click
        Form4.Show()
    End Sub

    ''' <summary>
    ''' Saves the slot at once and shows it on its tile, whose TextChanged handler then gives it the
    ''' theme colour.
    ''' </summary>
    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click
        ' The setting index is the day times five plus the slot, counting Sunday as day 0.
        Dim index As Integer = Array.IndexOf(Days, Label1.Text) * 5 + CInt(Label2.Text.Replace("Schedule", ""))
        Dim sched As String = Guna2TextBox1.Text & vbNewLine & Guna2TextBox2.Text
        My.Settings.Item("Set" & index) = sched
        My.Settings.Save()
        Form1.Controls("Guna2TileButton" & Tiles(index - 1)).Text = sched
        Me.Hide()
    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        Me.Hide()
    End Sub
End Class
