Public Class Webby_Options
    Inherits Form
End Class
