Imports System.Reflection

''' <summary>
''' Returns the list box's items as strings in display order; Cast throws if an item is not a
''' String, so it suits only list boxes filled with text.
''' </summary>
Public Class BaseCommuneTests

    Private Shared Function Listed(box As ListBox) As String()
        Return box.Items.Cast(Of String)().ToArray()
    End Function

    <Fact>
    Public Sub LetterButtonsListTheSeriesOfTheirLetter()
        Using session As New UserSession()
            Dim window = session.Window
            ' Series expected under some buttons; keys are lowercase letters, and the digit key
            ' stands for the button that lists series starting with a digit.
            Dim known As New Dictionary(Of Char, String) From {{"0"c, "421"}, {"a"c, "Asterix"}, {"b"c, "Blake et Mortimer"}, {"s"c, "Spirou et Fantasio"}, {"t"c, "Tintin"}, {"x"c, "XIII"}}
            For Each letter In "0abcdefghijklmnopqrstuvwxyz"
                ' The letter buttons are reached through reflection as non-public instance
                ' properties named db_ plus the letter; each of the 27 characters in the loop
                ' needs such a property, or GetProperty returns Nothing and GetValue throws.
                Dim button = GetType(accueil).GetProperty("db_" & letter, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(window)
                UserSession.Raise(button, "Click")
                Dim series = Listed(window.series_listbox)
                ' Blank entries are skipped. Every other series must start with a digit under the
                ' digit button, or with the clicked letter once lowercased; the message names the
                ' series that breaks this.
                Assert.All(series.Where(Function(s) s <> ""), Sub(s) Assert.True(If(letter = "0"c, Char.IsDigit(s(0)), Char.ToLower(s(0)) = letter), s & " listed under " & letter))
                ' Letters missing from the dictionary are checked only for initials, so they may
                ' list nothing at all.
                If known.ContainsKey(letter) Then Assert.Contains(known(letter), series)
            Next
            ' The q button is expected to leave one blank entry, which gives a known state before
            ' each full listing below.
            UserSession.Raise(window.db_q, "Click")
            Assert.Equal({""}, Listed(window.series_listbox))
            For Each button In {window.search_all, window.refresh_bdd}
                ' Resetting through q before each button means the known series can only be
                ' present if that button listed them.
                UserSession.Raise(window.db_q, "Click")
                UserSession.Raise(button, "Click")
                ' Assert.Subset takes the superset first: every known series must appear among the
                ' listed ones, which may hold more.
                Assert.Subset(New HashSet(Of String)(Listed(window.series_listbox)), New HashSet(Of String)(known.Values))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ASeriesListsItsAlbumsAndTheTitleSearchFindsAlbums()
        Using session As New UserSession()
            Dim window = session.Window
            ' Setting SelectedItem with no click is expected to fill the results box with that
            ' series' albums.
            window.series_listbox.SelectedItem = "Tintin"
            Assert.Equal({"Tintin au Congo", "Tintin au pays des Soviets"}, Listed(window.resultats_box))
            window.resultats_box.SelectedIndex = 1
            window.db_choose_titre.Text = "soleil"
            UserSession.Raise(window.db_search_titre, "Click")
            Assert.Equal({"Le Jour du soleil noir"}, Listed(window.resultats_box))
            ' Skip(1) passes over the first recorded message, so neither the album selection nor
            ' the search may add one.
            Assert.Empty(session.Messages.Skip(1))
        End Using
    End Sub

    <Fact>
    Public Sub AnUploadedAlbumIsThenInTheBaseCommune()
        Using session As New UserSession()
            Dim window = session.Window
            ' Ticks make the title differ on each run, so the later search cannot be satisfied by
            ' an album uploaded earlier under the same title.
            Dim titre = "Le Trio de l'étrange " & Date.Now.Ticks
            window.choose_serie.Text = "Yoko Tsuno"
            window.choose_titre.Text = titre
            window.choose_numero.Text = "1"
            window.choose_scenarist.Text = "Leloup"
            window.choose_dessinateur.Text = "Leloup"
            window.choose_dl.Text = "01/06/1972"
            window.choose_editor.Text = "Dupuis"
            window.choose_style.Text = "Science-Fiction"
            UserSession.Raise(window.upload_album, "Click")
            ' The confirmation uses the title with its accented letter replaced by the plain one,
            ' and the search uses that form too.
            Dim sent = titre.Replace("é", "e")
            Assert.Equal("L'album """ & sent & """ a été ajouté à la Base Commune. Merci, Utilisateur Demo!", session.Messages.Last())
            ' The y button lists series starting with y, where the uploaded series must now
            ' appear.
            UserSession.Raise(window.db_y, "Click")
            Assert.Contains("Yoko Tsuno", Listed(window.series_listbox))
            window.db_choose_titre.Text = sent
            UserSession.Raise(window.db_search_titre, "Click")
            Assert.Equal({sent}, Listed(window.resultats_box))
        End Using
    End Sub

    <Fact>
    Public Sub TheDemoVersionDownloadsNothing()
        Using session As New UserSession()
            Dim window = session.Window
            UserSession.Raise(window.dl_serie, "Click")
            UserSession.Raise(window.dl_album, "Click")
            window.series_listbox.SelectedItem = "Tintin"
            window.resultats_box.SelectedIndex = 0
            UserSession.Raise(window.dl_serie, "Click")
            UserSession.Raise(window.dl_album, "Click")
            Dim refusal = "Désolé, vous utilisez une version démo non enregistrée. Vous pouvez consulter librement la Base Commune mais vous ne pouvez pas télécharger d'albums à partir de cette dernière. Pour ce faire, commandez la version complète."
            ' The first two clicks have nothing selected and each gives its own message; the next
            ' two, with a series and an album selected, each give the demo refusal. Skip(1) drops
            ' the first recorded message.
            Assert.Equal({"Vous n'avez pas selectionné de série!", "Vous n'avez pas selectionné d'album!", refusal, refusal}, session.Messages.Skip(1))
            ' COUNT comes back as a 64-bit integer, hence 0L, because an Integer 0 boxed as Object
            ' would not compare equal. Both tables stay empty, so the refused downloads write
            ' nothing locally.
            Assert.Equal(0L, session.Collection.Execute("SELECT COUNT(*) FROM ALBUMS"))
            Assert.Equal(0L, session.Collection.Execute("SELECT COUNT(*) FROM SERIES"))
        End Using
    End Sub
End Class
