Public Class Clock
    Inherits Form
End Class
