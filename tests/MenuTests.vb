Imports Microsoft.Win32

''' <summary>
''' Each test opens its own UserSession, clicks controls through their On... methods, then checks
''' the main window, the modal windows the session closes, the registry or the database copy.
''' </summary>
Public Class MenuTests

    <Fact>
    Public Sub TabButtonsAndMenusSelectTheTabTheyName()
        Using session As New UserSession()
            Dim w = session.Window
            ' The text of each button must equal the text of the tab it selects, so renaming
            ' either one breaks the test.
            For Each button In {w.ToolStripButton3, w.ToolStripButton6, w.ToolStripButton5, w.ToolStripButton8, w.ToolStripButton7, w.ToolStripButton2, w.ToolStripButton1}
                UserSession.Raise(button, "Click")
                Assert.Equal(button.Text, w.screen_selecter.SelectedTab.Text)
            Next
            ' The two menu items are checked against the tab object itself rather than by its
            ' text.
            UserSession.Raise(w.StatistiquesDeCollectionToolStripMenuItem, "Click")
            Assert.Same(w.TabStats, w.screen_selecter.SelectedTab)
            UserSession.Raise(w.BaseCommuneToolStripMenuItem1, "Click")
            Assert.Same(w.TabBase, w.screen_selecter.SelectedTab)
        End Using
    End Sub

    <Fact>
    Public Sub TheAboutWindowShowsTheLicenceState()
        Using session As New UserSession()
            Dim w = session.Window
            ' CObj makes the array's element type Object, because the buttons and the menu items
            ' share no narrower type that the array could be inferred as.
            For Each item In {CObj(w.apropos), w.AProposDuGestionnaireDeCollectionToolStripMenuItem, w.license, w.GestionnaireDeLicenseToolStripMenuItem}
                UserSession.Raise(item, "Click")
                ' Single requires exactly one such window among the open forms on every pass,
                ' including passes after it was hidden.
                Dim window = Application.OpenForms.OfType(Of about)().Single()
                Assert.True(window.Visible)
                Assert.Equal("Version Démo", window.license.Text)
                UserSession.Raise(window.exit_about, "Click")
                Assert.False(window.Visible)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub AnInvalidLicenceKeyIsRevokedAtStart()
        ' Writes a name and a serial under the current user's IS_GBU key before the window loads,
        ' so the start-up check finds them.
        Registry.CurrentUser.CreateSubKey("IS_GBU").SetValue("Name", "Pirate")
        Registry.CurrentUser.CreateSubKey("IS_GBU").SetValue("Serial", "12345")
        Try
            Using session As New UserSession()
                Dim w = session.Window
                ' The session's timer closed the message box and recorded its text, and the key is
                ' then expected to be gone.
                Assert.Equal("Un problème critique a été detecté dans la license du logiciel. Il est possible que votre clé soit sur liste noire. La clé a été annulée", session.Messages.First())
                Assert.Null(Registry.CurrentUser.OpenSubKey("IS_GBU"))
            End Using
        Finally
            ' Deletes the key if it is still there, so later tests never start with a stored
            ' licence.
            If Registry.CurrentUser.OpenSubKey("IS_GBU") IsNot Nothing Then Registry.CurrentUser.DeleteSubKey("IS_GBU")
        End Try
    End Sub

    <Fact>
    Public Sub TheSqlWindowOpensItsHelpAndSchemaAndRunsNothingInTheDemo()
        Using session As New UserSession()
            session.Collection.Execute("INSERT INTO SERIES VALUES('Tintin', 'Aventure', 0, 0, 0, 0)")
            For Each item In {CObj(session.Window.launch_sql), session.Window.FenêtreSQLToolStripMenuItem}
                UserSession.Raise(item, "Click")
                Dim window = Application.OpenForms.OfType(Of sql)().Single()
                Assert.True(window.Visible)
                UserSession.Raise(window.launch_schema, "Click")
                UserSession.Raise(window.help_to_sql, "Click")
                ' The session cancels every other modal window and records its title, so the last
                ' two entries show the schema window opened before the help.
                Assert.Equal({"Schema", "Aide SQL"}, session.Dialogs.Skip(session.Dialogs.Count - 2))
                window.requete_entered.Text = "DELETE FROM SERIES"
                UserSession.Raise(window.valid_requete, "Click")
                Assert.StartsWith("Navré, vous utilisez la Version Démo", session.Messages.Last())
                ' The DELETE was refused, so the row inserted above is still present.
                Assert.Equal(1L, session.Collection.Execute("SELECT COUNT(*) FROM SERIES"))
                UserSession.Raise(window.quit, "Click")
                Assert.False(window.Visible)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub RefreshAndSaveWriteTheGridsChangesAndReloadThem()
        Using session As New UserSession()
            Dim w = session.Window
            session.Collection.Execute("INSERT INTO ALBUMS VALUES('Tintin', 5, 'Le Lotus bleu', 'Hergé', 'Hergé', '01/01/1936', 'EO', '12,50', '14/12/2025', 'Bruxelles', 'Casterman', '', 62, 20, 'Aventure', '', '', '', '', '')")
            Dim cote = 40
            For Each item In {CObj(w.actualise), w.save, w.EnregistrerLesModificationsToolStripMenuItem, w.sortie}
                ' Before each click the only row's Cote gets a new value (40, then 41, 42 and 43),
                ' so each write shows up in the database.
                If w.AlbumsDataSet.ALBUMS.Count = 1 Then w.AlbumsDataSet.ALBUMS(0).Cote = cote
                UserSession.Raise(item, "Click")
                Assert.Equal("1 Albums dans la Collection", w.nbr_albums_view.Text)
                Assert.Equal("Le Lotus bleu", w.AlbumsDataSet.ALBUMS(0).Titre)
                ' Refresh reloads without writing, so the file keeps the inserted 20, while save,
                ' the menu item and sortie write the value just set.
                Assert.Equal(If(item Is w.actualise, 20, cote), CInt(session.Collection.Execute("SELECT Cote FROM ALBUMS")))
                cote += 1
            Next
            ' sortie also closes the window after saving.
            Assert.True(w.IsDisposed)
        End Using
        Using session As New UserSession()
            ' A fresh session shows that the Quitter menu item closes the window too.
            UserSession.Raise(session.Window.QuitterToolStripMenuItem, "Click")
            Assert.True(session.Window.IsDisposed)
        End Using
    End Sub
End Class
