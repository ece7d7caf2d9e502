<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GTABrowser
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GTABrowser))
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.simpleBrowserStatusStrip = New System.Windows.Forms.StatusStrip()
        Me.browserStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.webBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.simpleBrowserToolStrip = New System.Windows.Forms.ToolStrip()
        Me.browserBackButton = New System.Windows.Forms.ToolStripButton()
        Me.browserForwardButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.browserStopButton = New System.Windows.Forms.ToolStripButton()
        Me.browserRefreshButton = New System.Windows.Forms.ToolStripButton()
        Me.browserHomeButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.browserSearchButton = New System.Windows.Forms.ToolStripButton()
        Me.browserSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.browserAddressLabel = New System.Windows.Forms.ToolStripLabel()
        Me.browserAddressTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.browserGoButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripSplitButton()
        Me.JarjarsGTAPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GTAUniverseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StevemsGTAPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OcramsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GTAForumsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GTAGarageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GTAToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GTADownloadscomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GTAmodsdeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GTAActioncomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TheGTANetworkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MainPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GTA3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GTAViceCityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GTASanAnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GTALCSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GTA4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PatrickWGTAModdingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.simpleBrowserStatusStrip.SuspendLayout()
        Me.simpleBrowserToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.AutoSize = False
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(381, 20)
        Me.ToolStripStatusLabel1.Spring = True
        Me.ToolStripStatusLabel1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'simpleBrowserStatusStrip
        '
        Me.simpleBrowserStatusStrip.AutoSize = False
        Me.simpleBrowserStatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.browserStatusLabel, Me.ToolStripStatusLabel1})
        Me.simpleBrowserStatusStrip.Location = New System.Drawing.Point(0, 466)
        Me.simpleBrowserStatusStrip.Name = "simpleBrowserStatusStrip"
        Me.simpleBrowserStatusStrip.Size = New System.Drawing.Size(777, 25)
        Me.simpleBrowserStatusStrip.TabIndex = 6
        Me.simpleBrowserStatusStrip.Text = "statusStrip1"
        '
        'browserStatusLabel
        '
        Me.browserStatusLabel.AutoSize = False
        Me.browserStatusLabel.Name = "browserStatusLabel"
        Me.browserStatusLabel.Size = New System.Drawing.Size(381, 20)
        Me.browserStatusLabel.Spring = True
        Me.browserStatusLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'webBrowser1
        '
        Me.webBrowser1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.webBrowser1.Location = New System.Drawing.Point(0, 25)
        Me.webBrowser1.Name = "webBrowser1"
        Me.webBrowser1.Size = New System.Drawing.Size(777, 466)
        Me.webBrowser1.TabIndex = 5
        '
        'simpleBrowserToolStrip
        '
        Me.simpleBrowserToolStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.simpleBrowserToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.browserBackButton, Me.browserForwardButton, Me.ToolStripSeparator1, Me.browserStopButton, Me.browserRefreshButton, Me.browserHomeButton, Me.ToolStripSeparator2, Me.browserSearchButton, Me.browserSeparator, Me.browserAddressLabel, Me.browserAddressTextBox, Me.browserGoButton, Me.ToolStripSplitButton1, Me.ToolStripSeparator3})
        Me.simpleBrowserToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.simpleBrowserToolStrip.Name = "simpleBrowserToolStrip"
        Me.simpleBrowserToolStrip.Size = New System.Drawing.Size(766, 25)
        Me.simpleBrowserToolStrip.TabIndex = 4
        Me.simpleBrowserToolStrip.Text = "toolStrip1"
        '
        'browserBackButton
        '
        Me.browserBackButton.Image = CType(resources.GetObject("browserBackButton.Image"), System.Drawing.Image)
        Me.browserBackButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.browserBackButton.Name = "browserBackButton"
        Me.browserBackButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.browserBackButton.Size = New System.Drawing.Size(49, 22)
        Me.browserBackButton.Text = "Back"
        '
        'browserForwardButton
        '
        Me.browserForwardButton.Image = CType(resources.GetObject("browserForwardButton.Image"), System.Drawing.Image)
        Me.browserForwardButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.browserForwardButton.Name = "browserForwardButton"
        Me.browserForwardButton.Size = New System.Drawing.Size(67, 22)
        Me.browserForwardButton.Text = "Forward"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'browserStopButton
        '
        Me.browserStopButton.Image = CType(resources.GetObject("browserStopButton.Image"), System.Drawing.Image)
        Me.browserStopButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.browserStopButton.Name = "browserStopButton"
        Me.browserStopButton.Size = New System.Drawing.Size(49, 22)
        Me.browserStopButton.Text = "Stop"
        '
        'browserRefreshButton
        '
        Me.browserRefreshButton.Image = CType(resources.GetObject("browserRefreshButton.Image"), System.Drawing.Image)
        Me.browserRefreshButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.browserRefreshButton.Name = "browserRefreshButton"
        Me.browserRefreshButton.Size = New System.Drawing.Size(65, 22)
        Me.browserRefreshButton.Text = "Refresh"
        '
        'browserHomeButton
        '
        Me.browserHomeButton.Image = CType(resources.GetObject("browserHomeButton.Image"), System.Drawing.Image)
        Me.browserHomeButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.browserHomeButton.Name = "browserHomeButton"
        Me.browserHomeButton.Size = New System.Drawing.Size(54, 22)
        Me.browserHomeButton.Text = "Home"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'browserSearchButton
        '
        Me.browserSearchButton.Image = CType(resources.GetObject("browserSearchButton.Image"), System.Drawing.Image)
        Me.browserSearchButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.browserSearchButton.Name = "browserSearchButton"
        Me.browserSearchButton.Size = New System.Drawing.Size(60, 22)
        Me.browserSearchButton.Text = "Search"
        '
        'browserSeparator
        '
        Me.browserSeparator.Name = "browserSeparator"
        Me.browserSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'browserAddressLabel
        '
        Me.browserAddressLabel.Name = "browserAddressLabel"
        Me.browserAddressLabel.Size = New System.Drawing.Size(53, 22)
        Me.browserAddressLabel.Text = "Address: "
        '
        'browserAddressTextBox
        '
        Me.browserAddressTextBox.AutoSize = False
        Me.browserAddressTextBox.AutoToolTip = True
        Me.browserAddressTextBox.Name = "browserAddressTextBox"
        Me.browserAddressTextBox.Size = New System.Drawing.Size(200, 21)
        Me.browserAddressTextBox.ToolTipText = "The Location of the website you are currnetly viewing."
        '
        'browserGoButton
        '
        Me.browserGoButton.Image = CType(resources.GetObject("browserGoButton.Image"), System.Drawing.Image)
        Me.browserGoButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.browserGoButton.Name = "browserGoButton"
        Me.browserGoButton.Size = New System.Drawing.Size(40, 22)
        Me.browserGoButton.Text = "Go"
        '
        'ToolStripSplitButton1
        '
        Me.ToolStripSplitButton1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSplitButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.JarjarsGTAPageToolStripMenuItem, Me.GTAUniverseToolStripMenuItem, Me.StevemsGTAPageToolStripMenuItem, Me.OcramsToolStripMenuItem, Me.GTAForumsToolStripMenuItem, Me.GTAGarageToolStripMenuItem, Me.GTAToolsToolStripMenuItem, Me.GTADownloadscomToolStripMenuItem, Me.GTAmodsdeToolStripMenuItem, Me.GTAActioncomToolStripMenuItem, Me.TheGTANetworkToolStripMenuItem, Me.PatrickWGTAModdingToolStripMenuItem})
        Me.ToolStripSplitButton1.Image = CType(resources.GetObject("ToolStripSplitButton1.Image"), System.Drawing.Image)
        Me.ToolStripSplitButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton1.Name = "ToolStripSplitButton1"
        Me.ToolStripSplitButton1.Size = New System.Drawing.Size(91, 22)
        Me.ToolStripSplitButton1.Text = "Quick Links"
        '
        'JarjarsGTAPageToolStripMenuItem
        '
        Me.JarjarsGTAPageToolStripMenuItem.Name = "JarjarsGTAPageToolStripMenuItem"
        Me.JarjarsGTAPageToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.JarjarsGTAPageToolStripMenuItem.Text = "dalsatra's GTA Page"
        '
        'GTAUniverseToolStripMenuItem
        '
        Me.GTAUniverseToolStripMenuItem.Name = "GTAUniverseToolStripMenuItem"
        Me.GTAUniverseToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.GTAUniverseToolStripMenuItem.Text = "GTAUniverse"
        '
        'StevemsGTAPageToolStripMenuItem
        '
        Me.StevemsGTAPageToolStripMenuItem.Name = "StevemsGTAPageToolStripMenuItem"
        Me.StevemsGTAPageToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.StevemsGTAPageToolStripMenuItem.Text = "Modder One's GTA Page"
        '
        'OcramsToolStripMenuItem
        '
        Me.OcramsToolStripMenuItem.Name = "OcramsToolStripMenuItem"
        Me.OcramsToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.OcramsToolStripMenuItem.Text = "Modder Two's GTA Files"
        '
        'GTAForumsToolStripMenuItem
        '
        Me.GTAForumsToolStripMenuItem.Name = "GTAForumsToolStripMenuItem"
        Me.GTAForumsToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.GTAForumsToolStripMenuItem.Text = "GTAForums"
        '
        'GTAGarageToolStripMenuItem
        '
        Me.GTAGarageToolStripMenuItem.Name = "GTAGarageToolStripMenuItem"
        Me.GTAGarageToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.GTAGarageToolStripMenuItem.Text = "GTAGarage"
        '
        'GTAToolsToolStripMenuItem
        '
        Me.GTAToolsToolStripMenuItem.Name = "GTAToolsToolStripMenuItem"
        Me.GTAToolsToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.GTAToolsToolStripMenuItem.Text = "GTATools"
        '
        'GTADownloadscomToolStripMenuItem
        '
        Me.GTADownloadscomToolStripMenuItem.Name = "GTADownloadscomToolStripMenuItem"
        Me.GTADownloadscomToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.GTADownloadscomToolStripMenuItem.Text = "GTA-Downloads.com"
        '
        'GTAmodsdeToolStripMenuItem
        '
        Me.GTAmodsdeToolStripMenuItem.Name = "GTAmodsdeToolStripMenuItem"
        Me.GTAmodsdeToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.GTAmodsdeToolStripMenuItem.Text = "GTA-Mods.de"
        '
        'GTAActioncomToolStripMenuItem
        '
        Me.GTAActioncomToolStripMenuItem.Name = "GTAActioncomToolStripMenuItem"
        Me.GTAActioncomToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.GTAActioncomToolStripMenuItem.Text = "GTA-Action.com"
        '
        'TheGTANetworkToolStripMenuItem
        '
        Me.TheGTANetworkToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MainPageToolStripMenuItem, Me.GTA3ToolStripMenuItem, Me.GTAViceCityToolStripMenuItem, Me.GTASanAnToolStripMenuItem, Me.GTALCSToolStripMenuItem, Me.GTA4ToolStripMenuItem})
        Me.TheGTANetworkToolStripMenuItem.Name = "TheGTANetworkToolStripMenuItem"
        Me.TheGTANetworkToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.TheGTANetworkToolStripMenuItem.Text = "The GTA Network"
        '
        'MainPageToolStripMenuItem
        '
        Me.MainPageToolStripMenuItem.Name = "MainPageToolStripMenuItem"
        Me.MainPageToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.MainPageToolStripMenuItem.Text = "Main Page"
        '
        'GTA3ToolStripMenuItem
        '
        Me.GTA3ToolStripMenuItem.Name = "GTA3ToolStripMenuItem"
        Me.GTA3ToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.GTA3ToolStripMenuItem.Text = "GTA3"
        '
        'GTAViceCityToolStripMenuItem
        '
        Me.GTAViceCityToolStripMenuItem.Name = "GTAViceCityToolStripMenuItem"
        Me.GTAViceCityToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.GTAViceCityToolStripMenuItem.Text = "GTAViceCity"
        '
        'GTASanAnToolStripMenuItem
        '
        Me.GTASanAnToolStripMenuItem.Name = "GTASanAnToolStripMenuItem"
        Me.GTASanAnToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.GTASanAnToolStripMenuItem.Text = "GTASanAn"
        '
        'GTALCSToolStripMenuItem
        '
        Me.GTALCSToolStripMenuItem.Name = "GTALCSToolStripMenuItem"
        Me.GTALCSToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.GTALCSToolStripMenuItem.Text = "GTALCS"
        '
        'GTA4ToolStripMenuItem
        '
        Me.GTA4ToolStripMenuItem.Name = "GTA4ToolStripMenuItem"
        Me.GTA4ToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.GTA4ToolStripMenuItem.Text = "GTA4"
        '
        'PatrickWGTAModdingToolStripMenuItem
        '
        Me.PatrickWGTAModdingToolStripMenuItem.Name = "PatrickWGTAModdingToolStripMenuItem"
        Me.PatrickWGTAModdingToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.PatrickWGTAModdingToolStripMenuItem.Text = "Modder Three GTA Modding"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'GTABrowser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(777, 491)
        Me.Controls.Add(Me.simpleBrowserStatusStrip)
        Me.Controls.Add(Me.webBrowser1)
        Me.Controls.Add(Me.simpleBrowserToolStrip)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "GTABrowser"
        Me.Text = "GTABrowser"
        Me.simpleBrowserStatusStrip.ResumeLayout(False)
        Me.simpleBrowserStatusStrip.PerformLayout()
        Me.simpleBrowserToolStrip.ResumeLayout(False)
        Me.simpleBrowserToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents simpleBrowserStatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents browserStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents webBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents simpleBrowserToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents browserBackButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents browserForwardButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents browserStopButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents browserRefreshButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents browserHomeButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents browserSearchButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents browserSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents browserAddressLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents browserAddressTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents browserGoButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSplitButton1 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents JarjarsGTAPageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GTAUniverseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StevemsGTAPageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OcramsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GTAForumsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GTAGarageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GTAToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GTADownloadscomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GTAmodsdeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GTAActioncomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TheGTANetworkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainPageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GTA3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GTAViceCityToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GTASanAnToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GTALCSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GTA4ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PatrickWGTAModdingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
End Class
