''' <summary>
''' Borderless widget window. Its image drags the window, and a double-click on it launches Internet
''' Explorer. Its start position comes from the Evteren registry key.
''' </summary>
Public Class Internet_Explorer2
    ''' <summary>
    ''' Set by PictureBox1's MouseDown and cleared by its MouseUp, so MouseMove moves the window
    ''' only while the button is held down over the picture.
    ''' </summary>
    Dim drag As Boolean
    ''' <summary>
    ''' Cursor offset from the window's top-left corner in screen coordinates, captured at MouseDown
    ''' so the window keeps the same grab point while it follows the cursor.
    ''' </summary>
    Dim mousex As Integer
    Dim mousey As Integer
    ''' <summary>
    ''' Start and end colors of the diagonal background gradient; PaintGradient1 fills them from the
    ''' registry, and the Load handler paints with whatever they hold at that moment.
    ''' </summary>
    Public Grad1, Grad2 As Color
    Public GradAngle As Integer
    Public UseGradient As Boolean
    ''' <summary>
    ''' A double-click on the form's own surface starts Internet Explorer from its fixed install
    ''' path; On Error Resume Next drops any failure to start it, so nothing is shown to the user.
    ''' </summary>
    Private Sub Internet_Explorer2_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles Me.MouseDoubleClick
        On Error Resume Next
        Process.Start("C:\Program Files\Internet Explorer\iexplore.exe")
    End Sub

    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        drag = True
        ' Example: with Left at 100 and the cursor at X 130, mousex becomes 30; if the cursor then
        ' moves to X 250, MouseMove sets Left to 220.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove
        If drag Then
            ' Subtracting the stored offsets from the current cursor position keeps the point
            ' under the cursor fixed relative to the window.
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub PictureBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseUp
        ' Ends the drag; the window stays wherever the last MouseMove put it.
        drag = False
    End Sub

    Private Sub PictureBox1_MouseDoubleClick(sender As Object, e As MouseEventArgs)
        Process.Start("C:\Program Files\Internet Explorer\iexplore.exe")

    End Sub
    Private Sub picTemp_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub picTemp_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub picTemp_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        drag = False
    End Sub
    ''' <summary>
    ''' Reads IEGradient and IEGradient2 from HKCU\Software\Evteren, maps each color name to a
    ''' Color, then paints the form background as a gradient between the two. A name that matches no
    ''' branch leaves that color as it was.
    ''' </summary>
    Private Sub PaintGradient1()
        ' Each branch opens the key and reads the value again. The default "Blue" means a missing
        ' value gives Color.Blue here.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("IEGradient", "Blue") = "Red" Then
            Grad1 = Color.Red

        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("IEGradient", "Blue") = "Blue" Then
            Grad1 = Color.Blue

        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("IEGradient", "Blue") = "Green" Then
            Grad1 = Color.Green

        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("IEGradient", "Blue") = "Orange" Then
            Grad1 = Color.Orange

        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("IEGradient", "Blue") = "Purple" Then
            Grad1 = Color.Purple

        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("IEGradient", "Blue") = "Violet" Then
            Grad1 = Color.Violet

        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("IEGradient", "Blue") = "Silver" Then
            Grad1 = Color.Silver

        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("IEGradient", "Blue") = "Pink" Then
            Grad1 = Color.Pink

        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("IEGradient", "Blue") = "Light Green" Then
            Grad1 = Color.LightGreen

        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("IEGradient", "Blue") = "Light Blue" Then
            Grad1 = Color.LightBlue

        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("IEGradient", "Blue") = "Pale Violet Red" Then
            Grad1 = Color.PaleVioletRed


        End If

        ' The second list differs from the first: "Blue" gives DarkBlue, "Dark Silver" gives
        ' SlateGray, "Dark Pink" gives HotPink and "Cadet Green" gives ForestGreen.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("IEGradient2", "Blue") = "Red" Then
            Grad2 = Color.Red

        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("IEGradient2", "Blue") = "Blue" Then
            Grad2 = Color.DarkBlue

        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("IEGradient2", "Blue") = "Green" Then
            Grad2 = Color.Green

        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("IEGradient2", "Blue") = "Dark Orange" Then
            Grad2 = Color.DarkOrange

        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("IEGradient2", "Blue") = "Purple" Then
            Grad2 = Color.Purple

        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("IEGradient2", "Blue") = "Dark Violet" Then
            Grad2 = Color.DarkViolet

        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("IEGradient2", "Blue") = "Dark Silver" Then
            Grad2 = Color.SlateGray

        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("IEGradient2", "Blue") = "Dark Pink" Then
            Grad2 = Color.HotPink

        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("IEGradient2", "Blue") = "Indian Red" Then
            Grad2 = Color.IndianRed

        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("IEGradient2", "Blue") = "Cadet Green" Then
            Grad2 = Color.ForestGreen

        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("IEGradient2", "Blue") = "Cadet Blue" Then
            Grad2 = Color.CadetBlue

        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("IEGradient2", "Blue") = "Medium Violet Red" Then
            Grad2 = Color.MediumVioletRed
        End If
        ' The brush runs from (0,0) to (Width,Height), so on a 200x100 form Grad1 sits at the
        ' top-left corner and Grad2 at the bottom-right.
        Dim lg As New System.Drawing.Drawing2D.LinearGradientBrush(New System.Drawing.Point(0, 0), New System.Drawing.Point(Me.Width, Me.Height), Grad1, Grad2)
        Dim bmp As New System.Drawing.Bitmap(Me.Width, Me.Height)
        Dim g As Graphics = Graphics.FromImage(bmp)
        g.FillRectangle(lg, New Rectangle(0, 0, Me.Width, Me.Height))
        Me.BackgroundImage = bmp
        ' Stretch rescales the bitmap if the form is resized, without a repaint.
        Me.BackgroundImageLayout = ImageLayout.Stretch

    End Sub
    ''' <summary>
    ''' Paints the gradient with the current Grad1 and Grad2 without first reading the gradient
    ''' settings. It then restores the saved position and the saved icon.
    ''' </summary>
    Private Sub Internet_Explorer2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim lg As New System.Drawing.Drawing2D.LinearGradientBrush(New System.Drawing.Point(0, 0), New System.Drawing.Point(Me.Width, Me.Height), Grad1, Grad2)
        Dim bmp As New System.Drawing.Bitmap(Me.Width, Me.Height)
        Dim g As Graphics = Graphics.FromImage(bmp)
        g.FillRectangle(lg, New Rectangle(0, 0, Me.Width, Me.Height))
        ' The Graphics and brush are released once drawing ends; the bitmap must stay alive
        ' because it becomes the background image.
        g.Dispose()
        lg.Dispose()
        Me.BackgroundImage = bmp
        Me.BackgroundImageLayout = ImageLayout.Stretch
        Me.BringToFront()
        ' Both values default to "0", so a missing value places the window at the screen's
        ' top-left corner. Software\Evteren must already exist, and a non-numeric value makes CInt
        ' throw.
        Me.Location = New Point(CInt(My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("IE Location", "0")), CInt(My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("IE Location2", "0")))
        ' The icon chosen in IE_Options ("IEMetro", "IE8" or "IE9") comes from that window's own
        ' pictures. With no choice saved, the designer's picture stays.
        Select Case My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("IEIcon", "")
            ' Each icon is taken from the IE_Options form's default instance, so that form's
            ' pictures are read without showing it.
            Case "IEMetro" : PictureBox1.Image = IE_Options.White.Image
            Case "IE8" : PictureBox1.Image = IE_Options.IE8.Image
            Case "IE9" : PictureBox1.Image = IE_Options.IE9.Image
        End Select

    End Sub

    Private Sub OptionsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OptionsToolStripMenuItem.Click
        ' Shows the default IE_Options instance, the same one whose pictures the Load handler
        ' reads.
        IE_Options.Show()
    End Sub

    ''' <summary>
    ''' Despite its name, this handles PictureBox1's double-click, so double-clicking the image also
    ''' starts Internet Explorer, with errors suppressed.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.MouseDoubleClick
        On Error Resume Next
        Process.Start("C:\Program Files\Internet Explorer\iexplore.exe")
    End Sub

End Class
