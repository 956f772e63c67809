''' <summary>
''' The Zuro browser window (FormZuro). Under Mono its WebBrowser controls load nothing, so a page
''' the first tab goes to is given as the Navigating event the control raises for it.
''' </summary>
Public Class FormZuroTests
    Inherits ProgramTest

    <Fact>
    Public Sub GoLeavesTheClipboardAsItWas()
        Forms.FormZuro.Show()
        Clipboard.SetText("kept")
        Forms.FormZuro.URL.Text = "about:blank"
        Click(Forms.FormZuro.Go)
        Forms.FormZuro.URL.Text = ""
        Click(Forms.FormZuro.Go)
        Assert.Equal("kept", Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub TheAddressBoxShowsThePageTheFirstTabGoesTo()
        Forms.FormZuro.Show()
        Raise(Forms.FormZuro.Browser1, "OnNavigating", New WebBrowserNavigatingEventArgs(New Uri("http://www.site.example/page"), ""))
        Assert.Equal("http://www.site.example/page", Forms.FormZuro.URL.Text)
    End Sub

    <Fact>
    Public Sub TheFirstTabCanBeChosenBeforeItsPageHasLoaded()
        Forms.FormZuro.Show()
        Click(Forms.FormZuro.TabPanel2)
        Click(Forms.FormZuro.TabPanel1)
        Assert.True(Forms.FormZuro.Browser1.Visible)
    End Sub
End Class
