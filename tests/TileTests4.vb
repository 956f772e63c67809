''' <summary>Control Panel, Shutdown Manager, Start Menu Launcher and Lock tiles, and the Storage widget.</summary>
Public Class TileTests4
    Inherits ProgramTest

    <Fact>
    Public Sub ControlPanelTileShowsAndHidesTheWidgetAndItsOptions()
        Forms.Form1.Show()
        Click(Forms.Form1.CP)
        Assert.True(IsOpen(GetType(Evteren.Control_Panel)))
        Assert.Equal("Added", Key.GetValue("CP"))
        Forms.Control_Panel.OptionsToolStripMenuItem.PerformClick()
        Assert.True(IsOpen(GetType(Evteren.control_panel_options)))
        Click(Forms.Form1.CP2)
        Assert.False(IsOpen(GetType(Evteren.Control_Panel)))
        Assert.Equal("Removed", Key.GetValue("CP"))
    End Sub

    <Fact>
    Public Sub LockTileOpensAndClosesTheWidgetAndItsOptions()
        Forms.Form1.Show()
        Click(Forms.Form1.lockpic)
        Assert.True(IsOpen(GetType(Evteren.Lock)))
        Assert.Equal("Added", Key.GetValue("Lock"))
        Forms.Lock.OptionsToolStripMenuItem.PerformClick()
        Assert.True(IsOpen(GetType(Evteren.Lock_Options)))
        Click(Forms.Form1.lockpic1)
        Assert.False(IsOpen(GetType(Evteren.Lock)))
        Assert.Equal("Removed", Key.GetValue("Lock"))
    End Sub

    <Fact>
    Public Sub ShutdownManagerTileOpensAndClosesTheWidgetAndItsOptions()
        Forms.Form1.Show()
        Click(Forms.Form1.SM)
        Assert.True(IsOpen(GetType(Evteren.Shutdown_Manager)))
        Assert.Equal("Added", Key.GetValue("SM"))
        Forms.Shutdown_Manager.OptionsToolStripMenuItem.PerformClick()
        Assert.True(IsOpen(GetType(Evteren.Shutdown_Manager_Options)))
        Click(Forms.Form1.SM2)
        Assert.False(IsOpen(GetType(Evteren.Shutdown_Manager)))
        Assert.Equal("Removed", Key.GetValue("SM"))
    End Sub

    <Fact>
    Public Sub StartMenuLauncherTileOpensAndClosesTheWidget()
        Forms.Form1.Show()
        Click(Forms.Form1.SMLpic)
        Assert.True(IsOpen(GetType(Evteren.Start_Menu_Launcher)))
        Assert.Equal("Added", Key.GetValue("SML"))
        Click(Forms.Form1.Smlpic2)
        Assert.False(IsOpen(GetType(Evteren.Start_Menu_Launcher)))
        Assert.Equal("Removed", Key.GetValue("SML"))
    End Sub

    <Fact>
    Public Sub StorageShowsTheFreeAndTotalSizeOfEachFixedDrive()
        Key.SetValue("Storage", "Added")
        Forms.Themes.Show()
        Forms.Themes.Button2.PerformClick()
        Dim shown = DirectCast(OpenForm(GetType(Evteren.Storage)), Evteren.Storage).Label1.Text
        Dim drives = IO.DriveInfo.GetDrives().Where(Function(x) x.DriveType = IO.DriveType.Fixed AndAlso x.IsReady).ToList()
        Assert.NotEmpty(drives)
        Assert.Equal(drives.Count, shown.Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries).Length)
        For Each d In drives
            Assert.Contains(d.Name & "  ", shown)
            Assert.Contains(" GB free of " & Format(d.TotalSize / 1073741824, "0.0") & " GB", shown)
        Next
    End Sub
End Class
