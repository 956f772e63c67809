''' <summary>
''' Each click saves at once to HKCU\Software\Evteren\IEIcon. Software\Evteren must already exist,
''' because OpenSubKey returns Nothing for a missing key.
''' </summary>
Public Class IE_Options
    Private Sub White_Click(sender As Object, e As EventArgs) Handles White.Click
        ' Stores the text IEMetro, not White, as the IEIcon string, overwriting whatever choice
        ' was saved before.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("IEIcon", "IEMetro", Microsoft.Win32.RegistryValueKind.String)
    End Sub

    Private Sub IE8_Click(sender As Object, e As EventArgs) Handles IE8.Click
        ' Each icon handler differs only in the value written, so a new icon option needs just
        ' another value here.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("IEIcon", "IE8", Microsoft.Win32.RegistryValueKind.String)
    End Sub

    Private Sub IE9_Click(sender As Object, e As EventArgs) Handles IE9.Click
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("IEIcon", "IE9", Microsoft.Win32.RegistryValueKind.String)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Closing discards nothing, because every choice was already saved when it was clicked.
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Closing the default form instance disposes it, so the next reference creates a fresh
        ' Internet_Explorer2 form.
        Internet_Explorer2.Close()
        Internet_Explorer2.Show()
    End Sub

    Private Sub TabPage2_Click(sender As Object, e As EventArgs) Handles TabPage2.Click

    End Sub
End Class
