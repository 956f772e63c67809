''' <summary>
''' Colour page of the Webby widget. Each swatch saves the Gradient/Gradient2 pair under
''' HKCU\Software\Evteren in the names WebbyForm reads: the colour, then "Dark " and the colour.
''' </summary>
Public Class Webby_Options

    Private Sub Red_Click(sender As Object, e As EventArgs) Handles Red.Click
        ' Clicking a swatch saves it at once and changes nothing on screen until Apply.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Gradient", "Red")
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Gradient2", "Dark Red")
    End Sub

    Private Sub Blue_Click(sender As Object, e As EventArgs) Handles Blue.Click
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Gradient", "Blue")
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Gradient2", "Dark Blue")
    End Sub

    Private Sub Green_Click(sender As Object, e As EventArgs) Handles Green.Click
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Gradient", "Green")
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Gradient2", "Dark Green")
    End Sub

    Private Sub Orange_Click(sender As Object, e As EventArgs) Handles Orange.Click
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Gradient", "Orange")
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Gradient2", "Dark Orange")
    End Sub

    Private Sub Purple_Click(sender As Object, e As EventArgs) Handles Purple.Click
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Gradient", "Purple")
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Gradient2", "Dark Purple")
    End Sub

    Private Sub Violet_Click(sender As Object, e As EventArgs) Handles Violet.Click
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Gradient", "Violet")
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Gradient2", "Dark Violet")
    End Sub

    Private Sub Silver_Click(sender As Object, e As EventArgs) Handles Silver.Click
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Gradient", "Silver")
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Gradient2", "Dark Silver")
    End Sub

    Private Sub Pink_Click(sender As Object, e As EventArgs) Handles Pink.Click
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Gradient", "Pink")
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Gradient2", "Dark Pink")
    End Sub

    Private Sub OK_Click(sender As Object, e As EventArgs) Handles OK.Click
        ' The colours are already saved when clicked.
        Me.Close()
    End Sub

    Private Sub Apply_Click(sender As Object, e As EventArgs) Handles Apply.Click
        ' Closing disposes the default instance, so Show builds a new window that paints the saved
        ' pair when it loads.
        WebbyForm.Close()
        WebbyForm.Show()
    End Sub
End Class
