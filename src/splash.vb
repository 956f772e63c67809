Public Class splash
    Inherits Form
End Class
