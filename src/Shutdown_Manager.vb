''' <summary>
''' Borderless widget with a Shutdown and a Restart button, each handing the command to shutdown.exe.
''' It is dragged from the form, and its background comes from the Themes pair.
''' </summary>
Public Class Shutdown_Manager
    ''' <summary>
    ''' Only the form itself starts a drag here, because the buttons' mouse events are not wired to
    ''' these handlers.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub Shutdown_Manager_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PaintGradient(Me)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        On Error Resume Next
        ' /s shuts the machine down and /t 0 sets no delay, so the click acts at once with no
        ' confirmation; start failures are dropped.
        Process.Start("C:\Windows\System32\shutdown.exe", "/s /t 0")
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        On Error Resume Next
        ' Same as Button1, but /r restarts instead of shutting down.
        Process.Start("C:\Windows\System32\shutdown.exe", "/r /t 0")
    End Sub

    Private Sub Shutdown_Manager_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        drag = True
        ' The offset taken here is subtracted on each move, so the window travels by exactly the
        ' cursor's displacement.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Shutdown_Manager_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Shutdown_Manager_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        drag = False
    End Sub

    Private Sub OptionsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OptionsToolStripMenuItem.Click
        Shutdown_Manager_Options.Show()
    End Sub
End Class
