Public Class User
    Inherits Form
    Friend PictureBox1 As New PictureBox
End Class
