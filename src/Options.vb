''' <summary>
''' Zuro's options: the home page that FormZuro reads from HKCU\Software\Zuro, value "Home", on
''' every Home click. FormZuro creates the Zuro key when it loads, before this window can open.
''' </summary>
Public Class Options

    Private Sub Options_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The default is the same address FormZuro falls back to.
        TextBox1.Text = My.Computer.Registry.CurrentUser.OpenSubKey("Software").OpenSubKey("Zuro", True).GetValue("Home", "http://www.homepage.example")
    End Sub

    Private Sub OK_Click(sender As Object, e As EventArgs) Handles OK.Click
        ' The typed address is saved as it is, and the next Home click navigates to it.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software").OpenSubKey("Zuro", True).SetValue("Home", TextBox1.Text)
        Me.Close()
    End Sub
End Class
