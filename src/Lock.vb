''' <summary>
''' Borderless widget that locks the workstation on a double-click. It is dragged from the form or
''' its label, and its background comes from the Themes pair.
''' </summary>
Public Class Lock
    ''' <summary>
    ''' True only between a MouseDown and the next MouseUp on the form or Label1.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    ''' <summary>
    ''' The background is painted once here, so later colour changes show only in a new instance.
    ''' </summary>
    Private Sub Lock_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PaintGradient(Me)
    End Sub

    Private Sub Lock_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles Me.MouseDoubleClick, Label1.MouseDoubleClick
        On Error Resume Next
        ' rundll32 calls LockWorkStation in user32.dll, and On Error Resume Next drops any start
        ' failure without a message.
        Process.Start("C:\Windows\System32\rundll32.exe", "user32.dll,LockWorkStation")
    End Sub

    Private Sub Lock_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown, Label1.MouseDown
        drag = True
        ' Keeps the pressed point under the cursor: a press 30 pixels right of the left edge keeps
        ' the left edge 30 pixels left of the cursor on every move.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Lock_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove, Label1.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Lock_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp, Label1.MouseUp
        drag = False
    End Sub

    Private Sub OptionsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OptionsToolStripMenuItem.Click
        Lock_Options.Show()
    End Sub
End Class
