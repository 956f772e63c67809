' Builds a borderless launcher window that draws its own background and starts a stored program.
' On load it paints a default red gradient, then repaints it from two colour names read from the
' current user's registry. It also moves to the stored coordinates and fills its caption and icon
' from the CW1 subkey. Double-clicking the form or the icon passes the stored path to
' Process.Start. Dragging relies on three shared fields: a mouse-down on either control records
' the grab offset, moves reposition the window while the flag is set, and a mouse-up clears it.
Imports System.Drawing.Drawing2D

''' <summary>
''' Borderless widget that paints its own gradient background, shows the icon and name stored under
''' Software\Evteren\CW1 in HKCU, launches the stored program on double-click and can be dragged from
''' the form or the icon.
''' </summary>
Public Class Custom_Widget
    ''' <summary>
    ''' Set by a mouse-down on the form or the icon and cleared by a mouse-up on either; the move
    ''' handlers do nothing while it is False.
    ''' </summary>
    Dim drag As Boolean
    ''' <summary>
    ''' Together with mousey, this holds the cursor's screen offset from the window's top-left
    ''' corner, taken at mouse-down so the grabbed point stays under the pointer.
    ''' </summary>
    Dim mousex As Integer
    Dim mousey As Integer
    ''' <summary>
    ''' Start and end colours of the background gradient; Load sets IndianRed and DarkRed, then
    ''' PaintGradient1 may replace either one.
    ''' </summary>
    Public Grad1 As Color
    Public Grad2 As Color
    Public GradAngle As Integer
    Public UseGradient As Boolean

    ''' <summary>
    ''' Every registry read here needs HKCU\Software\Evteren to exist, since OpenSubKey returns
    ''' Nothing for a missing key and the chained call then throws.
    ''' </summary>
    Private Sub PaintGradient1()

        ' Each branch reads the value again and compares it with one name. A stored name not in
        ' this list leaves Grad1 unchanged, so it keeps IndianRed from Load. A missing value falls
        ' back to "Blue" and gives Color.Blue.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("CWGradient", "Blue") = "Red" Then
            Grad1 = Color.Red
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("CWGradient", "Blue") = "Blue" Then
            Grad1 = Color.Blue
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("CWGradient", "Blue") = "Green" Then
            Grad1 = Color.Green
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("CWGradient", "Blue") = "Orange" Then
            Grad1 = Color.Orange
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("CWGradient", "Blue") = "Purple" Then
            Grad1 = Color.Purple
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("CWGradient", "Blue") = "Violet" Then
            Grad1 = Color.Violet
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("CWGradient", "Blue") = "Silver" Then
            Grad1 = Color.Silver
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("CWGradient", "Blue") = "Pink" Then
            Grad1 = Color.Pink
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("CWGradient", "Blue") = "Light Green" Then
            Grad1 = Color.LightGreen
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("CWGradient", "Blue") = "Light Blue" Then
            Grad1 = Color.LightBlue
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("CWGradient", "Blue") = "Pale Violet Red" Then
            Grad1 = Color.PaleVioletRed
        End If

        ' This list is not the same as the first one: "Blue" gives DarkBlue, "Dark Silver" gives
        ' SlateGray, "Dark Pink" gives HotPink and "Cadet Green" gives ForestGreen. A missing
        ' value therefore ends as DarkBlue, and an unknown name keeps DarkRed. A new choice must
        ' be added here under exactly the string that is stored.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("CWGradient2", "Blue") = "Red" Then
            Grad2 = Color.Red
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("CWGradient2", "Blue") = "Blue" Then
            Grad2 = Color.DarkBlue
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("CWGradient2", "Blue") = "Green" Then
            Grad2 = Color.Green
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("CWGradient2", "Blue") = "Dark Orange" Then
            Grad2 = Color.DarkOrange
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("CWGradient2", "Blue") = "Purple" Then
            Grad2 = Color.Purple
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("CWGradient2", "Blue") = "Dark Violet" Then
            Grad2 = Color.DarkViolet
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("CWGradient2", "Blue") = "Dark Silver" Then
            Grad2 = Color.SlateGray
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("CWGradient2", "Blue") = "Dark Pink" Then
            Grad2 = Color.HotPink
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("CWGradient2", "Blue") = "Indian Red" Then
            Grad2 = Color.IndianRed
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("CWGradient2", "Blue") = "Cadet Green" Then
            Grad2 = Color.ForestGreen
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("CWGradient2", "Blue") = "Cadet Blue" Then
            Grad2 = Color.CadetBlue
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("CWGradient2", "Blue") = "Medium Violet Red" Then
            Grad2 = Color.MediumVioletRed
        End If
        Dim bmp As Bitmap
        Dim grx As Graphics
        Dim topLeft As New Point(0, 0)
        ' The brush runs along the diagonal, so the top-left corner is Grad1 and the bottom-right
        ' corner is Grad2. On a 200x100 widget the bands of equal colour lie across the line from
        ' (0,0) to (200,100).
        Dim bottomRight As New Point(Me.Width, Me.Height)
        Dim GradientBrush As New LinearGradientBrush(topLeft, bottomRight, Grad1, Grad2)
        ' The bitmap has the widget's size at this moment. If the widget is resized later, the
        ' Stretch layout scales this image and nothing redraws it.
        bmp = New Bitmap(Me.Width, Me.Height)
        grx = Graphics.FromImage(bmp)
        grx.FillRectangle(GradientBrush, New Rectangle(0, 0, Me.Width, Me.Height))
        ' The Graphics and the brush are released once the fill is done. The bitmap is kept
        ' because it becomes the BackgroundImage.
        grx.Dispose()
        GradientBrush.Dispose()
        Me.BackgroundImage = bmp
        Me.BackgroundImageLayout = ImageLayout.Stretch

    End Sub

    Private Sub Custom_Widget_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The default pair is painted first, before any registry read, so the widget has a
        ' background before PaintGradient1 runs.
        Grad1 = Color.IndianRed
        Grad2 = Color.DarkRed
        Dim bmp As Bitmap
        Dim grx As Graphics
        Dim topLeft As New Point(0, 0)
        Dim bottomRight As New Point(Me.Width, Me.Height)
        Dim GradientBrush As New LinearGradientBrush(topLeft, bottomRight, Grad1, Grad2)
        bmp = New Bitmap(Me.Width, Me.Height)
        grx = Graphics.FromImage(bmp)
        grx.FillRectangle(GradientBrush, New Rectangle(0, 0, Me.Width, Me.Height))
        grx.Dispose()
        GradientBrush.Dispose()
        Me.BackgroundImage = bmp
        Me.BackgroundImageLayout = ImageLayout.Stretch
        UseGradient = True
        ' Repaints over the default pair with the CWGradient/CWGradient2 pair saved by
        ' Custom_Widget_Options, so the widget that its Apply reopens shows the chosen colours.
        PaintGradient1()
        ' The stored values come back as objects and are converted to Integer without an explicit
        ' cast. Missing values place the widget at (0,0), and a non-numeric value throws and stops
        ' Load at this line.
        Me.Location = New Point(My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("CW1 Location", "0"), My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("CW1 Location2", "0"))
        ' CreateSubKey opens CW1 or creates it if absent, so the OpenSubKey("CW1") calls below
        ' find it even on first run. The key it returns is not kept.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).CreateSubKey("CW1")
        ' When the subkey is new and empty, the defaults apply: the caption "Notepad" and the
        ' relative image path Resources\notepad.png.
        Label1.Text = My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).OpenSubKey("CW1", True).GetValue("ProgName", "Notepad")
        PictureBox1.ImageLocation = My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).OpenSubKey("CW1", True).GetValue("ProgImage", "Resources\notepad.png")
    End Sub

    Private Sub Custom_Widget_MouseDoubleClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDoubleClick
        ' The inner GetValue reads the same value again, so the effective default is only
        ' C:\Windows\notepad.exe. A failed launch is ignored, as from the icon.
        On Error Resume Next
        Process.Start(My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).OpenSubKey("CW1", True).GetValue("ProgLink", My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).OpenSubKey("CW1", True).GetValue("ProgLink", "C:\Windows\notepad.exe")))
    End Sub

    ''' <summary>
    ''' Example: the cursor is at (500,300) and the widget at (450,280), so mousex is 50 and mousey
    ''' is 20. Moving the cursor to (600,350) then sets Left to 550 and Top to 330.
    ''' </summary>
    Private Sub Custom_Widget_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Custom_Widget_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        If drag Then
            ' Top and Left are assigned one after the other, so each move event repositions the
            ' window in two steps.
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Custom_Widget_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        drag = False
    End Sub

    ''' <summary>
    ''' A press on the icon goes to the PictureBox rather than to the form, so the same handlers are
    ''' repeated here. Cursor.Position is in screen coordinates, so the offset is the same whichever
    ''' control receives the event.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub PictureBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseUp
        drag = False
    End Sub

    ''' <summary>
    ''' Despite its name, this handles MouseDoubleClick, so a single click on the icon only begins a
    ''' drag.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.MouseDoubleClick
        ' As with the form's double-click, a failed launch from the icon is ignored.
        On Error Resume Next
        Process.Start(My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).OpenSubKey("CW1", True).GetValue("ProgLink", My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).OpenSubKey("CW1", True).GetValue("ProgLink", "C:\Windows\notepad.exe")))
    End Sub

    Private Sub SettingsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SettingsToolStripMenuItem.Click
        ' This uses the form's default instance, so repeated clicks show one options window rather
        ' than opening new ones.
        Custom_Widget_Options.Show()
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick

    End Sub
End Class
