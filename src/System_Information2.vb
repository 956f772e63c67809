Public Class System_Information2
    Inherits Form
End Class
