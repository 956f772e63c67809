''' <summary>The main window: start, restored tiles, tray, About and Exit.</summary>
Public Class Form1Tests
    Inherits ProgramTest

    <Fact>
    Public Sub StartCreatesTheKeyAndOpensNoTileOnAFirstRun()
        ' This deletes the key the base constructor just created, to mimic a first run. Key
        ' returns Nothing while the key is missing, so the NotNull check below proves that Show
        ' created it again.
        Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software", True).DeleteSubKeyTree("Evteren")
        Forms.Form1.Show()
        Assert.NotNull(Key)
        Assert.False(IsOpen(GetType(Evteren.Clock)))
        Assert.True(Forms.Form1.Clockpic.Visible)
        Assert.False(Forms.Form1.Clock2.Visible)
    End Sub

    <Fact>
    Public Sub StartShowsTheSplashWithTheNameThenTheMainWindow()
        ' The application is never run. Instead its two protected startup hooks are invoked
        ' through reflection, in the order the application framework calls them.
        Dim app As New Evteren.My.MyApplication()
        For Each stage In {"OnCreateSplashScreen", "OnCreateMainForm"}
            GetType(Evteren.My.MyApplication).GetMethod(stage, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(app, Nothing)
        Next
        Assert.Equal("Evteren", DirectCast(app.SplashScreen, Evteren.splash).Label1.Text)
        ' MainForm must be the very default instance the tests drive, not just another Form1.
        Assert.Same(Forms.Form1, GetType(Evteren.My.MyApplication).GetProperty("MainForm", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(app))
    End Sub

    <Fact>
    Public Sub MoveToTrayHidesTheWindowAndTheIconBringsItBack()
        Forms.Form1.Show()
        ' Button2 moves the window to the tray. The tray icon is shown only while the window is
        ' hidden, and the other way round.
        Forms.Form1.Button2.PerformClick()
        Assert.False(Forms.Form1.Visible)
        Assert.True(Forms.Form1.NotifyIcon1.Visible)
        ' Raise walks up the NotifyIcon's base types until it finds OnMouseDoubleClick.
        DoubleClick(Forms.Form1.NotifyIcon1)
        Assert.True(Forms.Form1.Visible)
        Assert.False(Forms.Form1.NotifyIcon1.Visible)
    End Sub

    <Fact>
    Public Sub AboutShowsTheCredits()
        Forms.Form1.Show()
        ' AnswerMessageBox returns the box's title at index 0 and its text at index 1, after
        ' pressing OK.
        Dim box = AnswerMessageBox(Sub() Forms.Form1.Button1.PerformClick(), "OK")
        Assert.Equal("About, Credits and some other information", box(0))
        Assert.Contains("Evteren Beta 4", box(1))
    End Sub

    <Fact>
    Public Sub ExitAsksFirstAndNoKeepsTheWindow()
        Forms.Form1.Show()
        ' Answering No must cancel the close, so the same Form1 stays undisposed and visible.
        Dim box = AnswerMessageBox(Sub() Forms.Form1.Close(), "No")
        Assert.Contains("Do you want to continue?", box(1))
        Assert.False(Forms.Form1.IsDisposed)
        Assert.True(Forms.Form1.Visible)
    End Sub

    ''' <summary>Form1's twelve tiles: add picture, remove picture, saved value name, widget.</summary>
    Public Shared ReadOnly Tiles As New TheoryData(Of String, String, String, String) From {
        {"IE", "IE2", "IE", "Internet_Explorer2"},
        {"Userpcit", "User2", "User", "User"},
        {"CP", "CP2", "CP", "Control_Panel"},
        {"Clockpic", "Clock2", "Clock", "Clock"},
        {"SM", "SM2", "SM", "Shutdown_Manager"},
        {"Webbypic", "Webby2", "Webby", "WebbyForm"},
        {"Syspic", "syspic2", "SysInfo", "System_Information2"},
        {"clippic", "clippic2", "CM", "Clipboard_Manager"},
        {"SMLpic", "Smlpic2", "SML", "Start_Menu_Launcher"},
        {"slidepic", "slidepic2", "Custom1", "Custom_Widget"},
        {"lockpic", "lockpic1", "Lock", "Lock"},
        {"notespic", "notespic1", "Notes1", "Notes"}}

    ''' <summary>
    ''' For each tile, the add picture opens the widget, swaps which picture is visible and saves
    ''' "Added". The remove picture reverses all three and saves "Removed". The last click checks
    ''' that a widget closed this way can be opened again.
    ''' </summary>
    <Theory>
    <MemberData(NameOf(Tiles))>
    Public Sub EachTileOpensAndClosesItsWidgetAndSavesTheChoice(add As String, remove As String, value As String, widget As String)
        Dim type = GetType(Evteren.Form1).Assembly.GetType("Evteren." & widget)
        Forms.Form1.Show()
        ' Find searches all nested controls, and Single makes the test fail unless exactly one
        ' control has that name.
        Dim addPicture = Forms.Form1.Controls.Find(add, True).Single()
        Dim removePicture = Forms.Form1.Controls.Find(remove, True).Single()
        Click(addPicture)
        Assert.True(IsOpen(type))
        Assert.False(addPicture.Visible)
        Assert.True(removePicture.Visible)
        Assert.Equal("Added", Key.GetValue(value))
        Click(removePicture)
        Assert.False(IsOpen(type))
        Assert.True(addPicture.Visible)
        Assert.False(removePicture.Visible)
        Assert.Equal("Removed", Key.GetValue(value))
        Click(addPicture)
        Assert.True(IsOpen(type))
    End Sub

    <Fact>
    Public Sub AddedTilesComeBackAtTheNextStart()
        ' tile(2) is the saved value name. All twelve are set to "Added" before Form1 is first
        ' shown, as a previous run would have left them.
        For Each tile In Tiles
            Key.SetValue(tile(2), "Added")
        Next
        Forms.Form1.Show()
        For Each tile In Tiles
            ' The message argument names the widget, so a failure shows which tile did not come
            ' back.
            Assert.True(IsOpen(GetType(Evteren.Form1).Assembly.GetType("Evteren." & tile(3))), tile(3))
            Assert.False(Forms.Form1.Controls.Find(tile(0), True).Single().Visible, tile(0))
            Assert.True(Forms.Form1.Controls.Find(tile(1), True).Single().Visible, tile(1))
        Next
    End Sub

    <Fact>
    Public Sub ExitYesEndsTheProgram()
        ' This runs the test assembly itself under mono, with ExitHarness.Main as its entry point.
        ' The CodeBase URI is turned into a quoted local path.
        Dim start As New ProcessStartInfo("mono", """" & New Uri(GetType(ExitHarness).Assembly.CodeBase).LocalPath & """") With {.UseShellExecute = False}
        ' A registry store of its own, so that what the child saves at its end stays out of this one.
        start.EnvironmentVariables("HOME") = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        Dim child = Process.Start(start)
        ' The child gets up to 60 seconds to exit. Exit code 0 means the Yes answer ended the
        ' process before Main could return 3.
        Assert.True(child.WaitForExit(60000))
        Assert.Equal(0, child.ExitCode)
    End Sub
End Class

''' <summary>
''' Run by ExitYesEndsTheProgram in a process of its own, since a Yes ends the whole process: it
''' closes the main window, answers Yes, and returns 3 only if the program is still running then.
''' </summary>
Public Module ExitHarness
    ''' <summary>
    ''' Main returns an Integer, so the value it returns becomes the process exit code that
    ''' ExitYesEndsTheProgram checks.
    ''' </summary>
    Public Function Main() As Integer
        Evteren.My.MyProject.Forms.Form1.Show()
        ProgramTest.AnswerMessageBox(Sub() Evteren.My.MyProject.Forms.Form1.Close(), "Yes")
        Return 3
    End Function
End Module
