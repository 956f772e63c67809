''' <summary>
''' Theme picker. Each swatch saves a Gradient/Gradient2 pair of colour names under
''' HKCU\Software\Evteren. Open widgets do not change until Apply reopens them.
''' </summary>
Public Class Themes

    ''' <summary>
    ''' Blue writes the same name to both values, so the pair carries one colour. Green and Red
    ''' below follow the same pattern. Each click saves at once, with no confirm step. The choice
    ''' stays in the registry even if the picker is closed without Apply.
    ''' </summary>
    Private Sub Blue_Click(sender As Object, e As EventArgs) Handles Blue.Click
        ' HKCU\Software\Evteren must already exist. OpenSubKey returns Nothing for a missing key,
        ' and the chained call then throws. Gradient is written before Gradient2, so a failure
        ' between the two writes leaves a mismatched pair.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Gradient", "Blue")
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Gradient2", "Blue")
    End Sub

    ''' <summary>
    ''' The Violet swatch saves "Purple" to both values, while the Purple swatch below saves
    ''' "Violet" and "Dark Violet". The stored strings follow the code, not the button names.
    ''' </summary>
    Private Sub Violet_Click(sender As Object, e As EventArgs) Handles Violet.Click
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Gradient", "Purple")
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Gradient2", "Purple")
    End Sub

    Private Sub Purple_Click(sender As Object, e As EventArgs) Handles Purple.Click
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Gradient", "Violet")
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Gradient2", "Dark Violet")
    End Sub

    Private Sub Green_Click(sender As Object, e As EventArgs) Handles Green.Click
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Gradient", "Green")
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Gradient2", "Green")
    End Sub

    Private Sub Red_Click(sender As Object, e As EventArgs) Handles Red.Click
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Gradient", "Red")
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Gradient2", "Red")
    End Sub

    ''' <summary>
    ''' Orange, Silver and Pink pair a base name with a "Dark" variant in Gradient2. The strings are
    ''' written as free text with spaces and are not checked here, so any reader of these values
    ''' must match this exact spelling.
    ''' </summary>
    Private Sub Orange_Click(sender As Object, e As EventArgs) Handles Orange.Click
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Gradient", "Orange")
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Gradient2", "Dark Orange")
    End Sub

    ''' <summary>
    ''' Closes only the picker. Swatch clicks have already been saved, so closing discards nothing.
    ''' Open widgets keep their old look until Apply runs.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Silver_Click(sender As Object, e As EventArgs) Handles Silver.Click
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Gradient", "Silver")
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Gradient2", "Dark Silver")
    End Sub

    Private Sub Pink_Click(sender As Object, e As EventArgs) Handles Pink.Click
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Gradient", "Pink")
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Gradient2", "Dark Pink")
    End Sub

    ''' <summary>
    ''' Apply reads a flag for each widget from the same Evteren key and refreshes that widget only
    ''' when the flag equals "Added". GetValue's second argument makes a missing value read as
    ''' "Removed", so widgets never added are skipped rather than failing. Example: after Orange,
    ''' with Clock set to "Added" and IE absent, only Clock is closed and reopened. Blocks run in
    ''' order, so an exception in one leaves the later widgets unrefreshed.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' The widget is closed before Show. For a VB default form instance, the next reference
        ' after Close creates a new instance, so Show opens a fresh widget that loads again rather
        ' than reusing the old window.
        If (My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Clock2", "Removed")) = "Added" Then
            Clock_2.Close()
            Clock_2.Show()
        End If

        If (My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("IE", "Removed")) = "Added" Then
            Internet_Explorer2.Close()
            Internet_Explorer2.Show()
        End If

        If (My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("CP", "Removed")) = "Added" Then
            Control_Panel.Close()
            Control_Panel.Show()
        End If

        ' "Clock" and "Clock2" are separate flags, so the two clock widgets are refreshed
        ' independently of each other.
        If (My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Clock", "Removed")) = "Added" Then
            Clock.Close()
            Clock.Show()
        End If

        If (My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("User", "Removed")) = "Added" Then
            User.Close()
            User.Show()
        End If


        ' The flag names do not match the form names one to one: "SysInfo" governs
        ' System_Information2, "SM" Shutdown_Manager, "SML" Start_Menu_Launcher and "CM"
        ' Clipboard_Manager. A flag name here must match the registry value exactly. Any other
        ' name reads as the "Removed" default, and the widget is skipped.
        If (My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("SysInfo", "Removed")) = "Added" Then
            System_Information2.Close()
            System_Information2.Show()
        End If

        If (My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("SM", "Removed")) = "Added" Then
            Shutdown_Manager.Close()
            Shutdown_Manager.Show()
        End If

        If (My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Webby", "Removed")) = "Added" Then
            WebbyForm.Close()
            WebbyForm.Show()
        End If

        If (My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("SML", "Removed")) = "Added" Then
            Start_Menu_Launcher.Close()
            Start_Menu_Launcher.Show()
        End If


        If (My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("CM", "Removed")) = "Added" Then
            Clipboard_Manager.Close()
            Clipboard_Manager.Show()
        End If


        ' "Custom1" and "Notes1" are the flags for Custom_Widget and Notes. Below, "PHome" drives
        ' Evteren_Homepage and "Search" drives Google_Search.
        If (My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Custom1", "Removed")) = "Added" Then
            Custom_Widget.Close()
            Custom_Widget.Show()
        End If


        If (My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Notes1", "Removed")) = "Added" Then
            Notes.Close()
            Notes.Show()
        End If

        If (My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Lock", "Removed")) = "Added" Then
            Lock.Close()
            Lock.Show()
        End If

        If (My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("PHome", "Removed")) = "Added" Then
            Evteren_Homepage.Close()
            Evteren_Homepage.Show()
        End If

        If (My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Search", "Removed")) = "Added" Then
            Google_Search.Close()
            Google_Search.Show()
        End If


        If (My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Storage", "Removed")) = "Added" Then
            Storage.Close()
            Storage.Show()
        End If
    End Sub

    ''' <summary>
    ''' DarkRed shares Gradient "Red" with the Red swatch and differs only in Gradient2, "Indian
    ''' Red". Applying either one after the other changes only the second colour.
    ''' </summary>
    Private Sub DarkRed_Click(sender As Object, e As EventArgs) Handles DarkRed.Click
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Gradient", "Red")
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Gradient2", "Indian Red")
    End Sub


    ''' <summary>
    ''' Both names here are distinct variants rather than a base name and its "Dark" form: Pale
    ''' Violet Red goes to Medium Violet Red. LightGreen and LightAqua below likewise pair a light
    ''' name with a Cadet name.
    ''' </summary>
    Private Sub LightPurple_Click(sender As Object, e As EventArgs) Handles LightPurple.Click
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Gradient", "Pale Violet Red")
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Gradient2", "Medium Violet Red")
    End Sub

    Private Sub LightGreen_Click(sender As Object, e As EventArgs) Handles LightGreen.Click
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Gradient", "Light Green")
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Gradient2", "Cadet Green")
    End Sub

    Private Sub LightAqua_Click(sender As Object, e As EventArgs) Handles LightAqua.Click
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Gradient", "Light Blue")
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Gradient2", "Cadet Blue")
    End Sub

    ''' <summary>
    ''' Load reads nothing from the registry, so opening the picker neither shows nor checks the
    ''' currently stored pair.
    ''' </summary>
    Private Sub Themes_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
