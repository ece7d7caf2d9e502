''' <summary>
''' Checks the main panel, Form1, by firing its links and tray menu items through the Ui helpers and
''' then looking at the folders, files, settings and visibility they leave behind. Each test starts
''' from ShownForm1, which moves the working folder to a new temporary one, so the C:\BackUpSaves
''' folders made on load are found with Path.GetFullPath under it. Save and backup locations are
''' pointed at fresh folders through My.Settings before a trigger fires. The backup is then expected
''' in the backup folder with Today.Date appended.
''' </summary>
Public Class ControlPanelTests
    Inherits FormsTest

    <Fact>
    Public Sub StartCreatesTheThreeBackupFolders()
        ' Showing the form runs its load step, which is all this test needs from the panel.
        Dim panel As Form1 = ShownForm1()
        For Each folder As String In {"C:\BackUpSaves\GTA3 Saves\", "C:\BackUpSaves\GTAVC Saves\", "C:\BackUpSaves\GTASA Saves\"}
            Assert.True(Directory.Exists(Path.GetFullPath(folder)), folder)
        Next
    End Sub

    <Fact>
    Public Sub EachLinkAndTrayItemCopiesItsOwnGamesSavesToADatedFolderAgainOnTheSameDay()
        Dim panel As Form1 = ShownForm1()
        ' The order is GTA3, Vice City, San Andreas for the links and then again for the tray
        ' items, so i Mod 3 picks the game; for example, i = 4 is the Vice City tray item and game
        ' 1.
        Dim triggers As New List(Of Action) From {
            Sub() ClickLink(panel.LinkLabel1), Sub() ClickLink(panel.LinkLabel2), Sub() ClickLink(panel.LinkLabel3),
            Sub() panel.BackUpSavesForGTA3ToolStripMenuItem.PerformClick(),
            Sub() panel.BackUpSavesForViceCityToolStripMenuItem.PerformClick(),
            Sub() panel.BackUpSavesForSanAndreasToolStripMenuItem.PerformClick()}
        For i As Integer = 0 To triggers.Count - 1
            Dim game As Integer = i Mod 3
            ' All three games get new folders on every round, so the final check that the other
            ' two backup folders are empty is not spoiled by earlier rounds.
            Dim saves(2), backups(2) As String
            For g As Integer = 0 To 2
                saves(g) = NewFolder()
                ' The trailing separator matters because the target folder is built by plain
                ' concatenation with the date.
                backups(g) = NewFolder() & Path.DirectorySeparatorChar
            Next
            ' One file at the top and one in a subfolder check that the copy also takes nested
            ' folders. The file name does not depend on the game, since only the folder is under
            ' test.
            File.WriteAllText(Path.Combine(saves(game), "GTA3sf1.b"), "slot one")
            Directory.CreateDirectory(Path.Combine(saves(game), "sub"))
            File.WriteAllText(Path.Combine(saves(game), "sub", "gta.set"), "settings")
            My.Settings.gta3savesloc = saves(0) : My.Settings.gta3backuploc = backups(0)
            My.Settings.vcsavesloc = saves(1) : My.Settings.vcbackuploc = backups(1)
            My.Settings.sasavesloc = saves(2) : My.Settings.sabackuploc = backups(2)

            triggers(i)()

            ' The target is the backup folder followed directly by the date text, with no
            ' separator of its own.
            Dim target As String = backups(game) & Today.Date
            Assert.Equal("slot one", File.ReadAllText(Path.Combine(target, "GTA3sf1.b")))
            Assert.Equal("settings", File.ReadAllText(Path.Combine(target, "sub", "gta.set")))
            ' Changing the save and firing again on the same day checks that an existing dated
            ' folder is overwritten with the new content, not skipped and not failing.
            File.WriteAllText(Path.Combine(saves(game), "GTA3sf1.b"), "slot one, played on")
            triggers(i)()
            Assert.Equal("slot one, played on", File.ReadAllText(Path.Combine(target, "GTA3sf1.b")))
            For g As Integer = 0 To 2
                If g <> game Then Assert.Empty(Directory.GetFileSystemEntries(backups(g)))
            Next
        Next
    End Sub

    <Fact>
    Public Sub SettingsSavedAndReloadedAsARestartDoesKeepTheDefaultsAndAChangedFolder()
        Dim panel As Form1 = ShownForm1()
        ' Saves go in the program's default Vice City location, resolved under the working folder,
        ' and only the GTA3 backup setting is changed. The Vice City backup must therefore still
        ' use its default folder after the reload.
        Dim saves As String = Path.GetFullPath("C:\Documents and Settings\dalsatra\My Documents\GTA Vice City User Files")
        Directory.CreateDirectory(saves)
        File.WriteAllText(Path.Combine(saves, "GTAVCsf1.b"), "slot one")
        Dim backups As String = NewFolder() & Path.DirectorySeparatorChar
        ' Mono's settings provider reads the config of the entry assembly, which xunit's AppDomain lacks:
        ' point it at this run's own config, the program's App.config, and at a new user's file.
        Const Hidden As System.Reflection.BindingFlags = System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic
        ' Every name here is a non-public member reached by reflection; if one is not found,
        ' GetField or GetMethod returns Nothing and the next call throws.
        Dim provider As Object = My.Settings.Properties("gta3backuploc").Provider
        Dim files As Object = provider.GetType().GetField("impl", Hidden).GetValue(provider)
        files.GetType().GetMethod("CreateExeMap", Hidden).Invoke(files, Nothing)
        Dim map As Object = files.GetType().GetField("exeMapCurrent", Hidden).GetValue(files)
        map.ExeConfigFilename = AppDomain.CurrentDomain.SetupInformation.ConfigurationFile
        map.LocalUserConfigFilename = Path.Combine(NewFolder(), "user.config")
        map.RoamingUserConfigFilename = map.LocalUserConfigFilename
        ' Drops what other tests set, as a start does.
        My.Settings.Reload()
        My.Settings.gta3backuploc = backups
        ' Save followed by Reload reads the values back from the new user file, as a later start
        ' of the program would.
        My.Settings.Save()
        My.Settings.Reload()

        Assert.Equal(backups, My.Settings.gta3backuploc)
        ClickLink(panel.LinkLabel2)
        ' The Vice City link must copy to the default Vice City backup folder plus the date,
        ' proving the defaults survived the reload.
        Assert.Equal("slot one", File.ReadAllText(Path.Combine(Path.GetFullPath("C:\BackUpSaves\GTAVC Saves\" & Today.Date), "GTAVCsf1.b")))
    End Sub

    <Fact>
    Public Sub MinimiseToTrayHidesThePanelAndViewControlPanelBringsItBack()
        Dim panel As Form1 = ShownForm1()
        ' Minimising must hide the form and show the tray icon together, and the tray's view item
        ' must undo both.
        ClickLink(panel.LinkLabel7)
        Assert.False(panel.Visible)
        Assert.True(panel.NotifyIcon1.Visible)

        panel.ViewControlPanelToolStripMenuItem.PerformClick()
        Assert.True(panel.Visible)
        Assert.False(panel.NotifyIcon1.Visible)
    End Sub

    <Fact>
    Public Sub ContactEMailAndMsnItemsShowTheirAddresses()
        Dim panel As Form1 = ShownForm1()
        ' Each contact item must show a message box whose text holds its address. The text is read
        ' inside WithDialog while the box is still open, because the box is closed before the
        ' click returns.
        For Each contact In {(Item:=panel.EMailMeToolStripMenuItem, Address:="admin@savetool.example"),
                             (Item:=panel.TalkToMeOnMSNToolStripMenuItem, Address:="contact_user@mail.example")}
            Dim message As String = Nothing
            ' Mono's message box hands the text it shows to UI Automation through UIAMessage.
            Dim box As Form = WithDialog(Sub() contact.Item.PerformClick(),
                                         Sub(shown) message = shown.GetType().GetProperty("UIAMessage", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic).GetValue(shown))
            ' NotNull proves that a modal box opened at all before its text is checked.
            Assert.NotNull(box)
            Assert.Contains(contact.Address, message)
        Next
    End Sub
End Class
