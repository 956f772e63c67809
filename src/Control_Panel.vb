''' <summary>
''' Borderless widget that opens the Control Panel on a double-click. It is dragged from the form or
''' its label, and its background comes from the Themes pair.
''' </summary>
Public Class Control_Panel
    ''' <summary>
    ''' Set by MouseDown and cleared by MouseUp, on the form or Label1; MouseMove moves the window
    ''' only while it is True.
    ''' </summary>
    Dim drag As Boolean
    ''' <summary>
    ''' Offset of the cursor from the window's corner in screen pixels: a press at (500, 300) on a
    ''' window at (450, 280) stores 50 and 20, so a move to (600, 350) puts the window at (550,
    ''' 330).
    ''' </summary>
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub Control_Panel_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PaintGradient(Me)
    End Sub

    Private Sub Control_Panel_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles Me.MouseDoubleClick, Label1.MouseDoubleClick
        ' Any failure to start control.exe is dropped here without a message.
        On Error Resume Next
        Process.Start("C:\Windows\System32\control.exe")
    End Sub

    Private Sub Control_Panel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown, Label1.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Control_Panel_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove, Label1.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Control_Panel_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp, Label1.MouseUp
        drag = False
    End Sub

    Private Sub OptionsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OptionsToolStripMenuItem.Click
        control_panel_options.Show()
    End Sub
End Class
