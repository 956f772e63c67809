''' <summary>
''' Declares the Lock_Options class with no members or event handlers.
''' </summary>
Public Class Lock_Options

End Class
