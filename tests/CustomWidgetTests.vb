''' <summary>The Custom widget and its Settings window (Custom_Widget_Options), through Form1's tile.</summary>
Public Class CustomWidgetTests
    Inherits ProgramTest

    ''' <summary>
    ''' OpenSettings shows Form1 and clicks the slidepic tile, which opens Custom_Widget. The
    ''' widget's first context-menu item then opens Custom_Widget_Options. The base constructor has
    ''' just recreated the Evteren key, so the widget starts with no CW1 values saved.
    ''' </summary>
    Private Shared Sub OpenSettings()
        Forms.Form1.Show()
        Click(Forms.Form1.slidepic)
        Forms.Custom_Widget.ContextMenuStrip.Items(0).PerformClick()
    End Sub

    <Fact>
    Public Sub EditApplySavesTheShortcutAndTheOpenWidgetShowsIt()
        OpenSettings()
        ' The picture file is never created, because the test only checks that the path string is
        ' saved and handed to ImageLocation.
        Dim picture = IO.Path.Combine(IO.Path.GetTempPath(), "evteren-test.png")
        Dim options = Forms.Custom_Widget_Options
        options.TextBox1.Text = "Editor"
        options.TextBox2.Text = "/usr/bin/editor"
        options.TextBox3.Text = picture
        ' Button2 is the apply button, so everything checked below must already be in place when
        ' PerformClick returns.
        options.Button2.PerformClick()
        ' This is opened read-only just to read the values back. If applying did not create the
        ' CW1 subkey, this is Nothing and the next line fails with a NullReferenceException rather
        ' than an assertion.
        Dim cw1 = Key.OpenSubKey("CW1")
        Assert.Equal("Editor", cw1.GetValue("ProgName"))
        Assert.Equal("/usr/bin/editor", cw1.GetValue("ProgLink"))
        Assert.Equal(picture, cw1.GetValue("ProgImage"))
        ' Forms.Custom_Widget is still the instance OpenSettings opened, so this checks that the
        ' already open widget was updated in place.
        Assert.Equal("Editor", Forms.Custom_Widget.Label1.Text)
        Assert.Equal(picture, Forms.Custom_Widget.PictureBox1.ImageLocation)
    End Sub

    <Fact>
    Public Sub BrowsingForTheProgramFillsInTheChosenFile()
        OpenSettings()
        Dim dialog = Forms.Custom_Widget_Options.OpenFileDialog1
        ' This reads private FileDialog fields by name through reflection, so it depends on the
        ' field names of the WinForms implementation the tests run on.
        Dim field = Function(name As String) GetType(FileDialog).GetField(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(dialog)
        ' Button1 blocks inside the modal file dialog, so the answer has to come from Tick, which
        ' runs in that dialog's message loop. Ticks that arrive before the dialog form is visible
        ' just return, and the next tick tries again 200 ms later.
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick,
            Sub()
                If Not DirectCast(field("form"), Form).Visible Then Return
                ' The timer is stopped before the click so the handler cannot run a second time
                ' while the dialog is closing.
                timer.Stop()
                DirectCast(field("fileNameComboBox"), ComboBox).Text = "/bin/sh"
                DirectCast(field("openSaveButton"), Button).PerformClick()
            End Sub
        timer.Start()
        Forms.Custom_Widget_Options.Button1.PerformClick()
        timer.Dispose()
        Assert.Equal("/bin/sh", Forms.Custom_Widget_Options.TextBox2.Text)
    End Sub

    <Fact>
    Public Sub ASwatchAndApplyRepaintTheWidgetInThatPair()
        OpenSettings()
        Dim before = Forms.Custom_Widget
        Click(Forms.Custom_Widget_Options.Orange)
        Forms.Custom_Widget_Options.Apply.PerformClick()
        ' Apply replaces the default instance with a new form, so the widget that was open before
        ' must be a different object now.
        Assert.NotSame(before, Forms.Custom_Widget)
        ' Orange paints from Orange at the top-left to DarkOrange at the bottom-right. AssertNear
        ' allows a summed RGB difference of up to 23.
        Dim painted = Corners(Forms.Custom_Widget)
        AssertNear(Color.Orange, painted(0))
        AssertNear(Color.DarkOrange, painted(1))
    End Sub

    <Fact>
    Public Sub TheTwoRedSwatchesSaveTheirOwnPairs()
        OpenSettings()
        ' Only CWGradient2 is checked, because that is where the two red swatches differ: Red
        ' saves "Red" and DarkRed saves "Indian Red".
        Click(Forms.Custom_Widget_Options.Red)
        Assert.Equal("Red", Key.GetValue("CWGradient2"))
        Click(Forms.Custom_Widget_Options.DarkRed)
        Assert.Equal("Indian Red", Key.GetValue("CWGradient2"))
    End Sub

    <Fact>
    Public Sub ADoubleClickStartsTheSavedProgram()
        ' A random folder means the "started" marker can only come from this run.
        Dim folder = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        Dim script = IO.Path.Combine(folder, "mark.sh")
        ' The script touches "started" inside the folder. The path is quoted and lines end in
        ' vbLf, as the shell expects.
        IO.File.WriteAllText(script, "#!/bin/sh" & vbLf & "touch """ & folder & "/started""" & vbLf)
        ' This waits for chmod so the execute bit is set before the double-click tries to start
        ' the script.
        Process.Start("chmod", "+x """ & script & """").WaitForExit()
        Key.CreateSubKey("CW1").SetValue("ProgLink", script)
        Forms.Form1.Show()
        Click(Forms.Form1.slidepic)
        DoubleClick(Forms.Custom_Widget)
        ' The started program runs on its own, so the test polls every 100 ms for up to ten
        ' seconds for the marker.
        Dim deadline = Date.Now.AddSeconds(10)
        Do Until IO.File.Exists(IO.Path.Combine(folder, "started")) OrElse Date.Now > deadline
            Threading.Thread.Sleep(100)
        Loop
        Assert.True(IO.File.Exists(IO.Path.Combine(folder, "started")))
        ' A saved program that is no longer there is ignored.
        Key.OpenSubKey("CW1", True).SetValue("ProgLink", IO.Path.Combine(folder, "gone"))
        ' There is no assertion here: the test passes as long as double-clicking with a missing
        ' program raises no exception.
        DoubleClick(Forms.Custom_Widget)
    End Sub
End Class
