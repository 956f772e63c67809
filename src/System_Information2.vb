''' <summary>
''' Borderless widget that shows the operating system's name, the machine's name, the user's name
''' and the total physical memory. It is dragged from the form or any of its labels, and its
''' background comes from the Themes pair.
''' </summary>
Public Class System_Information2
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub System_Information2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PaintGradient(Me)
        Label1.Text = "Operating system: " & My.Computer.Info.OSFullName
        Label2.Text = "Computer name: " & Environment.MachineName
        Label3.Text = "User name: " & Environment.UserName
        ' TotalPhysicalMemory is in bytes; 1048576 bytes are one megabyte.
        Label4.Text = "Physical memory: " & Math.Round(My.Computer.Info.TotalPhysicalMemory / 1048576) & " MB"
    End Sub

    Private Sub System_Information2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown, Label1.MouseDown, Label2.MouseDown, Label3.MouseDown, Label4.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub System_Information2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove, Label1.MouseMove, Label2.MouseMove, Label3.MouseMove, Label4.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub System_Information2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp, Label1.MouseUp, Label2.MouseUp, Label3.MouseUp, Label4.MouseUp
        drag = False
    End Sub
End Class
