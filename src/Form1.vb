''' <summary>
''' Main window. Each tile has an add picture in the "Add Tiles" group and a remove picture at the
''' same spot in the "Remove Tiles" group, so exactly one of the pair is visible at a time. Each
''' choice is stored as "Added" or "Removed" under HKCU\Software\Evteren, and Form1_Load reads it
''' back at start.
''' </summary>
Public Class Form1
    
    Public UserPic As String
    Public TilePath As String
    Public UserName As String
    Private Sub IE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IE.Click
        Internet_Explorer2.Visible = True
        IE.Visible = False
        IE2.Visible = True
        ' The value name "IE" must be spelled the same here, in IE2_Click and in Form1_Load, or
        ' the tile is saved but never restored. The OpenSubKey chain can assume the Evteren key
        ' exists because Form1_Load creates it before the form can take a click.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("IE", "Added", Microsoft.Win32.RegistryValueKind.String)
    End Sub

    ''' <summary>
    ''' Adds the User tile the same way as IE_Click: a control on this form is made visible rather
    ''' than a separate form being shown, and "Added" is stored under "User".
    ''' </summary>
    Private Sub Userpcit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Userpcit.Click
        User.Visible = True
        Userpcit.Visible = False
        User2.Visible = True
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("User", "Added", Microsoft.Win32.RegistryValueKind.String)
        ' User_Options is read through its default instance. When CheckBox1 is unchecked,
        ' PictureBox1 keeps whatever ImageLocation it already had.
        If User_Options.CheckBox1.Checked = True Then
            ' The user picture path is set only when User_Options.CheckBox1 is checked, and only
            ' in this handler. For example, for a user named "ann" the path is ann.bmp in the
            ' user's Temp folder.
            User.PictureBox1.ImageLocation = IO.Path.Combine(IO.Path.GetTempPath(), Environment.UserName & ".bmp")
        End If
    End Sub

    ''' <summary>
    ''' Adds the Control_Panel tile, which is a control on this form, and stores "Added" under "CP".
    ''' </summary>
    Private Sub CP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CP.Click
        Control_Panel.Visible = True
        CP.Visible = False
        CP2.Visible = True
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("CP", "Added", Microsoft.Win32.RegistryValueKind.String)
    End Sub

    ''' <summary>
    ''' Adds the Clock tile, which is a control on this form, and stores "Added" under "Clock".
    ''' </summary>
    Private Sub Clockpic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Clockpic.Click
        Clock.Visible = True
        Clockpic.Visible = False
        Clock2.Visible = True
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Clock", "Added", Microsoft.Win32.RegistryValueKind.String)
    End Sub

    ''' <summary>
    ''' Undoes IE_Click. It hides the tile, restores the add picture and saves "Removed"
    ''' under the same "IE" value name.
    ''' </summary>
    Private Sub IE2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IE2.Click
        Internet_Explorer2.Visible = False
        IE.Visible = True
        IE2.Visible = False
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("IE", "Removed", Microsoft.Win32.RegistryValueKind.String)
    End Sub

    ''' <summary>
    ''' Removes the User tile. It leaves User.PictureBox1.ImageLocation as it is, so the path set by
    ''' an earlier Userpcit_Click is still there when the tile is shown again.
    ''' </summary>
    Private Sub User2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles User2.Click
        User.Visible = False
        Userpcit.Visible = True
        User2.Visible = False
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("User", "Removed", Microsoft.Win32.RegistryValueKind.String)
    End Sub

    ''' <summary>
    ''' Undoes CP_Click and stores "Removed" under "CP", so Form1_Load leaves the tile hidden on the
    ''' next start.
    ''' </summary>
    Private Sub CP2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CP2.Click
        Control_Panel.Visible = False
        CP.Visible = True
        CP2.Visible = False
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("CP", "Removed", Microsoft.Win32.RegistryValueKind.String)
    End Sub

    ''' <summary>
    ''' Undoes Clockpic_Click and stores "Removed" under "Clock".
    ''' </summary>
    Private Sub Clock2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Clock2.Click
        Clock.Visible = False
        Clockpic.Visible = True
        Clock2.Visible = False
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Clock", "Removed", Microsoft.Win32.RegistryValueKind.String)
    End Sub

    ''' <summary>
    ''' Shows a fixed about and credits text in an information box. Each vbCr starts a new line in
    ''' the box, and the leading spaces push the title and closing line toward the middle.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MsgBox("                                   Evteren Beta 4" & vbCr & vbCr & "Evteren is created by 13 years old Sam Example" & vbCr & "Evteren is a great application to get Live Windows 8 UI Widgets in Windows 7" & vbCr & vbCr & "Credits:" & vbCr & "- TesterOne for Testing and some code" & vbCr & "- Helper Person (www.helper.example) for some help" & vbCr & "- Iconspedia for icons" & vbCr & "- Much thanks to FriendName" & vbCr & vbCr & " Please let me know If I forgot something via email at:" & vbCr & "author@mail.example" & vbCr & vbCr & "                            Copyright Example Blog", MsgBoxStyle.Information, "About, Credits and some other information")
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Only a close started by the user asks for confirmation. For any other CloseReason, such
        ' as Windows shutting down, the handler does nothing and the close goes ahead.
        If e.CloseReason = System.Windows.Forms.CloseReason.UserClosing Then
            ' YesNo plus Question combines the two style flags into one argument. On Yes, End
            ' stops the whole process at once, which also takes down every open tile form; the
            ' registry values are left as they are, so the same tiles come back at the next start.
            If MsgBox("Your tiles will be removed once you Exit. They will visible on next startup" & vbCr & "Do you want to continue?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                End
            Else
                ' Setting Cancel keeps the main window and every open tile in place.
                e.Cancel = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each If below restores one tile. GetValue is given "Removed" as its default, so on a first
    ''' run, or for a tile never clicked, the test is False and that tile's controls keep their
    ''' starting state. For example, if "Clock" holds "Added", Clock and Clock2 become visible and
    ''' Clockpic is hidden. This is the same result as clicking Clockpic.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Creates the Evteren key if it is missing, or opens it if it exists. Every later
        ' OpenSubKey("Evteren", True) chain depends on this step: without the key, OpenSubKey
        ' returns Nothing and the SetValue or GetValue call after it throws.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).CreateSubKey("Evteren")

        ' GetValue returns an Object, and comparing it with "Added" uses Visual Basic's late-bound
        ' comparison. The Notes tile is a separate form. Its value name is "Notes1", and it must
        ' match the one used in notespic_Click and notespic1_Click.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Notes1", "Removed") = "Added" Then
            Notes.Show()
            notespic.Visible = False
            notespic1.Visible = True
            ' Writes back the same "Added" it just read, so loading leaves the stored state
            ' unchanged.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Notes1", "Added", Microsoft.Win32.RegistryValueKind.String)
        End If

        ' The Lock tile is a separate form stored under "Lock". Restoring it follows the same
        ' steps as lockpic_Click.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Lock", "Removed") = "Added" Then
            Lock.Show()
            lockpic.Visible = False
            lockpic1.Visible = True
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Lock", "Added", Microsoft.Win32.RegistryValueKind.String)
        End If

        ' The IE tile is restored by setting Visible, not by calling Show, the same as for User,
        ' CP and Clock below.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("IE", "Removed") = "Added" Then
            Internet_Explorer2.Visible = True
            IE.Visible = False
            IE2.Visible = True
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("IE", "Added", Microsoft.Win32.RegistryValueKind.String)
        End If

        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("User", "Removed") = "Added" Then
            User.Visible = True
            Userpcit.Visible = False
            User2.Visible = True
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("User", "Added", Microsoft.Win32.RegistryValueKind.String)
        End If

        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("CP", "Removed") = "Added" Then
            Control_Panel.Visible = True
            CP.Visible = False
            CP2.Visible = True
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("CP", "Added", Microsoft.Win32.RegistryValueKind.String)
        End If

        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Clock", "Removed") = "Added" Then
            Clock.Visible = True
            Clockpic.Visible = False
            Clock2.Visible = True
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Clock", "Added", Microsoft.Win32.RegistryValueKind.String)
        End If

        ' From here on each tile is a separate form shown with Show. The value names are "SM",
        ' "Webby", "SysInfo", "CM", "SML" and "Custom1", and they must match the click handlers
        ' further down.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("SM", "Removed") = "Added" Then
            Shutdown_Manager.Show()
            SM2.Visible = True
            SM.Visible = False
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("SM", "Added", Microsoft.Win32.RegistryValueKind.String)
        End If

        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Webby", "Removed") = "Added" Then
            WebbyForm.Show()
            Webby2.Visible = True
            Webbypic.Visible = False
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Webby", "Added", Microsoft.Win32.RegistryValueKind.String)
        End If

        ' "SysInfo" belongs to Syspic, syspic2 and the System_Information2 form.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("SysInfo", "Removed") = "Added" Then
            System_Information2.Show()
            syspic2.Visible = True
            Syspic.Visible = False
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("SysInfo", "Added", Microsoft.Win32.RegistryValueKind.String)
        End If

        ' "CM" belongs to clippic, clippic2 and the Clipboard_Manager form.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("CM", "Removed") = "Added" Then
            Clipboard_Manager.Show()
            clippic.Visible = False
            clippic2.Visible = True
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("CM", "Added", Microsoft.Win32.RegistryValueKind.String)
        End If

        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("SML", "Removed") = "Added" Then
            Start_Menu_Launcher.Show()
            SMLpic.Visible = False
            Smlpic2.Visible = True
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("SML", "Added", Microsoft.Win32.RegistryValueKind.String)
        End If

        ' "Custom1" belongs to slidepic, slidepic2 and the Custom_Widget form.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Custom1", "Removed") = "Added" Then
            Custom_Widget.Show()
            slidepic.Visible = False
            slidepic2.Visible = True
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Custom1", "Added", Microsoft.Win32.RegistryValueKind.String)
        End If

    End Sub

    ''' <summary>
    ''' Opens the Shutdown_Manager default instance as a modeless window, so the main window stays
    ''' usable.
    ''' </summary>
    Private Sub SM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SM.Click
        Shutdown_Manager.Show()
        SM2.Visible = True
        SM.Visible = False
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("SM", "Added", Microsoft.Win32.RegistryValueKind.String)
    End Sub

    Private Sub SM2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SM2.Click
        ' Closing a modeless form disposes it. The next use of the Shutdown_Manager default
        ' instance then creates a new form, so adding the tile again opens a fresh window rather
        ' than the one closed here.
        Shutdown_Manager.Close()
        SM2.Visible = False
        SM.Visible = True
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("SM", "Removed", Microsoft.Win32.RegistryValueKind.String)
    End Sub

    ''' <summary>
    ''' Process.Start hands the address to the shell, which opens it with the default browser.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start("www.exampleblog.example")
    End Sub

    ''' <summary>
    ''' Adds the Webby tile by showing WebbyForm and stores "Added" under "Webby".
    ''' </summary>
    Private Sub Webbypic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Webbypic.Click
        WebbyForm.Show()
        Webby2.Visible = True
        Webbypic.Visible = False
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Webby", "Added", Microsoft.Win32.RegistryValueKind.String)
    End Sub

    Private Sub Webby2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Webby2.Click
        ' Closing disposes WebbyForm, so the next Webbypic click creates a new one.
        WebbyForm.Close()
        Webby2.Visible = False
        Webbypic.Visible = True
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Webby", "Removed", Microsoft.Win32.RegistryValueKind.String)
    End Sub

    ''' <summary>
    ''' Hides only this window and shows the tray icon. Tile forms opened with Show are not touched.
    ''' Hiding does not raise FormClosing, so there is no prompt.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Visible = False
        NotifyIcon1.Visible = True
    End Sub

    ''' <summary>
    ''' Restores the window and hides the icon again. Between them, this handler and Button2_Click
    ''' keep exactly one of the two visible.
    ''' </summary>
    Private Sub NotifyIcon1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseDoubleClick
        Me.Visible = True
        NotifyIcon1.Visible = False
    End Sub

    ''' <summary>
    ''' Adds the System_Information2 tile and stores "Added" under "SysInfo".
    ''' </summary>
    Private Sub Syspic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Syspic.Click
        System_Information2.Show()
        syspic2.Visible = True
        Syspic.Visible = False
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("SysInfo", "Added", Microsoft.Win32.RegistryValueKind.String)
    End Sub

    Private Sub syspic2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles syspic2.Click
        ' Closing disposes System_Information2, so the next Syspic click opens a new one.
        System_Information2.Close()
        syspic2.Visible = False
        Syspic.Visible = True
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("SysInfo", "Removed", Microsoft.Win32.RegistryValueKind.String)
    End Sub

    ''' <summary>
    ''' Opens the Themes window. Nothing is written to the registry, so Form1_Load does not reopen
    ''' it.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Themes.Show()
    End Sub

    ''' <summary>
    ''' Adds the Clipboard_Manager tile and stores "Added" under "CM".
    ''' </summary>
    Private Sub clippic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clippic.Click
        Clipboard_Manager.Show()
        clippic.Visible = False
        clippic2.Visible = True
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("CM", "Added", Microsoft.Win32.RegistryValueKind.String)
    End Sub

    Private Sub clippic2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clippic2.Click
        ' Closing disposes Clipboard_Manager. Its add and remove pictures are swapped back, and
        ' "Removed" is stored under "CM".
        Clipboard_Manager.Close()
        clippic.Visible = True
        clippic2.Visible = False
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("CM", "Removed", Microsoft.Win32.RegistryValueKind.String)
    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    ''' <summary>
    ''' Adds the Start_Menu_Launcher tile and stores "Added" under "SML".
    ''' </summary>
    Private Sub SMLpic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SMLpic.Click
        Start_Menu_Launcher.Show()
        SMLpic.Visible = False
        Smlpic2.Visible = True
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("SML", "Added", Microsoft.Win32.RegistryValueKind.String)
    End Sub

    ''' <summary>
    ''' Adds the Custom_Widget tile and stores "Added" under "Custom1", the name Form1_Load reads.
    ''' </summary>
    Private Sub slidepic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles slidepic.Click
        Custom_Widget.Show()
        slidepic.Visible = False
        slidepic2.Visible = True
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Custom1", "Added", Microsoft.Win32.RegistryValueKind.String)
    End Sub

    Private Sub Smlpic2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Smlpic2.Click
        ' Closing disposes Start_Menu_Launcher, so the next SMLpic click creates a new one.
        Start_Menu_Launcher.Close()
        SMLpic.Visible = True
        Smlpic2.Visible = False
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("SML", "Removed", Microsoft.Win32.RegistryValueKind.String)
    End Sub

    Private Sub slidepic2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles slidepic2.Click
        ' Closing disposes Custom_Widget. "Removed" under "Custom1" keeps it closed on the next
        ' start.
        Custom_Widget.Close()
        slidepic.Visible = True
        slidepic2.Visible = False
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Custom1", "Removed", Microsoft.Win32.RegistryValueKind.String)
    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub

    ''' <summary>
    ''' Opens the address in the default browser through the shell, the same way as LinkLabel1.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Process.Start("http://www.exampleblog.example/2011/07/evteren-windows-8-ui-widgets-in-windows.html")
    End Sub

    ''' <summary>
    ''' Adds the Lock tile and stores "Added" under "Lock".
    ''' </summary>
    Private Sub lockpic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lockpic.Click
        Lock.Show()
        lockpic.Visible = False
        lockpic1.Visible = True
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Lock", "Added", Microsoft.Win32.RegistryValueKind.String)
    End Sub

    ''' <summary>
    ''' Adds the Notes tile. The value name is "Notes1", not "Notes", to match Form1_Load.
    ''' </summary>
    Private Sub notespic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles notespic.Click
        Notes.Show()
        notespic.Visible = False
        notespic1.Visible = True
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Notes1", "Added", Microsoft.Win32.RegistryValueKind.String)
    End Sub

    Private Sub lockpic1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lockpic1.Click
        ' Closing disposes the Lock form, so the next lockpic click shows a new instance.
        Lock.Close()
        lockpic.Visible = True
        lockpic1.Visible = False
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Lock", "Removed", Microsoft.Win32.RegistryValueKind.String)
    End Sub

    Private Sub notespic1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles notespic1.Click
        ' Closing disposes the Notes form. "Removed" under "Notes1" keeps it closed on the next
        ' start.
        Notes.Close()
        notespic.Visible = True
        notespic1.Visible = False
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).SetValue("Notes1", "Removed", Microsoft.Win32.RegistryValueKind.String)
    End Sub
End Class
