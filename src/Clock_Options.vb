''' <summary>
''' Options form class with no code of its own in this file.
''' </summary>
Public Class Clock_Options

End Class
