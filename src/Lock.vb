Public Class Lock
    Inherits Form
End Class
