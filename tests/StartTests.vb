''' <summary>
''' Checks the first start from saved settings: Set28 shows on the 28th tile in orange, while
''' unsaved tiles show the empty text in grey.
''' </summary>
Public Class StartTests
    Inherits BoardTest

    <Fact>
    Public Sub BoardShowsEachSavedSlotOnItsTile()
        Settings.Set28 = "Math"
        Settings.Save()
        Restart()
        Dim tiles = SlotTiles()
        Assert.Equal(35, tiles.Count)
        Assert.Equal("Math", tiles(27).Text)
        Assert.Equal(Color.Orange, tiles(27).FillColor)
        Assert.Equal(Empty, tiles(0).Text)
        Assert.Equal(Color.Gray, tiles(0).FillColor)
    End Sub
End Class
