Public Class Start_Menu_Launcher
    Inherits Form
End Class
