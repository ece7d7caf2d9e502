''' <summary>
''' Checks the built-in browser form reached from the panel: which page each help or visit action
''' opens, and how its address box, navigation buttons, quick links and error box behave.
''' HelpBrowser opens it through the help link and returns the default instance from My.Forms, so
''' tests act on the same form the panel showed. Assertions read the address box, title and status
''' label, not page content.
''' </summary>
Public Class GTABrowserTests
    Inherits FormsTest

    Private Shared Function HelpBrowser() As GTABrowser
        Dim panel As Form1 = ShownForm1()
        ClickLink(panel.LinkLabel5)
        Return My.Forms.GTABrowser
    End Function

    <Fact>
    Public Sub HelpAndVisitOpenTheirPagesInGTABrowser()
        Dim panel As Form1 = ShownForm1()
        Const readme As String = "http://www.gtapage.example/backupsaves/readme.html"
        Const gtaPage As String = "http://www.gtapage.example/"
        ' There are four openers, two for each page, each paired with the expected window title
        ' and address.
        For Each page In {
                (Open:=DirectCast(Sub() ClickLink(panel.LinkLabel5), Action), Title:="BackUpSaves Online ReadMe - GTABrowser", Address:=readme),
                (Open:=Sub() panel.HelpToolStripMenuItem.PerformClick(), Title:="BackUpSaves Online ReadMe - GTABrowser", Address:=readme),
                (Open:=Sub() Raise(panel.Label2, "OnClick", EventArgs.Empty), Title:="dalsatra's GTA Page - GTABrowser", Address:=gtaPage),
                (Open:=Sub() panel.VisitJarjarsGTAPageToolStripMenuItem.PerformClick(), Title:="dalsatra's GTA Page - GTABrowser", Address:=gtaPage)}
            ' Disposing the default instance makes My.Forms create a new one, so each opener is
            ' checked on a fresh form, not the one the previous round left visible.
            My.Forms.GTABrowser.Dispose()
            page.Open()
            Assert.True(My.Forms.GTABrowser.Visible)
            Assert.Equal(page.Title, My.Forms.GTABrowser.Text)
            Assert.Equal(page.Address, My.Forms.GTABrowser.browserAddressTextBox.Text)
            Assert.Equal("Ready", My.Forms.GTABrowser.browserStatusLabel.Text)
        Next
    End Sub

    <Fact>
    Public Sub TypedAddressGoesWithGoAndWithEnter()
        Dim browser As GTABrowser = HelpBrowser()
        ' The address box must be at least 200 pixels wide.
        Assert.True(browser.browserAddressTextBox.Bounds.Width >= 200)
        browser.browserAddressTextBox.Text = "http://typed.example/one"
        browser.browserGoButton.PerformClick()
        ' The spaces around the second address must be trimmed, since Forward later shows it
        ' without them. PressEnter sends the key so that key previews run as they do for a typed
        ' key.
        browser.browserAddressTextBox.Text = " http://typed.example/two "
        PressEnter(browser.browserAddressTextBox.TextBox)
        ' Back and Forward must move through the two typed addresses in order, whether each was
        ' reached with Go or with Enter.
        browser.browserBackButton.PerformClick()
        Assert.Equal("http://typed.example/one", browser.browserAddressTextBox.Text)
        browser.browserForwardButton.PerformClick()
        Assert.Equal("http://typed.example/two", browser.browserAddressTextBox.Text)
        Assert.Equal("Ready", browser.browserStatusLabel.Text)
    End Sub

    <Fact>
    Public Sub QuickLinksBackForwardRefreshHomeAndSearch()
        Dim browser As GTABrowser = HelpBrowser()
        browser.JarjarsGTAPageToolStripMenuItem.PerformClick()
        browser.GTAForumsToolStripMenuItem.PerformClick()
        browser.browserBackButton.PerformClick()
        Assert.Equal("http://www.dalsatra.example/", browser.browserAddressTextBox.Text)
        browser.browserForwardButton.PerformClick()
        Assert.Equal("http://www.gtaforums.com/", browser.browserAddressTextBox.Text)
        ' A second Forward at the end of the history leaves the address as it was.
        browser.browserForwardButton.PerformClick()
        Assert.Equal("http://www.gtaforums.com/", browser.browserAddressTextBox.Text)
        ' Refresh reloads the current page, so text typed without Go is replaced by the current
        ' address.
        browser.browserAddressTextBox.Text = "typed, not gone to"
        browser.browserRefreshButton.PerformClick()
        Assert.Equal("http://www.gtaforums.com/", browser.browserAddressTextBox.Text)
        ' Home must lead to the same page as the first quick link, and Search to the search page.
        browser.browserHomeButton.PerformClick()
        Assert.Equal("http://www.dalsatra.example/", browser.browserAddressTextBox.Text)
        browser.browserSearchButton.PerformClick()
        Assert.Equal("http://www.google.com/", browser.browserAddressTextBox.Text)
    End Sub

    <Fact>
    Public Sub AddressThatIsNotAUrlShowsInvalidUrl()
        Dim browser As GTABrowser = HelpBrowser()
        browser.browserAddressTextBox.Text = "not a url"
        ' The opener returns only after the error box is closed. The box's title must match the
        ' browser's, and no navigation may have happened, so Back stays unavailable.
        Dim box As Form = WithDialog(Sub() browser.browserGoButton.PerformClick(), Sub(shown) Return)
        Assert.NotNull(box)
        Assert.Equal(browser.Text, box.Text)
        Assert.False(browser.webBrowser1.CanGoBack)
    End Sub
End Class
