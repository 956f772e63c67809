Public Class User_Options
    Inherits Form
    Friend CheckBox1 As New CheckBox
End Class
