''' <summary>Form1's tiles User, Clock, Notes, System Information and Clipboard Manager.</summary>
Public Class TileTests3
    Inherits ProgramTest

    ''' <summary>Lets the message loop run, so the widgets' timers tick, until the condition holds or three seconds pass.</summary>
    Private Shared Sub WaitFor(condition As Func(Of Boolean))
        Dim until = DateTime.Now.AddSeconds(3)
        Do Until condition() OrElse DateTime.Now > until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    <Fact>
    Public Sub UserTileShowsTheUserNameWithoutAPictureAndIsRemovedAgain()
        Forms.Form1.Show()
        Click(Forms.Form1.Userpcit)
        Assert.True(IsOpen(GetType(Evteren.User)))
        Assert.Equal(Environment.UserName, Forms.User.Label1.Text)
        Assert.True(String.IsNullOrEmpty(Forms.User.PictureBox1.ImageLocation))
        Assert.Equal("Added", Key.GetValue("User"))
        Click(Forms.Form1.User2)
        Assert.False(IsOpen(GetType(Evteren.User)))
        Assert.Equal("Removed", Key.GetValue("User"))
    End Sub

    <Fact>
    Public Sub UserPictureIsSetWhenTheOptionsBoxWasCheckedAndTheDialogDismissed()
        Forms.Form1.Show()
        Forms.User.Show()
        Forms.User.OptionsToolStripMenuItem.PerformClick()
        Forms.User_Options.CheckBox1.Checked = True
        Forms.User_Options.Button1.PerformClick()
        Assert.False(IsOpen(GetType(Evteren.User_Options)))
        Forms.User.OptionsToolStripMenuItem.PerformClick()
        Forms.User_Options.Close()
        Assert.False(IsOpen(GetType(Evteren.User_Options)))
        Click(Forms.Form1.Userpcit)
        Assert.Equal("C:\Users\" & Environment.UserName & "\AppData\Local\Temp\" & Environment.UserName & ".bmp", Forms.User.PictureBox1.ImageLocation)
    End Sub

    <Fact>
    Public Sub ClockTileShowsTheTimeKeptCurrentByItsTimer()
        Forms.Form1.Show()
        Click(Forms.Form1.Clockpic)
        Assert.True(IsOpen(GetType(Evteren.Clock)))
        Assert.Equal("Added", Key.GetValue("Clock"))
        Forms.Clock.Label1.Text = ""
        WaitFor(Function() Forms.Clock.Label1.Text <> "")
        Assert.True(Math.Abs((DateTime.Parse(Forms.Clock.Label1.Text) - DateTime.Now).TotalSeconds) < 3, Forms.Clock.Label1.Text)
        Click(Forms.Form1.Clock2)
        Assert.False(IsOpen(GetType(Evteren.Clock)))
        Assert.Equal("Removed", Key.GetValue("Clock"))
    End Sub

    <Fact>
    Public Sub NotesTileOpensATextBoxToTypeInAndCanBeAddedAgainAfterRemoving()
        Forms.Form1.Show()
        Click(Forms.Form1.notespic)
        Assert.True(OpenForm(GetType(Evteren.Notes)).Controls.OfType(Of TextBox)().Single().Multiline)
        Assert.Equal("Added", Key.GetValue("Notes1"))
        Click(Forms.Form1.notespic1)
        Assert.False(IsOpen(GetType(Evteren.Notes)))
        Assert.Equal("Removed", Key.GetValue("Notes1"))
        Click(Forms.Form1.notespic)
        Assert.True(IsOpen(GetType(Evteren.Notes)))
    End Sub

    <Fact>
    Public Sub SystemInformationTileShowsTheMachineAndUserNames()
        Forms.Form1.Show()
        Click(Forms.Form1.Syspic)
        Dim shown = String.Join(vbLf, OpenForm(GetType(Evteren.System_Information2)).Controls.OfType(Of Label)().Select(Function(l) l.Text))
        Assert.Contains(Environment.MachineName, shown)
        Assert.Contains(Environment.UserName, shown)
        Assert.Equal("Added", Key.GetValue("SysInfo"))
        Click(Forms.Form1.syspic2)
        Assert.False(IsOpen(GetType(Evteren.System_Information2)))
        Assert.Equal("Removed", Key.GetValue("SysInfo"))
    End Sub

    <Fact>
    Public Sub ClipboardManagerTileShowsTheClipboardTextAsItChanges()
        Forms.Form1.Show()
        Click(Forms.Form1.clippic)
        Assert.Equal("Added", Key.GetValue("CM"))
        Clipboard.SetText("copied by the tile test")
        WaitFor(Function() Forms.Clipboard_Manager.Label1.Text = "copied by the tile test")
        Assert.Equal("copied by the tile test", Forms.Clipboard_Manager.Label1.Text)
        Click(Forms.Form1.clippic2)
        Assert.False(IsOpen(GetType(Evteren.Clipboard_Manager)))
        Assert.Equal("Removed", Key.GetValue("CM"))
    End Sub
End Class
