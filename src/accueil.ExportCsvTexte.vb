' Exports the ALBUMS table of a Jet database found under the Resources folder to a file picked in
' a save dialog, either as a semicolon-separated file with all nineteen columns or as a plain text
' list of series, number and title. Both export handlers follow the same path: create the file,
' write a header, run one ordered query, replace a fixed set of lowercase accented letters in the
' text columns, write one line per row, then append a trailer stamped with the current time.
' ChampCsv quotes fields for the semicolon export only. A further handler fills the albums_annee
' grid with albums whose purchase date ends with the year shown on a label.
Imports System.Data.OleDb
Imports System.IO


Partial Public Class accueil
    Inherits System.Windows.Forms.Form

    ' A value holding the separator, a quote or a line break goes between quotes, its quotes doubled.
    Private Shared Function ChampCsv(ByVal valeur As String) As String
        ' A null value comes back as Nothing, which the & operator later treats as an empty field.
        ' A value with none of the four characters is returned unchanged, so "Tintin" stays Tintin
        ' while "Paris;Lyon" becomes "Paris;Lyon" wrapped in quotes.
        If valeur Is Nothing OrElse valeur.IndexOfAny(New Char() {";"c, """"c, ControlChars.Cr, ControlChars.Lf}) < 0 Then Return valeur
        ' Doubling inner quotes lets a reader tell them from the closing quote: the text Le
        ' "grand" jour is written as "Le ""grand"" jour".
        Return """" & Replace(valeur, """", """""") & """"
    End Function

    'Vue d'ENSEMBLE

    Private Sub choose_emplacement_export_csv_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles choose_emplacement_export_csv.FileOk

        ' FileOk is raised only after the user confirms a path, so FileName holds the chosen file
        ' and is not empty here.
        Dim chemin_export_csv As String = choose_emplacement_export_csv.FileName

        Dim fichier_export_csv As FileStream
        ' FileMode.Create truncates an existing file or makes a new one. The file is opened before
        ' the Try, so a failure here is raised before any database work starts and before the
        ' Finally exists.
        fichier_export_csv = New FileStream((chemin_export_csv), FileMode.Create, FileAccess.Write)
        ' Built on the stream without an encoding argument, the writer uses UTF-8, so accented
        ' letters that the Replace chains leave untouched are still written as UTF-8.
        Dim aStreamWriter As New StreamWriter(fichier_export_csv)
        ' Starts as Nothing so the Finally can tell whether a connection was ever created.
        Dim monConnexion As OleDbConnection = Nothing
        Try

        ' This title line comes before the column header, so the header is the second line of the
        ' file and the first album is the third.
        aStreamWriter.WriteLine("Mes albums")
        ' This header and the field order in the WriteLine below must change together.
        aStreamWriter.WriteLine("Serie;N;Titre;Scenariste;Dessinateur;DL;Edition;Prix Achat;Date Achat;Lieu Achat;Editeur;Collection;Planches;Cote;Style;" & _
        "Commentaires;Perso1;Perso2;Perso3")

        ' SELECT * is read by position below: GetValue indexes 0 to 18 follow the column order of
        ' the ALBUMS table and must match the header above.
        Dim lecteur_albums As OleDbDataReader
        Dim commande_albums As OleDbCommand

        Dim chemin_acces As String
        ' The Data Source below is a relative path, resolved against the process's current
        ' directory, which is set here to the executable's folder.
        System.IO.Directory.SetCurrentDirectory(Application.StartupPath)
        ' The Jet 4.0 OLE DB provider opens the .mdb file in read-write mode by default; this
        ' handler only reads from it.
        chemin_acces = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb"

        monConnexion = New OleDbConnection(chemin_acces)
        commande_albums = New OleDbCommand

        ' The connection must be open before ExecuteReader is called on a command bound to it.
        monConnexion.Open()

        commande_albums.Connection = monConnexion

        'Requete SQL
        commande_albums.CommandText = "SELECT * FROM ALBUMS ORDER BY Série, Numero, Titre"

        'On "remplit" le lecteur à partir de la requête
        lecteur_albums = commande_albums.ExecuteReader()


        ' Read moves to the next row and returns False after the last one, so an empty table
        ' produces a file holding only the two header lines and the trailer.
        While (lecteur_albums.Read())

            'On remplit la connexion

            Dim serie As String = lecteur_albums.GetValue(0)
            ' Each of the ten Replace calls maps one lowercase accented letter to its plain form,
            ' and only the last variable, serie_10, is written. Replace compares case-sensitively
            ' by default, so a capital letter such as É passes through; for example "Les Légendes
            ' à venir" becomes "Les Legendes a venir".
            Dim serie_1 As String = Replace(serie, "è", "e")
            Dim serie_2 As String = Replace(serie_1, "é", "e")
            Dim serie_3 As String = Replace(serie_2, "à", "a")
            Dim serie_4 As String = Replace(serie_3, "ê", "e")
            Dim serie_5 As String = Replace(serie_4, "ë", "e")
            Dim serie_6 As String = Replace(serie_5, "ï", "i")
            Dim serie_7 As String = Replace(serie_6, "î", "i")
            Dim serie_8 As String = Replace(serie_7, "ç", "c")
            Dim serie_9 As String = Replace(serie_8, "ô", "o")
            Dim serie_10 As String = Replace(serie_9, "ù", "u")

            ' The number is written as converted, without the accent mapping, but still passes
            ' through ChampCsv.
            Dim numero As String = lecteur_albums.GetValue(1)

            Dim titre As String = lecteur_albums.GetValue(2)
            ' The title chain strips ù as well, in both exports.
            Dim titre_1 As String = Replace(titre, "è", "e")
            Dim titre_2 As String = Replace(titre_1, "é", "e")
            Dim titre_3 As String = Replace(titre_2, "à", "a")
            Dim titre_4 As String = Replace(titre_3, "ê", "e")
            Dim titre_5 As String = Replace(titre_4, "ë", "e")
            Dim titre_6 As String = Replace(titre_5, "ï", "i")
            Dim titre_7 As String = Replace(titre_6, "î", "i")
            Dim titre_8 As String = Replace(titre_7, "ç", "c")
            Dim titre_9 As String = Replace(titre_8, "ô", "o")
            Dim titre_10 As String = Replace(titre_9, "ù", "u")

            ' Writer and artist names get the same ten-step mapping as the series, e.g. "Hergé"
            ' becomes "Herge".
            Dim scenariste As String = lecteur_albums.GetValue(3)
            Dim scenariste_1 As String = Replace(scenariste, "è", "e")
            Dim scenariste_2 As String = Replace(scenariste_1, "é", "e")
            Dim scenariste_3 As String = Replace(scenariste_2, "à", "a")
            Dim scenariste_4 As String = Replace(scenariste_3, "ê", "e")
            Dim scenariste_5 As String = Replace(scenariste_4, "ë", "e")
            Dim scenariste_6 As String = Replace(scenariste_5, "ï", "i")
            Dim scenariste_7 As String = Replace(scenariste_6, "î", "i")
            Dim scenariste_8 As String = Replace(scenariste_7, "ç", "c")
            Dim scenariste_9 As String = Replace(scenariste_8, "ô", "o")
            Dim scenariste_10 As String = Replace(scenariste_9, "ù", "u")

            Dim dessinateur As String = lecteur_albums.GetValue(4)
            Dim dessinateur_1 As String = Replace(dessinateur, "è", "e")
            Dim dessinateur_2 As String = Replace(dessinateur_1, "é", "e")
            Dim dessinateur_3 As String = Replace(dessinateur_2, "à", "a")
            Dim dessinateur_4 As String = Replace(dessinateur_3, "ê", "e")
            Dim dessinateur_5 As String = Replace(dessinateur_4, "ë", "e")
            Dim dessinateur_6 As String = Replace(dessinateur_5, "ï", "i")
            Dim dessinateur_7 As String = Replace(dessinateur_6, "î", "i")
            Dim dessinateur_8 As String = Replace(dessinateur_7, "ç", "c")
            Dim dessinateur_9 As String = Replace(dessinateur_8, "ô", "o")
            Dim dessinateur_10 As String = Replace(dessinateur_9, "ù", "u")

            ' These four columns are converted to text by plain assignment and skip the accent
            ' mapping; their text form is whatever the implicit String conversion gives for the
            ' stored value.
            Dim dl As String = lecteur_albums.GetValue(5)
            Dim edition As String = lecteur_albums.GetValue(6)
            Dim prix_achat As String = lecteur_albums.GetValue(7)
            Dim date_achat As String = lecteur_albums.GetValue(8)

            ' The place of purchase, publisher and collection below all go through the same
            ' ten-step mapping before being written.
            Dim lieu_achat As String = lecteur_albums.GetValue(9)
            Dim lieu_achat_1 As String = Replace(lieu_achat, "è", "e")
            Dim lieu_achat_2 As String = Replace(lieu_achat_1, "é", "e")
            Dim lieu_achat_3 As String = Replace(lieu_achat_2, "à", "a")
            Dim lieu_achat_4 As String = Replace(lieu_achat_3, "ê", "e")
            Dim lieu_achat_5 As String = Replace(lieu_achat_4, "ë", "e")
            Dim lieu_achat_6 As String = Replace(lieu_achat_5, "ï", "i")
            Dim lieu_achat_7 As String = Replace(lieu_achat_6, "î", "i")
            Dim lieu_achat_8 As String = Replace(lieu_achat_7, "ç", "c")
            Dim lieu_achat_9 As String = Replace(lieu_achat_8, "ô", "o")
            Dim lieu_achat_10 As String = Replace(lieu_achat_9, "ù", "u")

            Dim editeur As String = lecteur_albums.GetValue(10)
            Dim editeur_1 As String = Replace(editeur, "è", "e")
            Dim editeur_2 As String = Replace(editeur_1, "é", "e")
            Dim editeur_3 As String = Replace(editeur_2, "à", "a")
            Dim editeur_4 As String = Replace(editeur_3, "ê", "e")
            Dim editeur_5 As String = Replace(editeur_4, "ë", "e")
            Dim editeur_6 As String = Replace(editeur_5, "ï", "i")
            Dim editeur_7 As String = Replace(editeur_6, "î", "i")
            Dim editeur_8 As String = Replace(editeur_7, "ç", "c")
            Dim editeur_9 As String = Replace(editeur_8, "ô", "o")
            Dim editeur_10 As String = Replace(editeur_9, "ù", "u")

            Dim collection_album As String = lecteur_albums.GetValue(11)
            Dim collection_album_1 As String = Replace(collection_album, "è", "e")
            Dim collection_album_2 As String = Replace(collection_album_1, "é", "e")
            Dim collection_album_3 As String = Replace(collection_album_2, "à", "a")
            Dim collection_album_4 As String = Replace(collection_album_3, "ê", "e")
            Dim collection_album_5 As String = Replace(collection_album_4, "ë", "e")
            Dim collection_album_6 As String = Replace(collection_album_5, "ï", "i")
            Dim collection_album_7 As String = Replace(collection_album_6, "î", "i")
            Dim collection_album_8 As String = Replace(collection_album_7, "ç", "c")
            Dim collection_album_9 As String = Replace(collection_album_8, "ô", "o")
            Dim collection_album_10 As String = Replace(collection_album_9, "ù", "u")

            ' Page count and rating are kept as converted, with no accent mapping.
            Dim planches As String = lecteur_albums.GetValue(12)

            Dim cote As String = lecteur_albums.GetValue(13)

            ' The style mapping produces style_10, the value written in the Style column.
            Dim style As String = lecteur_albums.GetValue(14)
            Dim style_1 As String = Replace(style, "è", "e")
            Dim style_2 As String = Replace(style_1, "é", "e")
            Dim style_3 As String = Replace(style_2, "à", "a")
            Dim style_4 As String = Replace(style_3, "ê", "e")
            Dim style_5 As String = Replace(style_4, "ë", "e")
            Dim style_6 As String = Replace(style_5, "ï", "i")
            Dim style_7 As String = Replace(style_6, "î", "i")
            Dim style_8 As String = Replace(style_7, "ç", "c")
            Dim style_9 As String = Replace(style_8, "ô", "o")
            Dim style_10 As String = Replace(style_9, "ù", "u")

            ' Columns 15 to 18 are read with ToString, so a null there becomes an empty string,
            ' while columns 0 to 14 are converted by plain assignment, which throws on a null
            ' value.
            Dim commentaires As String = lecteur_albums.GetValue(15).ToString()
            Dim commentaires_1 As String = Replace(commentaires, "è", "e")
            Dim commentaires_2 As String = Replace(commentaires_1, "é", "e")
            Dim commentaires_3 As String = Replace(commentaires_2, "à", "a")
            Dim commentaires_4 As String = Replace(commentaires_3, "ê", "e")
            Dim commentaires_5 As String = Replace(commentaires_4, "ë", "e")
            Dim commentaires_6 As String = Replace(commentaires_5, "ï", "i")
            Dim commentaires_7 As String = Replace(commentaires_6, "î", "i")
            Dim commentaires_8 As String = Replace(commentaires_7, "ç", "c")
            Dim commentaires_9 As String = Replace(commentaires_8, "ô", "o")
            Dim commentaires_10 As String = Replace(commentaires_9, "ù", "u")

            ' The three custom columns fill Perso1, Perso2 and Perso3, the last three header
            ' fields, in that order.
            Dim perso1 As String = lecteur_albums.GetValue(16).ToString()
            Dim perso1_1 As String = Replace(perso1, "è", "e")
            Dim perso1_2 As String = Replace(perso1_1, "é", "e")
            Dim perso1_3 As String = Replace(perso1_2, "à", "a")
            Dim perso1_4 As String = Replace(perso1_3, "ê", "e")
            Dim perso1_5 As String = Replace(perso1_4, "ë", "e")
            Dim perso1_6 As String = Replace(perso1_5, "ï", "i")
            Dim perso1_7 As String = Replace(perso1_6, "î", "i")
            Dim perso1_8 As String = Replace(perso1_7, "ç", "c")
            Dim perso1_9 As String = Replace(perso1_8, "ô", "o")
            Dim perso1_10 As String = Replace(perso1_9, "ù", "u")

            Dim perso2 As String = lecteur_albums.GetValue(17).ToString()
            Dim perso2_1 As String = Replace(perso2, "è", "e")
            Dim perso2_2 As String = Replace(perso2_1, "é", "e")
            Dim perso2_3 As String = Replace(perso2_2, "à", "a")
            Dim perso2_4 As String = Replace(perso2_3, "ê", "e")
            Dim perso2_5 As String = Replace(perso2_4, "ë", "e")
            Dim perso2_6 As String = Replace(perso2_5, "ï", "i")
            Dim perso2_7 As String = Replace(perso2_6, "î", "i")
            Dim perso2_8 As String = Replace(perso2_7, "ç", "c")
            Dim perso2_9 As String = Replace(perso2_8, "ô", "o")
            Dim perso2_10 As String = Replace(perso2_9, "ù", "u")

            Dim perso3 As String = lecteur_albums.GetValue(18).ToString()
            Dim perso3_1 As String = Replace(perso3, "è", "e")
            Dim perso3_2 As String = Replace(perso3_1, "é", "e")
            Dim perso3_3 As String = Replace(perso3_2, "à", "a")
            Dim perso3_4 As String = Replace(perso3_3, "ê", "e")
            Dim perso3_5 As String = Replace(perso3_4, "ë", "e")
            Dim perso3_6 As String = Replace(perso3_5, "ï", "i")
            Dim perso3_7 As String = Replace(perso3_6, "î", "i")
            Dim perso3_8 As String = Replace(perso3_7, "ç", "c")
            Dim perso3_9 As String = Replace(perso3_8, "ô", "o")
            Dim perso3_10 As String = Replace(perso3_9, "ù", "u")

            'On écrit dans le flux
            aStreamWriter.WriteLine("" & ChampCsv(serie_10) & ";" & ChampCsv(numero) & ";" & ChampCsv(titre_10) & ";" & ChampCsv(scenariste_10) & ";" & ChampCsv(dessinateur_10) & ";" & ChampCsv(dl) & ";" & ChampCsv(edition) & ";" & ChampCsv(prix_achat) & ";" & ChampCsv(date_achat) & ";" & ChampCsv(lieu_achat_10) & ";" & ChampCsv(editeur_10) & ";" & ChampCsv(collection_album_10) & ";" & ChampCsv(planches) & ";" & ChampCsv(cote) & ";" & ChampCsv(style_10) & ";" & ChampCsv(commentaires_10) & ";" & ChampCsv(perso1_10) & ";" & ChampCsv(perso2_10) & ";" & ChampCsv(perso3_10) & "")

        End While

        ' The blank line separates the last album from the trailer.
        aStreamWriter.WriteLine("")

        ' The connection is closed before the trailer because the remaining lines need no database
        ' access.
        monConnexion.Close()

        aStreamWriter.WriteLine("Page modifiee la derniere fois : ")
        ' WriteLine with a DateTime writes its ToString form, formatted by the current culture, so
        ' the stamp records the time of the export.
        aStreamWriter.WriteLine(Now())
        aStreamWriter.WriteLine("")

        ' Flush pushes buffered text into the file stream; closing the writer also closes that
        ' stream.
        aStreamWriter.Flush()
        aStreamWriter.Close()
        fichier_export_csv.Close()
        Finally
            ' The Finally runs on success as well, so the connection and writer are closed a
            ' second time there; both Close methods accept repeated calls. If any step fails,
            ' these calls release the file and the database before the exception leaves the
            ' handler.
            If monConnexion IsNot Nothing Then monConnexion.Close()
            aStreamWriter.Close()
        End Try

        ' This message is reached only when the Try block finished without an exception.
        MsgBox("Exportation effectuée avec succès!")


    End Sub


    'Vue d'ENSEMBLE


    Private Sub EnTEXTEBrutUniquementNTitresToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnTEXTEBrutUniquementNTitresToolStripMenuItem.Click

        ' Only the dialog is shown here; the export runs in the FileOk handler, which a cancelled
        ' dialog never raises.
        choose_emplacement_export_txt.ShowDialog()

    End Sub

    'Vue d'ENSEMBLE

    Private Sub choose_emplacement_export_txt_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles choose_emplacement_export_txt.FileOk

        ' Same flow as the semicolon export, but it reads only the first three columns and writes
        ' them without quoting.
        Dim chemin_export_txt As String = choose_emplacement_export_txt.FileName

        Dim fichier_export_txt As FileStream
        ' An existing file at the chosen path is truncated.
        fichier_export_txt = New FileStream((chemin_export_txt), FileMode.Create, FileAccess.Write)
        Dim aStreamWriter As New StreamWriter(fichier_export_txt)
        Dim monConnexion As OleDbConnection = Nothing
        Try

        ' Three lines come before the albums: a title, an underline and a column legend.
        aStreamWriter.WriteLine("Mes albums")
        aStreamWriter.WriteLine("----------")
        aStreamWriter.WriteLine("Serie - N - Titre")

        Dim lecteur_albums As OleDbDataReader
        Dim commande_albums As OleDbCommand

        Dim chemin_acces As String
        ' The relative Data Source needs the executable's folder as the current directory.
        System.IO.Directory.SetCurrentDirectory(Application.StartupPath)
        chemin_acces = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb"

        monConnexion = New OleDbConnection(chemin_acces)
        commande_albums = New OleDbCommand

        monConnexion.Open()

        commande_albums.Connection = monConnexion

        'Requete SQL
        commande_albums.CommandText = "SELECT * FROM ALBUMS ORDER BY Série, Numero, Titre"

        'On "remplit" le lecteur à partir de la requête
        lecteur_albums = commande_albums.ExecuteReader()


        ' Rows arrive sorted by series, then number, then title, because of the ORDER BY, so
        ' albums of one series are listed together in order.
        While (lecteur_albums.Read())

            'On remplit la connexion

            Dim serie As String = lecteur_albums.GetValue(0)
            ' Same ten lowercase replacements as in the semicolon export.
            Dim serie_1 As String = Replace(serie, "è", "e")
            Dim serie_2 As String = Replace(serie_1, "é", "e")
            Dim serie_3 As String = Replace(serie_2, "à", "a")
            Dim serie_4 As String = Replace(serie_3, "ê", "e")
            Dim serie_5 As String = Replace(serie_4, "ë", "e")
            Dim serie_6 As String = Replace(serie_5, "ï", "i")
            Dim serie_7 As String = Replace(serie_6, "î", "i")
            Dim serie_8 As String = Replace(serie_7, "ç", "c")
            Dim serie_9 As String = Replace(serie_8, "ô", "o")
            Dim serie_10 As String = Replace(serie_9, "ù", "u")

            ' The number is written exactly as converted.
            Dim numero As String = lecteur_albums.GetValue(1)

            Dim titre As String = lecteur_albums.GetValue(2)
            Dim titre_1 As String = Replace(titre, "è", "e")
            Dim titre_2 As String = Replace(titre_1, "é", "e")
            Dim titre_3 As String = Replace(titre_2, "à", "a")
            Dim titre_4 As String = Replace(titre_3, "ê", "e")
            Dim titre_5 As String = Replace(titre_4, "ë", "e")
            Dim titre_6 As String = Replace(titre_5, "ï", "i")
            Dim titre_7 As String = Replace(titre_6, "î", "i")
            Dim titre_8 As String = Replace(titre_7, "ç", "c")
            Dim titre_9 As String = Replace(titre_8, "ô", "o")
            Dim titre_10 As String = Replace(titre_9, "ù", "u")

            'On écrit dans le flux
            aStreamWriter.WriteLine("" & serie_10 & " - " & numero & " - " & titre_10 & "")

        End While

        ' A dashed rule between blank lines closes the list before the trailer.
        aStreamWriter.WriteLine("")
        aStreamWriter.WriteLine("--------------------")
        aStreamWriter.WriteLine("")

        ' The database is no longer needed once all rows have been read.
        monConnexion.Close()

        aStreamWriter.WriteLine("Page modifiee la derniere fois : ")
        ' The timestamp uses the current culture's date and time format.
        aStreamWriter.WriteLine(Now())
        aStreamWriter.WriteLine("")

        ' Flush and Close push the text to disk; closing the writer closes the file stream too.
        aStreamWriter.Flush()
        aStreamWriter.Close()
        fichier_export_txt.Close()
        Finally
            ' Runs on success and on failure; repeated Close calls on the connection and writer
            ' are allowed.
            If monConnexion IsNot Nothing Then monConnexion.Close()
            aStreamWriter.Close()
        End Try

        ' Shown only when no exception occurred in the Try block.
        MsgBox("Exportation effectuée avec succès!")
    End Sub

    'Vue d'ENSEMBLE

    Private Sub annee1_label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles annee1_label.Click

        ' Holds up to four characters of the label text, which become the year in the search
        ' pattern.
        Dim l_annee As String

        ' The year shown on the label (its first four characters), as text, so it can be
        ' concatenated into the LIKE pattern.
        l_annee = Mid(annee1_label.Text, 1, 4)

        Dim myDataAdapter As OleDbDataAdapter

        Dim chemin_acces As String

        ' The relative Data Source is resolved against the current directory at the time of the
        ' click.
        chemin_acces = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb"

        Dim monConnexion As New OleDbConnection(chemin_acces)

        ' Opened before Fill, so the adapter uses this open connection and leaves it open
        ' afterwards.
        monConnexion.Open()

        'Déclaration de la commande
        Dim myOleDbCommand As New OleDbCommand

        'Affectation de la connrxion
        myOleDbCommand.Connection = monConnexion

        'Requete SQL

        myOleDbCommand.CommandText = "SELECT * FROM ALBUMS WHERE DateAchat LIKE ?"
        ' OLE DB commands bind parameters by position to each "?", so the name "@annee" is
        ' ignored. With a label reading "2008" the pattern is "%2008", which matches purchase
        ' dates whose text ends in 2008; an empty label gives "%", which matches every non-null
        ' date.
        myOleDbCommand.Parameters.AddWithValue("@annee", "%" & l_annee)

        'On instancie un adaptateur de données
        myDataAdapter = New OleDbDataAdapter

        'On instancie un jeu de données
        Dim myDataSet As New DataSet()

        'On instancie une table de données
        Dim myDataTable As New DataTable

        ' Fill runs this command and loads the result into a table named ALBUMS inside the
        ' DataSet, which the next step reads back by that name.
        myDataAdapter.SelectCommand = myOleDbCommand

        'on remplit le jeu de données
        myDataAdapter.Fill(myDataSet, "ALBUMS")

        'On remplit la table
        myDataTable = myDataSet.Tables("ALBUMS")

        'On relie la datagridview à la table
        albums_annee.DataSource = myDataTable
        ' The grid keeps showing the rows after this call, because Dispose on a DataTable does not
        ' clear its rows or columns.
        myDataTable.Dispose()

        ' On ferme l'adaptateur
        myDataAdapter.Dispose()

        'On ferme la commande
        myOleDbCommand.Dispose()

        'On ferme la connexion
        monConnexion.Close()
    End Sub

End Class
