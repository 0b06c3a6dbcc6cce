''' <summary>
''' Checks what the main window shows when it opens: its seven tabs in order with Albums selected,
''' and the counters, grid, lists and licence label that come from rows written into the database
''' copy. The rows must be inserted before session.Window is first read, because that property
''' creates and shows the window, and its Load reads the database only at that moment. Message boxes
''' shown during loading are closed and recorded by the session's timer, so the statistics warning
''' can be checked afterwards.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub MainWindowOpensOnTheAlbumsTab()
        Using session As New UserSession()
            Dim window = session.Window
            Assert.True(window.Visible)
            Assert.Equal({"Albums", "Séries", "Auteurs", "Para BD", "Liste d'achat", "Statistiques", "Base Commune"},
                         window.screen_selecter.TabPages.Cast(Of TabPage)().Select(Function(t) t.Text).ToArray())
            Assert.Same(window.TabAlbums, window.screen_selecter.SelectedTab)
            ' With an empty shopping list, the budget label stays blank.
            Assert.Equal("", window.budgetliste.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LoadShowsTheCollectionTheLicenceAndTheBaseCommune()
        Using session As New UserSession()
            Dim c = session.Collection
            c.Execute("INSERT INTO SERIES VALUES('Astérix', 'Humour', 0, 1, 0, 0)")
            c.Execute("INSERT INTO AUTEURS VALUES('Goscinny', 'René', '14/08/1926', '05/11/1977', 'Scénariste')")
            c.Execute("INSERT INTO ALBUMS (Série, Numero, Titre, DL, DateAchat, PrixAchat) VALUES('Astérix', 1, 'Astérix le Gaulois', '01/10/1961', '03/02/2025', '8,50')")
            c.Execute("INSERT INTO ALBUMS (Série, Numero, Titre, DL, DateAchat, PrixAchat) VALUES('Astérix', 2, 'La Serpe d''or', '01/01/1962', '03/02/2025', '8,50')")
            c.Execute("INSERT INTO LISTE VALUES('Astérix', '3', 'Astérix et les Goths', '01/01/2027', '15,95', 'Paris', '', '')")
            c.Execute("INSERT INTO PARA (Série, Nom, PrixAchat, Cote) VALUES('Astérix', 'Menhir', '20', '25')")
            Dim window = session.Window
            ' Two albums are below the statistics threshold, so loading shows exactly one message.
            Assert.StartsWith("Vous avez actuelement 2 albums dans votre collection. Vous ne pourrez pas accéder au module de statistiques", session.Messages.Single())
            ' The budget equals the price of the single LISTE row, 15,95.
            Assert.Equal({"2 Albums dans la Collection", "1 Séries présentes dans la Collection", "1 Auteurs repertoriés dans la Collection", "1 Albums à acheter", "Budget nécessaire à cette liste : 15,95€", "1 Objets"},
                         {window.nbr_albums_view.Text, window.nbr_series_view.Text, window.nbr_auteurs_view.Text, window.nbr_liste.Text, window.budgetliste.Text, window.nbr_para.Text})
            Assert.Equal({"Astérix le Gaulois", "La Serpe d'or"}, UserSession.Keys(window.view_collec, 2))
            Assert.Equal("Goscinny", window.choose_scenarist.Items.Cast(Of DataRowView)().Single()("NOMouPseudo"))
            Assert.Equal("Version Démo", window.version_demo_or_complete.Text)
            ' Neither name was inserted into SERIES, so the list holds series beyond the
            ' collection's own rows.
            Assert.Contains("Tintin", window.series_listbox.Items.Cast(Of String)())
            Assert.Contains("421", window.series_listbox.Items.Cast(Of String)())
        End Using
    End Sub
End Class
