' Displays a widget form whose screen position and background colours are read from the current
' user's Evteren registry key. Load paints a provisional fill, moves the form to the saved
' coordinates, then calls PaintGradient1, which turns two stored colour names into Grad1 and Grad2
' and repaints the background. The form's mouse handlers and PictureBox1's share the drag flag and
' the mousex/mousey offsets, so a press on either starts a drag that the matching move and release
' handlers continue and end. A double click opens a web page, and a menu item shows the options
' form.
Imports System.Drawing.Drawing2D

''' <summary>
''' Borderless widget the user can drag from the form or from its logo. Its start position comes
''' from HKCU\Software\Evteren.
''' </summary>
Public Class Evteren_Homepage
    ''' <summary>
    ''' Set by either MouseDown handler and cleared by either MouseUp; while it is True, each mouse
    ''' move over the form or PictureBox1 repositions the form.
    ''' </summary>
    Dim drag As Boolean
    ''' <summary>
    ''' Screen-pixel distance from the form's left edge to the cursor at the moment of the press;
    ''' mousey holds the same distance for the top edge.
    ''' </summary>
    Dim mousex As Integer
    Dim mousey As Integer
    'A backgound with a simple gradient

    Public Grad1 As Color
    ''' <summary>
    ''' Grad1 is the colour at the top-left corner and Grad2 the colour at the bottom-right corner
    ''' of the diagonal brush used for the background.
    ''' </summary>
    Public Grad2 As Color
    Public GradAngle As Integer
    Public UseGradient As Boolean

#Region "Drag Move"
    ''' <summary>
    ''' Grad1 and Grad2 are both Purple here, a solid fill that PaintGradient1, called at the end,
    ''' replaces with the user's colours.
    ''' </summary>
    Private Sub Evteren_Homepage_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Grad1 = Color.Purple
        Grad2 = Color.Purple
        Dim b As New Bitmap(Me.Width, Me.Height)
        Dim g As Graphics = Graphics.FromImage(b)
        Dim lgbr As New LinearGradientBrush(New Point(0, 0), New Point(Me.Width, Me.Height), Grad1, Grad2)
        g.FillRectangle(lgbr, New Rectangle(0, 0, Me.Width, Me.Height))
        g.Dispose()
        lgbr.Dispose()
        Me.BackgroundImage = b
        Me.BackgroundImageLayout = ImageLayout.Stretch
        ' Software\Evteren must already exist under HKCU, because OpenSubKey returns Nothing for a
        ' missing key and the chained call then throws. A missing value gives "0", so the form
        ' opens at the top-left corner.
        Me.Location = New Point(My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Evteren Location", "0"), My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Evteren Location2", "0"))
        UseGradient = True
        PaintGradient1()
    End Sub

    ''' <summary>
    ''' Opens a web page in the default browser.
    ''' </summary>
    Private Sub Evteren_Homepage_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles Me.MouseDoubleClick
        Process.Start("http://www.blog.example/2011/07/evteren-windows-8-ui-widgets-in-windows.html")
    End Sub

    Private Sub Evteren_Homepage_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.MouseDown
        drag = True
        ' Cursor.Position is in screen coordinates, unlike e.X, which is relative to the control
        ' and would shift as the form moves; a form Left of 100 and a cursor X of 130 give mousex
        ' 30.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Evteren_Homepage_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.MouseMove
        If drag Then
            ' Subtracting the stored offset keeps the grab point under the cursor: with mousex 30,
            ' a cursor at X 200 sets Left to 170.
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Evteren_Homepage_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.MouseUp
        ' Releasing over either the form or PictureBox1 ends the drag, because both handlers clear
        ' the same flag.
        drag = False
    End Sub
#End Region

#Region "Settings"
    ''' <summary>
    ''' Reads "PH Gradient" for Grad1 and "PH Gradient2" for Grad2, then redraws the background. A
    ''' missing value defaults to "Blue", which gives Blue for Grad1 but DarkBlue for Grad2. A name
    ''' that matches no branch leaves that colour unchanged, which after Load is Purple.
    ''' </summary>
    Private Sub PaintGradient1()

        ' Each branch reopens the key and rereads the value, comparing the Object from GetValue
        ' with the whole stored text, such as "Light Green".
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("PH Gradient", "Blue") = "Red" Then
            Grad1 = Color.Red
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("PH Gradient", "Blue") = "Blue" Then
            Grad1 = Color.Blue
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("PH Gradient", "Blue") = "Green" Then
            Grad1 = Color.Green
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("PH Gradient", "Blue") = "Orange" Then
            Grad1 = Color.Orange
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("PH Gradient", "Blue") = "Purple" Then
            Grad1 = Color.Purple
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("PH Gradient", "Blue") = "Violet" Then
            Grad1 = Color.Violet
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("PH Gradient", "Blue") = "Silver" Then
            Grad1 = Color.Silver
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("PH Gradient", "Blue") = "Pink" Then
            Grad1 = Color.Pink
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("PH Gradient", "Blue") = "Light Green" Then
            Grad1 = Color.LightGreen
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("PH Gradient", "Blue") = "Light Blue" Then
            Grad1 = Color.LightBlue
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("PH Gradient", "Blue") = "Pale Violet Red" Then
            Grad1 = Color.PaleVioletRed
        End If
        ' This list differs from the Grad1 list, and its entries are labels rather than Color
        ' names: "Dark Silver" gives SlateGray, "Dark Pink" gives HotPink and "Cadet Green" gives
        ' ForestGreen.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("PH Gradient2", "Blue") = "Red" Then
            Grad2 = Color.Red
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("PH Gradient2", "Blue") = "Blue" Then
            Grad2 = Color.DarkBlue
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("PH Gradient2", "Blue") = "Green" Then
            Grad2 = Color.Green
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("PH Gradient2", "Blue") = "Dark Orange" Then
            Grad2 = Color.DarkOrange
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("PH Gradient2", "Blue") = "Purple" Then
            Grad2 = Color.Purple
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("PH Gradient2", "Blue") = "Dark Violet" Then
            Grad2 = Color.DarkViolet
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("PH Gradient2", "Blue") = "Dark Silver" Then
            Grad2 = Color.SlateGray
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("PH Gradient2", "Blue") = "Dark Pink" Then
            Grad2 = Color.HotPink
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("PH Gradient2", "Blue") = "Indian Red" Then
            Grad2 = Color.IndianRed
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("PH Gradient2", "Blue") = "Cadet Green" Then
            Grad2 = Color.ForestGreen
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("PH Gradient2", "Blue") = "Cadet Blue" Then
            Grad2 = Color.CadetBlue
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("PH Gradient2", "Blue") = "Medium Violet Red" Then
            Grad2 = Color.MediumVioletRed
        End If
        ' The bitmap takes the form's current size, and Stretch layout scales it if the form is
        ' resized afterwards.
        Dim b As New Bitmap(Me.Width, Me.Height)
        Dim g As Graphics = Graphics.FromImage(b)
        Dim lgbr As New LinearGradientBrush(New Point(0, 0), New Point(Me.Width, Me.Height), Grad1, Grad2)
        g.FillRectangle(lgbr, New Rectangle(0, 0, Me.Width, Me.Height))
        g.Dispose()
        lgbr.Dispose()
        ' The bitmap painted at load is released once this one replaces it.
        Dim old As Image = Me.BackgroundImage
        Me.BackgroundImage = b
        If old IsNot Nothing Then old.Dispose()
        Me.BackgroundImageLayout = ImageLayout.Stretch
    End Sub
#End Region

#Region "Options"
    Private Sub OptionsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OptionsToolStripMenuItem.Click
        ' Uses the VB default instance of the options form, so repeated clicks show that one
        ' instance again while it is open.
        Evteren_Homepage_Options.Show()
    End Sub

    ''' <summary>
    ''' Repeats the form's drag handlers using the same shared fields, so pressing on the picture
    ''' box moves the whole form.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PictureBox1.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub
    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PictureBox1.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub
    Private Sub PictureBox1_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PictureBox1.MouseUp
        drag = False
    End Sub
    
#End Region


End Class
