''' <summary>
''' Hosts a WebBrowser control with an address box, navigation buttons and a menu of fixed sites.
''' Typed addresses go through browserUrl and Navigate, which build a Uri and report bad input in a
''' message box, while buttons and menu items call the control directly. The control's Navigating
''' and Navigated events feed back into the form: the status label shows progress, and after each
''' navigation the address box is overwritten with the loaded URL and the status returns to "Ready".
''' Because Load turns on KeyPreview, pressing Enter anywhere on the form starts Navigate.
''' </summary>
Public Class GTABrowser

    Private Sub GTABrowser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        webBrowser1.AllowNavigation = True
        webBrowser1.IsWebBrowserContextMenuEnabled = True
        webBrowser1.WebBrowserShortcutsEnabled = True
        ' Lets the form see key presses before the focused child control does, so
        ' GTABrowser_KeyPress catches Enter typed into the address box.
        Me.KeyPreview = True
        ' Mono's ToolStrip sizes a hosted text box by its text, not by its Size, so the
        ' designer's width is kept as the box's minimum.
        browserAddressTextBox.TextBox.MinimumSize = browserAddressTextBox.Size
    End Sub

#Region "Properties"
    Private Property browserUrl() As String
        Get
            ' Trimming here means stray spaces around a pasted address never reach UriBuilder,
            ' while the setter stores text untouched.
            Return Me.browserAddressTextBox.Text.Trim()
        End Get
        Set(ByVal value As String)
            browserAddressTextBox.Text = value
        End Set
    End Property
#End Region

    Private Sub updateBrowserStatus(ByVal message As String)
        ' A blank or all-space message falls back to "Ready". For example, Navigated passes
        ' String.Empty and the label then reads "Ready".
        If message.Trim() = String.Empty Then
            message = "Ready"
        End If
        browserStatusLabel.Text = message

    End Sub

#Region "Button Click Handlers"
    Private Sub browserGoButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles browserGoButton.Click
        Navigate()
    End Sub

    ''' <summary>
    ''' Shared by the Go button and the Enter key, and the only path that reads the address box.
    ''' </summary>
    Private Sub Navigate()
        Try
            webBrowser1.Navigate(New UriBuilder(browserUrl).Uri)
        Catch
            ' The bare Catch also covers exceptions thrown by webBrowser1.Navigate itself, and all
            ' of them get the same message with the form's title as caption.
            MessageBox.Show("Invalid Url.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub browserBackButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles browserBackButton.Click
        ' Any return value from GoBack or GoForward is ignored, so pressing these buttons with no
        ' history does nothing visible.
        webBrowser1.GoBack()
    End Sub

    Private Sub browserForwardButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles browserForwardButton.Click
        webBrowser1.GoForward()
    End Sub

#End Region

#Region "webBrowser1 Event Handlers"
    ' Updates the URL TextBox as the WebBrowser goes to new addresses
    Private Sub webBrowser1_Navigated(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles webBrowser1.Navigated
        ' Writing the URL the control actually loaded means redirects and clicked links replace
        ' whatever the user typed.
        browserUrl = e.Url.ToString()
        ' Pairs with the "Navigating..." text set in webBrowser1_Navigating, so the status shows
        ' progress only between these two events.
        updateBrowserStatus(String.Empty)
    End Sub

    Private Sub webBrowser1_Navigating(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserNavigatingEventArgs) Handles webBrowser1.Navigating
        updateBrowserStatus("Navigating...")
    End Sub

    Public Sub GTABrowser_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress

        ' vbCr is the character Enter produces. With KeyPreview on, this fires whichever control
        ' has focus, not only the address box.
        If e.KeyChar = vbCr Then
            Navigate()
        End If
    End Sub
#End Region

  
    Private Sub browserStopButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles browserStopButton.Click
        ' Stop halts the current load, but the status label keeps whatever the last Navigating or
        ' Navigated event set.
        Me.webBrowser1.Stop()
    End Sub

    Private Sub browserHomeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles browserHomeButton.Click
        ' These string navigations skip Navigate(), so no UriBuilder step and no "Invalid Url."
        ' message. The address box still updates through the Navigated event.
        Me.webBrowser1.Navigate("www.dalsatra.example")
    End Sub

    Private Sub JarjarsGTAPageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JarjarsGTAPageToolStripMenuItem.Click
        ' Opens the same address as the Home button.
        Me.webBrowser1.Navigate("www.dalsatra.example")
    End Sub

    Private Sub StevemsGTAPageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StevemsGTAPageToolStripMenuItem.Click
        Me.webBrowser1.Navigate("www.modder-one.example")
    End Sub

    Private Sub OcramsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OcramsToolStripMenuItem.Click
        Me.webBrowser1.Navigate("http://modder-two.example/")
    End Sub

    Private Sub GTAForumsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GTAForumsToolStripMenuItem.Click
        Me.webBrowser1.Navigate("www.gtaforums.com")
    End Sub

    Private Sub GTAGarageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GTAGarageToolStripMenuItem.Click
        Me.webBrowser1.Navigate("www.gtagarage.com")
    End Sub

    Private Sub GTAToolsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GTAToolsToolStripMenuItem.Click
        Me.webBrowser1.Navigate("www.gtatools.com")
    End Sub

    Private Sub GTADownloadscomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GTADownloadscomToolStripMenuItem.Click
        Me.webBrowser1.Navigate("www.gta-downloads.com")
    End Sub

    Private Sub GTAmodsdeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GTAmodsdeToolStripMenuItem.Click
        Me.webBrowser1.Navigate("www.gta-mods.de")
    End Sub

    Private Sub GTAActioncomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GTAActioncomToolStripMenuItem.Click
        Me.webBrowser1.Navigate("www.gta-action.com")
    End Sub

    Private Sub PatrickWGTAModdingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PatrickWGTAModdingToolStripMenuItem.Click
        Me.webBrowser1.Navigate("http://modder-three.example/")
    End Sub

    Private Sub MainPageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainPageToolStripMenuItem.Click
        Me.webBrowser1.Navigate("www.gtanet.com")
    End Sub

    Private Sub GTA3ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GTA3ToolStripMenuItem.Click
        Me.webBrowser1.Navigate("http://www.gta3.com/")
    End Sub

    Private Sub GTAViceCityToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GTAViceCityToolStripMenuItem.Click
        Me.webBrowser1.Navigate("http://www.gtavice.com/")
    End Sub

    Private Sub GTASanAnToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GTASanAnToolStripMenuItem.Click
        Me.webBrowser1.Navigate("http://www.gtasanandreas.net/")
    End Sub

    Private Sub GTALCSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GTALCSToolStripMenuItem.Click
        Me.webBrowser1.Navigate("http://www.gtalibertycitystories.net/")
    End Sub

    Private Sub GTA4ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GTA4ToolStripMenuItem.Click
        Me.webBrowser1.Navigate("http://www.gta4.net/")
    End Sub

    Private Sub browserRefreshButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles browserRefreshButton.Click
        ' Reloads the current page without reading the address box, so text edited there but not
        ' submitted is left as typed.
        Me.webBrowser1.Refresh()
    End Sub

    Private Sub GTAUniverseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GTAUniverseToolStripMenuItem.Click
        Me.webBrowser1.Navigate("http://www.gtauniverse.net")
    End Sub

    Private Sub browserSearchButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles browserSearchButton.Click
        ' Goes to a fixed address and does not use the address box text.
        Me.webBrowser1.Navigate("http://www.google.com")
    End Sub
End Class
