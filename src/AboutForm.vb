Public Class AboutForm
    Inherits Form
End Class
