''' <summary>
''' Options dialog for the User widget. Form1 reads CheckBox1 from the default instance when the
''' User tile is added, so OK and the title bar's close button hide the dialog instead of disposing
''' it, and the choice stands after the dialog is gone.
''' </summary>
Public Class User_Options

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Hide()
    End Sub

    Private Sub User_Options_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Only a close started by the user is turned into Hide; other close reasons, such as
        ' Windows shutting down, close the dialog normally.
        If e.CloseReason = System.Windows.Forms.CloseReason.UserClosing Then
            e.Cancel = True
            Me.Hide()
        End If
    End Sub
End Class
