''' <summary>
''' Handles the base class's Load event with an empty handler, so loading runs no extra steps.
''' </summary>
Public Class ToDo

    Private Sub ToDo_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
