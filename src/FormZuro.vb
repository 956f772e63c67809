' Runs a four-tab web browser window in which four browser controls share one area and only the
' current tab's browser is visible. The tab header clicks set that visibility, and the back,
' forward, go, home, refresh and stop handlers act on whichever browser is visible, so the Visible
' flags are the shared state that marks the current tab. Each browser's navigation and load events
' fill the shared address box, window caption and site icon, and that tab's own label. A timer
' copies the visible browser's status text into the status bar. The home address comes from the
' current user's registry key Software\Zuro, which the Load handler creates before anything reads
' it.
Imports System.IO
Imports System.Windows
Imports System
Imports WebsitesScreenshot
Imports System.Net
Imports System.Drawing
Public Class FormZuro

    ''' <summary>
    ''' Creates Software\Zuro under the current user before any read. OpenSubKey returns Nothing for
    ''' a missing key, so without this step the GetValue chains here and in the home button would
    ''' fail. CreateSubKey opens an existing key as it is, so the values already stored in it are
    ''' kept.
    ''' </summary>
    Private Sub FormZuro_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        My.Computer.Registry.CurrentUser.OpenSubKey(
            "Software",
            True).CreateSubKey("Zuro")

        ' When no Home value is stored, GetValue returns the given default address, so a fresh
        ' profile opens that page in the first tab.
        Browser1.Navigate(My.Computer.Registry.CurrentUser.OpenSubKey(
                          "Software").OpenSubKey(
                              "Zuro",
                              True).GetValue("Home", "http://www.homepage.example"))
        ' Only the first browser starts visible, which makes it the current tab for every toolbar
        ' handler until a tab header is clicked.
        Browser1.Visible = True
        Browser2.Visible = False
        Browser3.Visible = False
        Browser4.Visible = False
        ' All four browsers are docked to fill their container, so a tab switch only toggles
        ' Visible and never moves or resizes a control.
        Browser1.Dock = DockStyle.Fill
        Browser2.Dock = DockStyle.Fill
        Browser3.Dock = DockStyle.Fill
        Browser4.Dock = DockStyle.Fill
    End Sub

    ''' <summary>
    ''' Each tick shrinks the tab strip by 4 pixels. The stop test is an exact match, so the timer
    ''' ends only if the starting height differs from 40 by a multiple of 4.
    ''' </summary>
    Private Sub TabsHide_Tick(sender As Object, e As EventArgs) Handles TabsHide.Tick
        TabControl1.Height -= 4
        If TabControl1.Height = 40 Then
            TabsHide.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Each tick grows the tab strip by 4 pixels until the height equals 158 exactly, so the
    ''' starting height must be a multiple of 4 below 158 for the timer to stop.
    ''' </summary>
    Private Sub TabsShow_Tick(sender As Object, e As EventArgs) Handles TabsShow.Tick
        TabControl1.Height += 4
        If TabControl1.Height = 158 Then
            TabsShow.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Makes the first browser the only visible one, which is what the toolbar handlers test. It
    ''' then raises ControlsPanel above the browsers and copies the page title into the tab label.
    ''' </summary>
    Private Sub TabImage1_Click(sender As Object, e As EventArgs)
        Browser1.Visible = True
        Browser2.Visible = False
        Browser3.Visible = False
        Browser4.Visible = False
        ControlsPanel.BringToFront()
        TabLabel1.Text = Browser1.DocumentTitle
    End Sub

    ''' <summary>
    ''' Once set, On Error Resume Next stays active to the end of the procedure. If Browser2.Url is
    ''' Nothing because no page has loaded yet, the URL line is skipped and the label is still set.
    ''' </summary>
    Private Sub TabImage2_Click(sender As Object, e As EventArgs)
        Browser2.Visible = True
        Browser1.Visible = False
        Browser3.Visible = False
        Browser4.Visible = False
        On Error Resume Next
        URL.Text = Browser2.Url.ToString
        TabLabel2.Text = Browser2.DocumentTitle
    End Sub
    ''' <summary>
    ''' Switches to the third tab in the same way, with the same skip for a tab that has no Url yet.
    ''' </summary>
    Private Sub TabImage3_Click(sender As Object, e As EventArgs)
        Browser3.Visible = True
        Browser1.Visible = False
        Browser2.Visible = False
        Browser4.Visible = False
        ControlsPanel.BringToFront()
        On Error Resume Next
        URL.Text = Browser3.Url.ToString
        TabLabel3.Text = Browser3.DocumentTitle
    End Sub
    ''' <summary>
    ''' Switches to the fourth tab and refreshes its label. The address box is left showing its
    ''' previous text.
    ''' </summary>
    Private Sub TabImage4_Click(sender As Object, e As EventArgs)
        Browser4.Visible = True
        Browser1.Visible = False
        Browser2.Visible = False
        Browser3.Visible = False
        ControlsPanel.BringToFront()
        TabLabel4.Text = Browser4.DocumentTitle
    End Sub

    ''' <summary>
    ''' After Load or any tab click exactly one browser is visible, so only the current tab moves
    ''' back. The same Visible test decides which browser acts in Forward, Go, home, refresh and
    ''' stop.
    ''' </summary>
    Private Sub Back_Click(sender As Object, e As EventArgs) Handles Back.Click
        If Browser1.Visible Then Browser1.GoBack()
        If Browser2.Visible Then Browser2.GoBack()
        If Browser3.Visible Then Browser3.GoBack()
        If Browser4.Visible Then Browser4.GoBack()
    End Sub

    Private Sub Forward_Click(sender As Object, e As EventArgs) Handles Forward.Click
        If Browser1.Visible Then Browser1.GoForward()
        If Browser2.Visible Then Browser2.GoForward()
        If Browser3.Visible Then Browser3.GoForward()
        If Browser4.Visible Then Browser4.GoForward()
    End Sub

    Private Sub Go_Click(sender As Object, e As EventArgs) Handles Go.Click
        ' The typed address is kept here rather than on the clipboard, which stays as it was.
        Dim typed As String = URL.Text
        ' From the first On Error Resume Next onward, the rest of this procedure is covered, so an
        ' exception from any Navigate call below is skipped and the handler returns normally.
        If Browser1.Visible Then
            On Error Resume Next
            Browser1.Navigate(URL.Text)
            ' Browser1's Navigating handler rewrites URL.Text to the address being loaded. This
            ' puts back the typed address kept above.
            URL.Text = typed
        End If
        If Browser2.Visible Then
            On Error Resume Next
            Browser2.Navigate(URL.Text)
        End If
        If Browser3.Visible Then
            On Error Resume Next
            Browser3.Navigate(URL.Text)
        End If
        If Browser4.Visible Then
            On Error Resume Next
            Browser4.Navigate(URL.Text)
        End If
    End Sub

    Private Sub Browser1_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles Browser1.DocumentCompleted
        ' The title of the new page is known only once it has loaded.
        TabLabel1.Text = Browser1.DocumentTitle
        ' For a page titled Example, the caption becomes "Example: Zuro".
        Me.Text = Browser1.DocumentTitle & ": Zuro"
    End Sub

    Private Sub Browser2_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles Browser2.DocumentCompleted
        Dim favurl As String = "http://" & Me.Browser2.Url.Host & "/favicon.ico"

        Dim request As WebRequest = HttpWebRequest.Create(favurl)
        ' From here each failing statement is skipped. If GetResponse fails, response stays
        ' Nothing and the stream and Bitmap lines fail in turn. favicon then stays Nothing, and
        ' the check below clears SiteIcon rather than keeping the icon of an earlier site.
        On Error Resume Next
        Dim response As HttpWebResponse = request.GetResponse()
        Dim responseStream As IO.Stream = response.GetResponseStream()
        ' An Image made by FromStream needs its stream open for as long as it is drawn, so the
        ' icon is copied into a Bitmap of its own and the response is closed.
        Dim favicon As Image = New Bitmap(Image.FromStream(responseStream))
        response.Close()
        ' SiteIcon is shared by all four tabs, so it shows the icon from whichever handler ran
        ' last, which can belong to a tab that is not visible.
        If favicon IsNot Nothing Then
            SiteIcon.Image = favicon
        Else
            SiteIcon.Image = Nothing
        End If

        ' Captures the tab's current address with the WebsitesScreenshot component and requests
        ' the image only when the result is Captured. The component is disposed in both cases.
        Dim shot As New WebsitesScreenshot.WebsitesScreenshot

        With shot
            If .CaptureWebpage(Browser2.Url.ToString) = WebsitesScreenshot.WebsitesScreenshot.Result.Captured Then
                .GetImage()
            End If
        End With
        shot.Dispose()
        ' The icon request and the capture run synchronously in this event handler, so the tab
        ' label changes only after both return.
        TabLabel2.Text = Browser2.DocumentTitle

    End Sub

    ''' <summary>
    ''' Runs the same icon, capture and label steps as the second tab. Here On Error Resume Next
    ''' comes first, so it also covers building the icon address and creating the request.
    ''' </summary>
    Private Sub Browser3_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles Browser3.DocumentCompleted
        On Error Resume Next
        Dim favurl As String = "http://" & Me.Browser3.Url.Host & "/favicon.ico"

        Dim request As WebRequest = HttpWebRequest.Create(favurl)
        ' A failed request or an undecodable icon is skipped, and the tab label is still updated.
        Dim response As HttpWebResponse = request.GetResponse()
        Dim responseStream As IO.Stream = response.GetResponseStream()
        Dim favicon As Image = New Bitmap(Image.FromStream(responseStream))
        response.Close()
        If favicon IsNot Nothing Then
            SiteIcon.Image = favicon
        Else
            SiteIcon.Image = Nothing
        End If

        Dim shot As New WebsitesScreenshot.WebsitesScreenshot

        With shot
            If .CaptureWebpage(Browser3.Url.ToString) = WebsitesScreenshot.WebsitesScreenshot.Result.Captured Then
                .GetImage()
            End If
        End With
        On Error Resume Next
        shot.Dispose()
        TabLabel3.Text = Browser3.DocumentTitle

    End Sub

    Private Sub Browser4_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles Browser4.DocumentCompleted
        On Error Resume Next
        ' Both operands are Strings, so + concatenates here exactly as & does in the other
        ' handlers.
        Dim favurl As String = "http://" + Me.Browser4.Url.Host + "/favicon.ico"

        Dim request As WebRequest = HttpWebRequest.Create(favurl)
        ' A failed request or an undecodable icon is skipped, and the tab label is still updated.
        Dim response As HttpWebResponse = request.GetResponse()
        Dim responseStream As IO.Stream = response.GetResponseStream()
        Dim favicon As Image = New Bitmap(Image.FromStream(responseStream))
        response.Close()
        If favicon IsNot Nothing Then
            SiteIcon.Image = favicon
        Else
            SiteIcon.Image = Nothing
        End If

        Dim shot As New WebsitesScreenshot.WebsitesScreenshot

        With shot
            If .CaptureWebpage(Browser4.Url.ToString) = WebsitesScreenshot.WebsitesScreenshot.Result.Captured Then
                .GetImage()
            End If
        End With
        shot.Dispose()
        TabLabel4.Text = Browser4.DocumentTitle
    End Sub

    Private Sub URL_TextChanged(sender As Object, e As EventArgs) Handles URL.TextChanged

    End Sub

    ''' <summary>
    ''' Two handlers here, this one and Browser1_Navigating1, both handle Browser1.Navigating, and
    ''' each runs on every navigation. Browser1.Url is still the previous page here, so the address
    ''' comes from the event.
    ''' </summary>
    Private Sub Browser1_Navigating(sender As Object, e As WebBrowserNavigatingEventArgs) Handles Browser1.Navigating
        On Error Resume Next
        URL.Text = e.Url.ToString()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs)

    End Sub

    Private Sub About_Click(sender As Object, e As EventArgs) Handles About.Click
        ' Uses the project's default AboutForm instance, so repeat clicks show that one form
        ' rather than opening new copies.
        AboutForm.Show()
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Options.Show()
    End Sub

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        ' Home button. It rereads Home from the registry on each click instead of caching it, so a
        ' changed value takes effect on the next click without a restart. It relies on Load having
        ' created Software\Zuro, since this line runs before any error handling.
        URL.Text = My.Computer.Registry.CurrentUser.OpenSubKey(
            "Software").OpenSubKey(
                "Zuro",
                True).GetValue("Home", "http://www.homepage.example")
        ' Only the visible browser is sent home. Each branch rereads the same value with the same
        ' default address.
        If Browser1.Visible Then
            On Error Resume Next
            Browser1.Navigate(My.Computer.Registry.CurrentUser.OpenSubKey(
                              "Software").OpenSubKey(
                                  "Zuro",
                                  True).GetValue("Home", "http://www.homepage.example"))
        End If
        If Browser2.Visible Then
            On Error Resume Next
            Browser2.Navigate(My.Computer.Registry.CurrentUser.OpenSubKey(
                              "Software").OpenSubKey(
                                  "Zuro",
                                  True).GetValue("Home", "http://www.homepage.example"))
        End If
        If Browser3.Visible Then
            On Error Resume Next
            Browser3.Navigate(My.Computer.Registry.CurrentUser.OpenSubKey(
                              "Software").OpenSubKey(
                                  "Zuro",
                                  True).GetValue("Home", "http://www.homepage.example"))
        End If
        If Browser4.Visible Then
            On Error Resume Next
            Browser4.Navigate(My.Computer.Registry.CurrentUser.OpenSubKey(
                              "Software").OpenSubKey(
                                  "Zuro",
                                  True).GetValue("Home", "http://www.homepage.example"))
        End If
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        ' Reloads only the current tab's page, chosen by the same Visible test as the other
        ' toolbar buttons.
        If Browser1.Visible Then
            On Error Resume Next
            Browser1.Refresh()
        End If
        If Browser2.Visible Then
            On Error Resume Next
            Browser2.Refresh()
        End If
        If Browser3.Visible Then
            On Error Resume Next
            Browser3.Refresh()
        End If
        If Browser4.Visible Then
            On Error Resume Next
            Browser4.Refresh()
        End If
    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        ' Stops loading in the current tab only. Background tabs keep loading.
        If Browser1.Visible Then
            On Error Resume Next
            Browser1.Stop()
        End If
        If Browser2.Visible Then
            On Error Resume Next
            Browser2.Stop()
        End If
        If Browser3.Visible Then
            On Error Resume Next
            Browser3.Stop()
        End If
        If Browser4.Visible Then
            On Error Resume Next
            Browser4.Stop()
        End If
    End Sub

    ''' <summary>
    ''' This is the second Browser1.Navigating handler. It runs the same icon and capture steps as
    ''' the DocumentCompleted handlers, then sets the first tab's label and the window caption from
    ''' Browser1's DocumentTitle.
    ''' </summary>
    Private Sub Browser1_Navigating1(sender As Object, e As WebBrowserNavigatingEventArgs) Handles Browser1.Navigating
        SiteIcon.BackColor = Color.Transparent
        ' Browser1.Url is Nothing before the first page loads. With this line placed first, the
        ' failing address line is skipped, every later network step fails in turn, favicon stays
        ' Nothing and SiteIcon is cleared.
        On Error Resume Next
        Dim favurl As String = "http://" & Me.Browser1.Url.Host & "/favicon.ico"

        Dim request As WebRequest = HttpWebRequest.Create(favurl)
        On Error Resume Next
        Dim response As HttpWebResponse = request.GetResponse()
        Dim responseStream As IO.Stream = response.GetResponseStream()
        Dim favicon As Image = New Bitmap(Image.FromStream(responseStream))
        response.Close()
        If favicon IsNot Nothing Then
            SiteIcon.Image = favicon
        Else
            SiteIcon.Image = Nothing
        End If

        Dim shot As New WebsitesScreenshot.WebsitesScreenshot

        With shot
            If .CaptureWebpage(Browser1.Url.ToString) = WebsitesScreenshot.WebsitesScreenshot.Result.Captured Then
                .GetImage()
            End If
        End With
        On Error Resume Next
        shot.Dispose()
        TabLabel1.Text = Browser1.DocumentTitle
        Me.Text = Browser1.DocumentTitle & ": Zuro"
    End Sub

    Private Sub TabImage1_MouseHover(sender As Object, e As EventArgs)
        ' Hovering over the tab image makes the header panel transparent, and the matching
        ' MouseLeave handler restores AppWorkspace.
        TabPanel1.BackColor = Color.Transparent
    End Sub

    Private Sub TabImage1_MouseLeave(sender As Object, e As EventArgs)
        TabPanel1.BackColor = SystemColors.AppWorkspace
    End Sub
    Private Sub TabImage2_MouseHover(sender As Object, e As EventArgs)
        TabPanel2.BackColor = Color.Transparent
    End Sub

    Private Sub TabImage2_MouseLeave(sender As Object, e As EventArgs)
        TabPanel2.BackColor = SystemColors.AppWorkspace
    End Sub
    Private Sub TabImage3_MouseHover(sender As Object, e As EventArgs)
        TabPanel3.BackColor = Color.Transparent
    End Sub
    Private Sub TabImage3_MouseLeave(sender As Object, e As EventArgs)
        TabPanel3.BackColor = SystemColors.AppWorkspace

    End Sub
    Private Sub TabImage4_MouseHover(sender As Object, e As EventArgs)
        TabPanel4.BackColor = Color.Transparent
    End Sub
    Private Sub TabImage4_MouseLeave(sender As Object, e As EventArgs)
        TabPanel4.BackColor = SystemColors.AppWorkspace
    End Sub

    Private Sub TabControl1_Paint(sender As Object, e As PaintEventArgs) Handles TabControl1.Paint

    End Sub


    Private Sub TabControl1_TabIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.TabIndexChanged

    End Sub


    ''' <summary>
    ''' Runs the icon, capture and label steps for the second tab when a navigation starts. It also
    ''' writes the window caption, so the caption follows whichever tab navigated last, even a
    ''' hidden one.
    ''' </summary>
    Private Sub Browser2_Navigating(sender As Object, e As WebBrowserNavigatingEventArgs) Handles Browser2.Navigating
        On Error Resume Next
        ' Because On Error Resume Next is already active, a Url of Nothing here leaves favurl
        ' unset, and the following lines fail and are skipped down to clearing SiteIcon.
        Dim favurl As String = "http://" & Me.Browser2.Url.Host & "/favicon.ico"

        Dim request As WebRequest = HttpWebRequest.Create(favurl)
        On Error Resume Next
        Dim response As HttpWebResponse = request.GetResponse()
        Dim responseStream As IO.Stream = response.GetResponseStream()
        Dim favicon As Image = New Bitmap(Image.FromStream(responseStream))
        response.Close()
        If favicon IsNot Nothing Then
            SiteIcon.Image = favicon
        Else
            SiteIcon.Image = Nothing
        End If

        Dim shot As New WebsitesScreenshot.WebsitesScreenshot

        With shot
            If .CaptureWebpage(Browser2.Url.ToString) = WebsitesScreenshot.WebsitesScreenshot.Result.Captured Then
                .GetImage()
            End If
        End With
        On Error Resume Next
        shot.Dispose()
        TabLabel2.Text = Browser2.DocumentTitle
        Me.Text = Browser2.DocumentTitle & ": Zuro"
    End Sub

    ''' <summary>
    ''' Mirrors the second tab's Navigating handler for the third tab, including the caption update.
    ''' </summary>
    Private Sub Browser3_Navigating(sender As Object, e As WebBrowserNavigatingEventArgs) Handles Browser3.Navigating
        ' Url is Nothing until this tab has loaded a page.
        On Error Resume Next
        Dim favurl As String = "http://" & Me.Browser3.Url.Host & "/favicon.ico"

        Dim request As WebRequest = HttpWebRequest.Create(favurl)
        On Error Resume Next
        Dim response As HttpWebResponse = request.GetResponse()
        Dim responseStream As IO.Stream = response.GetResponseStream()
        Dim favicon As Image = New Bitmap(Image.FromStream(responseStream))
        response.Close()
        If favicon IsNot Nothing Then
            SiteIcon.Image = favicon
        Else
            SiteIcon.Image = Nothing
        End If

        Dim shot As New WebsitesScreenshot.WebsitesScreenshot

        With shot
            If .CaptureWebpage(Browser3.Url.ToString) = WebsitesScreenshot.WebsitesScreenshot.Result.Captured Then
                .GetImage()
            End If
        End With
        On Error Resume Next
        shot.Dispose()
        TabLabel3.Text = Browser3.DocumentTitle
        Me.Text = Browser3.DocumentTitle & ": Zuro"
    End Sub

    ''' <summary>
    ''' Mirrors the second tab's Navigating handler for the fourth tab, including the caption
    ''' update.
    ''' </summary>
    Private Sub Browser4_Navigating(sender As Object, e As WebBrowserNavigatingEventArgs) Handles Browser4.Navigating
        ' Url is Nothing until this tab has loaded a page.
        On Error Resume Next
        Dim favurl As String = "http://" & Me.Browser4.Url.Host & "/favicon.ico"

        Dim request As WebRequest = HttpWebRequest.Create(favurl)
        On Error Resume Next
        Dim response As HttpWebResponse = request.GetResponse()
        Dim responseStream As IO.Stream = response.GetResponseStream()
        Dim favicon As Image = New Bitmap(Image.FromStream(responseStream))
        response.Close()
        If favicon IsNot Nothing Then
            SiteIcon.Image = favicon
        Else
            SiteIcon.Image = Nothing
        End If

        Dim shot As New WebsitesScreenshot.WebsitesScreenshot

        With shot
            If .CaptureWebpage(Browser4.Url.ToString) = WebsitesScreenshot.WebsitesScreenshot.Result.Captured Then
                .GetImage()
            End If
        End With
        On Error Resume Next
        shot.Dispose()
        TabLabel4.Text = Browser4.DocumentTitle
        Me.Text = Browser4.DocumentTitle & ": Zuro"
    End Sub

    Private Sub Back_MouseHover(sender As Object, e As EventArgs) Handles Back.MouseHover


    End Sub

    ''' <summary>
    ''' On each tick, the ElseIf chain copies the status text of the first visible browser, checked
    ''' in order 1 to 4. Tab clicks leave exactly one browser visible, so this is the current tab's
    ''' status. If none were visible, StatusText would keep its last text.
    ''' </summary>
    Private Sub Timer1_Tick_1(sender As Object, e As EventArgs) Handles Timer1.Tick
        If Browser1.Visible Then
            StatusText.Text = Browser1.StatusText
        ElseIf Browser2.Visible Then
            StatusText.Text = Browser2.StatusText
        ElseIf Browser3.Visible Then
            StatusText.Text = Browser3.StatusText
        ElseIf Browser4.Visible Then
            StatusText.Text = Browser4.StatusText
        End If
    End Sub

    ''' <summary>
    ''' TabPanel1, which holds TabLabel1, is the first tab's header.
    ''' </summary>
    Private Sub TabPanel1_Click(sender As Object, e As EventArgs) Handles TabPanel1.Click
        Browser1.Visible = True
        Browser2.Visible = False
        Browser3.Visible = False
        Browser4.Visible = False
        ControlsPanel.BringToFront()
        TabLabel1.Text = Browser1.DocumentTitle
        ' Url is Nothing until the first page has loaded.
        On Error Resume Next
        URL.Text = Browser1.Url.ToString
    End Sub

    ''' <summary>
    ''' Hovering darkens the header to ControlDarkDark, and the MouseLeave handlers below return it
    ''' to AppWorkspace.
    ''' </summary>
    Private Sub TabPanel1_MouseHover(sender As Object, e As EventArgs) Handles TabPanel1.MouseHover
        TabPanel1.BackColor = SystemColors.ControlDarkDark
    End Sub

    ''' <summary>
    ''' Switches to the second tab and shows its address. If no page has loaded yet, the label is
    ''' still set.
    ''' </summary>
    Private Sub TabPanel2_Click(sender As Object, e As EventArgs) Handles TabPanel2.Click
        Browser2.Visible = True
        Browser1.Visible = False
        Browser3.Visible = False
        Browser4.Visible = False
        On Error Resume Next
        URL.Text = Browser2.Url.ToString
        TabLabel2.Text = Browser2.DocumentTitle
    End Sub

    Private Sub TabPanel2_MouseHover(sender As Object, e As EventArgs) Handles TabPanel2.MouseHover
        TabPanel2.BackColor = SystemColors.ControlDarkDark
    End Sub

    ''' <summary>
    ''' Switches to the third tab, raises ControlsPanel, then fills the address box and label. A tab
    ''' with no Url yet skips only the address line.
    ''' </summary>
    Private Sub TabPanel3_Click(sender As Object, e As EventArgs) Handles TabPanel3.Click
        Browser3.Visible = True
        Browser1.Visible = False
        Browser2.Visible = False
        Browser4.Visible = False
        ControlsPanel.BringToFront()
        On Error Resume Next
        URL.Text = Browser3.Url.ToString
        TabLabel3.Text = Browser3.DocumentTitle

    End Sub
    Private Sub TabPanel3_MouseHover(sender As Object, e As EventArgs) Handles TabPanel3.MouseHover
        TabPanel3.BackColor = SystemColors.ControlDarkDark
    End Sub

    ''' <summary>
    ''' Switches to the fourth tab in the same way as the third, with the same skip when Url is
    ''' Nothing.
    ''' </summary>
    Private Sub TabPanel4_Click(sender As Object, e As EventArgs) Handles TabPanel4.Click
        Browser4.Visible = True
        Browser1.Visible = False
        Browser2.Visible = False
        Browser3.Visible = False
        ControlsPanel.BringToFront()
        On Error Resume Next
        URL.Text = Browser4.Url.ToString
        TabLabel4.Text = Browser4.DocumentTitle
    End Sub

    Private Sub TabPanel4_MouseHover(sender As Object, e As EventArgs) Handles TabPanel4.MouseHover
        TabPanel4.BackColor = SystemColors.ControlDarkDark
    End Sub

    ''' <summary>
    ''' Restores the header colour set on hover. The same applies to the three MouseLeave handlers
    ''' that follow.
    ''' </summary>
    Private Sub TabPanel1_MouseLeave(sender As Object, e As EventArgs) Handles TabPanel1.MouseLeave
        TabPanel1.BackColor = SystemColors.AppWorkspace
    End Sub

    Private Sub TabPanel2_MouseLeave(sender As Object, e As EventArgs) Handles TabPanel2.MouseLeave
        TabPanel2.BackColor = SystemColors.AppWorkspace
    End Sub

    Private Sub TabPanel3_MouseLeave(sender As Object, e As EventArgs) Handles TabPanel3.MouseLeave
        TabPanel3.BackColor = SystemColors.AppWorkspace
    End Sub

    Private Sub TabPanel4_MouseLeave(sender As Object, e As EventArgs) Handles TabPanel4.MouseLeave
        TabPanel4.BackColor = SystemColors.AppWorkspace
    End Sub

    Private Sub Browser1_NewWindow(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Browser1.NewWindow

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' New-tab button. Each click reveals the first hidden header among tabs 2, 3 and 4, so with
    ''' all three hidden it takes three clicks to show them all. The browsers already exist, so
    ''' nothing is created here. The first tab's header is never touched.
    ''' </summary>
    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        If Not Me.TabPanel2.Visible Then
            TabPanel2.Visible = True
            TabLabel2.Visible = True

        ElseIf Not Me.TabPanel3.Visible Then
            TabPanel3.Visible = True
            TabLabel3.Visible = True

        ElseIf Not Me.TabPanel4.Visible Then
            TabPanel4.Visible = True
            TabLabel4.Visible = True
            ' Once the fourth header is shown there is no hidden tab left to reveal, so the button
            ' is disabled.
            PictureBox5.Enabled = False
        End If
    End Sub

    Private Sub TabPanel1_Paint(sender As Object, e As PaintEventArgs) Handles TabPanel1.Paint

    End Sub

    Private Sub TabLabel2_Click(sender As Object, e As EventArgs) Handles TabLabel2.Click

    End Sub

    Private Sub TabPanel2_Paint(sender As Object, e As PaintEventArgs) Handles TabPanel2.Paint

    End Sub

    Private Sub TabPanel3_Paint(sender As Object, e As PaintEventArgs) Handles TabPanel3.Paint

    End Sub
End Class
