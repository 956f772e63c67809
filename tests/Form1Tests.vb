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

    <Fact>
    Public Sub AboutShowsTheCredits()
        Forms.Form1.Show()
        Dim box = AnswerMessageBox(Sub() Forms.Form1.Button1.PerformClick(), "OK")
        Assert.Equal("About, Credits and some other information", box(0))
        Assert.Contains("Evteren Beta 4", box(1))
    End Sub

    <Fact>
    Public Sub ExitAsksFirstAndNoKeepsTheWindow()
        Forms.Form1.Show()
        Dim box = AnswerMessageBox(Sub() Forms.Form1.Close(), "No")
        Assert.Contains("Do you want to continue?", box(1))
        Assert.False(Forms.Form1.IsDisposed)
        Assert.True(Forms.Form1.Visible)
    End Sub

    <Fact>
    Public Sub AddedTilesComeBackAtTheNextStart()
        Dim tiles = {
            ("Notes1", GetType(Evteren.Notes), "notespic", "notespic1"),
            ("Lock", GetType(Evteren.Lock), "lockpic", "lockpic1"),
            ("IE", GetType(Evteren.Internet_Explorer2), "IE", "IE2"),
            ("User", GetType(Evteren.User), "Userpcit", "User2"),
            ("CP", GetType(Evteren.Control_Panel), "CP", "CP2"),
            ("Clock", GetType(Evteren.Clock), "Clockpic", "Clock2"),
            ("SM", GetType(Evteren.Shutdown_Manager), "SM", "SM2"),
            ("Webby", GetType(Evteren.WebbyForm), "Webbypic", "Webby2"),
            ("SysInfo", GetType(Evteren.System_Information2), "Syspic", "syspic2"),
            ("CM", GetType(Evteren.Clipboard_Manager), "clippic", "clippic2"),
            ("SML", GetType(Evteren.Start_Menu_Launcher), "SMLpic", "Smlpic2"),
            ("Custom1", GetType(Evteren.Custom_Widget), "slidepic", "slidepic2")}
        For Each tile In tiles
            Key.SetValue(tile.Item1, "Added")
        Next
        Forms.Form1.Show()
        For Each tile In tiles
            Assert.True(IsOpen(tile.Item2), tile.Item1)
            Assert.False(Forms.Form1.Controls.Find(tile.Item3, True)(0).Visible, tile.Item3)
            Assert.True(Forms.Form1.Controls.Find(tile.Item4, True)(0).Visible, tile.Item4)
        Next
    End Sub

    <Fact>
    Public Sub ExitYesEndsTheProgram()
        Dim start As New ProcessStartInfo("mono", """" & New Uri(GetType(ExitHarness).Assembly.CodeBase).LocalPath & """") With {.UseShellExecute = False}
        ' A registry store of its own, so that what the child saves at its end stays out of this one.
        start.EnvironmentVariables("HOME") = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        Dim child = Process.Start(start)
        Assert.True(child.WaitForExit(60000))
        Assert.Equal(0, child.ExitCode)
    End Sub
End Class

''' <summary>
''' Run by ExitYesEndsTheProgram in a process of its own, since a Yes ends the whole process: it
''' closes the main window, answers Yes, and returns 3 only if the program is still running then.
''' </summary>
Public Module ExitHarness
    Public Function Main() As Integer
        Evteren.My.MyProject.Forms.Form1.Show()
        ProgramTest.AnswerMessageBox(Sub() Evteren.My.MyProject.Forms.Form1.Close(), "Yes")
        Return 3
    End Function
End Module
