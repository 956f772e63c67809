Public Class Control_Panel
    Inherits Form
End Class
