''' <summary>The feed reader (rssFeed): Get reads the feed at the typed address or path into the label.</summary>
Public Class RssFeedTests
    Inherits ProgramTest

    Private Shared Function Feed(title As String) As String
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName() & ".xml")
        IO.File.WriteAllText(path, "<rss><channel><title>" & title & "</title></channel></rss>")
        Return path
    End Function

    ''' <summary>Fetches an address and returns the text of the error box it showed, if any.</summary>
    Private Shared Function Fetch(address As String) As String()
        Forms.rssFeed.Show()
        Forms.rssFeed.TextBoxWebAddress.Text = address
        Return AnswerMessageBox(Sub() Forms.rssFeed.ButtonGet.PerformClick(), "OK")
    End Function

    <Fact>
    Public Sub ASecondFeedReplacesTheFirst()
        Fetch(Feed("First"))
        Assert.Null(Fetch(Feed("Second")))
        Assert.Contains("Second", Forms.rssFeed.Label1.Text)
        Assert.DoesNotContain("First", Forms.rssFeed.Label1.Text)
    End Sub

    <Fact>
    Public Sub AFeedStillLoadsAfterAFailedFetch()
        Assert.NotNull(Fetch(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())))
        Assert.Null(Fetch(Feed("Second")))
        Assert.Contains("Second", Forms.rssFeed.Label1.Text)
    End Sub
End Class
