Public Class Clipboard_Manager
    Inherits Form
End Class
