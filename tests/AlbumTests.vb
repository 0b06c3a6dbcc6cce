Imports System.ComponentModel

''' <summary>
''' Tests that drive the main form through UserSession, then check the messages shown, the grid's
''' keys, form fields and the collection database.
''' </summary>
Public Class AlbumTests

    ''' <summary>
    ''' Fixes legal deposit, edition, editor, style and place, so each test varies only series,
    ''' number, title, authors, price and purchase date; prices are comma-decimal text.
    ''' </summary>
    Private Shared Sub FillAlbum(w As accueil, serie As String, numero As String, titre As String, scenariste As String, dessinateur As String, prix As String, dateAchat As String)
        w.choose_serie.Text = serie : w.choose_numero.Text = numero : w.choose_titre.Text = titre
        w.choose_scenarist.Text = scenariste : w.choose_dessinateur.Text = dessinateur
        w.choose_dl.Text = "01/03/1942" : w.choose_edition.Text = "EO" : w.choose_price.Text = prix : w.choose_date.Text = dateAchat
        w.choose_editor.Text = "Casterman" : w.choose_style.Text = "Aventure" : w.choose_lieu.Text = "Bruxelles"
    End Sub

    <Fact>
    Public Sub AlbumsAreCreatedSelectedModifiedAndDeleted()
        Using session As New UserSession()
            Dim w = session.Window
            ' Two albums of one series: their prices, 12,50 and 9,95, must add up to 22.45 in
            ' ALBUMS.
            FillAlbum(w, "Tintin", "9", "L'Étoile mystérieuse", "Hergé", "Hergé", "12,50", "14/12/2026")
            UserSession.Raise(w.create_album, "Click")
            FillAlbum(w, "Tintin", "10", "L'Île noire", "Hergé", "Hergé", "9,95", "02/01/2025")
            UserSession.Raise(w.create_album, "Click")
            Assert.Equal("Album ajouté à la Collection avec succès!", session.Messages.Last())
            ' Column index 2 is expected to hold the titles, in this order.
            Assert.Equal({"L'Étoile mystérieuse", "L'Île noire"}, UserSession.Keys(w.view_collec, 2))
            Assert.Equal("2 Albums dans la Collection", w.nbr_albums_view.Text)
            Assert.Equal("", w.choose_titre.Text)
            ' Two albums of the same series are expected to leave one SERIES row; COUNT comes back
            ' as a Long, hence 1L.
            Assert.Equal(1L, session.Collection.Execute("SELECT COUNT(*) FROM SERIES WHERE Titre = 'Tintin'"))
            Assert.Equal("Scénariste", session.Collection.Execute("SELECT Commentaires FROM AUTEURS WHERE NOMouPseudo = 'Hergé'"))
            Assert.Equal(22.45, CDbl(session.Collection.Execute("SELECT SUM(PrixAchat) FROM ALBUMS")), 2)

            ' Picking column 2 loads the row into the form and enables modification, with a cover
            ' image loaded.
            UserSession.Pick(w.view_collec, 2, "L'Île noire", 2)
            Assert.Equal({"Tintin", "10", "Hergé", "9,95", "02/01/2025", "EO", "Casterman"}, {w.choose_serie.Text, w.choose_numero.Text, w.choose_scenarist.Text, w.choose_price.Text, w.choose_date.Text, w.choose_edition.Text, w.choose_editor.Text})
            Assert.True(w.modif_album.Enabled)
            Assert.NotNull(w.couv.Image)
            ' Picking column 0 of the same row is expected to empty the form, reset the page count
            ' to 44 and disable modification.
            UserSession.Pick(w.view_collec, 2, "L'Île noire", 0)
            Assert.Equal({"", "44", False}, {w.choose_serie.Text, w.choose_nbplanches.Text, CObj(w.modif_album.Enabled)})

            UserSession.Pick(w.view_collec, 2, "L'Île noire", 2)
            ' Renaming, repricing and changing the scenarist must show in the grid, in PrixAchat
            ' as 11.2, and as a new AUTEURS row.
            w.choose_titre.Text = "L'Île Noire (1943)"
            w.choose_price.Text = "11,20"
            w.choose_scenarist.Text = "Georges Remi"
            UserSession.Raise(w.modif_album, "Click")
            Assert.Equal("Album modifié avec succès!", session.Messages.Last())
            Assert.Equal({"L'Étoile mystérieuse", "L'Île Noire (1943)"}, UserSession.Keys(w.view_collec, 2))
            ' The apostrophe in the title is doubled to stay inside the SQL literal.
            Assert.Equal(11.2, CDbl(session.Collection.Execute("SELECT PrixAchat FROM ALBUMS WHERE Titre = 'L''Île Noire (1943)'")), 2)
            Assert.Equal(1L, session.Collection.Execute("SELECT COUNT(*) FROM AUTEURS WHERE NOMouPseudo = 'Georges Remi'"))

            ' Deletes one album with the button and the other with the menu item, so both paths
            ' are covered; only the last message is checked.
            UserSession.Pick(w.view_collec, 2, "L'Île Noire (1943)", 2)
            UserSession.Raise(w.supp_album, "Click")
            UserSession.Pick(w.view_collec, 2, "L'Étoile mystérieuse", 2)
            UserSession.Raise(w.SupprimerUnAlbumDeLaCollectionToolStripMenuItem, "Click")
            Assert.Equal("Album supprimé de la Collection avec succès!", session.Messages.Last())
            Assert.Empty(UserSession.Keys(w.view_collec, 2))
            Assert.Equal("0 Albums dans la Collection", w.nbr_albums_view.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AnAlbumWithAnEmptyRequiredFieldIsRefused()
        Using session As New UserSession()
            Dim w = session.Window
            ' An empty price alone must refuse the album, and the COUNT of 0 shows nothing was
            ' written.
            FillAlbum(w, "Tintin", "9", "L'Étoile mystérieuse", "Hergé", "Hergé", "", "14/12/2026")
            UserSession.Raise(w.create_album, "Click")
            Assert.Equal("Vous devez remplir tous les champs marqués d'une étoile (*) pour créer cet album!", session.Messages.Last())
            Assert.Equal(0L, session.Collection.Execute("SELECT COUNT(*) FROM ALBUMS"))
        End Using
    End Sub

    <Fact>
    Public Sub TheResetButtonAndMenusEmptyTheForms()
        Using session As New UserSession()
            Dim w = session.Window
            ' Each reset control is tried on a refilled form, and the expected clearing is worked
            ' out per control below.
            For Each remise In {CObj(w.nouvel_album), w.AlbumsToolStripMenuItem, w.SériesToolStripMenuItem, w.AuteursToolStripMenuItem, w.ToutesToolStripMenuItem}
                FillAlbum(w, "Tintin", "9", "L'Étoile mystérieuse", "Hergé", "Hergé", "12,50", "01/01/2020")
                w.choose_titre_serie.Text = "Tintin"
                w.choose_name.Text = "Hergé"
                UserSession.Raise(remise, "Click")
                Dim albums = remise Is w.nouvel_album OrElse remise Is w.AlbumsToolStripMenuItem OrElse remise Is w.ToutesToolStripMenuItem
                Dim series = remise Is w.SériesToolStripMenuItem OrElse remise Is w.ToutesToolStripMenuItem
                Dim auteurs = remise Is w.AuteursToolStripMenuItem OrElse remise Is w.ToutesToolStripMenuItem
                ' For SériesToolStripMenuItem the expectation is False, False, True, False: album
                ' fields keep their text and only the series title empties; a cleared album form
                ' shows price 0 and today's short date.
                Assert.Equal({albums, albums, series, auteurs}, {w.choose_titre.Text = "", w.choose_price.Text = "0" AndAlso w.choose_date.Text = Date.Today.ToShortDateString(), w.choose_titre_serie.Text = "", w.choose_name.Text = ""})
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ACoverIsBrowsedAndSaved()
        Using session As New UserSession()
            Dim w = session.Window
            FillAlbum(w, "Tintin", "9", "L'Étoile mystérieuse", "Hergé", "Hergé", "12,50", "14/12/2026")
            UserSession.Raise(w.create_album, "Click")
            UserSession.Pick(w.view_collec, 2, "L'Étoile mystérieuse", 2)
            ' File.Copy does not overwrite, so this needs a Scans folder without the file, as a
            ' fresh session is expected to give.
            Dim cover = IO.Path.Combine(session.Collection.Folder, "Scans", "etoile.png")
            IO.File.Copy("Photos/noimage.jpg", cover)
            w.selec_couv.FileName = cover
            ' FileOk is raised with a CancelEventArgs, after FileName is set, to stand for the
            ' user choosing the file.
            UserSession.Raise(w.selec_couv, "FileOk", New CancelEventArgs())
            Assert.Equal(cover, w.adress_couv.Text)
            Assert.NotNull(w.couv.Image)
            UserSession.Raise(w.enregistrer_couv, "Click")
            Assert.Equal("Image correctement associée!", session.Messages.Last())
            Assert.Equal(cover, session.Collection.Execute("SELECT Scan FROM ALBUMS"))
            ' An empty address must give a warning and leave the stored Scan path unchanged.
            w.adress_couv.Text = ""
            UserSession.Raise(w.enregistrer_couv, "Click")
            Assert.StartsWith("Le champ de l'adresse est vide!", session.Messages.Last())
            Assert.Equal(cover, session.Collection.Execute("SELECT Scan FROM ALBUMS"))
        End Using
    End Sub
End Class
