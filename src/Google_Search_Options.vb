''' <summary>
''' Declares a public class that adds no members, state or behaviour of its own.
''' </summary>
Public Class Google_Search_Options

End Class
