''' <summary>The board's own window buttons: Quit and Minimize.</summary>
Public Class WindowTests
    Inherits BoardTest

    <Fact>
    Public Sub MinimizeMinimizesTheBoard()
        Click(Forms.Form1.Label4)
        ' Minimizing may take effect only after messages are handled, so they are pumped for up to
        ' five seconds.
        Dim waited As Stopwatch = Stopwatch.StartNew()
        While Forms.Form1.WindowState <> FormWindowState.Minimized AndAlso waited.ElapsedMilliseconds < 5000
            Application.DoEvents()
        End While
        Assert.Equal(FormWindowState.Minimized, Forms.Form1.WindowState)
    End Sub

    <Fact>
    Public Sub QuitEndsTheProgram()
        ' A fresh, unshown Form1 is made so that the program's own startup shows it. Quit is
        ' clicked once it is shown, and the guard ends the message loop after ten seconds in case
        ' Quit does nothing.
        Forms.Form1 = Nothing
        Dim board = Forms.Form1
        Dim quitTook As Boolean = False
        AddHandler board.Shown, Sub() Click(board.Label5)
        AddHandler board.FormClosed, Sub() quitTook = True
        Dim guard As New Timer() With {.Interval = 10000}
        AddHandler guard.Tick, Sub() Application.ExitThread()
        guard.Start()
        Global.MySched.My.MyProject.Application.Run(New String() {})
        guard.Dispose()
        Assert.True(quitTook)
        Assert.True(board.IsDisposed)
    End Sub
End Class
