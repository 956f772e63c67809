' Shows a draggable panel of link labels whose handlers open web pages, painted with a two-colour
' diagonal gradient chosen from registry settings. On Load the form reads its saved X and Y
' position from the registry. PaintGradient then maps the stored colour names to two Color values,
' renders them into a bitmap and sets that bitmap as the stretched background. The three mouse
' handlers share drag, mousex and mousey: MouseDown records the cursor offset, MouseMove keeps
' that offset while drag is set, and MouseUp ends the drag.
Imports System.Drawing.Drawing2D

''' <summary>
''' Borderless panel of website links. It is moved by dragging its surface and takes its position
''' and gradient colours from HKCU\Software\Evteren.
''' </summary>
Public Class WebbyForm
    ''' <summary>
    ''' MouseDown sets this flag and MouseUp clears it; MouseMove moves the form only while it is
    ''' True. Only mouse events on the form's own surface reach these handlers, so pressing on a
    ''' child control does not start a drag.
    ''' </summary>
    Dim drag As Boolean
    ''' <summary>
    ''' The cursor's offset from the form's top-left corner in screen pixels, captured at MouseDown
    ''' so the form does not jump to put its corner under the cursor.
    ''' </summary>
    Dim mousex As Integer
    Dim mousey As Integer
    ''' <summary>
    ''' PaintGradient sets these from registry values; Grad1 is the colour at the top-left corner
    ''' and Grad2 the colour at the bottom-right.
    ''' </summary>
    Public Grad1 As Color
    Public Grad2 As Color
    Public GradAngle As Integer
    Public UseGradient As Boolean
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Process.Start with a URL opens it in the default browser through the shell; each
        ' LinkClicked method below follows the same pattern with its own address.
        Process.Start("http://www.techblog.example")
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Process.Start("http://www.thewindowsclub.com")
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Process.Start("http://www.intowindows.com")
    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        Process.Start("http://www.askvg.com")
    End Sub

    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Process.Start("http://www.windowsvalley.com")
    End Sub

    Private Sub LinkLabel6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        Process.Start("http://www.deviantart.com")
    End Sub

    Private Sub LinkLabel7_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Process.Start("http://www.windowsvj.com")
    End Sub

    Private Sub LinkLabel8_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        Process.Start("http://www.winmatrix.com")
    End Sub

    Private Sub LinkLabel9_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        Process.Start("http://www.tweaks.com")
    End Sub

    Private Sub LinkLabel10_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel10.LinkClicked
        Process.Start("http://www.ghacks.net")
    End Sub

    Private Sub WebbyForm_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        ' Any mouse button starts a drag, since e.Button is not checked. Both offsets use screen
        ' coordinates so they match Left and Top: with Left at 100 and the cursor at X 130, mousex
        ' becomes 30.
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub WebbyForm_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove

        If drag Then
            ' Subtracting the stored offset keeps the grab point under the cursor: continuing the
            ' example, a cursor at X 200 sets Left to 170.
            Top = Windows.Forms.Cursor.Position.Y - mousey
            Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub WebbyForm_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        ' Without clearing the flag, the form would keep following every later mouse move over it.
        drag = False
    End Sub

    Private Sub OptionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsToolStripMenuItem.Click
        ' Show opens the options form modelessly, so this panel stays usable while the options are
        ' open.
        Webby_Options.Show()
    End Sub

    Private Sub WebbyForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The Software\Evteren key must already exist. OpenSubKey returns Nothing for a missing
        ' key, and the chained call then throws. A missing value falls back to "0", and the stored
        ' text is converted to the X and Y coordinates.
        Me.Location = New Point(My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Webby Location", "0"), My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Webby Location2", "0"))
        ' PaintGradient runs after Location is set and uses the form's size at this point, so the
        ' gradient bitmap matches the size at load.
        UseGradient = True
        PaintGradient()
    End Sub
    Private Sub PaintGradient()
        ' Each branch reopens the key and reads Gradient again, and the first matching name wins;
        ' a missing value counts as Blue. A name outside this list leaves Grad1 unchanged, which
        ' on the first call is the default Color value.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Gradient", "Blue") = "Red" Then
            Grad1 = System.Drawing.Color.Red
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Gradient", "Blue") = "Blue" Then
            Grad1 = System.Drawing.Color.Blue
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Gradient", "Blue") = "Green" Then
            Grad1 = System.Drawing.Color.Green
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Gradient", "Blue") = "Orange" Then
            Grad1 = System.Drawing.Color.Orange
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Gradient", "Blue") = "Purple" Then
            Grad1 = System.Drawing.Color.Purple
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Gradient", "Blue") = "Violet" Then
            Grad1 = System.Drawing.Color.Violet
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Gradient", "Blue") = "Silver" Then
            Grad1 = System.Drawing.Color.Silver
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Gradient", "Blue") = "Pink" Then
            Grad1 = System.Drawing.Color.Pink
        End If
        ' Gradient2 is read the same way, with Dark Blue as its default. Not every label maps to
        ' the same-named colour: Dark Purple gives MediumPurple, Dark Silver gives SlateGray and
        ' Dark Pink gives HotPink.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Gradient2", "Dark Blue") = "Dark Red" Then
            Grad2 = System.Drawing.Color.DarkRed
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Gradient2", "Dark Blue") = "Dark Blue" Then
            Grad2 = System.Drawing.Color.DarkBlue
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Gradient2", "Dark Blue") = "Dark Green" Then
            Grad2 = System.Drawing.Color.DarkGreen
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Gradient2", "Dark Blue") = "Dark Orange" Then
            Grad2 = System.Drawing.Color.DarkOrange
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Gradient2", "Dark Blue") = "Dark Purple" Then
            Grad2 = System.Drawing.Color.MediumPurple
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Gradient2", "Dark Blue") = "Dark Violet" Then
            Grad2 = System.Drawing.Color.DarkViolet
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Gradient2", "Dark Blue") = "Dark Silver" Then
            Grad2 = System.Drawing.Color.SlateGray
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Gradient2", "Dark Blue") = "Dark Pink" Then
            Grad2 = System.Drawing.Color.HotPink
        End If
        ' The brush runs from the top-left corner to the bottom-right, so the blend follows the
        ' diagonal. A form with zero width and height would give two equal points, which the brush
        ' rejects.
        Dim linearBrush As New LinearGradientBrush(New Point(0, 0), New Point(Me.Width, Me.Height), Grad1, Grad2)

        ' The gradient is drawn once into a bitmap of the form's current size; a zero width or
        ' height makes the Bitmap constructor throw.
        Dim bmp As New Bitmap(Me.Width, Me.Height)
        Dim g As Graphics = Graphics.FromImage(bmp)
        g.FillRectangle(linearBrush, New Rectangle(0, 0, Me.Width, Me.Height))
        ' The Graphics is disposed before the bitmap becomes the background, so drawing is
        ' finished first; the brush is no longer needed once the fill is done.
        g.Dispose()
        linearBrush.Dispose()

        Me.BackgroundImage = bmp
        ' Stretch scales the fixed bitmap to fill the form if its size differs from the size it
        ' had when painted.
        Me.BackgroundImageLayout = ImageLayout.Stretch

    End Sub


End Class
