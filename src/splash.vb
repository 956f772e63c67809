''' <summary>
''' Splash screen that My.MyApplication shows while the main window loads. Its layout lives in the
''' designer file.
''' </summary>
Public Class splash

End Class
