' A borderless-style main form whose labels act as close and minimize buttons, and whose tiles
' show schedule text kept in My.Settings. On load, it copies the saved colour name onto Form3's
' panel and fills each tile from its Set setting. Clicking a tile depends on Label2's ForeColor,
' which serves as shared mode state. When it is red, the tile's setting is reset to the
' placeholder text and saved. Otherwise the tile turns green and Form2 opens, labelled with the
' tile's day and schedule name.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Closing this form runs the normal FormClosing and FormClosed sequence, as the title bar's
    ''' close button would.
    ''' </summary>
    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click
        Me.Close() 'Close button
    End Sub

    ''' <summary>
    ''' MouseHover fires only after the pointer rests on the label briefly, so the red tint lags
    ''' behind entry; MouseLeave restores black.
    ''' </summary>
    Private Sub Label5_MouseHover(sender As Object, e As EventArgs) Handles Label5.MouseHover
        Label5.ForeColor = Color.Red
    End Sub

    Private Sub Label5_MouseLeave(sender As Object, e As EventArgs) Handles Label5.MouseLeave
        Label5.ForeColor = Color.Black
    End Sub
    'This is the minimize button
    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        ' Setting WindowState directly minimizes the form; this label has no code for restoring
        ' it, which is left to the taskbar.
        WindowState = FormWindowState.Minimized
    End Sub

    Private Sub Label4_MouseHover(sender As Object, e As EventArgs) Handles Label4.MouseHover
        Label4.ForeColor = Color.Green
    End Sub

    Private Sub Label4_MouseLeave(sender As Object, e As EventArgs) Handles Label4.MouseLeave
        Label4.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' A red Label2 is read as clearing mode, so this click wipes the slot instead of opening it.
    ''' </summary>
    Private Sub Guna2TileButton2_Click(sender As Object, e As EventArgs) Handles Guna2TileButton2.Click
        If Label2.ForeColor = Color.Red Then
            My.Settings.Set1 = "No sched at the moment."
            Guna2TileButton2.Text = "No sched at the moment."
            Guna2TileButton2.FillColor = Color.Gray
            ' Save persists the placeholder, so the next Form1_Load shows "No sched at the
            ' moment." on this tile rather than the old text.
            My.Settings.Save()
        Else
            Guna2TileButton2.FillColor = Color.Green
            ' Form2 is the default instance, so the labels are set before Show and repeated clicks
            ' reuse the same window rather than opening new ones.
            Form2.Label1.Text = "SUNDAY"
            Form2.Label2.Text = "Schedule1"
            Form2.Show()
        End If
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The comparisons are exact and case-sensitive, so a saved value such as "orange" or an
        ' empty string matches none of them and leaves the panel's existing FillColor unchanged.
        If My.Settings.Color = "Orange" Then
            ' Touching Form3's default instance here creates it if needed, so the colour is
            ' already applied before Form3 is ever shown.
            Form3.Guna2Panel1.FillColor = Color.Orange
        ElseIf My.Settings.Color = "Blue" Then
            Form3.Guna2Panel1.FillColor = Color.Blue
        ElseIf My.Settings.Color = "Yellow" Then
            Form3.Guna2Panel1.FillColor = Color.Yellow
        ElseIf My.Settings.Color = "Red" Then
            Form3.Guna2Panel1.FillColor = Color.Red
        ElseIf My.Settings.Color = "Lime" Then
            Form3.Guna2Panel1.FillColor = Color.Lime
        ElseIf My.Settings.Color = "Pink" Then
            Form3.Guna2Panel1.FillColor = Color.Pink
        ElseIf My.Settings.Color = "Violet" Then
            Form3.Guna2Panel1.FillColor = Color.Violet
        ElseIf My.Settings.Color = "White" Then
            Form3.Guna2Panel1.FillColor = Color.White
        ElseIf My.Settings.Color = "Gray" Then
            Form3.Guna2Panel1.FillColor = Color.Gray
        End If
        ' Each tile is bound to exactly one setting, Set1 to Set35, and sits under the day named
        ' in its comment; the groups below hold 7, 7, 6, 5, 5 and 5 tiles, which gives 35.
        Guna2TileButton2.Text = My.Settings.Set1 'SUNDAY
        Guna2TileButton9.Text = My.Settings.Set2 'SUNDAY
        Guna2TileButton10.Text = My.Settings.Set3 'SUNDAY
        Guna2TileButton11.Text = My.Settings.Set4 'SUNDAY
        Guna2TileButton12.Text = My.Settings.Set5 'SUNDAY
        Guna2TileButton17.Text = My.Settings.Set6 'MONDAY
        Guna2TileButton16.Text = My.Settings.Set7 'MONDAY
        '------------------------------------------------------ SET2
        Guna2TileButton15.Text = My.Settings.Set8 'MONDAY
        Guna2TileButton14.Text = My.Settings.Set9 'MONDAY
        Guna2TileButton13.Text = My.Settings.Set10 'MONDAY
        Guna2TileButton22.Text = My.Settings.Set11 'TUESDAY
        Guna2TileButton21.Text = My.Settings.Set12 'TUESDAY
        Guna2TileButton20.Text = My.Settings.Set13 'TUESDAY
        Guna2TileButton19.Text = My.Settings.Set14 'TUESDAY
        '------------------------------------------------------ SET3
        Guna2TileButton18.Text = My.Settings.Set15 'TUESDAY
        Guna2TileButton27.Text = My.Settings.Set16 'WEDNESDAY
        Guna2TileButton26.Text = My.Settings.Set17 'WEDNESDAY
        Guna2TileButton25.Text = My.Settings.Set18 'WEDNESDAY
        Guna2TileButton24.Text = My.Settings.Set19 'WEDNESDAY
        Guna2TileButton23.Text = My.Settings.Set20 'WEDNESDAY
        '------------------------------------------------------ SET4
        Guna2TileButton32.Text = My.Settings.Set21 'THURSDAY
        Guna2TileButton31.Text = My.Settings.Set22 'THURSDAY
        Guna2TileButton30.Text = My.Settings.Set23 'THURSDAY
        Guna2TileButton29.Text = My.Settings.Set24 'THURSDAY
        Guna2TileButton28.Text = My.Settings.Set25 'THURSDAY
        '------------------------------------------------------ SET5
        Guna2TileButton37.Text = My.Settings.Set26 'FRIDAY
        Guna2TileButton36.Text = My.Settings.Set27 'FRIDAY
        Guna2TileButton35.Text = My.Settings.Set28 'FRIDAY
        Guna2TileButton34.Text = My.Settings.Set29 'FRIDAY
        Guna2TileButton33.Text = My.Settings.Set30 'FRIDAY
        '------------------------------------------------------ SET6
        Guna2TileButton42.Text = My.Settings.Set31 'SATURDAY
        Guna2TileButton41.Text = My.Settings.Set32 'SATURDAY
        Guna2TileButton40.Text = My.Settings.Set33 'SATURDAY
        Guna2TileButton39.Text = My.Settings.Set34 'SATURDAY
        Guna2TileButton38.Text = My.Settings.Set35 'SATURDAY
        '------------------------------------------------------
    End Sub

    ''' <summary>
    ''' Mirrors the Guna2TileButton2 handler, but is tied to Set2 and reports "Schedule2" to Form2;
    ''' each tile needs its own setting and label here, or it would overwrite another tile's slot.
    ''' </summary>
    Private Sub Guna2TileButton9_Click(sender As Object, e As EventArgs) Handles Guna2TileButton9.Click
        If Label2.ForeColor = Color.Red Then
            ' Only Set2 and this tile change; the text and FillColor here must stay in step so the
            ' tile matches what Form1_Load will show next run.
            My.Settings.Set2 = "No sched at the moment."
            Guna2TileButton9.Text = "No sched at the moment."
            Guna2TileButton9.FillColor = Color.Gray
            My.Settings.Save()
        Else
            Guna2TileButton9.FillColor = Color.Green
            Form2.Label1.Text = "SUNDAY"
            Form2.Label2.Text = "Schedule2"
            Form2.Show()
        End If
    End Sub

End Class
