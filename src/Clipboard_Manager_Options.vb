''' <summary>
''' Declares a public class with no fields, properties or methods.
''' </summary>
Public Class Clipboard_Manager_Options

End Class
