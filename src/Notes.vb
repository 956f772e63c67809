''' <summary>
''' Borderless widget with a multi-line text box to type notes in. The text box leaves a margin
''' round it, by which the widget is dragged, and the background comes from the Themes pair.
''' </summary>
Public Class Notes
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub Notes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PaintGradient(Me)
    End Sub

    Private Sub Notes_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Notes_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Notes_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        drag = False
    End Sub
End Class
