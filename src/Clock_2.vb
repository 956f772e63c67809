' Shows the current month name and day number in two labels over a diagonal two-color gradient
' background, and lets the user drag the form with the mouse. The three mouse handlers share the
' drag flag and the stored cursor offset, so the form follows the cursor only between a press and
' a release on the form. Load paints a fixed blue gradient, restores the saved position from the
' per-user registry and fills the labels. PaintGradient1 repaints the background from two color
' names stored under the same registry key, and the options menu item opens a separate options
' form.
Imports Microsoft.Win32
Imports System.Drawing.Drawing2D
Public Class Clock_2
    Dim drag As Boolean
    ''' <summary>
    ''' Offset of the cursor from the form's top-left corner at the moment of the press, in screen
    ''' pixels; it stays fixed during the drag so the form does not jump to put its corner under the
    ''' cursor.
    ''' </summary>
    Dim mousex As Integer
    Dim mousey As Integer
    ''' <summary>
    ''' Gradient start and end colors; Load sets them to fixed blues, and PaintGradient1 replaces
    ''' each one only when its registry name matches a listed entry.
    ''' </summary>
    Public Grad1 As Color
    Public Grad2 As Color
    Public GradAngle As Integer
    Public UseGradient As Boolean
    ''' <summary>
    ''' Brush built in Load; PaintGradient1 uses its own local brush, so this field keeps the Load
    ''' colors.
    ''' </summary>
    Dim gradBrush As LinearGradientBrush

    Private Sub Clock_2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        drag = True
        ' Worked example: with the cursor at 500,300 and the form at 450,280, this stores 50 and
        ' 20.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Clock_2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If drag Then
            ' Subtracting the stored offset keeps the grab point under the cursor; continuing the
            ' example, a cursor at 600,400 moves the form to 550,380.
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If

    End Sub

    Private Sub Clock_2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        ' Once the flag is cleared, later mouse moves leave the form where it is.
        drag = False
    End Sub
    Private Sub Clock_2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Grad1 = Color.DodgerBlue
        Grad2 = Color.SteelBlue

        ' The brush runs from the top-left to the bottom-right corner, so the colors blend
        ' diagonally across the form's size at load time.
        Me.gradBrush = New LinearGradientBrush(New Point(0, 0), New Point(Me.Width, Me.Height), Me.Grad1, Me.Grad2)
        ' The gradient is drawn once into a bitmap the size of the form, and Stretch rescales that
        ' image if the form is resized later instead of drawing it again.
        Dim bmp As New Bitmap(Me.Width, Me.Height)
        Dim g As Graphics = Graphics.FromImage(bmp)
        g.FillRectangle(Me.gradBrush, New Rectangle(0, 0, Me.Width, Me.Height))
        g.Dispose()
        Me.BackgroundImage = bmp
        Me.BackgroundImageLayout = ImageLayout.Stretch

        ' X and Y come from HKCU\Software\Evteren values "Clock2 Location" and "Clock2 Location2".
        ' Each defaults to "0", so missing values place the widget at 0,0. The strings are
        ' converted to Integer by late binding.
        Me.Location = New Point(My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Clock2 Location", "0"), My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Clock2 Location2", "0"))

        ' Month and Day are integers that become their decimal text here, so March gives "3",
        ' which the chain below turns into "March", while the day stays a plain number such as
        ' "7".
        Label1.Text = My.Computer.Clock.LocalTime.Month
        Label2.Text = My.Computer.Clock.LocalTime.Day

        ' The tests compare against unpadded text, which matches because integer-to-string
        ' conversion adds no leading zero.
        If Label1.Text = "1" Then
            Label1.Text = "January"
        ElseIf Label1.Text = "2" Then
            Label1.Text = "February"
        ElseIf Label1.Text = "3" Then
            Label1.Text = "March"
        ElseIf Label1.Text = "4" Then
            Label1.Text = "April"
        ElseIf Label1.Text = "5" Then
            Label1.Text = "May"
        ElseIf Label1.Text = "6" Then
            Label1.Text = "June"
        ElseIf Label1.Text = "7" Then
            Label1.Text = "July"
        ElseIf Label1.Text = "8" Then
            Label1.Text = "August"
        ElseIf Label1.Text = "9" Then
            Label1.Text = "September"
        ElseIf Label1.Text = "10" Then
            Label1.Text = "October"
        ElseIf Label1.Text = "11" Then
            Label1.Text = "November"
        ElseIf Label1.Text = "12" Then
            Label1.Text = "December"
        End If

        UseGradient = True

    End Sub
    Private Sub PaintGradient1()
        ' Each test reopens the registry key and rereads the value, which defaults to "Blue" when
        ' absent; a name that matches no branch leaves Grad1 unchanged.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Clock2Gradient", "Blue") = "Red" Then
            Grad1 = Color.Red
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Clock2Gradient", "Blue") = "Blue" Then
            Grad1 = Color.Blue
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Clock2Gradient", "Blue") = "Green" Then
            Grad1 = Color.Green
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Clock2Gradient", "Blue") = "Orange" Then
            Grad1 = Color.Orange
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Clock2Gradient", "Blue") = "Purple" Then
            Grad1 = Color.Purple
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Clock2Gradient", "Blue") = "Violet" Then
            Grad1 = Color.Violet
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Clock2Gradient", "Blue") = "Silver" Then
            Grad1 = Color.Silver
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Clock2Gradient", "Blue") = "Pink" Then
            Grad1 = Color.Pink
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Clock2Gradient", "Blue") = "Light Green" Then
            Grad1 = Color.LightGreen
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Clock2Gradient", "Blue") = "Light Blue" Then
            Grad1 = Color.LightBlue
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Clock2Gradient", "Blue") = "Pale Violet Red" Then
            Grad1 = Color.PaleVioletRed
        End If

        ' The second color has its own value and its own list of names, mostly darker shades; for
        ' example, the default "Blue" gives DarkBlue here but Blue in the first list.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Clock2Gradient2", "Blue") = "Red" Then
            Grad2 = Color.Red
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Clock2Gradient2", "Blue") = "Blue" Then
            Grad2 = Color.DarkBlue
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Clock2Gradient2", "Blue") = "Green" Then
            Grad2 = Color.Green
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Clock2Gradient2", "Blue") = "Dark Orange" Then
            Grad2 = Color.DarkOrange
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Clock2Gradient2", "Blue") = "Purple" Then
            Grad2 = Color.Purple
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Clock2Gradient2", "Blue") = "Dark Violet" Then
            Grad2 = Color.DarkViolet
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Clock2Gradient2", "Blue") = "Dark Silver" Then
            Grad2 = Color.SlateGray
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Clock2Gradient2", "Blue") = "Dark Pink" Then
            Grad2 = Color.HotPink
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Clock2Gradient2", "Blue") = "Indian Red" Then
            Grad2 = Color.IndianRed
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Clock2Gradient2", "Blue") = "Cadet Green" Then
            Grad2 = Color.ForestGreen
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Clock2Gradient2", "Blue") = "Cadet Blue" Then
            Grad2 = Color.CadetBlue
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Clock2Gradient2", "Blue") = "Medium Violet Red" Then
            Grad2 = Color.MediumVioletRed
        End If

        ' This local brush shadows the field and uses whatever Grad1 and Grad2 hold after both
        ' lookups.
        Dim gradBrush As New LinearGradientBrush(New Point(0, 0), New Point(Me.Width, Me.Height), Grad1, Grad2)

        Dim bmp As New Bitmap(Me.Width, Me.Height)
        Dim g As Graphics = Graphics.FromImage(bmp)
        g.FillRectangle(gradBrush, New Rectangle(0, 0, Me.Width, Me.Height))
        ' Assigning a new BackgroundImage makes the form show the new gradient, and the earlier
        ' bitmap is simply replaced.
        Me.BackgroundImage = bmp
        Me.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    Private Sub OptionsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles OptionsToolStripMenuItem.Click
        ' Show opens the options form without blocking, so this form stays usable while the
        ' options form is open.
        Clock2_Options.Show()
    End Sub
End Class
