''' <summary>
''' Borderless widget that shows, one line a drive, the free and the total space of the machine's
''' ready fixed drives, in GB. It is dragged from the form or its label, and its background comes
''' from the Themes pair.
''' </summary>
Public Class Storage
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub Storage_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PaintGradient(Me)
        Label1.Text = ""
        For Each d As IO.DriveInfo In IO.DriveInfo.GetDrives()
            If d.DriveType = IO.DriveType.Fixed AndAlso d.IsReady Then
                Label1.Text &= d.Name & "  " & Format(d.TotalFreeSpace / 1073741824, "0.0") & " GB free of " & Format(d.TotalSize / 1073741824, "0.0") & " GB" & vbCrLf
            End If
        Next
    End Sub

    Private Sub Storage_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown, Label1.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Storage_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove, Label1.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Storage_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp, Label1.MouseUp
        drag = False
    End Sub
End Class
