''' <summary>
''' Borderless widget that shows the current time, kept current every second by Timer1. It is
''' dragged from the form or the time, and its background comes from the Themes pair.
''' </summary>
Public Class Clock
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub Clock_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PaintGradient(Me)
        Label1.Text = My.Computer.Clock.LocalTime.ToLongTimeString()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Label1.Text = My.Computer.Clock.LocalTime.ToLongTimeString()
    End Sub

    Private Sub Clock_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown, Label1.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Clock_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove, Label1.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Clock_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp, Label1.MouseUp
        drag = False
    End Sub

    Private Sub OptionsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OptionsToolStripMenuItem.Click
        Clock_Options.Show()
    End Sub
End Class
