' Form1 shows a grid of schedule tiles, and their click and text-change handlers are collected
' here. Label2 acts as a mode switch: clicking it toggles its colour between red and black. While
' it is red, clicking a tile clears that tile's slot: the handler writes the placeholder "No sched
' at the moment." to a matching My.Settings entry, updates the tile and saves. Otherwise a click
' turns the tile green and opens Form2 with the day and schedule name filled into its labels. Each
' tile's TextChanged handler keeps its fill in step with its text: gray for the placeholder,
' otherwise the colour currently on Form3's Guna2Panel1, which Guna2Button1 opens.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the Thursday fifth slot, whose stored text lives in Set25. The same pattern repeats
    ''' below for Friday (Set26 to Set30) and Saturday (Set31 to Set35), each settings index one
    ''' higher than the slot before.
    ''' </summary>
    Private Sub Guna2TileButton28_Click(sender As Object, e As EventArgs) Handles Guna2TileButton28.Click
        ' Red on Label2 means clear mode, and only Label2_Click sets it. The test is an exact
        ' System.Drawing.Color comparison, so it matches because that handler assigns this same
        ' Color.Red value rather than an equal-looking ARGB colour.
        If Label2.ForeColor = Color.Red Then
            ' Writing the placeholder into Set25 is what marks this slot empty in the settings
            ' store; the other handlers here clear only their own entries.
            My.Settings.Set25 = "No sched at the moment."
            ' Assigning the placeholder raises Guna2TileButton28_TextChanged when the text
            ' actually differs, and that handler already paints the tile gray.
            Guna2TileButton28.Text = "No sched at the moment."
            ' Gray is set directly as well because TextChanged does not fire when the tile already
            ' shows the placeholder. For example, a placeholder tile clicked in normal mode turns
            ' green, and a later clear leaves its text unchanged, so only this line turns it gray
            ' again.
            Guna2TileButton28.FillColor = Color.Gray
            ' Save writes the changed user settings to disk at once instead of relying on any save
            ' at shutdown.
            My.Settings.Save()
            ' Leaving here keeps clear mode from falling through to the green fill and opening
            ' Form2.
            Exit Sub
        End If
        ' Green marks the tile that was opened. It stays until a text change on this tile or a
        ' clear repaints it.
        Guna2TileButton28.FillColor = Color.Green
        ' Form2's labels are set before Show through its default instance, so every tile fills the
        ' same window. If Form2 is already open, it switches to this day and slot rather than
        ' keeping the previous ones.
        Form2.Label1.Text = "THURSDAY"
        Form2.Label2.Text = "Schedule5"
        Form2.Show()
    End Sub

    ''' <summary>
    ''' Friday first slot: clear mode writes Set26, otherwise Form2 opens with FRIDAY and Schedule1.
    ''' </summary>
    Private Sub Guna2TileButton37_Click(sender As Object, e As EventArgs) Handles Guna2TileButton37.Click
        If Label2.ForeColor = Color.Red Then
            My.Settings.Set26 = "No sched at the moment."
            Guna2TileButton37.Text = "No sched at the moment."
            Guna2TileButton37.FillColor = Color.Gray
            My.Settings.Save()
            Exit Sub
        End If
        Guna2TileButton37.FillColor = Color.Green
        Form2.Label1.Text = "FRIDAY"
        Form2.Label2.Text = "Schedule1"
        Form2.Show()
    End Sub

    ''' <summary>
    ''' Friday Schedule2, backed by Set27.
    ''' </summary>
    Private Sub Guna2TileButton36_Click(sender As Object, e As EventArgs) Handles Guna2TileButton36.Click
        If Label2.ForeColor = Color.Red Then
            My.Settings.Set27 = "No sched at the moment."
            Guna2TileButton36.Text = "No sched at the moment."
            Guna2TileButton36.FillColor = Color.Gray
            My.Settings.Save()
            Exit Sub
        End If
        Guna2TileButton36.FillColor = Color.Green
        Form2.Label1.Text = "FRIDAY"
        Form2.Label2.Text = "Schedule2"
        Form2.Show()
    End Sub

    ''' <summary>
    ''' Friday Schedule3, backed by Set28.
    ''' </summary>
    Private Sub Guna2TileButton35_Click(sender As Object, e As EventArgs) Handles Guna2TileButton35.Click
        If Label2.ForeColor = Color.Red Then
            My.Settings.Set28 = "No sched at the moment."
            Guna2TileButton35.Text = "No sched at the moment."
            Guna2TileButton35.FillColor = Color.Gray
            My.Settings.Save()
            Exit Sub
        End If
        Guna2TileButton35.FillColor = Color.Green
        Form2.Label1.Text = "FRIDAY"
        Form2.Label2.Text = "Schedule3"
        Form2.Show()
    End Sub

    ''' <summary>
    ''' Friday Schedule4, backed by Set29.
    ''' </summary>
    Private Sub Guna2TileButton34_Click(sender As Object, e As EventArgs) Handles Guna2TileButton34.Click
        If Label2.ForeColor = Color.Red Then
            My.Settings.Set29 = "No sched at the moment."
            Guna2TileButton34.Text = "No sched at the moment."
            Guna2TileButton34.FillColor = Color.Gray
            My.Settings.Save()
            Exit Sub
        End If
        Guna2TileButton34.FillColor = Color.Green
        Form2.Label1.Text = "FRIDAY"
        Form2.Label2.Text = "Schedule4"
        Form2.Show()
    End Sub

    ''' <summary>
    ''' Friday Schedule5, backed by Set30. The Friday tiles run from 37 down to 33 as the slot
    ''' number rises.
    ''' </summary>
    Private Sub Guna2TileButton33_Click(sender As Object, e As EventArgs) Handles Guna2TileButton33.Click
        If Label2.ForeColor = Color.Red Then
            My.Settings.Set30 = "No sched at the moment."
            Guna2TileButton33.Text = "No sched at the moment."
            Guna2TileButton33.FillColor = Color.Gray
            My.Settings.Save()
            Exit Sub
        End If
        Guna2TileButton33.FillColor = Color.Green
        Form2.Label1.Text = "FRIDAY"
        Form2.Label2.Text = "Schedule5"
        Form2.Show()
    End Sub

    ''' <summary>
    ''' Saturday Schedule1, backed by Set31.
    ''' </summary>
    Private Sub Guna2TileButton42_Click(sender As Object, e As EventArgs) Handles Guna2TileButton42.Click
        If Label2.ForeColor = Color.Red Then
            My.Settings.Set31 = "No sched at the moment."
            Guna2TileButton42.Text = "No sched at the moment."
            Guna2TileButton42.FillColor = Color.Gray
            My.Settings.Save()
            Exit Sub
        End If
        Guna2TileButton42.FillColor = Color.Green
        Form2.Label1.Text = "SATURDAY"
        Form2.Label2.Text = "Schedule1"
        Form2.Show()
    End Sub

    ''' <summary>
    ''' Saturday Schedule2, backed by Set32.
    ''' </summary>
    Private Sub Guna2TileButton41_Click(sender As Object, e As EventArgs) Handles Guna2TileButton41.Click
        If Label2.ForeColor = Color.Red Then
            My.Settings.Set32 = "No sched at the moment."
            Guna2TileButton41.Text = "No sched at the moment."
            Guna2TileButton41.FillColor = Color.Gray
            My.Settings.Save()
            Exit Sub
        End If
        Guna2TileButton41.FillColor = Color.Green
        Form2.Label1.Text = "SATURDAY"
        Form2.Label2.Text = "Schedule2"
        Form2.Show()
    End Sub

    ''' <summary>
    ''' Saturday Schedule3, backed by Set33.
    ''' </summary>
    Private Sub Guna2TileButton40_Click(sender As Object, e As EventArgs) Handles Guna2TileButton40.Click
        If Label2.ForeColor = Color.Red Then
            My.Settings.Set33 = "No sched at the moment."
            Guna2TileButton40.Text = "No sched at the moment."
            Guna2TileButton40.FillColor = Color.Gray
            My.Settings.Save()
            Exit Sub
        End If
        Guna2TileButton40.FillColor = Color.Green
        Form2.Label1.Text = "SATURDAY"
        Form2.Label2.Text = "Schedule3"
        Form2.Show()
    End Sub

    ''' <summary>
    ''' Saturday Schedule4, backed by Set34.
    ''' </summary>
    Private Sub Guna2TileButton39_Click(sender As Object, e As EventArgs) Handles Guna2TileButton39.Click
        If Label2.ForeColor = Color.Red Then
            My.Settings.Set34 = "No sched at the moment."
            Guna2TileButton39.Text = "No sched at the moment."
            Guna2TileButton39.FillColor = Color.Gray
            My.Settings.Save()
            Exit Sub
        End If
        Guna2TileButton39.FillColor = Color.Green
        Form2.Label1.Text = "SATURDAY"
        Form2.Label2.Text = "Schedule4"
        Form2.Show()
    End Sub

    ''' <summary>
    ''' Saturday Schedule5, backed by Set35, the highest settings entry written here. The Saturday
    ''' tiles run from 42 down to 38.
    ''' </summary>
    Private Sub Guna2TileButton38_Click(sender As Object, e As EventArgs) Handles Guna2TileButton38.Click
        If Label2.ForeColor = Color.Red Then
            My.Settings.Set35 = "No sched at the moment."
            Guna2TileButton38.Text = "No sched at the moment."
            Guna2TileButton38.FillColor = Color.Gray
            My.Settings.Save()
            Exit Sub
        End If
        Guna2TileButton38.FillColor = Color.Green
        Form2.Label1.Text = "SATURDAY"
        Form2.Label2.Text = "Schedule5"
        Form2.Show()
    End Sub


    ''' <summary>
    ''' MouseHover fires only after the pointer rests on Label1 briefly, so the green highlight lags
    ''' behind entry, while MouseLeave resets the colour at once.
    ''' </summary>
    Private Sub Label1_MouseHover(sender As Object, e As EventArgs) Handles Label1.MouseHover
        Label1.ForeColor = Color.Green
    End Sub

    ''' <summary>
    ''' Black is hard-coded, so any other designer colour on Label1 is lost after the first hover.
    ''' </summary>
    Private Sub Label1_MouseLeave(sender As Object, e As EventArgs) Handles Label1.MouseLeave
        Label1.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Opens Form3, whose Guna2Panel1 fill colour is the source every TextChanged handler below
    ''' copies onto non-empty tiles.
    ''' </summary>
    Private Sub Guna2Button1_Click(sender As Object, e As EventArgs) Handles Guna2Button1.Click
        Form3.Show()
    End Sub

#Region "THE TIMES OF THE DAY AND ITS INPUTS"
    ''' <summary>
    ''' Text equal to the placeholder means an empty slot and gets gray; any other text, even one
    ''' differing by a single space, counts as a schedule. A schedule takes Form3.Guna2Panel1's fill
    ''' colour as read at the moment the text changes, so later changes to that panel do not repaint
    ''' tiles until their text changes again. Reading Form3 through its default instance creates
    ''' that form if it does not exist yet.
    ''' </summary>
    Private Sub Guna2TileButton2_TextChanged(sender As Object, e As EventArgs) Handles Guna2TileButton2.TextChanged
        If Guna2TileButton2.Text = "No sched at the moment." Then
            Guna2TileButton2.FillColor = Color.Gray
        Else
            Guna2TileButton2.FillColor = Form3.Guna2Panel1.FillColor
        End If
    End Sub

    ''' <summary>
    ''' Each of these handlers names its own tile in both its body and its Handles clause. A new
    ''' tile therefore needs its own copy, or its fill will not follow its text.
    ''' </summary>
    Private Sub Guna2TileButton9_TextChanged(sender As Object, e As EventArgs) Handles Guna2TileButton9.TextChanged
        If Guna2TileButton9.Text = "No sched at the moment." Then
            Guna2TileButton9.FillColor = Color.Gray
        Else
            Guna2TileButton9.FillColor = Form3.Guna2Panel1.FillColor
        End If
    End Sub

    Private Sub Guna2TileButton10_TextChanged(sender As Object, e As EventArgs) Handles Guna2TileButton10.TextChanged
        If Guna2TileButton10.Text = "No sched at the moment." Then
            Guna2TileButton10.FillColor = Color.Gray
        Else
            Guna2TileButton10.FillColor = Form3.Guna2Panel1.FillColor
        End If
    End Sub

    Private Sub Guna2TileButton11_TextChanged(sender As Object, e As EventArgs) Handles Guna2TileButton11.TextChanged
        If Guna2TileButton11.Text = "No sched at the moment." Then
            Guna2TileButton11.FillColor = Color.Gray
        Else
            Guna2TileButton11.FillColor = Form3.Guna2Panel1.FillColor
        End If
    End Sub

    Private Sub Guna2TileButton12_TextChanged(sender As Object, e As EventArgs) Handles Guna2TileButton12.TextChanged
        If Guna2TileButton12.Text = "No sched at the moment." Then
            Guna2TileButton12.FillColor = Color.Gray
        Else
            Guna2TileButton12.FillColor = Form3.Guna2Panel1.FillColor
        End If
    End Sub

    Private Sub Guna2TileButton17_TextChanged(sender As Object, e As EventArgs) Handles Guna2TileButton17.TextChanged
        If Guna2TileButton17.Text = "No sched at the moment." Then
            Guna2TileButton17.FillColor = Color.Gray
        Else
            Guna2TileButton17.FillColor = Form3.Guna2Panel1.FillColor
        End If
    End Sub

    Private Sub Guna2TileButton16_TextChanged(sender As Object, e As EventArgs) Handles Guna2TileButton16.TextChanged
        If Guna2TileButton16.Text = "No sched at the moment." Then
            Guna2TileButton16.FillColor = Color.Gray
        Else
            Guna2TileButton16.FillColor = Form3.Guna2Panel1.FillColor
        End If
    End Sub

    Private Sub Guna2TileButton15_TextChanged(sender As Object, e As EventArgs) Handles Guna2TileButton15.TextChanged
        If Guna2TileButton15.Text = "No sched at the moment." Then
            Guna2TileButton15.FillColor = Color.Gray
        Else
            Guna2TileButton15.FillColor = Form3.Guna2Panel1.FillColor
        End If
    End Sub

    Private Sub Guna2TileButton14_TextChanged(sender As Object, e As EventArgs) Handles Guna2TileButton14.TextChanged
        If Guna2TileButton14.Text = "No sched at the moment." Then
            Guna2TileButton14.FillColor = Color.Gray
        Else
            Guna2TileButton14.FillColor = Form3.Guna2Panel1.FillColor
        End If
    End Sub

    Private Sub Guna2TileButton13_TextChanged(sender As Object, e As EventArgs) Handles Guna2TileButton13.TextChanged
        If Guna2TileButton13.Text = "No sched at the moment." Then
            Guna2TileButton13.FillColor = Color.Gray
        Else
            Guna2TileButton13.FillColor = Form3.Guna2Panel1.FillColor
        End If
    End Sub

    Private Sub Guna2TileButton22_TextChanged(sender As Object, e As EventArgs) Handles Guna2TileButton22.TextChanged
        If Guna2TileButton22.Text = "No sched at the moment." Then
            Guna2TileButton22.FillColor = Color.Gray
        Else
            Guna2TileButton22.FillColor = Form3.Guna2Panel1.FillColor
        End If
    End Sub

    Private Sub Guna2TileButton21_TextChanged(sender As Object, e As EventArgs) Handles Guna2TileButton21.TextChanged
        If Guna2TileButton21.Text = "No sched at the moment." Then
            Guna2TileButton21.FillColor = Color.Gray
        Else
            Guna2TileButton21.FillColor = Form3.Guna2Panel1.FillColor
        End If
    End Sub

    Private Sub Guna2TileButton20_TextChanged(sender As Object, e As EventArgs) Handles Guna2TileButton20.TextChanged
        If Guna2TileButton20.Text = "No sched at the moment." Then
            Guna2TileButton20.FillColor = Color.Gray
        Else
            Guna2TileButton20.FillColor = Form3.Guna2Panel1.FillColor
        End If
    End Sub

    Private Sub Guna2TileButton19_TextChanged(sender As Object, e As EventArgs) Handles Guna2TileButton19.TextChanged
        If Guna2TileButton19.Text = "No sched at the moment." Then
            Guna2TileButton19.FillColor = Color.Gray
        Else
            Guna2TileButton19.FillColor = Form3.Guna2Panel1.FillColor
        End If
    End Sub

    Private Sub Guna2TileButton18_TextChanged(sender As Object, e As EventArgs) Handles Guna2TileButton18.TextChanged
        If Guna2TileButton18.Text = "No sched at the moment." Then
            Guna2TileButton18.FillColor = Color.Gray
        Else
            Guna2TileButton18.FillColor = Form3.Guna2Panel1.FillColor
        End If
    End Sub

    Private Sub Guna2TileButton27_TextChanged(sender As Object, e As EventArgs) Handles Guna2TileButton27.TextChanged
        If Guna2TileButton27.Text = "No sched at the moment." Then
            Guna2TileButton27.FillColor = Color.Gray
        Else
            Guna2TileButton27.FillColor = Form3.Guna2Panel1.FillColor
        End If
    End Sub

    Private Sub Guna2TileButton26_TextChanged(sender As Object, e As EventArgs) Handles Guna2TileButton26.TextChanged
        If Guna2TileButton26.Text = "No sched at the moment." Then
            Guna2TileButton26.FillColor = Color.Gray
        Else
            Guna2TileButton26.FillColor = Form3.Guna2Panel1.FillColor
        End If
    End Sub

    Private Sub Guna2TileButton25_TextChanged(sender As Object, e As EventArgs) Handles Guna2TileButton25.TextChanged
        If Guna2TileButton25.Text = "No sched at the moment." Then
            Guna2TileButton25.FillColor = Color.Gray
        Else
            Guna2TileButton25.FillColor = Form3.Guna2Panel1.FillColor
        End If
    End Sub

    Private Sub Guna2TileButton24_TextChanged(sender As Object, e As EventArgs) Handles Guna2TileButton24.TextChanged
        If Guna2TileButton24.Text = "No sched at the moment." Then
            Guna2TileButton24.FillColor = Color.Gray
        Else
            Guna2TileButton24.FillColor = Form3.Guna2Panel1.FillColor
        End If
    End Sub

    Private Sub Guna2TileButton23_TextChanged(sender As Object, e As EventArgs) Handles Guna2TileButton23.TextChanged
        If Guna2TileButton23.Text = "No sched at the moment." Then
            Guna2TileButton23.FillColor = Color.Gray
        Else
            Guna2TileButton23.FillColor = Form3.Guna2Panel1.FillColor
        End If
    End Sub

    Private Sub Guna2TileButton32_TextChanged(sender As Object, e As EventArgs) Handles Guna2TileButton32.TextChanged
        If Guna2TileButton32.Text = "No sched at the moment." Then
            Guna2TileButton32.FillColor = Color.Gray
        Else
            Guna2TileButton32.FillColor = Form3.Guna2Panel1.FillColor
        End If
    End Sub

    Private Sub Guna2TileButton31_TextChanged(sender As Object, e As EventArgs) Handles Guna2TileButton31.TextChanged
        If Guna2TileButton31.Text = "No sched at the moment." Then
            Guna2TileButton31.FillColor = Color.Gray
        Else
            Guna2TileButton31.FillColor = Form3.Guna2Panel1.FillColor
        End If
    End Sub

    Private Sub Guna2TileButton30_TextChanged(sender As Object, e As EventArgs) Handles Guna2TileButton30.TextChanged
        If Guna2TileButton30.Text = "No sched at the moment." Then
            Guna2TileButton30.FillColor = Color.Gray
        Else
            Guna2TileButton30.FillColor = Form3.Guna2Panel1.FillColor
        End If
    End Sub

    Private Sub Guna2TileButton29_TextChanged(sender As Object, e As EventArgs) Handles Guna2TileButton29.TextChanged
        If Guna2TileButton29.Text = "No sched at the moment." Then
            Guna2TileButton29.FillColor = Color.Gray
        Else
            Guna2TileButton29.FillColor = Form3.Guna2Panel1.FillColor
        End If
    End Sub

    ''' <summary>
    ''' Tile 28 is also cleared by its Click handler above; this handler repaints it only when its
    ''' text really changes.
    ''' </summary>
    Private Sub Guna2TileButton28_TextChanged(sender As Object, e As EventArgs) Handles Guna2TileButton28.TextChanged
        If Guna2TileButton28.Text = "No sched at the moment." Then
            Guna2TileButton28.FillColor = Color.Gray
        Else
            Guna2TileButton28.FillColor = Form3.Guna2Panel1.FillColor
        End If
    End Sub

    ''' <summary>
    ''' First of the Friday tiles, whose Click handler clears Set26.
    ''' </summary>
    Private Sub Guna2TileButton37_TextChanged(sender As Object, e As EventArgs) Handles Guna2TileButton37.TextChanged
        If Guna2TileButton37.Text = "No sched at the moment." Then
            Guna2TileButton37.FillColor = Color.Gray
        Else
            Guna2TileButton37.FillColor = Form3.Guna2Panel1.FillColor
        End If
    End Sub

    Private Sub Guna2TileButton36_TextChanged(sender As Object, e As EventArgs) Handles Guna2TileButton36.TextChanged
        If Guna2TileButton36.Text = "No sched at the moment." Then
            Guna2TileButton36.FillColor = Color.Gray
        Else
            Guna2TileButton36.FillColor = Form3.Guna2Panel1.FillColor
        End If
    End Sub

    Private Sub Guna2TileButton35_TextChanged(sender As Object, e As EventArgs) Handles Guna2TileButton35.TextChanged
        If Guna2TileButton35.Text = "No sched at the moment." Then
            Guna2TileButton35.FillColor = Color.Gray
        Else
            Guna2TileButton35.FillColor = Form3.Guna2Panel1.FillColor
        End If
    End Sub

    Private Sub Guna2TileButton34_TextChanged(sender As Object, e As EventArgs) Handles Guna2TileButton34.TextChanged
        If Guna2TileButton34.Text = "No sched at the moment." Then
            Guna2TileButton34.FillColor = Color.Gray
        Else
            Guna2TileButton34.FillColor = Form3.Guna2Panel1.FillColor
        End If
    End Sub

    Private Sub Guna2TileButton33_TextChanged(sender As Object, e As EventArgs) Handles Guna2TileButton33.TextChanged
        If Guna2TileButton33.Text = "No sched at the moment." Then
            Guna2TileButton33.FillColor = Color.Gray
        Else
            Guna2TileButton33.FillColor = Form3.Guna2Panel1.FillColor
        End If
    End Sub

    ''' <summary>
    ''' First of the Saturday tiles, cleared into Set31 by its Click handler.
    ''' </summary>
    Private Sub Guna2TileButton42_TextChanged(sender As Object, e As EventArgs) Handles Guna2TileButton42.TextChanged
        If Guna2TileButton42.Text = "No sched at the moment." Then
            Guna2TileButton42.FillColor = Color.Gray
        Else
            Guna2TileButton42.FillColor = Form3.Guna2Panel1.FillColor
        End If
    End Sub

    Private Sub Guna2TileButton41_TextChanged(sender As Object, e As EventArgs) Handles Guna2TileButton41.TextChanged
        If Guna2TileButton41.Text = "No sched at the moment." Then
            Guna2TileButton41.FillColor = Color.Gray
        Else
            Guna2TileButton41.FillColor = Form3.Guna2Panel1.FillColor
        End If
    End Sub

    Private Sub Guna2TileButton40_TextChanged(sender As Object, e As EventArgs) Handles Guna2TileButton40.TextChanged
        If Guna2TileButton40.Text = "No sched at the moment." Then
            Guna2TileButton40.FillColor = Color.Gray
        Else
            Guna2TileButton40.FillColor = Form3.Guna2Panel1.FillColor
        End If
    End Sub

    Private Sub Guna2TileButton39_TextChanged(sender As Object, e As EventArgs) Handles Guna2TileButton39.TextChanged
        If Guna2TileButton39.Text = "No sched at the moment." Then
            Guna2TileButton39.FillColor = Color.Gray
        Else
            Guna2TileButton39.FillColor = Form3.Guna2Panel1.FillColor
        End If
    End Sub

    ''' <summary>
    ''' Last Saturday tile, whose Click handler clears Set35.
    ''' </summary>
    Private Sub Guna2TileButton38_TextChanged(sender As Object, e As EventArgs) Handles Guna2TileButton38.TextChanged
        If Guna2TileButton38.Text = "No sched at the moment." Then
            Guna2TileButton38.FillColor = Color.Gray
        Else
            Guna2TileButton38.FillColor = Form3.Guna2Panel1.FillColor
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Toggles clear mode. Any colour other than red, including whatever Label2 starts with,
    ''' becomes red on the first click, and red always goes back to black rather than to the
    ''' starting colour.
    ''' </summary>
    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        If Label2.ForeColor = Color.Red Then
            Label2.ForeColor = Color.Black
        Else
            Label2.ForeColor = Color.Red
        End If

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base Dispose runs even if disposing the component container
        ' throws.
        Try
            ' components holds designer-created non-control components and is Nothing when the
            ' form has none, hence the check. It is disposed only on an explicit Dispose call, not
            ' from finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Dispose tears down the window and its child controls, so it runs after the
            ' component container has been released.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
