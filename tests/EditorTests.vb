''' <summary>Writing a slot: a tile opens Form2, Form4 picks the time, Form2 saves.</summary>
Public Class EditorTests
    Inherits BoardTest

    <Fact>
    Public Sub SlotSavedWithATimeFromTheClockIsOnItsTileAfterARestart()
        ' Tile 35 is entry 28 of Form2's Tiles table, so it maps to Set28. That is 5 * 5 + 3,
        ' which is Friday, Schedule3.
        Dim tile = Forms.Form1.Guna2TileButton35
        Click(tile)
        Assert.Equal(Color.Green, tile.FillColor)
        Assert.True(Forms.Form2.Visible)
        Assert.Equal("FRIDAY", Forms.Form2.Label1.Text)
        Assert.Equal("Schedule3", Forms.Form2.Label2.Text)
        Forms.Form2.Guna2TextBox1.Text = "Math"
        Click(Forms.Form2.Guna2Button1)
        Dim clock = Forms.Form4
        Assert.True(clock.Visible)
        ' Hovering a number writes its hour into whichever field is active, the start hour at
        ' first. Typing into the clock's TextBox1 sets the minutes, and clicking Label9 makes the
        ' end hour active.
        Raise(clock.Guna2CircleButton8, "OnMouseHover")
        clock.Guna2TextBox1.Text = "30"
        Click(clock.Label9)
        Raise(clock.Guna2CircleButton15, "OnMouseHover")
        ' Guna2CircleButton3 selects PM, and Label5 writes the range into Form2's TextBox2 and
        ' hides the clock. The end minutes, never typed, come out as "00".
        Click(clock.Guna2CircleButton3)
        Click(clock.Label5)
        Assert.False(clock.Visible)
        Assert.Equal("9 : 30 - 5 : 00 pm", Forms.Form2.Guna2TextBox2.Text)

        Click(Forms.Form2.Label3)
        Dim sched = "Math" & vbNewLine & "9 : 30 - 5 : 00 pm"
        Assert.False(Forms.Form2.Visible)
        Assert.Equal(sched, tile.Text)
        ' Orange is the mark colour a fresh settings folder starts with, as StartTests also
        ' expects for a filled tile.
        Assert.Equal(Color.Orange, tile.FillColor)
        ' Restart rebuilds every form from the saved settings, so this checks that Label3 saved
        ' the slot and did not only set the tile's text.
        Restart()
        Assert.Equal(sched, Forms.Form1.Guna2TileButton35.Text)
        Assert.Equal(sched, Settings.Set28)
    End Sub

    <Fact>
    Public Sub CancelLeavesSlotAndTileAsTheyWere()
        Click(Forms.Form1.Guna2TileButton35)
        Forms.Form2.Guna2TextBox1.Text = "Math"
        ' Label4 hides the editor without saving, and the Reload below shows that nothing reached
        ' the saved settings either.
        Click(Forms.Form2.Label4)
        Assert.False(Forms.Form2.Visible)
        Assert.Equal(Empty, Forms.Form1.Guna2TileButton35.Text)
        Settings.Reload()
        Assert.Equal(Empty, Settings.Set28)
    End Sub

    <Fact>
    Public Sub EveryTileSavesIntoItsOwnSetting()
        Dim tiles = SlotTiles()
        For index As Integer = 1 To 35
            ' SlotTiles follows the Set numbering, so tile i must land in Set i. A wrong entry in
            ' Form2's Tiles table would show on the wrong tile here.
            Click(tiles(index - 1))
            Forms.Form2.Guna2TextBox1.Text = "slot " & index
            Forms.Form2.Guna2TextBox2.Text = "9 : 00 - 10 : 00 am"
            Click(Forms.Form2.Label3)
            Assert.Equal(Sched(index), tiles(index - 1).Text)
        Next
        Restart()
        tiles = SlotTiles()
        For index As Integer = 1 To 35
            Assert.Equal(Sched(index), Saved(index))
            Assert.Equal(Sched(index), tiles(index - 1).Text)
        Next
    End Sub

    Private Shared Function Sched(index As Integer) As String
        Return "slot " & index & vbNewLine & "9 : 00 - 10 : 00 am"
    End Function
End Class
