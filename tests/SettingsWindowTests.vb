Imports System.IO

''' <summary>The settings window, Form3: mark colour, Restore Settings and the photo.</summary>
Public Class SettingsWindowTests
    Inherits BoardTest

    <Fact>
    Public Sub GearShowsTheSettingsWindowAndTheCrossHidesIt()
        Click(Forms.Form1.Guna2Button1)
        Dim window = Forms.Form3
        Assert.True(window.Visible)
        Click(window.Label2)
        Assert.False(window.Visible)
        Click(Forms.Form1.Guna2Button1)
        Assert.True(window.Visible)
        ' Assert.Same shows that the cross hides Form3 rather than closing it. A disposed default
        ' instance would be replaced by a new one on the next access.
        Assert.Same(window, Forms.Form3)
    End Sub

    <Fact>
    Public Sub EverySwatchGivesItsColourToFilledTilesAtTheNextStart()
        ' Only Set1 is filled, so after each restart the first tile should take the swatch colour
        ' while the second stays grey.
        Settings.Set1 = "Math"
        Settings.Save()
        For Each swatch In {"Guna2Panel2", "Guna2Panel3", "Guna2Panel4", "Guna2Panel5", "Guna2Panel6",
                            "Guna2Panel7", "Guna2Panel8", "Guna2Panel9", "Guna2Panel10"}
            Dim panel = CType(Forms.Form3.Controls(swatch), Guna.UI2.WinForms.Guna2Panel)
            Dim colour = panel.FillColor
            Click(panel)
            ' A swatch click copies its colour into the preview panel, Guna2Panel1. The restart
            ' then shows that the choice was saved and is applied to filled tiles at start.
            Assert.Equal(colour, Forms.Form3.Guna2Panel1.FillColor)
            Restart()
            Assert.Equal(colour, Forms.Form3.Guna2Panel1.FillColor)
            Assert.Equal(colour, SlotTiles()(0).FillColor)
            Assert.Equal(Color.Gray, SlotTiles()(1).FillColor)
        Next
    End Sub

    <Fact>
    Public Sub RestoreShowsEverySavedSlotAgain()
        FillEverySlot()
        Dim tiles = SlotTiles()
        For Each tile In tiles
            ' Only the on-screen text is changed, so Restore (Form3's Guna2Button1) must read the
            ' saved slots back. Form3 is created on first access without being shown.
            tile.Text = "changed"
        Next
        Click(Forms.Form3.Guna2Button1)
        For index As Integer = 1 To 35
            Assert.Equal("slot " & index, tiles(index - 1).Text)
        Next
    End Sub

    ''' <summary>
    ''' Takes the photo once the board and the settings window are painted on the screen, answering
    ''' the save dialog with Save (into path) or Cancel. Returns where the preview panel stood on the
    ''' screen.
    ''' </summary>
    Private Shared Function TakePhoto(path As String, answer As String) As Rectangle
        ' The WinForms timer ticks on the UI thread, including inside the save dialog's own
        ' message loop. It polls every 300 ms for a window titled "Save As" and stops once it has
        ' found one.
        Dim timer As New Timer() With {.Interval = 300}
        AddHandler timer.Tick,
            Sub()
                Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Text = "Save As")
                If dialog Is Nothing Then Return
                timer.Stop()
                ' The file-name field is the dialog's editable combo box, the one with DropDown
                ' style.
                dialog.Controls.OfType(Of ComboBox)().First(Function(box) box.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                dialog.Controls.OfType(Of Button)().First(Function(button) button.Text = answer).PerformClick()
            End Sub
        Click(Forms.Form1.Guna2Button1)
        Dim painting = Stopwatch.StartNew()
        ' Messages are pumped for a second so both windows are painted on the screen before the
        ' photo is taken.
        While painting.ElapsedMilliseconds < 1000
            Application.DoEvents()
        End While
        ' The preview's screen bounds are read before the click, because the click returns only
        ' after the timer has answered the dialog.
        Dim preview = Forms.Form3.Guna2Panel1.RectangleToScreen(Forms.Form3.Guna2Panel1.ClientRectangle)
        timer.Start()
        Click(Forms.Form3.Guna2Button2)
        timer.Dispose()
        Return preview
    End Function

    <Fact>
    Public Sub PhotoSavesTheWorkingAreaAsAPngOrNothingWhenCancelled()
        ' The photo goes into a folder of its own under the temp path, and the Finally block
        ' deletes it whatever the asserts do.
        Dim folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName
        Try
            Dim photo = Path.Combine(folder, "week.png")
            Dim preview = TakePhoto(photo, "Save")
            ' The saved image must be the size of the working area of the screen the board is on.
            Dim area = Screen.FromHandle(Forms.Form1.Handle).WorkingArea
            Using image As New Bitmap(photo)
                Assert.Equal(Imaging.ImageFormat.Png, image.RawFormat)
                Assert.Equal(area.Size, image.Size)
                Dim fill = Forms.Form3.Guna2Panel1.FillColor.ToArgb()
                ' Screen coordinates are shifted by the working area's origin to get image pixels.
                ' For example, x = 2420 on a screen whose area starts at 1920 is pixel 500. No
                ' pixel where the preview stood may have the preview's fill colour.
                For x = preview.Left To preview.Right - 1
                    For y = preview.Top To preview.Bottom - 1
                        Assert.NotEqual(fill, image.GetPixel(x - area.X, y - area.Y).ToArgb())
                    Next
                Next
            End Using

            Dim cancelled = Path.Combine(folder, "cancelled.png")
            ' Cancelling the dialog must leave no file behind.
            TakePhoto(cancelled, "Cancel")
            Assert.False(File.Exists(cancelled))
        Finally
            Directory.Delete(folder, True)
        End Try
    End Sub
End Class
