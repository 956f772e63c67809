''' <summary>What the widgets show, their Options items, and their dragging.</summary>
Public Class WidgetTests
    Inherits ProgramTest

    ''' <summary>Lets the message loop run, so the widgets' timers tick, until the condition holds or three seconds pass.</summary>
    Private Shared Sub WaitFor(condition As Func(Of Boolean))
        ' The deadline is three seconds. DoEvents lets timer Tick handlers run on this thread, and
        ' the 20 ms sleep keeps the loop from spinning.
        Dim until = DateTime.Now.AddSeconds(3)
        Do Until condition() OrElse DateTime.Now > until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    <Fact>
    Public Sub UserShowsTheNameAndThePictureOnlyWhenItsOptionIsChecked()
        ' Before the option is checked, the widget shows only the user name. Checking the option
        ' and pressing Button1 must close User_Options. Reopening it and closing it with Close
        ' must keep the choice. After re-adding the tile, the picture path must be the temp folder
        ' joined with the user name plus ".bmp".
        Forms.Form1.Show()
        Click(Forms.Form1.Userpcit)
        Assert.Equal(Environment.UserName, Forms.User.Label1.Text)
        Assert.True(String.IsNullOrEmpty(Forms.User.PictureBox1.ImageLocation))
        Click(Forms.Form1.User2)
        Forms.User.ContextMenuStrip.Items(0).PerformClick()
        Forms.User_Options.CheckBox1.Checked = True
        Forms.User_Options.Button1.PerformClick()
        Assert.False(IsOpen(GetType(Evteren.User_Options)))
        Forms.User.ContextMenuStrip.Items(0).PerformClick()
        Forms.User_Options.Close()
        Click(Forms.Form1.Userpcit)
        Assert.Equal(IO.Path.Combine(IO.Path.GetTempPath(), Environment.UserName & ".bmp"), Forms.User.PictureBox1.ImageLocation)
    End Sub

    <Fact>
    Public Sub ClockShowsTheTimeKeptCurrentByItsTimer()
        Forms.Form1.Show()
        Click(Forms.Form1.Clockpic)
        ' The label is cleared so the wait below can only succeed on text the timer has written
        ' since. Parsing that text must give a time within three seconds of now.
        Forms.Clock.Label1.Text = ""
        WaitFor(Function() Forms.Clock.Label1.Text <> "")
        Assert.True(Math.Abs((DateTime.Parse(Forms.Clock.Label1.Text) - DateTime.Now).TotalSeconds) < 3, Forms.Clock.Label1.Text)
    End Sub

    <Fact>
    Public Sub NotesOpensATextBoxToTypeIn()
        Forms.Form1.Show()
        Click(Forms.Form1.notespic)
        ' OpenForm requires exactly one visible Notes form, and Single requires exactly one
        ' TextBox among its top-level controls.
        Assert.True(OpenForm(GetType(Evteren.Notes)).Controls.OfType(Of TextBox)().Single().Multiline)
    End Sub

    <Fact>
    Public Sub SystemInformationShowsTheMachineAndUserNames()
        Forms.Form1.Show()
        Click(Forms.Form1.Syspic)
        ' All top-level label texts are joined, so it does not matter which label shows each name.
        Dim shown = String.Join(vbLf, OpenForm(GetType(Evteren.System_Information2)).Controls.OfType(Of Label)().Select(Function(l) l.Text))
        Assert.Contains(Environment.MachineName, shown)
        Assert.Contains(Environment.UserName, shown)
    End Sub

    <Fact>
    Public Sub ClipboardManagerShowsTheClipboardTextAsItChanges()
        Forms.Form1.Show()
        Click(Forms.Form1.clippic)
        ' The clipboard changes only after the widget is open, so Label1 can only match once the
        ' widget has picked up the new text.
        Clipboard.SetText("copied by the tile test")
        WaitFor(Function() Forms.Clipboard_Manager.Label1.Text = "copied by the tile test")
        Assert.Equal("copied by the tile test", Forms.Clipboard_Manager.Label1.Text)
    End Sub

    <Fact>
    Public Sub StorageShowsTheFreeAndTotalSizeOfEachFixedDrive()
        ' Storage has no tile, so it is opened by saving "Added" and pressing Apply in Themes.
        Key.SetValue("Storage", "Added")
        Forms.Themes.Show()
        Forms.Themes.Button2.PerformClick()
        Dim shown = DirectCast(OpenForm(GetType(Evteren.Storage)), Evteren.Storage).Label1.Text
        Dim drives = IO.DriveInfo.GetDrives().Where(Function(x) x.DriveType = IO.DriveType.Fixed AndAlso x.IsReady).ToList()
        Assert.NotEmpty(drives)
        ' The label must hold exactly one non-empty CrLf-separated line for each fixed, ready
        ' drive.
        Assert.Equal(drives.Count, shown.Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries).Length)
        For Each d In drives
            Assert.Contains(d.Name & "  ", shown)
            ' The total is shown in units of 1073741824 bytes, to one decimal place. For example,
            ' 500107862016 bytes is 465.76, which is shown as "465.8". The free amount itself is
            ' not checked.
            Assert.Contains(" GB free of " & Format(d.TotalSize / 1073741824, "0.0") & " GB", shown)
        Next
    End Sub

    ''' <summary>
    ''' This reads a default form instance by property name. Reading a VB My.Forms property creates
    ''' the form if none exists yet.
    ''' </summary>
    Private Shared Function Widget(name As String) As Form
        Return DirectCast(GetType(Evteren.My.MyProject.MyForms).GetProperty(name).GetValue(Forms), Form)
    End Function

    <Theory>
    <InlineData("Clock", "Clock_Options")>
    <InlineData("User", "User_Options")>
    <InlineData("Clipboard_Manager", "Clipboard_Manager_Options")>
    <InlineData("Control_Panel", "control_panel_options")>
    <InlineData("Lock", "Lock_Options")>
    <InlineData("Shutdown_Manager", "Shutdown_Manager_Options")>
    <InlineData("Google_Search", "Google_Search_Options")>
    Public Sub EachWidgetsOptionsItemShowsItsOptions(name As String, options As String)
        ' The options type is looked up by exact name, so "control_panel_options" must match that
        ' lowercase spelling.
        Widget(name).Show()
        Widget(name).ContextMenuStrip.Items(0).PerformClick()
        Assert.True(IsOpen(GetType(Evteren.Form1).Assembly.GetType("Evteren." & options)))
    End Sub

    <Theory>
    <InlineData("Internet_Explorer2", "PictureBox1")>
    <InlineData("WebbyForm", "")>
    <InlineData("Custom_Widget", "")>
    <InlineData("Custom_Widget", "PictureBox1")>
    <InlineData("Evteren_Homepage", "")>
    <InlineData("Evteren_Homepage", "PictureBox1")>
    <InlineData("Clock_2", "")>
    <InlineData("Clock", "Label1")>
    <InlineData("User", "Label1")>
    <InlineData("Notes", "")>
    <InlineData("System_Information2", "")>
    <InlineData("Clipboard_Manager", "Label1")>
    <InlineData("Control_Panel", "")>
    <InlineData("Lock", "")>
    <InlineData("Shutdown_Manager", "")>
    <InlineData("Start_Menu_Launcher", "")>
    <InlineData("Google_Search", "")>
    <InlineData("Storage", "Label1")>
    Public Sub EveryWidgetCanBeDragged(name As String, handle As String)
        Dim form = Widget(name)
        form.Show()
        Dim start = form.Location
        ' An empty handle drags the form itself; otherwise the named child is dragged. Drag moves
        ' the cursor from (400, 300) to (440, 325) and raises MouseDown, MouseMove and MouseUp.
        Drag(If(handle = "", form, form.Controls.Find(handle, True).Single()), 40, 25)
        ' The form must move by exactly the pointer's offset, 40 across and 25 down.
        Assert.Equal(New Point(start.X + 40, start.Y + 25), form.Location)
    End Sub
End Class
