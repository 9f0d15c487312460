' Manages a weekly schedule grid in which each Guna2 tile button stands for one persisted slot,
' My.Settings.Set1 through Set35, laid out five slots to a day. Clicking Label1 resets every slot
' and its tile to the gray "No sched at the moment." placeholder and saves. Each tile handler
' either clears only its own slot or opens it for editing, depending on whether Label2's ForeColor
' is Color.Red, so Label2's color works as a form-wide delete-mode switch that other code must
' set. In edit mode the tile turns green, and the shared default Form2 receives a day name and a
' ScheduleN key through its two labels before it is shown.
Partial Public Class Form1
    Inherits Form


    ''' <summary>
    ''' Resets all 35 slots unconditionally, with no check of Label2's color and no confirmation.
    ''' Each step writes the placeholder string to a setting, copies the same string into the
    ''' matching tile so the tile text mirrors the stored value, and grays the tile.
    ''' </summary>
    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        ' The slot-to-tile mapping is not in numeric order. Set1 goes to tile 2 and Set2 to tile
        ' 9, then Set3 to Set5 go to tiles 10 to 12, which matches the Sunday handlers below.
        My.Settings.Set1 = "No sched at the moment."
        Guna2TileButton2.Text = "No sched at the moment."
        Guna2TileButton2.FillColor = Color.Gray
        My.Settings.Set2 = "No sched at the moment."
        Guna2TileButton9.Text = "No sched at the moment."
        Guna2TileButton9.FillColor = Color.Gray
        My.Settings.Set3 = "No sched at the moment."
        Guna2TileButton10.Text = "No sched at the moment."
        Guna2TileButton10.FillColor = Color.Gray
        My.Settings.Set4 = "No sched at the moment."
        Guna2TileButton11.Text = "No sched at the moment."
        Guna2TileButton11.FillColor = Color.Gray
        My.Settings.Set5 = "No sched at the moment."
        Guna2TileButton12.Text = "No sched at the moment."
        Guna2TileButton12.FillColor = Color.Gray
        ' This Save persists only the Sunday slots Set1 to Set5 at this point. The rest reach the
        ' settings store only through the final Save at the end of the method.
        My.Settings.Save()
        ' From Set6 on, each day's five slots map to tile numbers that count down. For example,
        ' Set6 to Set10 go to tiles 17, 16, 15, 14, 13, which the Monday handlers treat as
        ' Schedule1 to Schedule5.
        My.Settings.Set6 = "No sched at the moment."
        Guna2TileButton17.Text = "No sched at the moment."
        Guna2TileButton17.FillColor = Color.Gray
        My.Settings.Set7 = "No sched at the moment."
        Guna2TileButton16.Text = "No sched at the moment."
        Guna2TileButton16.FillColor = Color.Gray
        My.Settings.Set8 = "No sched at the moment."
        Guna2TileButton15.Text = "No sched at the moment."
        Guna2TileButton15.FillColor = Color.Gray
        My.Settings.Set9 = "No sched at the moment."
        Guna2TileButton14.Text = "No sched at the moment."
        Guna2TileButton14.FillColor = Color.Gray
        My.Settings.Set10 = "No sched at the moment."
        Guna2TileButton13.Text = "No sched at the moment."
        Guna2TileButton13.FillColor = Color.Gray
        ' Tuesday block: Set11 to Set15 map to tiles 22 down to 18, so Set11 is tile 22
        ' (Schedule1) and Set15 is tile 18 (Schedule5).
        My.Settings.Set11 = "No sched at the moment."
        Guna2TileButton22.Text = "No sched at the moment."
        Guna2TileButton22.FillColor = Color.Gray
        My.Settings.Set12 = "No sched at the moment."
        Guna2TileButton21.Text = "No sched at the moment."
        Guna2TileButton21.FillColor = Color.Gray
        My.Settings.Set13 = "No sched at the moment."
        Guna2TileButton20.Text = "No sched at the moment."
        Guna2TileButton20.FillColor = Color.Gray
        My.Settings.Set14 = "No sched at the moment."
        Guna2TileButton19.Text = "No sched at the moment."
        Guna2TileButton19.FillColor = Color.Gray
        My.Settings.Set15 = "No sched at the moment."
        Guna2TileButton18.Text = "No sched at the moment."
        Guna2TileButton18.FillColor = Color.Gray
        ' Wednesday block: Set16 to Set20 map to tiles 27 down to 23, following the same
        ' descending pattern.
        My.Settings.Set16 = "No sched at the moment."
        Guna2TileButton27.Text = "No sched at the moment."
        Guna2TileButton27.FillColor = Color.Gray
        My.Settings.Set17 = "No sched at the moment."
        Guna2TileButton26.Text = "No sched at the moment."
        Guna2TileButton26.FillColor = Color.Gray
        My.Settings.Set18 = "No sched at the moment."
        Guna2TileButton25.Text = "No sched at the moment."
        Guna2TileButton25.FillColor = Color.Gray
        My.Settings.Set19 = "No sched at the moment."
        Guna2TileButton24.Text = "No sched at the moment."
        Guna2TileButton24.FillColor = Color.Gray
        My.Settings.Set20 = "No sched at the moment."
        Guna2TileButton23.Text = "No sched at the moment."
        Guna2TileButton23.FillColor = Color.Gray
        ' Thursday block: Set21 to Set25 map to tiles 32 down to 28.
        My.Settings.Set21 = "No sched at the moment."
        Guna2TileButton32.Text = "No sched at the moment."
        Guna2TileButton32.FillColor = Color.Gray
        My.Settings.Set22 = "No sched at the moment."
        Guna2TileButton31.Text = "No sched at the moment."
        Guna2TileButton31.FillColor = Color.Gray
        My.Settings.Set23 = "No sched at the moment."
        Guna2TileButton30.Text = "No sched at the moment."
        Guna2TileButton30.FillColor = Color.Gray
        My.Settings.Set24 = "No sched at the moment."
        Guna2TileButton29.Text = "No sched at the moment."
        Guna2TileButton29.FillColor = Color.Gray
        My.Settings.Set25 = "No sched at the moment."
        Guna2TileButton28.Text = "No sched at the moment."
        Guna2TileButton28.FillColor = Color.Gray
        ' Set26 to Set30 map to tiles 37 down to 33. No click handlers for these tiles appear
        ' here, so this reset is the only code shown that touches them.
        My.Settings.Set26 = "No sched at the moment."
        Guna2TileButton37.Text = "No sched at the moment."
        Guna2TileButton37.FillColor = Color.Gray
        My.Settings.Set27 = "No sched at the moment."
        Guna2TileButton36.Text = "No sched at the moment."
        Guna2TileButton36.FillColor = Color.Gray
        My.Settings.Set28 = "No sched at the moment."
        Guna2TileButton35.Text = "No sched at the moment."
        Guna2TileButton35.FillColor = Color.Gray
        My.Settings.Set29 = "No sched at the moment."
        Guna2TileButton34.Text = "No sched at the moment."
        Guna2TileButton34.FillColor = Color.Gray
        My.Settings.Set30 = "No sched at the moment."
        Guna2TileButton33.Text = "No sched at the moment."
        Guna2TileButton33.FillColor = Color.Gray
        ' The last block, Set31 to Set35, maps to tiles 42 down to 38, which brings the total to
        ' 35 slots across seven groups of five.
        My.Settings.Set31 = "No sched at the moment."
        Guna2TileButton42.Text = "No sched at the moment."
        Guna2TileButton42.FillColor = Color.Gray
        My.Settings.Set32 = "No sched at the moment."
        Guna2TileButton41.Text = "No sched at the moment."
        Guna2TileButton41.FillColor = Color.Gray
        My.Settings.Set33 = "No sched at the moment."
        Guna2TileButton40.Text = "No sched at the moment."
        Guna2TileButton40.FillColor = Color.Gray
        My.Settings.Set34 = "No sched at the moment."
        Guna2TileButton39.Text = "No sched at the moment."
        Guna2TileButton39.FillColor = Color.Gray
        My.Settings.Set35 = "No sched at the moment."
        Guna2TileButton38.Text = "No sched at the moment."
        Guna2TileButton38.FillColor = Color.Gray
        ' This second Save writes Set6 to Set35, together with the already saved Sunday values, to
        ' the user settings store.
        My.Settings.Save()
    End Sub


    ''' <summary>
    ''' Every tile handler below follows the same two-way pattern and differs only in its setting,
    ''' its tile, its day name and its ScheduleN key. When changing one handler, keep its setting
    ''' number aligned with the reset mapping in Label1_Click.
    ''' </summary>
    Private Sub Guna2TileButton10_Click(sender As Object, e As EventArgs) Handles Guna2TileButton10.Click
        ' Color equality compares the whole Color value, not only its RGB. Delete mode is
        ' therefore detected only when Label2.ForeColor was assigned the named Color.Red; an
        ' ARGB-built red of the same shade compares unequal and falls through to edit mode.
        If Label2.ForeColor = Color.Red Then
            My.Settings.Set3 = "No sched at the moment."
            Guna2TileButton10.Text = "No sched at the moment."
            Guna2TileButton10.FillColor = Color.Gray
            ' Saving right away makes a single-slot delete survive a restart without waiting for
            ' any other save.
            My.Settings.Save()
        Else

            ' Green marks the tile being edited. Nothing in this handler turns it back, so any
            ' later recoloring has to come from code outside it.
            Guna2TileButton10.FillColor = Color.Green
            ' Form2 here is the project's default instance, so every tile writes into the same
            ' form object. A second click overwrites Label1 and Label2 before Show, and only the
            ' most recent day and slot pair remains.
            Form2.Label1.Text = "SUNDAY"
            Form2.Label2.Text = "Schedule3"
            ' Show is non-modal, so this handler returns at once and the grid stays usable while
            ' Form2 is open.
            Form2.Show()
        End If
    End Sub

    ''' <summary>
    ''' Sunday slot Set4 on tile 11; in edit mode it passes "SUNDAY" with "Schedule4".
    ''' </summary>
    Private Sub Guna2TileButton11_Click(sender As Object, e As EventArgs) Handles Guna2TileButton11.Click
        If Label2.ForeColor = Color.Red Then
            My.Settings.Set4 = "No sched at the moment."
            Guna2TileButton11.Text = "No sched at the moment."
            Guna2TileButton11.FillColor = Color.Gray
            My.Settings.Save()
        Else

            Guna2TileButton11.FillColor = Color.Green
            Form2.Label1.Text = "SUNDAY"
            ' The ScheduleN number is the slot's position within its day, not its Set number. Here
            ' Set4 is Sunday's fourth slot.
            Form2.Label2.Text = "Schedule4"
            Form2.Show()
        End If
    End Sub

    ''' <summary>
    ''' Sunday slot Set5 on tile 12, the last Sunday slot with a handler here; in edit mode it sends
    ''' "Schedule5".
    ''' </summary>
    Private Sub Guna2TileButton12_Click(sender As Object, e As EventArgs) Handles Guna2TileButton12.Click
        If Label2.ForeColor = Color.Red Then
            My.Settings.Set5 = "No sched at the moment."
            Guna2TileButton12.Text = "No sched at the moment."
            Guna2TileButton12.FillColor = Color.Gray
            My.Settings.Save()
        Else

            ' Edit mode changes neither the setting nor the tile text. Only the fill color and
            ' Form2's labels change.
            Guna2TileButton12.FillColor = Color.Green
            Form2.Label1.Text = "SUNDAY"
            Form2.Label2.Text = "Schedule5"
            Form2.Show()
        End If
    End Sub


    ''' <summary>
    ''' First Monday slot: Set6 on tile 17. Monday's tile numbers descend as the schedule number
    ''' rises, so tile 17 is Schedule1.
    ''' </summary>
    Private Sub Guna2TileButton17_Click(sender As Object, e As EventArgs) Handles Guna2TileButton17.Click
        If Label2.ForeColor = Color.Red Then
            My.Settings.Set6 = "No sched at the moment."
            Guna2TileButton17.Text = "No sched at the moment."
            Guna2TileButton17.FillColor = Color.Gray
            My.Settings.Save()
        Else

            Guna2TileButton17.FillColor = Color.Green
            Form2.Label1.Text = "MONDAY"
            ' Worked example: Set6 is the 6th overall slot and the 1st on Monday, so the key sent
            ' is "Schedule1" rather than "Schedule6".
            Form2.Label2.Text = "Schedule1"
            Form2.Show()
        End If
    End Sub

    ''' <summary>
    ''' Monday slot Set7 on tile 16, sent to Form2 as Schedule2.
    ''' </summary>
    Private Sub Guna2TileButton16_Click(sender As Object, e As EventArgs) Handles Guna2TileButton16.Click
        If Label2.ForeColor = Color.Red Then
            My.Settings.Set7 = "No sched at the moment."
            Guna2TileButton16.Text = "No sched at the moment."
            Guna2TileButton16.FillColor = Color.Gray
            My.Settings.Save()
        Else

            Guna2TileButton16.FillColor = Color.Green
            Form2.Label1.Text = "MONDAY"
            Form2.Label2.Text = "Schedule2"
            Form2.Show()
        End If
    End Sub

    ''' <summary>
    ''' Monday slot Set8 on tile 15, sent to Form2 as Schedule3.
    ''' </summary>
    Private Sub Guna2TileButton15_Click(sender As Object, e As EventArgs) Handles Guna2TileButton15.Click
        If Label2.ForeColor = Color.Red Then
            My.Settings.Set8 = "No sched at the moment."
            Guna2TileButton15.Text = "No sched at the moment."
            Guna2TileButton15.FillColor = Color.Gray
            My.Settings.Save()
        Else

            Guna2TileButton15.FillColor = Color.Green
            Form2.Label1.Text = "MONDAY"
            Form2.Label2.Text = "Schedule3"
            Form2.Show()
        End If
    End Sub

    ''' <summary>
    ''' Monday slot Set9 on tile 14, sent to Form2 as Schedule4.
    ''' </summary>
    Private Sub Guna2TileButton14_Click(sender As Object, e As EventArgs) Handles Guna2TileButton14.Click
        If Label2.ForeColor = Color.Red Then
            My.Settings.Set9 = "No sched at the moment."
            Guna2TileButton14.Text = "No sched at the moment."
            Guna2TileButton14.FillColor = Color.Gray
            My.Settings.Save()
        Else

            Guna2TileButton14.FillColor = Color.Green
            Form2.Label1.Text = "MONDAY"
            Form2.Label2.Text = "Schedule4"
            Form2.Show()
        End If
    End Sub

    ''' <summary>
    ''' Monday slot Set10 on tile 13, the last Monday slot, sent to Form2 as Schedule5.
    ''' </summary>
    Private Sub Guna2TileButton13_Click(sender As Object, e As EventArgs) Handles Guna2TileButton13.Click
        If Label2.ForeColor = Color.Red Then
            My.Settings.Set10 = "No sched at the moment."
            Guna2TileButton13.Text = "No sched at the moment."
            Guna2TileButton13.FillColor = Color.Gray
            My.Settings.Save()
        Else

            Guna2TileButton13.FillColor = Color.Green
            Form2.Label1.Text = "MONDAY"
            Form2.Label2.Text = "Schedule5"
            Form2.Show()
        End If
    End Sub

    ''' <summary>
    ''' First Tuesday slot: Set11 on tile 22, sent to Form2 as Schedule1.
    ''' </summary>
    Private Sub Guna2TileButton22_Click(sender As Object, e As EventArgs) Handles Guna2TileButton22.Click
        If Label2.ForeColor = Color.Red Then
            ' In delete mode only Set11 is reset and saved; the other slots keep their stored
            ' values.
            My.Settings.Set11 = "No sched at the moment."
            Guna2TileButton22.Text = "No sched at the moment."
            Guna2TileButton22.FillColor = Color.Gray
            My.Settings.Save()
        Else

            Guna2TileButton22.FillColor = Color.Green
            Form2.Label1.Text = "TUESDAY"
            Form2.Label2.Text = "Schedule1"
            Form2.Show()
        End If
    End Sub

    ''' <summary>
    ''' Tuesday slot Set12 on tile 21, sent to Form2 as Schedule2.
    ''' </summary>
    Private Sub Guna2TileButton21_Click(sender As Object, e As EventArgs) Handles Guna2TileButton21.Click
        If Label2.ForeColor = Color.Red Then
            My.Settings.Set12 = "No sched at the moment."
            Guna2TileButton21.Text = "No sched at the moment."
            Guna2TileButton21.FillColor = Color.Gray
            My.Settings.Save()
        Else

            Guna2TileButton21.FillColor = Color.Green
            Form2.Label1.Text = "TUESDAY"
            Form2.Label2.Text = "Schedule2"
            Form2.Show()
        End If
    End Sub

    ''' <summary>
    ''' Tuesday slot Set13 on tile 20, sent to Form2 as Schedule3.
    ''' </summary>
    Private Sub Guna2TileButton20_Click(sender As Object, e As EventArgs) Handles Guna2TileButton20.Click
        If Label2.ForeColor = Color.Red Then
            My.Settings.Set13 = "No sched at the moment."
            Guna2TileButton20.Text = "No sched at the moment."
            Guna2TileButton20.FillColor = Color.Gray
            My.Settings.Save()
        Else

            Guna2TileButton20.FillColor = Color.Green
            Form2.Label1.Text = "TUESDAY"
            Form2.Label2.Text = "Schedule3"
            Form2.Show()
        End If
    End Sub

    ''' <summary>
    ''' Tuesday slot Set14 on tile 19, sent to Form2 as Schedule4.
    ''' </summary>
    Private Sub Guna2TileButton19_Click(sender As Object, e As EventArgs) Handles Guna2TileButton19.Click
        If Label2.ForeColor = Color.Red Then
            My.Settings.Set14 = "No sched at the moment."
            Guna2TileButton19.Text = "No sched at the moment."
            Guna2TileButton19.FillColor = Color.Gray
            My.Settings.Save()
        Else

            Guna2TileButton19.FillColor = Color.Green
            Form2.Label1.Text = "TUESDAY"
            Form2.Label2.Text = "Schedule4"
            Form2.Show()
        End If
    End Sub

    ''' <summary>
    ''' Tuesday slot Set15 on tile 18, the last Tuesday slot, sent to Form2 as Schedule5.
    ''' </summary>
    Private Sub Guna2TileButton18_Click(sender As Object, e As EventArgs) Handles Guna2TileButton18.Click
        If Label2.ForeColor = Color.Red Then
            My.Settings.Set15 = "No sched at the moment."
            Guna2TileButton18.Text = "No sched at the moment."
            Guna2TileButton18.FillColor = Color.Gray
            My.Settings.Save()
        Else

            Guna2TileButton18.FillColor = Color.Green
            Form2.Label1.Text = "TUESDAY"
            Form2.Label2.Text = "Schedule5"
            Form2.Show()
        End If
    End Sub

    ''' <summary>
    ''' First Wednesday slot: Set16 on tile 27, sent to Form2 as Schedule1.
    ''' </summary>
    Private Sub Guna2TileButton27_Click(sender As Object, e As EventArgs) Handles Guna2TileButton27.Click
        If Label2.ForeColor = Color.Red Then
            My.Settings.Set16 = "No sched at the moment."
            Guna2TileButton27.Text = "No sched at the moment."
            Guna2TileButton27.FillColor = Color.Gray
            My.Settings.Save()
        Else

            Guna2TileButton27.FillColor = Color.Green
            Form2.Label1.Text = "WEDNESDAY"
            Form2.Label2.Text = "Schedule1"
            Form2.Show()
        End If
    End Sub

    ''' <summary>
    ''' Wednesday slot Set17 on tile 26, sent to Form2 as Schedule2.
    ''' </summary>
    Private Sub Guna2TileButton26_Click(sender As Object, e As EventArgs) Handles Guna2TileButton26.Click
        If Label2.ForeColor = Color.Red Then
            My.Settings.Set17 = "No sched at the moment."
            Guna2TileButton26.Text = "No sched at the moment."
            Guna2TileButton26.FillColor = Color.Gray
            My.Settings.Save()
        Else

            Guna2TileButton26.FillColor = Color.Green
            Form2.Label1.Text = "WEDNESDAY"
            Form2.Label2.Text = "Schedule2"
            Form2.Show()
        End If
    End Sub

    ''' <summary>
    ''' Wednesday slot Set18 on tile 25, sent to Form2 as Schedule3.
    ''' </summary>
    Private Sub Guna2TileButton25_Click(sender As Object, e As EventArgs) Handles Guna2TileButton25.Click
        If Label2.ForeColor = Color.Red Then
            My.Settings.Set18 = "No sched at the moment."
            Guna2TileButton25.Text = "No sched at the moment."
            Guna2TileButton25.FillColor = Color.Gray
            My.Settings.Save()
        Else

            Guna2TileButton25.FillColor = Color.Green
            Form2.Label1.Text = "WEDNESDAY"
            Form2.Label2.Text = "Schedule3"
            Form2.Show()
        End If
    End Sub

    ''' <summary>
    ''' Wednesday slot Set19 on tile 24, sent to Form2 as Schedule4.
    ''' </summary>
    Private Sub Guna2TileButton24_Click(sender As Object, e As EventArgs) Handles Guna2TileButton24.Click
        If Label2.ForeColor = Color.Red Then
            My.Settings.Set19 = "No sched at the moment."
            Guna2TileButton24.Text = "No sched at the moment."
            Guna2TileButton24.FillColor = Color.Gray
            My.Settings.Save()
        Else

            Guna2TileButton24.FillColor = Color.Green
            Form2.Label1.Text = "WEDNESDAY"
            Form2.Label2.Text = "Schedule4"
            Form2.Show()
        End If
    End Sub

    ''' <summary>
    ''' Wednesday slot Set20 on tile 23, the last Wednesday slot, sent to Form2 as Schedule5.
    ''' </summary>
    Private Sub Guna2TileButton23_Click(sender As Object, e As EventArgs) Handles Guna2TileButton23.Click
        If Label2.ForeColor = Color.Red Then
            My.Settings.Set20 = "No sched at the moment."
            Guna2TileButton23.Text = "No sched at the moment."
            Guna2TileButton23.FillColor = Color.Gray
            My.Settings.Save()
        Else

            Guna2TileButton23.FillColor = Color.Green
            Form2.Label1.Text = "WEDNESDAY"
            Form2.Label2.Text = "Schedule5"
            Form2.Show()
        End If
    End Sub

    ''' <summary>
    ''' First Thursday slot: Set21 on tile 32, sent to Form2 as Schedule1.
    ''' </summary>
    Private Sub Guna2TileButton32_Click(sender As Object, e As EventArgs) Handles Guna2TileButton32.Click
        If Label2.ForeColor = Color.Red Then
            My.Settings.Set21 = "No sched at the moment."
            Guna2TileButton32.Text = "No sched at the moment."
            Guna2TileButton32.FillColor = Color.Gray
            My.Settings.Save()
        Else

            Guna2TileButton32.FillColor = Color.Green
            ' The day text is passed as an uppercase literal, the same form used by every handler
            ' here, so Form2 always receives one of these fixed spellings.
            Form2.Label1.Text = "THURSDAY"
            Form2.Label2.Text = "Schedule1"
            Form2.Show()
        End If
    End Sub

    ''' <summary>
    ''' Thursday slot Set22 on tile 31, sent to Form2 as Schedule2.
    ''' </summary>
    Private Sub Guna2TileButton31_Click(sender As Object, e As EventArgs) Handles Guna2TileButton31.Click
        If Label2.ForeColor = Color.Red Then
            My.Settings.Set22 = "No sched at the moment."
            Guna2TileButton31.Text = "No sched at the moment."
            Guna2TileButton31.FillColor = Color.Gray
            My.Settings.Save()
        Else

            Guna2TileButton31.FillColor = Color.Green
            Form2.Label1.Text = "THURSDAY"
            Form2.Label2.Text = "Schedule2"
            Form2.Show()
        End If
    End Sub

    ''' <summary>
    ''' Thursday slot Set23 on tile 30, sent to Form2 as Schedule3.
    ''' </summary>
    Private Sub Guna2TileButton30_Click(sender As Object, e As EventArgs) Handles Guna2TileButton30.Click
        If Label2.ForeColor = Color.Red Then
            My.Settings.Set23 = "No sched at the moment."
            Guna2TileButton30.Text = "No sched at the moment."
            Guna2TileButton30.FillColor = Color.Gray
            My.Settings.Save()
        Else

            Guna2TileButton30.FillColor = Color.Green
            Form2.Label1.Text = "THURSDAY"
            Form2.Label2.Text = "Schedule3"
            Form2.Show()
        End If
    End Sub

    ''' <summary>
    ''' Thursday slot Set24 on tile 29, sent to Form2 as Schedule4. Tile 28 (Set25) is cleared by
    ''' Label1_Click but has no click handler here.
    ''' </summary>
    Private Sub Guna2TileButton29_Click(sender As Object, e As EventArgs) Handles Guna2TileButton29.Click
        If Label2.ForeColor = Color.Red Then
            My.Settings.Set24 = "No sched at the moment."
            Guna2TileButton29.Text = "No sched at the moment."
            Guna2TileButton29.FillColor = Color.Gray
            My.Settings.Save()
        Else

            Guna2TileButton29.FillColor = Color.Green
            Form2.Label1.Text = "THURSDAY"
            Form2.Label2.Text = "Schedule4"
            ' As in each handler, Show comes after both labels are set, so Form2 already holds the
            ' new day and key when it appears or is brought up again.
            Form2.Show()
        End If
    End Sub
End Class
