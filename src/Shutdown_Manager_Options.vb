''' <summary>
''' Declares an empty public class that holds no fields, properties or methods.
''' </summary>
Public Class Shutdown_Manager_Options

End Class
