Public Class Google_Search
    Inherits Form
End Class
