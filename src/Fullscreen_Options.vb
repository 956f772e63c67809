Public Class Fullscreen_Options

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("BackColor", "", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Background", OpenFileDialog1.FileName, Microsoft.Win32.RegistryValueKind.String)
            ' Loads from the path just saved; Image.FromFile keeps that file open while the image
            ' is in use, so the image it replaces is released.
            Dim old As Image = BackScreen.BackgroundImage
            BackScreen.BackgroundImage = Image.FromFile(My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Background", ""))
            If old IsNot Nothing Then old.Dispose()
        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        BackScreen.Label1.Text = TextBox1.Text
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("FullText", TextBox1.Text, Microsoft.Win32.RegistryValueKind.String)
    End Sub

    Private Sub Fullscreen_Options_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Needs HKCU\Software\Evteren to exist; "start" matches the designer default when FullText
        ' was never saved.
        TextBox1.Text = My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("FullText", "start")


    End Sub

    ''' <summary>
    ''' Closes only; text not applied with Apply is neither shown nor saved.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()

    End Sub

End Class
