' Paints a diagonal two-colour gradient as the form's background when it loads, places the form at
' a position read from the current user's registry, and lets the user drag the form by its picture
' box. Double-clicking the form or the picture opens a web page in the default browser. Grad1 and
' Grad2 must be set before the form loads, because the gradient is drawn only once into a bitmap.
' The drag handlers share drag, mousex and mousey: mouse-down records the cursor's offset from the
' form's corner, mouse-move keeps that offset, and mouse-up ends the drag.
Imports System.Drawing.Drawing2D
Public Class BUILD
    Private drag As Boolean
    ''' <summary>
    ''' Horizontal and vertical distance from the form's top-left corner to the cursor, captured at
    ''' mouse-down.
    ''' </summary>
    Private mousex As Integer
    Private mousey As Integer
    Public Grad1 As Color
    Public Grad2 As Color
    Public GradAngle As Integer
    Public UseGradient As Boolean

    Private Sub BUILD_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles Me.MouseDoubleClick
        System.Diagnostics.Process.Start("http://www.buildwindows.com")
    End Sub

    Private Sub PictureBox1_MouseDoubleClick(sender As Object, e As MouseEventArgs)
        System.Diagnostics.Process.Start("http://www.buildwindows.com")
    End Sub

    Private Sub PictureBox1_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        drag = True
        ' With the cursor at X 500 and Left at 300, mousex becomes 200; if the cursor later moves
        ' to 650, Left becomes 450, so the grabbed point stays under the cursor.
        mousex = System.Windows.Forms.Cursor.Position.X - Me.Left
        mousey = System.Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove
        If drag Then
            Me.Top = System.Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = System.Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub PictureBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseUp
        drag = False
    End Sub

    Private Sub picTemp_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        drag = True
        mousex = System.Windows.Forms.Cursor.Position.X - Me.Left
        mousey = System.Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub picTemp_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If drag Then
            Me.Top = System.Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = System.Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub picTemp_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        drag = False
    End Sub


    Private Sub BUILD_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim LGB As LinearGradientBrush
        ' Running the brush from the top-left to the bottom-right corner blends Grad1 into Grad2
        ' along the form's diagonal.
        LGB = New LinearGradientBrush(New Point(0, 0), New Point(Me.Width, Me.Height), Grad1, Grad2)
        ' The bitmap takes the form's size at load time, and Stretch below scales it if the form's
        ' size changes later.
        Dim B As New Bitmap(Me.Width, Me.Height)
        Dim G As Graphics = Graphics.FromImage(B)
        G.FillRectangle(LGB, New Rectangle(0, 0, Me.Width, Me.Height))
        ' The brush and the Graphics can be released once filling is done, because the bitmap
        ' keeps the pixels; the bitmap itself stays alive as the background image.
        G.Dispose()
        LGB.Dispose()
        Me.BackgroundImage = B
        Me.BackgroundImageLayout = ImageLayout.Stretch

        ' "BUILD Location" holds X and "BUILD Location2" holds Y, and each defaults to 0. There is
        ' no error handler here, so a missing Evteren key or a non-numeric value throws.
        Me.Location = New Point(CInt(My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("BUILD Location", "0")), CInt(My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("BUILD Location2", "0")))

    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.MouseDoubleClick
        System.Diagnostics.Process.Start("http://www.buildwindows.com")
    End Sub

    Private Sub PictureBox1_Click_1(sender As Object, e As EventArgs) Handles PictureBox1.Click

    End Sub
End Class
