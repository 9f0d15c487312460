''' <summary>C-Select clears one slot at a time; Renew clears them all.</summary>
Public Class ClearTests
    Inherits BoardTest

    <Fact>
    Public Sub CSelectTurnsClearModeOnAndOff()
        FillEverySlot()
        Dim board = Forms.Form1
        ' Tile 42 is entry 31 of Form2's Tiles table, so it maps to Set31. That is 6 * 5 + 1,
        ' which is Saturday, Schedule1, as the asserts further down expect.
        Dim tile = board.Guna2TileButton42
        Click(board.Label2)
        Assert.Equal(Color.Red, board.Label2.ForeColor)
        ' While Label2 is red, a tile click clears that slot and greys the tile instead of opening
        ' the editor.
        Click(tile)
        Assert.Equal(Empty, tile.Text)
        Assert.Equal(Color.Gray, tile.FillColor)
        Assert.False(Forms.Form2.Visible)

        ' A second click on Label2 leaves clear mode, so the same tile opens Form2 for its own day
        ' and slot.
        Click(board.Label2)
        Assert.Equal(Color.Black, board.Label2.ForeColor)
        Click(tile)
        Assert.True(Forms.Form2.Visible)
        Assert.Equal("SATURDAY", Forms.Form2.Label1.Text)
        Assert.Equal("Schedule1", Forms.Form2.Label2.Text)

        ' Restart reloads from disk, so this checks that the clear was saved and that the
        ' neighbouring Set30 and Set32 kept their values.
        Restart()
        Assert.Equal(Empty, Forms.Form1.Guna2TileButton42.Text)
        Assert.Equal(Empty, Settings.Set31)
        Assert.Equal("slot 30", Settings.Set30)
        Assert.Equal("slot 32", Settings.Set32)
    End Sub

    <Fact>
    Public Sub EachTileInClearModeEmptiesOnlyItsOwnSetting()
        FillEverySlot()
        Dim tiles = SlotTiles()
        Click(Forms.Form1.Label2)
        For index As Integer = 1 To 35
            Click(tiles(index - 1))
            ' Reload drops the in-memory values and reads the saved ones, so each click must have
            ' saved at once.
            Settings.Reload()
            For other As Integer = 1 To 35
                ' After the click on tile index, slots 1 to index are empty and the rest keep
                ' their fill. For example, at index 3, Set1 to Set3 hold Empty and Set4 still
                ' holds "slot 4".
                Assert.Equal(If(other <= index, Empty, "slot " & other), Saved(other))
                Assert.Equal(If(other <= index, Empty, "slot " & other), tiles(other - 1).Text)
            Next
        Next
    End Sub

    <Fact>
    Public Sub RenewEmptiesAndSavesEverySlotEvenInClearMode()
        FillEverySlot()
        Click(Forms.Form1.Label2)
        ' Label1 (Renew) is clicked while clear mode is still on, to show that the mode does not
        ' stop it.
        Click(Forms.Form1.Label1)
        Dim tiles = SlotTiles()
        Settings.Reload()
        For index As Integer = 1 To 35
            Assert.Equal(Empty, Saved(index))
            Assert.Equal(Empty, tiles(index - 1).Text)
            Assert.Equal(Color.Gray, tiles(index - 1).FillColor)
        Next
    End Sub
End Class
