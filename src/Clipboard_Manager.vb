''' <summary>
''' Borderless widget that shows the text on the clipboard now, kept current every second by
''' Timer1. It is dragged from the form or the text, and its background comes from the Themes pair.
''' </summary>
Public Class Clipboard_Manager
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub Clipboard_Manager_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PaintGradient(Me)
        Label1.Text = Clipboard.GetText()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Label1.Text = Clipboard.GetText()
    End Sub

    Private Sub Clipboard_Manager_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown, Label1.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Clipboard_Manager_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove, Label1.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Clipboard_Manager_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp, Label1.MouseUp
        drag = False
    End Sub

    Private Sub OptionsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OptionsToolStripMenuItem.Click
        Clipboard_Manager_Options.Show()
    End Sub
End Class
