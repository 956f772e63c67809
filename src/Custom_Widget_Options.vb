''' <summary>
''' Saves under HKEY_CURRENT_USER\Software\Evteren. The shortcut values go in subkey CW1, and the
''' gradient values go directly on the Evteren key.
''' </summary>
Public Class Custom_Widget_Options

    ''' <summary>
    ''' Only an OK result copies the chosen path into TextBox2, so cancelling keeps the old text.
    ''' Button2 later stores this text as ProgLink.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        If (OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            TextBox2.Text = OpenFileDialog1.FileName
        End If

    End Sub

    ''' <summary>
    ''' Saves the three text boxes into CW1, then refreshes the open Custom_Widget's label and
    ''' picture by reading the values back from the registry.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        ' CreateSubKey opens CW1 if it exists or creates it, so the writes below have a key to
        ' open. Software\Evteren must already exist, because OpenSubKey returns Nothing for a
        ' missing key and the chained call then throws.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).CreateSubKey("CW1")

        ' Each SetValue reopens the whole key chain and writes a string value. An empty box stores
        ' an empty string, which GetValue later returns instead of the default.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).OpenSubKey("CW1", True).SetValue("ProgName", TextBox1.Text, Microsoft.Win32.RegistryValueKind.String)
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).OpenSubKey("CW1", True).SetValue("ProgLink", TextBox2.Text, Microsoft.Win32.RegistryValueKind.String)
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).OpenSubKey("CW1", True).SetValue("ProgImage", TextBox3.Text, Microsoft.Win32.RegistryValueKind.String)

        ' The second create-or-open of CW1 changes nothing once the step above has made the key.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).CreateSubKey("CW1")
        ' GetValue falls back to "Notepad" only when ProgName is absent. The write just above
        ' stores ProgName, so here the label receives TextBox1's text.
        Custom_Widget.Label1.Text = My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).OpenSubKey("CW1", True).GetValue("ProgName", "Notepad")
        ' ProgLink is not read back here. Only the name and the image reach the widget at once.
        Custom_Widget.PictureBox1.ImageLocation = My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).OpenSubKey("CW1", True).GetValue("ProgImage", "Resources\notepad.png")
    End Sub

    ''' <summary>
    ''' A new dialog is made on each click. Its filter has four entries with one extension each, so
    ''' PNG is the first choice shown. Clearing FileName leaves the dialog's name box empty.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        Dim file As New OpenFileDialog()
        file.Filter = "PNG Images|*.png|JPG Images|*.jpg|BMP Images|*.bmp|Icons|*.ico"
        file.FileName = ""
        If (file.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            TextBox3.Text = file.FileName
        End If

    End Sub

    ''' <summary>
    ''' Fills the boxes from CW1, with a Notepad default for each missing value. For example, if CW1
    ''' is empty, the boxes read "Notepad", "C:\Windows\notepad.exe" and "Resources\notepad.png".
    ''' Unlike Button2, Load opens CW1 without creating it, so the chained GetValue calls need the
    ''' key to be present.
    ''' </summary>
    Private Sub Custom_Widget_Options_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        TextBox1.Text = My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).OpenSubKey("CW1", True).GetValue("ProgName", "Notepad")
        TextBox2.Text = My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).OpenSubKey("CW1", True).GetValue("ProgLink", "C:\Windows\notepad.exe")
        TextBox3.Text = My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).OpenSubKey("CW1", True).GetValue("ProgImage", "Resources\notepad.png")

    End Sub

    ''' <summary>
    ''' Each colour button writes a pair of colour-name strings: CWGradient and CWGradient2 on the
    ''' Evteren key. The write happens at click time, with no OK needed. This form never reads the
    ''' pair back.
    ''' </summary>
    Private Sub Silver_Click(sender As Object, e As EventArgs) Handles Silver.Click
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("CWGradient", "Silver")
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("CWGradient2", "Dark Silver")
    End Sub

    Private Sub Pink_Click(sender As Object, e As EventArgs) Handles Pink.Click
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("CWGradient", "Pink")
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("CWGradient2", "Dark Pink")
    End Sub

    Private Sub Blue_Click(sender As Object, e As EventArgs) Handles Blue.Click
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("CWGradient", "Blue")
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("CWGradient2", "Blue")
    End Sub

    ''' <summary>
    ''' The Violet button stores "Purple" in both values. The Purple button below stores the
    ''' "Violet"/"Dark Violet" pair. The stored strings, not the button names, decide what is saved.
    ''' </summary>
    Private Sub Violet_Click(sender As Object, e As EventArgs) Handles Violet.Click
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("CWGradient", "Purple")
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("CWGradient2", "Purple")
    End Sub

    Private Sub Purple_Click(sender As Object, e As EventArgs) Handles Purple.Click
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("CWGradient", "Violet")
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("CWGradient2", "Dark Violet")
    End Sub

    Private Sub Green_Click(sender As Object, e As EventArgs) Handles Green.Click
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("CWGradient", "Green")
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("CWGradient2", "Green")
    End Sub

    Private Sub Red_Click(sender As Object, e As EventArgs) Handles Red.Click
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("CWGradient", "Red")
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("CWGradient2", "Red")
    End Sub

    Private Sub Orange_Click(sender As Object, e As EventArgs) Handles Orange.Click
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("CWGradient", "Orange")
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("CWGradient2", "Dark Orange")
    End Sub

    ''' <summary>
    ''' This button shares "Red" as its first value with the Red button. Only CWGradient2, "Indian
    ''' Red" versus "Red", tells the two choices apart.
    ''' </summary>
    Private Sub DarkRed_Click(sender As Object, e As EventArgs) Handles DarkRed.Click
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("CWGradient", "Red")
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("CWGradient2", "Indian Red")
    End Sub

    Private Sub LightPurple_Click(sender As Object, e As EventArgs) Handles LightPurple.Click
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("CWGradient", "Pale Violet Red")
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("CWGradient2", "Medium Violet Red")
    End Sub

    Private Sub LightGreen_Click(sender As Object, e As EventArgs) Handles LightGreen.Click
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("CWGradient", "Light Green")
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("CWGradient2", "Cadet Green")
    End Sub

    Private Sub LightAqua_Click(sender As Object, e As EventArgs) Handles LightAqua.Click
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("CWGradient", "Light Blue")
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("CWGradient2", "Cadet Blue")
    End Sub

    ''' <summary>
    ''' Closing and then showing the default Custom_Widget instance gives a freshly created form.
    ''' Its load-time setup therefore sees whatever this form has saved.
    ''' </summary>
    Private Sub Apply_Click(sender As Object, e As EventArgs) Handles Apply.Click
        Custom_Widget.Close()
        Custom_Widget.Show()
    End Sub

    ''' <summary>
    ''' OK only closes this form and saves nothing. Shortcut edits not stored with Button2 are lost,
    ''' while colour choices were already written when clicked.
    ''' </summary>
    Private Sub OK_Click(sender As Object, e As EventArgs) Handles OK.Click
        Me.Close()
    End Sub
End Class
