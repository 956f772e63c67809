''' <summary>
''' Declares an empty public class with no fields, methods or behavior.
''' </summary>
Public Class Clock2_Options

End Class
