' Stand-in for the outside web-page capture library WebsitesScreenshot, which no package registry
' serves. It renders nothing: CaptureWebpage only checks that the address is a well-formed absolute
' one, and GetImage hands back a blank picture.
Namespace WebsitesScreenshot
    Public Class WebsitesScreenshot
        Implements IDisposable

        Public Enum Result
            Captured
            Failed
        End Enum

        Public Function CaptureWebpage(url As String) As Result
            If Uri.IsWellFormedUriString(url, UriKind.Absolute) Then Return Result.Captured
            Return Result.Failed
        End Function

        Public Function GetImage() As Bitmap
            Return New Bitmap(1, 1)
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class
End Namespace
