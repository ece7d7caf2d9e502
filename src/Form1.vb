''' <summary>
''' Backs up three saved-game folders and switches the main window between on-screen and tray modes.
''' Each backup handler copies the folder in one settings pair (the savesloc setting to the
''' backuploc setting) into a folder named after today's date. Link labels, labels and menu items
''' lead to the same copies, dialogs and browser pages. Hiding the window shows the NotifyIcon, and
''' showing the window hides it again. On load, three fixed backup folders are created; Options and
''' About open modally, while the shared GTABrowser form opens modelessly and is retargeted on each
''' click.
''' </summary>
Public Class Form1

    Private Sub LinkLabel7_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        ' Hiding keeps the form and its state alive instead of closing it;
        ' ViewControlPanelToolStripMenuItem_Click reverses both steps.
        Me.Visible = False
        Me.NotifyIcon1.Visible = True
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' The whole folder tree is copied, and files are overwritten because the last argument is
        ' True. The target is the backup setting with today's date appended as VB converts it to
        ' text, with no separator added. All backups made on one day therefore land in the same
        ' folder, and a later backup replaces matching files. If the source folder is missing the
        ' call throws, and nothing here catches it.
        My.Computer.FileSystem.CopyDirectory(My.Settings.gta3savesloc, My.Settings.gta3backuploc & Today.Date, True)
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' Same copy rule as above, using the vc settings pair.
        My.Computer.FileSystem.CopyDirectory(My.Settings.vcsavesloc, My.Settings.vcbackuploc & Today.Date, True)
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        ' Same copy rule as above, using the sa settings pair.
        My.Computer.FileSystem.CopyDirectory(My.Settings.sasavesloc, My.Settings.sabackuploc & Today.Date, True)
    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        ' ShowDialog blocks this form until Options closes.
        Options.ShowDialog()
    End Sub

    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        ' Show uses the default GTABrowser instance, so repeated clicks reuse one window and only
        ' change its caption and page.
        GTABrowser.Show()
        GTABrowser.Text = "BackUpSaves Online ReadMe - GTABrowser"
        GTABrowser.WebBrowser1.Navigate("www.gtapage.example\backupsaves\readme.html")
    End Sub

    Private Sub LinkLabel6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        About.ShowDialog()
    End Sub

    Private Sub BackUpSavesForGTA3ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackUpSavesForGTA3ToolStripMenuItem.Click
        ' Same copy as LinkLabel1_LinkClicked, reached from the menu instead.
        My.Computer.FileSystem.CopyDirectory(My.Settings.gta3savesloc, My.Settings.gta3backuploc & Today.Date, True)
    End Sub

    Private Sub BackUpSavesForViceCityToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackUpSavesForViceCityToolStripMenuItem.Click
        My.Computer.FileSystem.CopyDirectory(My.Settings.vcsavesloc, My.Settings.vcbackuploc & Today.Date, True)
    End Sub

    Private Sub BackUpSavesForSanAndreasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackUpSavesForSanAndreasToolStripMenuItem.Click
        My.Computer.FileSystem.CopyDirectory(My.Settings.sasavesloc, My.Settings.sabackuploc & Today.Date, True)
    End Sub

    Private Sub ViewControlPanelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewControlPanelToolStripMenuItem.Click
        ' Undoes LinkLabel7_LinkClicked: the window comes back and the tray icon goes away.
        Me.Visible = True
        Me.NotifyIcon1.Visible = False
    End Sub

    Private Sub OptionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsToolStripMenuItem.Click
        Options.ShowDialog()
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        GTABrowser.Show()
        GTABrowser.Text = "BackUpSaves Online ReadMe - GTABrowser"
        GTABrowser.WebBrowser1.Navigate("www.gtapage.example\backupsaves\readme.html")
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        About.ShowDialog()
    End Sub

    ''' <summary>
    ''' Application.Exit closes the open forms, with their closing events, then End stops the process.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Hiding the icon first removes it from the notification area rather than leaving it
        ' behind after the process stops.
        Me.NotifyIcon1.Visible = False
        Application.Exit()
        End
    End Sub


    Private Sub EMailMeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EMailMeToolStripMenuItem.Click
        ' Only displays fixed text; nothing is sent.
        MsgBox("My e-mail address is admin@savetool.example")
    End Sub

    Private Sub VisitJarjarsGTAPageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VisitJarjarsGTAPageToolStripMenuItem.Click
        GTABrowser.Show()
        GTABrowser.Text = "dalsatra's GTA Page - GTABrowser"
        GTABrowser.WebBrowser1.Navigate("www.gtapage.example")
    End Sub

    Private Sub TalkToMeOnMSNToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TalkToMeOnMSNToolStripMenuItem.Click
        MsgBox("My MSN contact is contact_user@mail.example")
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' CreateDirectory also builds missing parent folders and raises no error when the folder
        ' already exists, so this runs harmlessly on every start. These fixed paths are separate
        ' from the backup settings used by the copy handlers.
        My.Computer.FileSystem.CreateDirectory("C:\BackUpSaves\GTAVC Saves\")
        My.Computer.FileSystem.CreateDirectory("C:\BackUpSaves\GTASA Saves\")
        My.Computer.FileSystem.CreateDirectory("C:\BackUpSaves\GTA3 Saves\")
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        ' Same page and caption as VisitJarjarsGTAPageToolStripMenuItem_Click, reusing the one
        ' browser window.
        GTABrowser.Show()
        GTABrowser.Text = "dalsatra's GTA Page - GTABrowser"
        GTABrowser.WebBrowser1.Navigate("www.gtapage.example")
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        ' Same modal About dialog as the link label and the menu item.
        About.ShowDialog()
    End Sub
End Class
