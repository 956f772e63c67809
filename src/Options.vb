Public Class Options
    Inherits Form
End Class
