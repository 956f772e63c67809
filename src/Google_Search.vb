''' <summary>
''' Borderless widget with a search box: Search opens the web search for the typed text in the
''' browser. It is dragged from the form, and its background comes from the Themes pair.
''' </summary>
Public Class Google_Search
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub Google_Search_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PaintGradient(Me)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        On Error Resume Next
        Process.Start("http://www.google.com/search?q=" & Uri.EscapeDataString(TextBox1.Text))
    End Sub

    Private Sub Google_Search_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Google_Search_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Google_Search_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        drag = False
    End Sub

    Private Sub OptionsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OptionsToolStripMenuItem.Click
        Google_Search_Options.Show()
    End Sub
End Class
