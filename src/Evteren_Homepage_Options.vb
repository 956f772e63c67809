''' <summary>
''' Colour page of the Evteren_Homepage widget. Each swatch saves the same pair as its
''' Custom_Widget_Options counterpart, but as PH Gradient and PH Gradient2 under
''' HKCU\Software\Evteren, the names Evteren_Homepage.PaintGradient1 reads.
''' </summary>
Public Class Evteren_Homepage_Options

    ''' <summary>
    ''' Each swatch reopens Software and Evteren as writable for every value; HKCU\Software\Evteren
    ''' must already exist, because OpenSubKey gives Nothing for a missing key and SetValue on it
    ''' throws before anything is saved.
    ''' </summary>
    Private Sub Silver_Click(sender As Object, e As EventArgs) Handles Silver.Click
        ' Clicking a swatch saves it at once and changes nothing on screen until Apply.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("PH Gradient", "Silver")
        ' The two values are written one at a time, so a failure on this line leaves the new PH
        ' Gradient beside the old PH Gradient2.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("PH Gradient2", "Dark Silver")
    End Sub

    Private Sub Pink_Click(sender As Object, e As EventArgs) Handles Pink.Click
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("PH Gradient", "Pink")
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("PH Gradient2", "Dark Pink")
    End Sub

    ''' <summary>
    ''' Blue, Purple, Green and Red store one name for both values, where Silver, Pink, Violet and
    ''' Orange store a second, darker name.
    ''' </summary>
    Private Sub Blue_Click(sender As Object, e As EventArgs) Handles Blue.Click
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("PH Gradient", "Blue")
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("PH Gradient2", "Blue")
    End Sub

    Private Sub Purple_Click(sender As Object, e As EventArgs) Handles Purple.Click
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("PH Gradient", "Purple")
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("PH Gradient2", "Purple")
    End Sub

    ''' <summary>
    ''' Violet stores the same names as the Violet swatch of Webby_Options, but under the PH values,
    ''' so the Webby colours stay as they were.
    ''' </summary>
    Private Sub Violet_Click(sender As Object, e As EventArgs) Handles Violet.Click
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("PH Gradient", "Violet")
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("PH Gradient2", "Dark Violet")
    End Sub

    Private Sub Green_Click(sender As Object, e As EventArgs) Handles Green.Click
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("PH Gradient", "Green")
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("PH Gradient2", "Green")
    End Sub

    Private Sub Red_Click(sender As Object, e As EventArgs) Handles Red.Click
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("PH Gradient", "Red")
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("PH Gradient2", "Red")
    End Sub

    Private Sub Orange_Click(sender As Object, e As EventArgs) Handles Orange.Click
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("PH Gradient", "Orange")
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("PH Gradient2", "Dark Orange")
    End Sub

    ''' <summary>
    ''' The first value is "Red", the same as Red_Click stores, so the two swatches differ only in
    ''' PH Gradient2: "Indian Red" here against "Red".
    ''' </summary>
    Private Sub DarkRed_Click(sender As Object, e As EventArgs) Handles DarkRed.Click
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("PH Gradient", "Red")
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("PH Gradient2", "Indian Red")
    End Sub

    ''' <summary>
    ''' LightPurple stores the violet-red names, not "Purple", so it and Purple_Click give different
    ''' pairs.
    ''' </summary>
    Private Sub LightPurple_Click(sender As Object, e As EventArgs) Handles LightPurple.Click
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("PH Gradient", "Pale Violet Red")
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("PH Gradient2", "Medium Violet Red")
    End Sub

    ''' <summary>
    ''' ColourOptionsTests expects this pair to paint LightGreen at one corner and ForestGreen at
    ''' the other after Apply.
    ''' </summary>
    Private Sub LightGreen_Click(sender As Object, e As EventArgs) Handles LightGreen.Click
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("PH Gradient", "Light Green")
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("PH Gradient2", "Cadet Green")
    End Sub

    ''' <summary>
    ''' LightAqua stores "Light Blue" and "Cadet Blue", which no other swatch on this page uses.
    ''' </summary>
    Private Sub LightAqua_Click(sender As Object, e As EventArgs) Handles LightAqua.Click
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("PH Gradient", "Light Blue")
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("PH Gradient2", "Cadet Blue")
    End Sub

    ''' <summary>
    ''' OK leaves any open Evteren_Homepage as it was; its colours change on Apply or the next time
    ''' it loads.
    ''' </summary>
    Private Sub OK_Click(sender As Object, e As EventArgs) Handles OK.Click
        ' The colours are already saved when clicked.
        Me.Close()
    End Sub

    Private Sub Apply_Click(sender As Object, e As EventArgs) Handles Apply.Click
        ' Closing disposes the default instance, so Show builds a new window whose Load paints the
        ' saved pair.
        Evteren_Homepage.Close()
        ' Only the last swatch clicked before Apply shows, since each click overwrites both values
        ' and the new window reads them once when it loads.
        Evteren_Homepage.Show()
    End Sub
End Class
