''' <summary>
''' Borderless widget that opens the Start menu on a click by sending Ctrl+Esc. It is dragged from
''' the form or its label, and its background comes from the Themes pair.
''' </summary>
Public Class Start_Menu_Launcher
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub Start_Menu_Launcher_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PaintGradient(Me)
    End Sub

    Private Sub Start_Menu_Launcher_Click(sender As Object, e As EventArgs) Handles Me.Click, Label1.Click
        SendKeys.Send("^{ESC}")
    End Sub

    Private Sub Start_Menu_Launcher_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown, Label1.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Start_Menu_Launcher_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove, Label1.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Start_Menu_Launcher_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp, Label1.MouseUp
        drag = False
    End Sub
End Class
