Imports System.ComponentModel
Imports System.Text.RegularExpressions

Public Class StatisticsTests
    ''' <summary>
    ''' The current year, so purchase dates and expected year labels move with the calendar and the
    ''' counts hold in any year.
    ''' </summary>
    Private Shared ReadOnly Y As Integer = Date.Today.Year

    ' Six albums over four purchase years, five series and seven authors.
    Private Shared Sub FillCollection(c As TestCollection)
        For Each serie In {"Tintin", "Astérix", "Spirou", "XIII", "Blake et Mortimer"}
            c.Execute("INSERT INTO SERIES VALUES('" & serie & "', 'Aventure', 0, 0, 0, 0)")
        Next
        ' Each entry is a name and a role separated by a semicolon, and the role fills the fifth
        ' column, which the author percentages count.
        For Each auteur In {"Hergé;Dessinateur et Scénariste", "Goscinny;Scénariste", "Uderzo;Dessinateur", "Franquin;Dessinateur et Scénariste", "Van Hamme;Scénariste", "Vance;Dessinateur", "Jacobs;Dessinateur et Scénariste"}
            Dim a = auteur.Split(";"c)
            c.Execute("INSERT INTO AUTEURS VALUES('" & a(0) & "', '', '01/01/9999', '01/01/9999', '" & a(1) & "')")
        Next
        For Each album In {$"Tintin;1;Tintin au Congo;Hergé;Hergé;9,90;05/03/{Y};Casterman;Aventure;62;15,50",
                           $"Tintin;2;Le Lotus bleu;Hergé;Hergé;12,50;20/11/{Y};Casterman;Aventure;62;20",
                           $"Astérix;1;Astérix le Gaulois;Goscinny;Uderzo;8,75;14/07/{Y - 1};Dargaud;Humour;48;10",
                           $"Spirou;1;Spirou et les héritiers;Franquin;Franquin;10;01/02/{Y - 2};Dupuis;Humour;64;30",
                           $"XIII;1;Le Jour du soleil noir;Van Hamme;Vance;11,25;03/03/{Y - 2};Dargaud;Policier;46;12",
                           $"Blake et Mortimer;1;Le Secret de l'Espadon;Jacobs;Jacobs;13;09/09/{Y - 5};Le Lombard;Aventure;62;25,25"}
            ' Apostrophes are doubled first so that titles such as Le Secret de l'Espadon stay
            ' inside their SQL literals.
            Dim v = album.Replace("'", "''").Split(";"c)
            ' Fields map to series, number, title, scenarist, artist, price, purchase date,
            ' publisher, genre, pages and cote, and genre goes after cote because that is where
            ' its column lies in the table.
            c.Execute($"INSERT INTO ALBUMS VALUES('{v(0)}', {v(1)}, '{v(2)}', '{v(3)}', '{v(4)}', '01/01/1950', 'EO', '{v(5)}', '{v(6)}', 'Paris', '{v(7)}', '', {v(9)}, '{v(10)}', '{v(8)}', 'Bon état', '', '', '', '.\Photos\noimage.jpg')")
        Next
    End Sub

    ''' <summary>
    ''' The order matches the expected array below, so the two must change together.
    ''' </summary>
    Private Shared Function Figures(w As accueil) As String()
        Return {w.albums.Text, w.series.Text, w.auteurs.Text, w.achattotal.Text, w.cotetotal.Text, w.nbplanchestotal.Text, w.nbplanchesmoyen.Text,
                w.albumsparserie.Text, w.castermanpc.Text, w.dargaudpc.Text, w.autrespc.Text, w.aventurepc.Text, w.humourpc.Text, w.policierpc.Text,
                w.scenaristes.Text, w.scenaristesdessinateurs.Text, w.annee1_label.Text, w.annee2_label.Text, w.annee3_label.Text, w.annee6_label.Text,
                w.cumuannee1_label.Text, w.cumuannee2_label.Text, w.cumuannee3_label.Text, w.cumuannee4_label.Text, w.cumuannee7_label.Text}
    End Function

    <Fact>
    Public Sub LoadAndCalcStatsComputeTheFiguresOfTheCollection()
        Using session As New UserSession()
            FillCollection(session.Collection)
            Dim w = session.Window
            ' Prices 9,90+12,50+8,75+10+11,25+13 make 65,40, shown as 65€. The cotes sum to
            ' 112,75, shown as 113€. 344 pages over 6 albums give 57, and 6 albums over 5 series
            ' give 1,2. Two of the 7 authors are scenarists only and 3 are both, giving 28,57143%
            ' and 42,85714%. In labels, && shows one ampersand. Year labels step back from Y, so
            ' annee6 is Y-5. Cumulative labels count albums bought in or before their year: 6, 4,
            ' 3, 1, 0.
            Dim expected = {"6 Albums", "5 Séries", "7 Auteurs", "Valeur totale de la collection à l'achat : 65€", "Valeur totale de la collection à la cote : 113€",
                            "Nombre de planches total : 344", "Nombre de planches moyen par album : 57", "1,2 Albums par série",
                            "2 Album(s) Casterman soit 33%", "2 Album(s) Dargaud soit 33%", "1 Album(s) d'autres éditeurs soit 17%",
                            "3 Album(s) d'aventure soit 50%", "2 Album(s) d'humour soit 33%", "1 Album(s) policiers soit 17%",
                            "2 Scénaristes (28,57143%)", "3 Scén. && Dess. (42,85714%)",
                            $"{Y} - (2)", $"{Y - 1} - (1)", $"{Y - 2} - (2)", $"{Y - 5} - (1)",
                            $"{Y} - (6)", $"{Y - 1} - (4)", $"{Y - 2} - (3)", $"{Y - 3} - (1)", $"{Y - 6} - (0)"}
            Assert.Empty(session.Messages)
            Assert.Equal(expected, Figures(w))
            ' The relative path resolves against the current directory, which TestCollection set
            ' to the copy's folder.
            Assert.Equal("Taille de la base : " & New IO.FileInfo("Resources/Collection.mdb").Length & " octets", w.collec_size.Text)

            ' Blanking three labels shows that Calc_stats rewrites the figures instead of leaving
            ' the ones from Load.
            w.albums.Text = "" : w.achattotal.Text = "" : w.annee1_label.Text = ""
            w.choose_annee_echelle.Text = "2"
            UserSession.Raise(w.Calc_stats, "Click")
            Assert.Empty(session.Messages)
            Assert.Equal(expected, Figures(w))
            ' With the scale set to 2, the bar for Y, which counts two albums, is 4 pixels wide.
            Assert.Equal(4, w.annee1_barre.Width)

            ' Starting from Y-2 puts that year's two albums in the first label and Y-3, which has
            ' none, in the second.
            w.choose_annee_depart.Text = CStr(Y - 2)
            UserSession.Raise(w.Calc_stats, "Click")
            Assert.Equal({$"{Y - 2} - (2)", $"{Y - 3} - (0)"}, {w.annee1_label.Text, w.annee2_label.Text})
        End Using
    End Sub

    <Fact>
    Public Sub AlbumsBoughtAndRatedAtZeroGiveEmptyValueBars()
        Using session As New UserSession()
            session.Collection.Execute("INSERT INTO SERIES VALUES('Tintin', 'Aventure', 0, 0, 0, 0)")
            For i = 1 To 5
                ' Five albums, enough to pass the threshold, all with price and cote 0.
                session.Collection.Execute($"INSERT INTO ALBUMS VALUES('Tintin', {i}, 'Tome {i}', 'Hergé', 'Hergé', '01/01/1950', 'EO', '0', '05/03/{Y}', 'Paris', 'Casterman', '', 62, '0', 'Aventure', '', '', '', '', '')")
            Next
            Dim w = session.Window
            UserSession.Raise(w.Calc_stats, "Click")
            Assert.Equal({"Valeur totale de la collection à l'achat : 0€", "0€"}, {w.achattotal.Text, w.graph_cote_tot.Text})
            ' Zero totals give zero-width bars for both the cote and the purchase value.
            Assert.Equal({0, 0}, {w.value_graph_cote_total.Width, w.value_graph_achat_total.Width})
        End Using
    End Sub

    <Fact>
    Public Sub CalcStatsRefusesFewerThanFiveAlbums()
        Using session As New UserSession()
            session.Collection.Execute("INSERT INTO ALBUMS (Titre) VALUES('Tintin au Congo')")
            UserSession.Raise(session.Window.Calc_stats, "Click")
            Assert.Equal("Vous avez actuelement 1 albums dans votre collection. Pour acceder aux statistiques complètes, vous devez avoir au moins 5 albums correctement renseignés.", session.Messages.Last())
            ' general_window stays hidden after the refusal.
            Assert.False(session.Window.general_window.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub EachYearLabelListsTheAlbumsBoughtThatYear()
        Using session As New UserSession()
            FillCollection(session.Collection)
            Dim w = session.Window
            w.choose_annee_echelle.Text = "1"
            ' With scale 1 and start Y-1, the twenty labels run from Y-1 back to Y-20, so the two
            ' albums bought in Y appear in none of them.
            w.choose_annee_depart.Text = CStr(Y - 1)
            UserSession.Raise(w.Calc_stats, "Click")
            For i = 1 To 20
                ' Find also searches nested containers, and Single requires exactly one label for
                ' each number.
                Dim label = CType(w.annee_window.Controls.Find("annee" & i & "_label", True).Single(), Label)
                UserSession.Raise(label, "Click")
                Dim shown = CType(w.albums_annee.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("DateAchat"))).ToList()
                ' The count in parentheses, for example 2 in a label ending (2), must equal the
                ' number of rows listed for that label.
                Assert.Equal(CInt(Regex.Match(label.Text, "\((\d+)\)").Groups(1).Value), shown.Count)
                ' The label's first four characters are its year, and every listed purchase date
                ' must end with that year.
                Assert.All(shown, Sub(d) Assert.EndsWith(label.Text.Substring(0, 4), d))
            Next
            Assert.Equal($"{Y - 20} - (0)", w.annee20_label.Text)
        End Using
    End Sub
End Class
