Public Class Shutdown_Manager
    Inherits Form
End Class
