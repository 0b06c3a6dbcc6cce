Imports System.ComponentModel

Public Class CollectionTabsTests

    ''' <summary>
    ''' Fills the series form (title, genre, complete and ongoing boxes) and clicks create. Each
    ''' call is one creation attempt, and the caller reads its outcome from the messages or the list
    ''' view.
    ''' </summary>
    Private Shared Sub CreateSerie(w As accueil, titre As String, genre As String, complete As Boolean, enCours As Boolean)
        w.choose_titre_serie.Text = titre : w.choose_genre_serie.Text = genre
        w.serie_complete.Checked = complete : w.serie_encours.Checked = enCours
        UserSession.Raise(w.create_serie, "Click")
    End Sub

    <Fact>
    Public Sub SeriesAreCreatedSelectedModifiedAndDeleted()
        Using session As New UserSession()
            Dim w = session.Window
            w.screen_selecter.SelectedTab = w.TabSeries
            ' The empty title is refused with a message and adds no row: the key list below holds
            ' only the two series created after it.
            CreateSerie(w, "", "Humour", False, False)
            Assert.Equal("Vous devez choisir un titre pour cette nouvelle série!", session.Messages.Last())
            CreateSerie(w, "Astérix", "Humour", True, False)
            CreateSerie(w, "Les Tuniques bleues", "Western", False, True)
            ' The expected order matches both creation order and alphabetical order here, so this
            ' check does not tell which one the view uses.
            Assert.Equal({"Astérix", "Les Tuniques bleues"}, UserSession.Keys(w.view_series, 0))
            ' The label keeps the plural even for one series, as the check after the deletion
            ' shows.
            Assert.Equal("2 Séries présentes dans la Collection", w.nbr_series_view.Text)

            ' In this view a final argument of 0 fills the form from the picked row and enables
            ' modify; 1 clears the form and disables modify.
            UserSession.Pick(w.view_series, 0, "Astérix", 0)
            ' Label13 shows the selected series' album count, which is zero because no album names
            ' this series yet.
            Assert.Equal({"Astérix", "Humour", "Albums de la série (0)"}, {w.choose_titre_serie.Text, w.choose_genre_serie.Text, w.Label13.Text})
            Assert.Equal({True, False, True}, {w.serie_complete.Checked, w.serie_encours.Checked, w.modif_serie.Enabled})
            UserSession.Pick(w.view_series, 0, "Astérix", 1)
            Assert.Equal({"", "False"}, {w.choose_titre_serie.Text, CStr(w.modif_serie.Enabled)})

            ' The album is written straight into the table, not through the window, and is filed
            ' under the old series title.
            session.Collection.Execute("INSERT INTO ALBUMS (Série, Titre) VALUES('Astérix', 'La Serpe d''or')")
            UserSession.Pick(w.view_series, 0, "Astérix", 0)
            w.choose_titre_serie.Text = "Astérix le Gaulois"
            ' serie_finie is not set by CreateSerie; the query below checks that modify writes it.
            w.serie_finie.Checked = True
            UserSession.Raise(w.modif_serie, "Click")
            Assert.Equal("Série Modifiée!", session.Messages.Last())
            ' Finie reads back as a Boolean True.
            Assert.Equal(True, session.Collection.Execute("SELECT Finie FROM SERIES WHERE Titre = 'Astérix le Gaulois'"))
            UserSession.Pick(w.view_series, 0, "Astérix le Gaulois", 0)
            ' After the rename, the album inserted under the old title is counted under the new
            ' one, and view_collec shows the new title in column 0, so modifying a series also
            ' renames it in its albums.
            Assert.Equal({"Albums de la série (1)", "Astérix le Gaulois"}, {w.Label13.Text, UserSession.Keys(w.view_collec, 0).Single()})

            UserSession.Pick(w.view_series, 0, "Les Tuniques bleues", 0)
            ' Deletion acts on the picked row: the other series remains, and the count label drops
            ' to one.
            UserSession.Raise(w.supp_serie, "Click")
            Assert.Equal("Série supprimée!", session.Messages.Last())
            Assert.Equal({"Astérix le Gaulois"}, UserSession.Keys(w.view_series, 0))
            Assert.Equal("1 Séries présentes dans la Collection", w.nbr_series_view.Text)

            UserSession.Pick(w.view_series, 0, "Astérix le Gaulois", 0)
            ' nouv_serie clears the title, resets the caption to its no-selection text and
            ' unchecks complete, ready for a new creation.
            UserSession.Raise(w.nouv_serie, "Click")
            Assert.Equal({"", "AUCUNE SERIE SELECTIONEE", "False"}, {w.choose_titre_serie.Text, w.Label12.Text, CStr(w.serie_complete.Checked)})
        End Using
    End Sub

    <Fact>
    Public Sub AuthorsAreCreatedSelectedModifiedAndDeleted()
        Using session As New UserSession()
            Dim w = session.Window
            w.screen_selecter.SelectedTab = w.TabAuteurs
            ' The third author has an empty name so that the refusal can be checked; its dates
            ' match the value the form shows after a reset.
            For Each auteur In {({"Hergé", "Georges", "22/05/1907", "03/03/1983", "Dessinateur et Scénariste"}), ({"Franquin", "André", "03/01/1924", "05/01/1997", "Dessinateur"}), ({"", "Jean", "01/01/9999", "01/01/9999", "Scénariste"})}
                w.choose_name.Text = auteur(0) : w.choose_prenom.Text = auteur(1) : w.choose_naissance.Text = auteur(2) : w.choose_deces.Text = auteur(3) : w.choose_etat.Text = auteur(4)
                UserSession.Raise(w.create_auteur, "Click")
            Next
            ' The nameless author is the last attempt, so its refusal is the last message and only
            ' the two named authors reach the view.
            Assert.Equal("Vous devez entrer un nom!", session.Messages.Last())
            ' Authors come back in alphabetical order rather than creation order.
            Assert.Equal({"Franquin", "Hergé"}, UserSession.Keys(w.view_auteurs, 0))
            Assert.Equal("2 Auteurs repertoriés dans la Collection", w.nbr_auteurs_view.Text)

            UserSession.Pick(w.view_auteurs, 0, "Hergé", 0)
            ' Picking fills nomdelauteur with the name and first name joined by a comma and a
            ' space, and fills the date boxes with day/month/year text.
            Assert.Equal({"Hergé, Georges", "22/05/1907", "03/03/1983", "Dessinateur et Scénariste"}, {w.nomdelauteur.Text, w.choose_naissance.Text, w.choose_deces.Text, w.choose_etat.Text})
            UserSession.Pick(w.view_auteurs, 0, "Hergé", 1)
            ' A final argument of 1 resets the caption and puts the placeholder, not an empty
            ' string, in the first-name box.
            Assert.Equal({"AUCUN AUTEUR SELECTIONE", "<indeterminé>"}, {w.nomdelauteur.Text, w.choose_prenom.Text})

            UserSession.Pick(w.view_auteurs, 0, "Hergé", 0)
            w.choose_prenom.Text = "Georges Prosper"
            UserSession.Raise(w.modif_auteur, "Click")
            Assert.Equal("Auteur modifié avec succès!", session.Messages.Last())
            ' The stored first name is read from AUTEURS by NOMouPseudo, so modify must keep the
            ' name unchanged for this lookup to find the row.
            Assert.Equal("Georges Prosper", session.Collection.Execute("SELECT Prenom FROM AUTEURS WHERE NOMouPseudo = 'Hergé'"))

            UserSession.Pick(w.view_auteurs, 0, "Franquin", 0)
            UserSession.Raise(w.supp_auteur, "Click")
            Assert.Equal("Auteur supprimé avec succés!", session.Messages.Last())
            ' Only the author that was not deleted remains in the view.
            Assert.Equal({"Hergé"}, UserSession.Keys(w.view_auteurs, 0))

            UserSession.Pick(w.view_auteurs, 0, "Hergé", 0)
            UserSession.Raise(w.nouv_auteur, "Click")
            ' nouv_auteur resets the form to the same defaults seen after deselecting, including
            ' the first-name placeholder.
            Assert.Equal({"", "<indeterminé>", "01/01/9999"}, {w.choose_name.Text, w.choose_prenom.Text, w.choose_naissance.Text})
        End Using
    End Sub

    <Fact>
    Public Sub TheQuickAuthorWindowSavesAnAuthor()
        Using session As New UserSession()
            UserSession.Raise(session.Window.CréationRapideDauteurToolStripMenuItem, "Click")
            ' The menu item opens a separate create_autor form, found through
            ' Application.OpenForms; Single fails if none or more than one is open.
            Dim quick = Application.OpenForms.OfType(Of create_autor)().Single()
            quick.nom.Text = "Morris" : quick.prenom.Text = "" : quick.naissance.Text = "01/12/1923" : quick.décès.Text = "16/07/2001" : quick.etat.Text = "Dessinateur"
            UserSession.Raise(quick.Button1, "Click")
            ' An empty first name is refused; StartsWith allows more text after the refusal.
            Assert.StartsWith("Vous devez entrer un prenom!", session.Messages.Last())
            quick.prenom.Text = "Maurice"
            UserSession.Raise(quick.Button1, "Click")
            ' A successful save hides the form rather than closing it: the same instance becomes
            ' visible again from the menu below.
            Assert.False(quick.Visible)
            Assert.Equal("Maurice", session.Collection.Execute("SELECT Prenom FROM AUTEURS WHERE NOMouPseudo = 'Morris'"))
            UserSession.Raise(session.Window.CréationRapideDauteurToolStripMenuItem, "Click")
            Assert.True(quick.Visible)
            ' Button2 hides the form again.
            UserSession.Raise(quick.Button2, "Click")
            Assert.False(quick.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub TheShoppingListIsCreatedSelectedModifiedAndDeleted()
        Using session As New UserSession()
            Dim w = session.Window
            w.screen_selecter.SelectedTab = w.TabListe
            ' Four attempts are made: two complete, one with no price and one with no title. The
            ' last two are refused, leaving two rows.
            For Each album In {({"La Marque jaune", "15,95"}), ({"Le Piège diabolique", "12,50"}), ({"S.O.S. Météores", ""}), ({"", "10"})}
                w.liste_choose_serie.Text = "Blake et Mortimer" : w.liste_choose_numero.Text = "6" : w.liste_choose_titre.Text = album(0)
                w.liste_choose_date.Text = "01/06/2027" : w.liste_choose_prix.Text = album(1) : w.liste_choose_lieu.Text = "Paris"
                UserSession.Raise(w.liste_creer, "Click")
            Next
            ' Messages(Count - 2) is the price refusal, which comes just before the title refusal
            ' that ends the list.
            Assert.StartsWith("Vous devez entrer un prix pour cet album à acheter!", session.Messages(session.Messages.Count - 2))
            Assert.Equal("Vous devez entrer un titre pour cet album!", session.Messages.Last())
            ' This view is keyed on column 2, where the titles sit.
            Assert.Equal({"La Marque jaune", "Le Piège diabolique"}, UserSession.Keys(w.view_liste, 2))
            ' The budget sums the prices as comma decimals: 15,95 + 12,50 = 28,45, followed by the
            ' euro sign.
            Assert.Equal({"2 Albums à acheter", "Budget nécessaire à cette liste : 28,45€"}, {w.nbr_liste.Text, w.budgetliste.Text})

            ' Here a final argument of 2 fills the form from the row; 0 clears it to an empty
            ' title and a price of 0.
            UserSession.Pick(w.view_liste, 2, "La Marque jaune", 2)
            Assert.Equal({"Blake et Mortimer", "15,95", "01/06/2027", "Paris"}, {w.liste_choose_serie.Text, w.liste_choose_prix.Text, w.liste_choose_date.Text, w.liste_choose_lieu.Text})
            UserSession.Pick(w.view_liste, 2, "La Marque jaune", 0)
            Assert.Equal({"", "0"}, {w.liste_choose_titre.Text, w.liste_choose_prix.Text})

            UserSession.Pick(w.view_liste, 2, "La Marque jaune", 2)
            w.liste_choose_titre.Text = "La Marque jaune (EO)"
            w.liste_choose_prix.Text = "14"
            UserSession.Raise(w.liste_modif, "Click")
            Assert.Equal("Album modifié avec succès!", session.Messages.Last())
            Assert.Equal({"La Marque jaune (EO)", "Le Piège diabolique"}, UserSession.Keys(w.view_liste, 2))
            ' After the edit the budget is 14 + 12,50 = 26,5, shown without a trailing zero.
            Assert.Equal("Budget nécessaire à cette liste : 26,5€", w.budgetliste.Text)

            UserSession.Pick(w.view_liste, 2, "Le Piège diabolique", 2)
            UserSession.Raise(w.liste_suppr, "Click")
            Assert.Equal("Album supprimé!", session.Messages.Last())
            Assert.Equal("1 Albums à acheter", w.nbr_liste.Text)

            UserSession.Pick(w.view_liste, 2, "La Marque jaune (EO)", 2)
            UserSession.Raise(w.liste_nouv, "Click")
            ' liste_nouv sets the date to today's short date in the current culture, so this check
            ' follows the culture the test runs under.
            Assert.Equal({"", "0", Date.Today.ToShortDateString()}, {w.liste_choose_titre.Text, w.liste_choose_prix.Text, w.liste_choose_date.Text})
        End Using
    End Sub

    <Fact>
    Public Sub ParaBDObjectsAreCreatedSelectedModifiedAndDeleted()
        Using session As New UserSession()
            Dim w = session.Window
            w.screen_selecter.SelectedTab = w.TabPara
            ' Both objects share every field except the name; each creation ends with the success
            ' message.
            For Each objet In {"Fusée lunaire", "Buste du capitaine Haddock"}
                w.para_choose_serie.Text = "Tintin" : w.para_choose_nom.Text = objet : w.para_choose_fabricant.Text = "Moulinsart"
                w.para_choose_lieuachat.Text = "Bruxelles" : w.para_choose_prixachat.Text = "120,50" : w.para_choose_cote.Text = "150"
                UserSession.Raise(w.para_creer, "Click")
            Next
            Assert.Equal("Objet créé avec succès!", session.Messages.Last())
            ' Objects are keyed on column 1 and listed alphabetically, not in creation order.
            Assert.Equal({"Buste du capitaine Haddock", "Fusée lunaire"}, UserSession.Keys(w.view_para, 1))
            Assert.Equal("2 Objets", w.nbr_para.Text)
            ' Only the name and maker change; the other fields keep their last values, so the
            ' refusal comes from the empty maker alone.
            w.para_choose_nom.Text = "Tintin en kilt" : w.para_choose_fabricant.Text = ""
            UserSession.Raise(w.para_creer, "Click")
            Assert.Equal("Vous n'avez pas choisi de fabricant pour cet objet!", session.Messages.Last())

            UserSession.Pick(w.view_para, 1, "Fusée lunaire", 1)
            ' The price reads back as 120,5 because it is stored as a number. With no photo
            ' chosen, the object carries the default image path and the preview loads it.
            Assert.Equal({"Tintin", "Moulinsart", "120,5", ".\Photos\noimage.jpg"}, {w.para_choose_serie.Text, w.para_choose_fabricant.Text, w.para_choose_prixachat.Text, w.para_choose_photo.Text})
            Assert.NotNull(w.parabd_preview.Image)
            ' A final argument of 0 clears the form: the price becomes 0 and the preview has no
            ' image.
            UserSession.Pick(w.view_para, 1, "Fusée lunaire", 0)
            Assert.Equal({"", "0"}, {w.para_choose_nom.Text, w.para_choose_prixachat.Text})
            Assert.Null(w.parabd_preview.Image)

            UserSession.Pick(w.view_para, 1, "Fusée lunaire", 1)
            w.para_choose_fabricant.Text = "Moulinsart SA"
            UserSession.Raise(w.para_modif, "Click")
            Assert.Equal("Objet modifié avec succès!", session.Messages.Last())
            Assert.Equal("Moulinsart SA", session.Collection.Execute("SELECT Fabricant FROM PARA WHERE Nom = 'Fusée lunaire'"))

            UserSession.Pick(w.view_para, 1, "Fusée lunaire", 1)
            ' A real image file is needed, so the default image is copied into the collection's
            ' Photos folder under a new name.
            Dim photo = IO.Path.Combine(session.Collection.Folder, "Photos", "fusee.png")
            IO.File.Copy("Photos/noimage.jpg", photo)
            w.selec_photo.FileName = photo
            ' FileOk is raised directly with the file name already set, as the dialog does on
            ' confirm, so the chosen path reaches the photo box.
            UserSession.Raise(w.selec_photo, "FileOk", New CancelEventArgs())
            UserSession.Raise(w.para_photo_enregistrer, "Click")
            Assert.Equal("Photo correctement associée!!", session.Messages.Last())
            ' The database keeps the full path as chosen, not a relative one.
            Assert.Equal(photo, session.Collection.Execute("SELECT Photo FROM PARA WHERE Nom = 'Fusée lunaire'"))
            w.para_choose_photo.Text = ""
            UserSession.Raise(w.para_photo_enregistrer, "Click")
            ' Saving with an empty photo box is refused.
            Assert.StartsWith("Vous n'avez pas entré d'adresse!", session.Messages.Last())

            UserSession.Pick(w.view_para, 1, "Buste du capitaine Haddock", 1)
            UserSession.Raise(w.para_suppr, "Click")
            Assert.Equal("Objet supprimé!", session.Messages.Last())
            Assert.Equal({"Fusée lunaire"}, UserSession.Keys(w.view_para, 1))
            Assert.Equal("1 Objets", w.nbr_para.Text)

            ' A typed name is cleared by para_nouv, which also restores the default photo path.
            w.para_choose_nom.Text = "Tintin en kilt"
            UserSession.Raise(w.para_nouv, "Click")
            Assert.Equal({"", ".\Photos\noimage.jpg"}, {w.para_choose_nom.Text, w.para_choose_photo.Text})
        End Using
    End Sub
End Class
