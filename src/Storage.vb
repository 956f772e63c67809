Public Class Storage
    Inherits Form
End Class
