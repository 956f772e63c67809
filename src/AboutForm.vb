''' <summary>
''' About box of the Zuro browser, shown from FormZuro's About picture.
''' </summary>
Public Class AboutForm

    Private Sub OK_Click(sender As Object, e As EventArgs) Handles OK.Click
        Me.Close()
    End Sub
End Class
