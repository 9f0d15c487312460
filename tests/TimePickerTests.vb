''' <summary>The time-range picker, Form4.</summary>
Public Class TimePickerTests
    Inherits BoardTest

    <Fact>
    Public Sub ClickedHourIsTheOneTheClockWrites()
        Dim clock = Forms.Form4
        ' The red label marks the active field, and a fresh clock starts with the start hour,
        ' Label1, active.
        Assert.Equal(Color.Red, clock.Label1.ForeColor)
        Raise(clock.Guna2CircleButton4, "OnMouseHover")
        Assert.Equal(Color.Orange, clock.Guna2CircleButton4.ForeColor)
        Raise(clock.Guna2CircleButton4, "OnMouseLeave")
        Assert.Equal(Color.Black, clock.Guna2CircleButton4.ForeColor)
        Click(clock.Label9)
        Assert.Equal(Color.Red, clock.Label9.ForeColor)
        Assert.Equal(Color.Black, clock.Label1.ForeColor)
        ' With Label9 active, this hover writes into Label9. The click on Label1 that follows only
        ' switches the active field, leaving Label1 at its initial "12".
        Raise(clock.Guna2CircleButton11, "OnMouseHover")
        Click(clock.Label1)
        Assert.Equal(Color.Red, clock.Label1.ForeColor)
        Assert.Equal(Color.Black, clock.Label9.ForeColor)
        Assert.Equal("12", clock.Label1.Text)
        Assert.Equal("1", clock.Label9.Text)
    End Sub

    <Fact>
    Public Sub EveryNumberOfTheClockWritesItsOwnHour()
        Dim clock = Forms.Form4
        ' Only the circle buttons showing numbers are hours, so the AM and PM buttons are skipped.
        For Each number In clock.Controls.OfType(Of Guna.UI2.WinForms.Guna2CircleButton)().
                Where(Function(button) IsNumeric(button.Text))
            Raise(number, "OnMouseHover")
            Assert.Equal(number.Text, clock.Label1.Text)
        Next
    End Sub

    <Fact>
    Public Sub AmAndPmSetTheSuffix()
        Dim clock = Forms.Form4
        Click(clock.Guna2CircleButton3)
        Assert.Equal("PM", clock.Label4.Text)
        ' The unselected choice of AM or PM is painted white.
        Assert.Equal(Color.White, clock.Guna2CircleButton2.FillColor)
        Click(clock.Guna2CircleButton2)
        Assert.Equal("AM", clock.Label4.Text)
        Assert.Equal(Color.White, clock.Guna2CircleButton3.FillColor)
    End Sub

    <Fact>
    Public Sub CancelHidesThePickerAndWritesNothing()
        ' A tile opens Form2 first, so the picker has a slot whose TextBox2 it could write into.
        ' Label6 then cancels.
        Click(Forms.Form1.Guna2TileButton2)
        Click(Forms.Form2.Guna2Button1)
        Raise(Forms.Form4.Guna2CircleButton8, "OnMouseHover")
        Click(Forms.Form4.Label6)
        Assert.False(Forms.Form4.Visible)
        Assert.Equal("", Forms.Form2.Guna2TextBox2.Text)
    End Sub
End Class
