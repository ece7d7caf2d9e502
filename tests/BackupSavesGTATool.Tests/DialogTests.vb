''' <summary>
''' Checks the Options and About dialogs through every route that opens them: links, tray menu items
''' and, for About, a label click raised by reflection. WithDialog runs the opener, which blocks
''' while the modal dialog is shown, and its timer callback reads and edits the dialog's controls
''' and presses its OK button. The test then asserts on the closed dialog and on the values captured
''' inside the callback.
''' </summary>
Public Class DialogTests
    Inherits FormsTest

    <Fact>
    Public Sub OptionsShowsTheSixFoldersAndTypedOnesAreUsedByTheNextBackup()
        Dim panel As Form1 = ShownForm1()
        For Each open As Action In {Sub() ClickLink(panel.LinkLabel4), Sub() panel.OptionsToolStripMenuItem.PerformClick()}
            Dim saves As String = NewFolder()
            Dim backup As String = NewFolder() & Path.DirectorySeparatorChar
            File.WriteAllText(Path.Combine(saves, "GTA3sf2.b"), "slot two")
            ' The six settings are taken in the same order as TextBox1 to TextBox6, so the shown
            ' values can be compared one to one.
            Dim before As String() = {My.Settings.gta3savesloc, My.Settings.gta3backuploc, My.Settings.vcsavesloc, My.Settings.vcbackuploc, My.Settings.sasavesloc, My.Settings.sabackuploc}
            Dim shownFolders As String() = Nothing

            Dim dialog As Form = WithDialog(open,
                                            Sub(shown)
                                                ' This runs while the dialog is modal. Only the GTA3
                                                ' pair is changed, and Button1 must both save the
                                                ' settings and close the dialog.
                                                Dim options As Options = DirectCast(shown, Options)
                                                shownFolders = {options.TextBox1.Text, options.TextBox2.Text, options.TextBox3.Text, options.TextBox4.Text, options.TextBox5.Text, options.TextBox6.Text}
                                                options.TextBox1.Text = saves
                                                options.TextBox2.Text = backup
                                                options.Button1.PerformClick()
                                            End Sub)

            Assert.IsType(Of Options)(dialog)
            ' An OK result shows that Button1 closed the dialog, not WithDialog's own Close, which
            ' in Windows Forms leaves a Cancel result on a modal form.
            Assert.Equal(DialogResult.OK, dialog.DialogResult)
            Assert.Equal(before, shownFolders)
            Assert.Equal(saves, My.Settings.gta3savesloc)
            Assert.Equal(backup, My.Settings.gta3backuploc)
            ClickLink(panel.LinkLabel1)
            ' The next GTA3 backup must copy from the typed saves folder into the typed backup
            ' folder plus the date. This proves the settings changed, not only the text boxes.
            Assert.Equal("slot two", File.ReadAllText(Path.Combine(backup & Today.Date, "GTA3sf2.b")))
        Next
    End Sub

    <Fact>
    Public Sub AboutShowsTitleAndVersionAndOkClosesIt()
        Dim panel As Form1 = ShownForm1()
        For Each open As Action In {Sub() ClickLink(panel.LinkLabel6), Sub() panel.AboutToolStripMenuItem.PerformClick(), Sub() Raise(panel.Label3, "OnClick", EventArgs.Empty)}
            Dim title As String = Nothing, version As String = Nothing
            Dim dialog As Form = WithDialog(open,
                                            Sub(shown)
                                                Dim about As About = DirectCast(shown, About)
                                                title = about.Label1.Text
                                                version = about.Label2.Text
                                                ' Pressing OKButton is expected to close About with
                                                ' an OK result; if it didn't, WithDialog would close
                                                ' it instead and the result check would fail.
                                                about.OKButton.PerformClick()
                                            End Sub)

            Assert.IsType(Of About)(dialog)
            Assert.Equal(DialogResult.OK, dialog.DialogResult)
            ' The text captured while the dialog was open must match the assembly information.
            Assert.Equal(My.Application.Info.Title, title)
            Assert.Equal("Version " & My.Application.Info.Version.ToString(), version)
        Next
    End Sub
End Class
