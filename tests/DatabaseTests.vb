Imports Mono.Data.Sqlite
Imports Gestionnaire_de_Collection_TelneTec.AlbumsDataSetTableAdapters
Imports Gestionnaire_de_Collection_TelneTec.AuteursDataSetTableAdapters
Imports Gestionnaire_de_Collection_TelneTec.ListeDataSetTableAdapters
Imports Gestionnaire_de_Collection_TelneTec.ParaDataSetTableAdapters
Imports Gestionnaire_de_Collection_TelneTec.SeriesDataSet2TableAdapters

Public Class DatabaseTests
    ''' <summary>
    ''' xUnit builds a new instance of this class for every test, so each test constructs its own
    ''' TestCollection; the test bodies never read the field.
    ''' </summary>
    Private ReadOnly collection As New TestCollection()

    ' Reads what the database file holds, beside the program's own code.
    Private Shared Function Stored(sql As String) As Object
        ' The relative path resolves against the current directory, and the file is opened as
        ' SQLite despite its extension.
        Using connection As New SqliteConnection("Data Source=Resources/Collection.mdb")
            connection.Open()
            ' ExecuteScalar returns the first column of the first row, or Nothing when the query
            ' yields no rows.
            Return New SqliteCommand(sql, connection).ExecuteScalar()
        End Using
    End Function

    <Fact>
    Public Sub AlbumsRoundTripThroughTheTableAdapter()
        Dim adapter As New ALBUMSTableAdapter()
        Dim written As New AlbumsDataSet()
        For Each titre In {"L'Étoile mystérieuse", "Le Lotus bleu"}
            Dim row = written.ALBUMS.NewALBUMSRow()
            ' Both rows share every value except the title, so the sum below is 12.5 + 12.5 = 25.
            row.Titre = titre : row.Série = "Tintin" : row.Numero = 10 : row.PrixAchat = 12.5D
            row.DateAchat = #12/14/2026# : row.DL = #3/1/1942# : row.NbPlanches = 62
            written.ALBUMS.AddALBUMSRow(row)
        Next
        adapter.Update(written)
        ' The purchase date is stored as day/month/year text.
        Assert.Equal("14/12/2026", Stored("SELECT DateAchat FROM ALBUMS WHERE Titre = 'Le Lotus bleu'"))
        Assert.Equal(25D, CDec(Stored("SELECT SUM(PrixAchat) FROM ALBUMS")))

        ' FindByTitre exists because Titre is the typed table's primary key. The next Update sends
        ' one UPDATE and one DELETE for these row changes.
        written.ALBUMS.FindByTitre("Le Lotus bleu").PrixAchat = 9.99D
        written.ALBUMS.FindByTitre("L'Étoile mystérieuse").Delete()
        adapter.Update(written)
        ' Filling a new dataset shows the changes reached the database rather than staying in the
        ' written dataset.
        Dim read As New AlbumsDataSet()
        adapter.Fill(read.ALBUMS)
        Dim album = Assert.Single(read.ALBUMS)
        ' Values are compared as text in the current culture; the expected comma decimal and
        ' day/month/year date hold only under a culture that formats that way.
        Assert.Equal({"Le Lotus bleu", "9,99", "14/12/2026", "62"}, {album.Titre, CStr(album.PrixAchat), album.DateAchat.ToShortDateString(), CStr(album.NbPlanches)})
    End Sub

    <Fact>
    Public Sub OtherTablesRoundTripThroughTheirTableAdapters()
        Dim series As New SeriesDataSet2()
        ' The typed Add…Row overloads take columns in table order; the four booleans land in
        ' Complète, EnCours, Finie and OneShot, as read back below.
        series.SERIES.AddSERIESRow("Astérix", "Humour", True, False, False, True)
        Dim auteurs As New AuteursDataSet()
        auteurs.AUTEURS.AddAUTEURSRow("Hergé", "Georges", #5/22/1907#, #3/3/1983#, "Dessinateur et Scénariste")
        Dim liste As New ListeDataSet()
        liste.LISTE.AddLISTERow("Blake et Mortimer", "3", "La Marque jaune", "01/06/2027", 15.95D, "Paris", "", "")
        Dim para As New ParaDataSet()
        para.PARA.AddPARARow("Tintin", "Fusée lunaire", "Moulinsart", "01/01/2020", "02/02/2021", "Bruxelles", 120.5D, 150D, ".\Photos\noimage.jpg")
        ' Call is needed because VB cannot start a statement with a method call on a New
        ' expression.
        Call New SERIESTableAdapter().Update(series)
        Call New AUTEURSTableAdapter().Update(auteurs)
        Call New LISTETableAdapter().Update(liste)
        Call New PARATableAdapter().Update(para)

        Dim readSeries As New SeriesDataSet2(), readAuteurs As New AuteursDataSet(), readListe As New ListeDataSet(), readPara As New ParaDataSet()
        Call New SERIESTableAdapter().Fill(readSeries.SERIES)
        Call New AUTEURSTableAdapter().Fill(readAuteurs.AUTEURS)
        Call New LISTETableAdapter().Fill(readListe.LISTE)
        Call New PARATableAdapter().Fill(readPara.PARA)
        Dim serie As SeriesDataSet2.SERIESRow = readSeries.SERIES(0)
        Assert.Equal({True, False, False, True}, {serie.Complète, serie.EnCours, serie.Finie, serie.OneShot})
        Assert.Equal(#3/3/1983#, readAuteurs.AUTEURS(0).Décès)
        Assert.Equal("Hergé", readAuteurs.AUTEURS(0).Nom_ou_Pseudo)
        Assert.Equal(15.95D, readListe.LISTE(0).Prix)
        Assert.Equal("Fusée lunaire", readPara.PARA(0).Nom)
        ' IDPARA is not given when adding, yet reads back as 1, so the database assigns it.
        Assert.Equal(1, readPara.PARA(0).IDPARA)
    End Sub
End Class
