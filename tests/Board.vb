Imports System.Reflection
Imports Guna.UI2.WinForms

''' <summary>
''' Drives the program's own forms, their default instances, as a user would. Every test class is in
''' the "Board" collection, so the tests run one at a time over a schedule in a folder of their own.
''' </summary>
Module Board
    Public Const Empty As String = "No sched at the moment."

    Public ReadOnly Property Forms As Global.MySched.My.MyProject.MyForms
        Get
            Return Global.MySched.My.MyProject.Forms
        End Get
    End Property

    Public ReadOnly Property Settings As Global.MySched.My.MySettings
        Get
            Return Global.MySched.My.MySettings.Default
        End Get
    End Property

    ''' <summary>The 35 slot tiles in the order of the settings: by day on screen, then by slot.</summary>
    Public Function SlotTiles() As List(Of Guna2TileButton)
        Dim names = Enumerable.Range(9, 34).Append(2).Select(Function(n) "Guna2TileButton" & n)
        Return names.Select(Function(name) CType(Forms.Form1.Controls(name), Guna2TileButton)).
            OrderBy(Function(t) t.Left).ThenBy(Function(t) t.Top).ToList()
    End Function

    Public Function Saved(index As Integer) As String
        Return Settings.Item("Set" & index)
    End Function

    ''' <summary>Raises one of a control's events (OnClick, OnMouseHover, OnMouseLeave) as input does.</summary>
    Public Sub Raise(control As Control, handler As String)
        GetType(Control).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).
            Invoke(control, New Object() {EventArgs.Empty})
    End Sub

    Public Sub Click(control As Control)
        Raise(control, "OnClick")
    End Sub

    ''' <summary>Saves "slot 1" to "slot 35" into Set1 to Set35 and starts the board again.</summary>
    Public Sub FillEverySlot()
        For index As Integer = 1 To 35
            Settings.Item("Set" & index) = "slot " & index
        Next
        Settings.Save()
        Restart()
    End Sub

    ''' <summary>Quits every window and starts the board again from what is saved.</summary>
    Public Sub Restart()
        Forms.Form1 = Nothing
        Forms.Form2 = Nothing
        Forms.Form3 = Nothing
        Forms.Form4 = Nothing
        Settings.Reload()
        Forms.Form1.Show()
    End Sub
End Module

''' <summary>Points the user settings at a folder of their own, so no test touches the user's own schedule.</summary>
Public Class BoardFixture
    Implements IDisposable

    Public Shared ReadOnly Home As String = IO.Path.Combine(IO.Path.GetTempPath(), "MySched.Tests." & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", Home)
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", Home)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If IO.Directory.Exists(Home) Then IO.Directory.Delete(Home, True)
    End Sub
End Class

<CollectionDefinition("Board", DisableParallelization:=True)>
Public Class BoardCollection
    Implements ICollectionFixture(Of BoardFixture)
End Class

''' <summary>Each test starts the board as on its first start: nothing saved yet.</summary>
<Collection("Board")>
Public MustInherit Class BoardTest
    Protected Sub New()
        If IO.Directory.Exists(BoardFixture.Home) Then IO.Directory.Delete(BoardFixture.Home, True)
        Restart()
    End Sub
End Class
