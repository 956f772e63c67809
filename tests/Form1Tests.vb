''' <summary>The main window: start, restored tiles, tray, About and Exit.</summary>
Public Class Form1Tests
    Inherits ProgramTest

    <Fact>
    Public Sub StartCreatesTheKeyAndOpensNoTileOnAFirstRun()
        Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software", True).DeleteSubKeyTree("Evteren")
        Forms.Form1.Show()
        Assert.NotNull(Key)
        Assert.False(IsOpen(GetType(Evteren.Clock)))
        Assert.True(Forms.Form1.Clockpic.Visible)
        Assert.False(Forms.Form1.Clock2.Visible)
    End Sub

    <Fact>
    Public Sub MoveToTrayHidesTheWindowAndTheIconBringsItBack()
        Forms.Form1.Show()
        Forms.Form1.Button2.PerformClick()
        Assert.False(Forms.Form1.Visible)
        Assert.True(Forms.Form1.NotifyIcon1.Visible)
        DoubleClick(Forms.Form1.NotifyIcon1)
        Assert.True(Forms.Form1.Visible)
        Assert.False(Forms.Form1.NotifyIcon1.Visible)
    End Sub
End Class
