Public Class Notes
    Inherits Form
End Class
