Public Class Evteren_Homepage_Options
    Inherits Form
End Class
