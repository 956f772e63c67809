''' <summary>
''' Acts as a full-screen backdrop that keeps itself behind other windows by calling SendToBack on
''' load, on focus, when its picture is clicked and when its context menu opens. On load it reads a
''' caption and, in one case, a background image path from the current user's registry, then shows
''' the user name and a picture from the temp folder named after that user. Menu items close the
''' backdrop, open the options form, start an avatar tool, or restart or shut down Windows at once.
''' </summary>
Public Class BackScreen

    Private Sub CloseFullscreenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CloseFullscreenToolStripMenuItem.Click
        Close()
        CloseFullscreenToolStripMenuItem.ShortcutKeys = Keys.F1
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Each tick sets F1 again as the close item's shortcut key.
        CloseFullscreenToolStripMenuItem.ShortcutKeys = Keys.F1
    End Sub

    Private Sub BackScreen_GotFocus(sender As Object, e As EventArgs) Handles Me.GotFocus
        Me.SendToBack()
    End Sub

    ''' <summary>
    ''' Registry errors are skipped so the backdrop still opens. If the Evteren key is missing,
    ''' OpenSubKey returns Nothing and the GetValue calls below fail silently.
    ''' </summary>
    Private Sub BackScreen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        On Error Resume Next

        Dim RegKey As Microsoft.Win32.RegistryKey

        ' Both keys are opened writable, although this method only reads values from them.
        RegKey = My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True)

        Label1.Text = RegKey.GetValue("FullText", "start")

        On Error Resume Next

        ' With no BackColor value, the default "Purple" is compared, so no image loads; only a
        ' stored empty BackColor loads the image at the path held in Background.
        If RegKey.GetValue("BackColor", "Purple") = "" Then
            BackgroundImage = Image.FromFile(My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Background", ""))
        End If

        Me.SendToBack()

        Label2.Text = Environment.UserName
        ' A user named admin gets admin.bmp from the temp folder.
        PictureBox1.ImageLocation = IO.Path.Combine(IO.Path.GetTempPath(), Environment.UserName & ".bmp")

    End Sub


    Private Sub ContextMenuStrip1_Opened(sender As Object, e As EventArgs) Handles ContextMenuStrip1.Opened
        Me.SendToBack()
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        Me.SendToBack()
    End Sub

    Private Sub OptionsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OptionsToolStripMenuItem.Click
        Fullscreen_Options.Show()

    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ContextMenuStrip2.Show()
        Me.SendToBack()

    End Sub

    Private Sub RestartToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RestartToolStripMenuItem.Click
        On Error Resume Next
        ' /r restarts, and /t 0 sets a zero-second delay, so the restart begins without a
        ' countdown.
        Process.Start("C:\Windows\System32\shutdown.exe", "/r /t 0")
    End Sub

    Private Sub ShutdownToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShutdownToolStripMenuItem.Click
        On Error Resume Next
        Process.Start("C:\Windows\System32\shutdown.exe", "/s /t 0")
    End Sub

    Private Sub ChangeAvatarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChangeAvatarToolStripMenuItem.Click
        On Error Resume Next
        ' The tool lies under the program's own folder, whatever folder it was started from.
        Process.Start(IO.Path.Combine(Application.StartupPath, "Resources\Files\Change Avatar"))
    End Sub
End Class
