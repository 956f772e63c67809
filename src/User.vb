''' <summary>
''' Borderless widget that shows the user's name and, when User_Options.CheckBox1 is checked, the
''' user's picture, whose ImageLocation Form1 sets. It is dragged from the form, the picture or the
''' name, and its background comes from the Themes pair.
''' </summary>
Public Class User
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub User_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PaintGradient(Me)
        Label1.Text = Environment.UserName
    End Sub

    Private Sub User_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown, PictureBox1.MouseDown, Label1.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub User_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove, PictureBox1.MouseMove, Label1.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub User_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp, PictureBox1.MouseUp, Label1.MouseUp
        drag = False
    End Sub

    Private Sub OptionsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OptionsToolStripMenuItem.Click
        User_Options.Show()
    End Sub
End Class
