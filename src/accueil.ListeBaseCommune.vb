' Provides the event handlers for three areas of the main form: the home dashboard, the purchase
' list, and an online album catalogue. The dashboard and purchase-list handlers each open their
' own OleDb connection to the Jet database .\Resources\Collection.mdb, run their queries, then
' reload the typed table adapters bound to the grids. After any change to the purchase list, the
' handler recomputes the budget total and the row counts shown on the form. The catalogue handlers
' download comma-separated quoted lists over HTTP and fill two list boxes from them, and the
' selection handlers point embedded web browsers at detail pages. All of this shares form-level
' adapters, datasets and labels, so a handler that changes one table must also refresh the labels
' and grids of the others.
Imports System.IO
Imports System.Windows.Forms
Imports System.Media
Partial Public Class accueil
    Inherits System.Windows.Forms.Form

#Region "Onglet Home"
    '##########################################################
    '##### Clique rafraichir - Refresh Event
    '##########################################################
    Private Sub RafraichirLaffichageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RafraichirLaffichageToolStripMenuItem.Click, actualise.Click, save.Click, EnregistrerLesModificationsToolStripMenuItem.Click
        'Actualisation des tableaux
        ALBUMSTableAdapter.Update(AlbumsDataSet)
        ' Update runs before Fill so edits made in the grids reach the database before the table
        ' is reloaded from it; the series and authors adapters follow the same order, and
        ' view_*.Update only repaints the grids. The save and refresh buttons and both menu items
        ' all share this handler.
        ALBUMSTableAdapter.Fill(AlbumsDataSet.ALBUMS)
        SERIESTableAdapter1.Update(SeriesDataSet2)
        AUTEURSTableAdapter.Update(AuteursDataSet4)
        AUTEURSTableAdapter.Fill(AuteursDataSet4.AUTEURS)
        SERIESTableAdapter1.Fill(SeriesDataSet2.SERIES)
        view_collec.Update()
        view_series.Update()
        view_auteurs.Update()

        'Actualiser Accueil Dashboard
        Dim chaineConnection As String = ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb")
        ' The data source path is relative, so it resolves against the process's current
        ' directory, not the executable's folder; the Jet 4.0 OLEDB provider is available only to
        ' 32-bit processes.
        Dim maConnection As New System.Data.OleDb.OleDbConnection(chaineConnection)
        Dim maCommande As New System.Data.OleDb.OleDbCommand
        Dim maCommande2 As New System.Data.OleDb.OleDbCommand
        Dim maCommande3 As New System.Data.OleDb.OleDbCommand

        'Gestion des variables
        Dim nbrLignes As Integer
        Dim nbrLignes2 As Integer
        Dim nbrLignes3 As Integer

        'Gestion de la commande
        maConnection.Open()
        maCommande.Connection = maConnection
        maCommande2.Connection = maConnection
        maCommande3.Connection = maConnection


        'Executer requete sql
        maCommande.CommandText = "SELECT COUNT(*) FROM ALBUMS"
        maCommande2.CommandText = "SELECT COUNT(*) FROM SERIES"
        maCommande3.CommandText = "SELECT COUNT(*) FROM AUTEURS"

        ' Each SELECT COUNT(*) runs a second time through ExecuteScalar below, and only that
        ' call's result is used.
        maCommande.ExecuteNonQuery()
        maCommande2.ExecuteNonQuery()
        maCommande3.ExecuteNonQuery()
        ' COUNT(*) always returns exactly one row, so ExecuteScalar never returns Nothing here; an
        ' empty table gives 0 and the label reads "0 Albums dans la Collection".
        nbrLignes = maCommande.ExecuteScalar
        nbrLignes2 = maCommande2.ExecuteScalar()
        nbrLignes3 = maCommande3.ExecuteScalar()

        maConnection.Close()
        ' The counts are written to the labels only after the connection is closed, so a query
        ' that throws leaves the previous dashboard text in place.
        nbr_albums_view.Text = nbrLignes & " Albums dans la Collection"
        nbr_series_view.Text = nbrLignes2 & " Séries présentes dans la Collection"
        nbr_auteurs_view.Text = nbrLignes3 & " Auteurs repertoriés dans la Collection"
        'Fin

        'Termine
    End Sub

    '##########################################################
    '##### Mail -  Email Event
    '##########################################################
    Private Sub MailToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MailToolStripMenuItem.Click, mail.Click
        ' Passing a mailto link to Explorer opens the user's default mail client with the subject
        ' prefilled; the minimized style applies only to the Explorer process itself.
        Shell("explorer ""mailto:contact@bulles-base.example?subject=A propos de GestiBulles""", AppWinStyle.MinimizedFocus)
    End Sub

    Private Sub OuvrirLeDossierDeLaBaseDeDonnéesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OuvrirLeDossierDeLaBaseDeDonnéesToolStripMenuItem.Click
        ' Like the connection string, this relative folder resolves against the current working
        ' directory.
        Shell("explorer .\Resources", AppWinStyle.MinimizedFocus)
    End Sub
#End Region

#Region "Onglet AchatsListe"
    Private Sub liste_open_internet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles liste_open_internet.Click
        ' Explorer hands the URL to the default browser, which opens a web search page.
        Shell("explorer http://www.google.fr", AppWinStyle.MinimizedFocus)
    End Sub

    ''' <summary>
    ''' Shows the details of the purchase-list row whose title cell was entered. It also sets
    ''' whether the modify and delete buttons are usable, so liste_modif_Click and liste_suppr_Click
    ''' can rely on the current cell holding a title.
    ''' </summary>
    Private Sub view_liste_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles view_liste.CellEnter
        'Mise a jour infos cases
        Dim [case] As String
        Dim noCase As Object
        ' The cell value is converted to a String, so a numeric cell from another column becomes
        ' its text form; that value is used only when the column test below matches.
        [case] = view_liste.CurrentCell.Value
        noCase = view_liste.CurrentCell.ColumnIndex

        ' Column 2 of view_liste is treated as the title column; the title is the only key used to
        ' look rows up in LISTE.
        If noCase = 2 Then
            'Connection BDD
            Dim chaineconnection As String = ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb")
            Dim maconnection As New System.Data.OleDb.OleDbConnection(chaineconnection)
            Dim macommande As New System.Data.OleDb.OleDbCommand
            Dim macommande2 As New System.Data.OleDb.OleDbCommand
            Dim macommande3 As New System.Data.OleDb.OleDbCommand
            Dim macommande4 As New System.Data.OleDb.OleDbCommand
            Dim macommande5 As New System.Data.OleDb.OleDbCommand
            Dim macommande6 As New System.Data.OleDb.OleDbCommand
            Dim macommande7 As New System.Data.OleDb.OleDbCommand
            Dim numero_albumliste As String
            Dim perso1 As String
            Dim perso2 As String
            Dim dateA As String
            Dim prix As String
            Dim lieu As String
            'Gestion de la connection
            maconnection.Open()
            macommande.Connection = maconnection
            macommande2.Connection = maconnection
            macommande3.Connection = maconnection
            macommande4.Connection = maconnection
            macommande5.Connection = maconnection
            macommande6.Connection = maconnection
            macommande7.Connection = maconnection


            'Form
            macommande.CommandText = "SELECT Série FROM LISTE WHERE Titre=?"
            ' Each command has one positional parameter for the ? placeholder. The If(..., "")
            ' guard makes a Nothing title search for an empty string, which matches no real row.
            macommande.Parameters.AddWithValue("@Titre", If([case], ""))
            macommande2.CommandText = "SELECT Numero FROM LISTE WHERE Titre=?"
            macommande2.Parameters.AddWithValue("@Titre", If([case], ""))
            macommande3.CommandText = "SELECT DateAchat FROM LISTE WHERE Titre=?"
            macommande3.Parameters.AddWithValue("@Titre", If([case], ""))
            macommande4.CommandText = "SELECT Perso1 FROM LISTE WHERE Titre=?"
            macommande4.Parameters.AddWithValue("@Titre", If([case], ""))
            macommande5.CommandText = "SELECT Perso2 FROM LISTE WHERE Titre=?"
            macommande5.Parameters.AddWithValue("@Titre", If([case], ""))
            macommande6.CommandText = "SELECT Prix FROM LISTE WHERE Titre=?"
            macommande6.Parameters.AddWithValue("@Titre", If([case], ""))
            macommande7.CommandText = "SELECT Lieu FROM LISTE WHERE Titre=?"
            macommande7.Parameters.AddWithValue("@Titre", If([case], ""))
            'Executer requete sql
            perso1 = Convert.ToString(macommande4.ExecuteScalar)
            perso2 = Convert.ToString(macommande5.ExecuteScalar())
            Dim serie As String = Convert.ToString(macommande.ExecuteScalar())
            numero_albumliste = Convert.ToString(macommande2.ExecuteScalar())
            dateA = Convert.ToString(macommande3.ExecuteScalar())
            prix = Convert.ToString(macommande6.ExecuteScalar())
            lieu = Convert.ToString(macommande7.ExecuteScalar())
            maconnection.Close()

            'Output
            liste_choose_serie.Text = serie
            ' The title box shows the cell text itself, not a value read back from the database.
            liste_choose_titre.Text = [case]
            liste_choose_numero.Text = numero_albumliste
            liste_choose_date.Text = dateA
            liste_choose_perso1.Text = perso1
            liste_choose_perso2.Text = perso2
            liste_choose_prix.Text = prix
            liste_choose_lieu.Text = lieu
            ' Enabling modify and delete only here guarantees that view_liste.CurrentCell holds a
            ' title whenever those buttons are clicked.
            liste_modif.Enabled = True
            liste_suppr.Enabled = True
        Else
            ' Any other column resets the entry form to a blank new item with today's date and a
            ' price of "0", the same state liste_nouv_Click produces.
            liste_modif.Enabled = False
            liste_suppr.Enabled = False
            Dim DateB As Date = Date.Today
            liste_choose_date.Text = DateB
            liste_choose_serie.Text = ""
            liste_choose_titre.Text = ""
            liste_choose_numero.Text = ""
            liste_choose_perso1.Text = ""
            liste_choose_perso2.Text = ""
            liste_choose_prix.Text = "0"
            liste_choose_lieu.Text = ""
        End If
    End Sub

    '##########################################################
    '##### Creer - Create Event
    '##########################################################
    Private Sub liste_creer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles liste_creer.Click
        ' Declared outside the Try so the Catch block can close it; it stays Nothing until the
        ' creation branch assigns it.
        Dim maConnection As System.Data.OleDb.OleDbConnection = Nothing
        Try
            Dim chaineconnection As String
            Dim maconnection1 As System.Data.OleDb.OleDbConnection
            Dim macommande_var As Integer
            chaineconnection = ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb")
            maconnection1 = New System.Data.OleDb.OleDbConnection(chaineconnection)
            Dim macommande_lignes1 As New System.Data.OleDb.OleDbCommand
            maconnection1.Open()
            macommande_lignes1.Connection = maconnection1
            macommande_lignes1.CommandText = "SELECT COUNT(*) FROM ALBUMS"
            macommande_lignes1.ExecuteNonQuery()
            ' The demo limit counts the rows of ALBUMS, the owned collection, not the rows of
            ' LISTE.
            macommande_var = macommande_lignes1.ExecuteScalar
            maconnection1.Close()

            ' At 10 or more albums, the new entry is written only if a license key in the current
            ' user's registry passes the check below.
            If macommande_var >= 10 Then
                ' OpenSubKey returns Nothing when the key does not exist, which is treated as the
                ' demo version.
                Dim registrykey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("IS_GBU")
                If registrykey Is Nothing = True Then
                    MsgBox("Désolé, en version Démo, vous ne pouvez pas enregistrer plus de 10 albums dans la liste d'achat. Pour acquérir la version complète, consultez la fenêtre 'License'.", MsgBoxStyle.Critical)
                Else
                    Dim nom_lic As String = registrykey.GetValue("Name")
                    Dim code_lic As String = registrykey.GetValue("Serial")
                    Dim nbr2 As Integer = Len(nom_lic)
                    Dim nbr3 As Long = nbr2 + 5
                    Dim test1 As Long = nbr3 * 2537881579968412
                    ' The stored serial is compared with a value derived only from the length of
                    ' the stored name. A match jumps to the same creation code used under the
                    ' limit.
                    If test1 = code_lic Then
                        GoTo suite
                    Else
                        registrykey = Microsoft.Win32.Registry.CurrentUser
                        ' On a mismatch the whole license subkey is removed, so the next attempt
                        ' above the limit is treated as the demo version.
                        registrykey.DeleteSubKey("IS_GBU", True)
                        MsgBox("Un problème critique a été detecté dans la license du logiciel. Il est possible que votre clé soit sur liste noire. La clé a été annulée", MsgBoxStyle.Critical)
                    End If
                End If
            Else
' Both paths reach this label: an album count below 10, or a license that passes the check.
suite:
                'Creation de la liste
                'Lire les Cases
                Dim serie As String = liste_choose_serie.Text
                Dim numero As String = liste_choose_numero.Text
                Dim titre As String = liste_choose_titre.Text
                Dim dateA As String = liste_choose_date.Text
                Dim prix As String = liste_choose_prix.Text
                Dim lieu As String = liste_choose_lieu.Text
                Dim perso1 As String = liste_choose_perso1.Text
                Dim perso2 As String = liste_choose_perso2.Text

                'Connection BDD
                chaineConnection = ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb")
                maConnection = New System.Data.OleDb.OleDbConnection(chaineConnection)
                Dim maCommande As New System.Data.OleDb.OleDbCommand
                Dim maCommande2 As New System.Data.OleDb.OleDbCommand
                Dim maCommande3 As New System.Data.OleDb.OleDbCommand
                Dim maCommande4 As New System.Data.OleDb.OleDbCommand
                Dim maCommande5 As New System.Data.OleDb.OleDbCommand
                Dim maCommande6 As New System.Data.OleDb.OleDbCommand
                Dim ligneIdentique As String

                'Gestion de la connection
                maConnection.Open()
                maCommande.Connection = maConnection
                ' Looks for an existing list entry with the same title. Titles act as keys for
                ' modify and delete, so a duplicate would make those operations affect both rows.
                maCommande.CommandText = "SELECT Titre FROM LISTE WHERE Titre=?"
                maCommande.Parameters.AddWithValue("@Titre", If(titre, ""))
                maCommande.ExecuteNonQuery()
                ligneIdentique = maCommande.ExecuteScalar()
                ' ExecuteScalar returns Nothing when no row matches; only then does creation
                ' continue.
                If ligneIdentique Is Nothing Then
                    maCommande2.Connection = maConnection
                    maCommande2.CommandText = "SELECT Titre FROM SERIES WHERE Titre=?"
                    maCommande2.Parameters.AddWithValue("@Titre", If(serie, ""))
                    maCommande2.ExecuteNonQuery()
                    Dim n1 As String = maCommande2.ExecuteScalar()
                    ' A series name not yet in SERIES is added with placeholder values. This
                    ' insert is skipped when the price or title checks below reject the entry.
                    If n1 Is Nothing AndAlso prix <> "" AndAlso titre <> "" Then
                        maCommande4.Connection = maConnection
                        maCommande4.CommandText = "INSERT INTO SERIES VALUES(?,' ','0','0','0','0')"
                        maCommande4.Parameters.AddWithValue("@Serie", If(serie, ""))
                        maCommande4.ExecuteNonQuery()
                    End If
                    If prix = "" Then
                        MsgBox("Vous devez entrer un prix pour cet album à acheter! Si vous n'en avez pas idée, tapez 0", MsgBoxStyle.Exclamation)
                    ElseIf titre = "" Then
                        MsgBox("Vous devez entrer un titre pour cet album!", MsgBoxStyle.Exclamation)
                    Else
                        maCommande3.Connection = maConnection
                        ' The INSERT has no column list, so the eight parameters must match the
                        ' LISTE column order, and OleDb binds them by position, not by name.
                        maCommande3.CommandText = "INSERT INTO LISTE VALUES(?,?,?,?,?,?,?,?)"
                        maCommande3.Parameters.AddWithValue("@Serie", If(serie, ""))
                        maCommande3.Parameters.AddWithValue("@Numero", If(numero, ""))
                        maCommande3.Parameters.AddWithValue("@Titre", If(titre, ""))
                        maCommande3.Parameters.AddWithValue("@DateAchat", If(dateA, ""))
                        maCommande3.Parameters.AddWithValue("@Prix", If(prix, ""))
                        maCommande3.Parameters.AddWithValue("@Lieu", If(lieu, ""))
                        maCommande3.Parameters.AddWithValue("@Perso1", If(perso1, ""))
                        maCommande3.Parameters.AddWithValue("@Perso2", If(perso2, ""))
                        maCommande3.ExecuteNonQuery()
                        ' The connection is closed before the adapters reload, because they open
                        ' their own connections.
                        maConnection.Close()
                        'Actualisation des tableaux
                        SERIESTableAdapter1.Update(SeriesDataSet2)
                        SERIESTableAdapter1.Fill(SeriesDataSet2.SERIES)
                        view_series.Update()
                        LISTETableAdapter.Update(ListeDataSet)
                        LISTETableAdapter.Fill(ListeDataSet.LISTE)
                        view_liste.Update()

                        MsgBox("Album ajouté à la liste avec succès!", MsgBoxStyle.Information)

                        Dim macommande11 As New System.Data.OleDb.OleDbCommand
                        Dim macommande12 As New System.Data.OleDb.OleDbCommand
                        Dim macommande9 As New System.Data.OleDb.OleDbCommand
                        Dim budget_prix As Object
                        macommande9.Connection = maConnection
                        macommande9.CommandText = "SELECT SUM(Prix) FROM LISTE"
                        ' The shared connection is reopened here for the budget and count queries,
                        ' then closed again below.
                        maConnection.Open()
                        ' SUM(Prix) totals the price of every row in LISTE; with an empty list the
                        ' sum is a database null.
                        budget_prix = macommande9.ExecuteScalar
                        budgetliste.Text = "Budget nécessaire à cette liste : " & budget_prix & "€"

                        macommande11.Connection = maConnection
                        macommande12.Connection = maConnection
                        macommande11.CommandText = "SELECT COUNT(*) FROM LISTE"
                        macommande12.CommandText = "SELECT COUNT(*) FROM SERIES"
                        macommande11.ExecuteNonQuery()
                        macommande12.ExecuteNonQuery()
                        Dim getdata As Object = macommande11.ExecuteScalar()
                        Dim getdata1 As Object = macommande12.ExecuteScalar()
                        maConnection.Close()
                        nbr_liste.Text = getdata & " Albums à acheter"
                        ' Inserting a new series placeholder can change the SERIES count, so the
                        ' dashboard label is refreshed here too.
                        nbr_series_view.Text = getdata1 & " Séries présentes dans la Collection"
                    End If
                Else
                    ' A duplicate title is refused; the message suggests appending a suffix such
                    ' as " (2)" to keep titles unique.
                    MsgBox("Vous avez déja entré l'album " & titre & " dans la liste d'achat! Vérifiez que ce n'est pas une erreur, si vous souhaitez entrer deux albums au même titre, veuillez opérer une distinction au moment de la saisie, exemple : " & titre & " (2)", MsgBoxStyle.Critical)
                End If
                ' Reached by both the success and the duplicate paths; closing a connection that
                ' is already closed has no effect.
                maConnection.Close()
            End If
        Catch
            ' Any failure in the license check, the queries or the inserts ends here with one
            ' generic message; the database is left as it was after the last statement that
            ' succeeded.
            If maConnection IsNot Nothing Then maConnection.Close()
            MsgBox("Un problème est survenu lors de la création de cet album dans la liste d'achat. Vérifiez que vous avez correctement entré les dates au format jj/mm/aaaa, les valeurs monétaires en décimal et que les champs marqué d'une étoile sont correctement remplis. La base de données de GestiBulles utilise un format qui ne tolère pas le caractère ' . Vérifiez qu'il n'est pas dans un des champs que vous avez remplit. Si le problème persiste, vous pouvez obtenir du support sur le forum. Cliquez sur l'option forum dans le menu Aide.", MsgBoxStyle.Exclamation)
        End Try
    End Sub

    '##########################################################
    '##### Nouveau -  New Event
    '##########################################################
    Private Sub liste_nouv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles liste_nouv.Click
        'Mise a jour cases
        liste_modif.Enabled = False
        ' Resets the form to a blank new entry and disables modify and delete until a title cell
        ' is entered again.
        liste_suppr.Enabled = False
        Dim date1 As Date = Date.Today
        liste_choose_date.Text = date1
        liste_choose_serie.Text = ""
        liste_choose_titre.Text = ""
        liste_choose_numero.Text = ""
        liste_choose_perso1.Text = ""
        liste_choose_perso2.Text = ""
        liste_choose_prix.Text = "0"
        liste_choose_lieu.Text = ""
    End Sub


    '##########################################################
    '##### Modifier Album -  Update Album Event
    '##########################################################
    Private Sub liste_modif_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles liste_modif.Click
        'Lire les Cases
        Dim case1 As String = view_liste.CurrentCell.Value
        Dim serie As String = liste_choose_serie.Text
        Dim numero As String = liste_choose_numero.Text
        Dim titre As String = liste_choose_titre.Text
        Dim dateA As String = liste_choose_date.Text
        Dim prix As String = liste_choose_prix.Text
        Dim lieu As String = liste_choose_lieu.Text
        Dim perso1 As String = liste_choose_perso1.Text
        Dim perso2 As String = liste_choose_perso2.Text

        'Connection BDD
        Dim chaineConnection As String = ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb")
        Dim maConnection As New System.Data.OleDb.OleDbConnection(chaineConnection)
        Dim maCommande As New System.Data.OleDb.OleDbCommand
        Dim maCommande2 As New System.Data.OleDb.OleDbCommand
        Dim maCommande3 As New System.Data.OleDb.OleDbCommand
        Dim maCommande4 As New System.Data.OleDb.OleDbCommand

        'Gestion de la connection
        Try
        ' Opening inside the Try sends a missing or locked database file to the same error message
        ' as bad input.
        maConnection.Open()
        maCommande.Connection = maConnection

        'Verif si la serie existe
        maCommande.CommandText = "SELECT Titre FROM SERIES WHERE Titre=?"
        maCommande.Parameters.AddWithValue("@Titre", If(serie, ""))
        maCommande.ExecuteNonQuery()
        ' Nothing means the series named in the form is not in SERIES yet, so a placeholder row is
        ' added to keep the two tables consistent.
        Dim n1 As String = maCommande.ExecuteScalar()
        If n1 Is Nothing Then
            maCommande2.Connection = maConnection
            maCommande2.CommandText = "INSERT INTO SERIES VALUES(?,' ','0','0','0','0')"
            maCommande2.Parameters.AddWithValue("@Serie", If(serie, ""))
            maCommande2.ExecuteNonQuery()
        End If
        'Inserer mise a jour sql
        maCommande4.Connection = maConnection
        ' Parameters bind by position, so @Ancien must be added last to fill the WHERE
        ' placeholder. Every row whose title equals the old title is updated.
        maCommande4.CommandText = "UPDATE LISTE SET Série = ?, Numero = ?, Titre = ?, dateAchat = ?, Prix = ?, Lieu = ?, Perso1 = ?, Perso2 = ? WHERE Titre = ?"
        maCommande4.Parameters.AddWithValue("@Serie", If(serie, ""))
        maCommande4.Parameters.AddWithValue("@Numero", If(numero, ""))
        maCommande4.Parameters.AddWithValue("@Titre", If(titre, ""))
        maCommande4.Parameters.AddWithValue("@DateAchat", If(dateA, ""))
        maCommande4.Parameters.AddWithValue("@Prix", If(prix, ""))
        maCommande4.Parameters.AddWithValue("@Lieu", If(lieu, ""))
        maCommande4.Parameters.AddWithValue("@Perso1", If(perso1, ""))
        maCommande4.Parameters.AddWithValue("@Perso2", If(perso2, ""))
        maCommande4.Parameters.AddWithValue("@Ancien", If(case1, ""))
        maCommande4.ExecuteNonQuery()
        Catch
            ' On failure the handler stops before any refresh, leaving the grids and labels as
            ' they were.
            maConnection.Close()
            MsgBox("Un problème est survenu lors de la modification de cet album. Vérifiez que vous avez correctement entré les dates au format jj/mm/aaaa et les valeurs monétaires en décimal.", MsgBoxStyle.Exclamation)
            Exit Sub
        End Try

        'Actualisation des tableaux
        SERIESTableAdapter1.Update(SeriesDataSet2)
        SERIESTableAdapter1.Fill(SeriesDataSet2.SERIES)
        view_series.Update()
        LISTETableAdapter.Update(ListeDataSet)
        LISTETableAdapter.Fill(ListeDataSet.LISTE)
        view_liste.Update()

        Dim macommande5 As New System.Data.OleDb.OleDbCommand
        Dim macommande6 As New System.Data.OleDb.OleDbCommand
        Dim macommande7 As New System.Data.OleDb.OleDbCommand
        Dim budget_prix As Object

        macommande7.Connection = maConnection
        macommande7.CommandText = "SELECT SUM(Prix) FROM LISTE"
        ' Recomputes the total price of the list after the change, as liste_creer_Click does.
        budget_prix = macommande7.ExecuteScalar
        budgetliste.Text = "Budget nécessaire à cette liste : " & budget_prix & "€"

        macommande5.Connection = maConnection
        macommande6.Connection = maConnection
        macommande5.CommandText = "SELECT COUNT(*) FROM LISTE"
        macommande6.CommandText = "SELECT COUNT(*) FROM SERIES"
        macommande5.ExecuteNonQuery()
        macommande6.ExecuteNonQuery()
        Dim getdata As Object = macommande5.ExecuteScalar()
        Dim getdata1 As Object = macommande6.ExecuteScalar()
        maConnection.Close()
        nbr_liste.Text = getdata & " Albums à acheter"
        nbr_series_view.Text = getdata1 & " Séries présentes dans la Collection"

        maConnection.Close()

        'Mise a jour cases
        liste_modif.Enabled = False
        liste_suppr.Enabled = False
        Dim date1 As Date = Date.Today
        liste_choose_date.Text = date1
        liste_choose_serie.Text = ""
        liste_choose_titre.Text = ""
        liste_choose_numero.Text = ""
        liste_choose_perso1.Text = ""
        liste_choose_perso2.Text = ""
        liste_choose_prix.Text = "0"
        liste_choose_lieu.Text = ""
        'Termine
        MsgBox("Album modifié avec succès!", MsgBoxStyle.Information)

    End Sub

    '##########################################################
    '##### Supprimer Album -  Delete Album Event
    '##########################################################
    Private Sub liste_suppr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles liste_suppr.Click
        'Connection BDD
        Dim case1 As String = view_liste.CurrentCell.Value
        Dim chaineconnection As String = ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb")
        Dim maconnection As New System.Data.OleDb.OleDbConnection(chaineconnection)
        'Gestion de la connection
        maconnection.Open()

        Dim macommande As New System.Data.OleDb.OleDbCommand
        macommande.Connection = maconnection
        macommande.CommandText = "DELETE FROM LISTE WHERE Titre = ?"
        macommande.Parameters.AddWithValue("@Titre", If(case1, ""))
        macommande.ExecuteNonQuery()

        ' The confirmation appears before the grids reload, so the deleted row is still visible
        ' while the message is open.
        MsgBox("Album supprimé!", MsgBoxStyle.Information)

        'Actualisation des tableaux
        SERIESTableAdapter1.Update(SeriesDataSet2)
        SERIESTableAdapter1.Fill(SeriesDataSet2.SERIES)
        view_series.Update()
        LISTETableAdapter.Update(ListeDataSet)
        LISTETableAdapter.Fill(ListeDataSet.LISTE)
        view_liste.Update()

        Dim macommande2 As New System.Data.OleDb.OleDbCommand
        Dim macommande3 As New System.Data.OleDb.OleDbCommand
        Dim macommande4 As New System.Data.OleDb.OleDbCommand
        Dim budget_prix As Object

        ' The connection opened before the DELETE is still open and is reused for the totals, then
        ' closed below.
        macommande4.Connection = maconnection
        macommande4.CommandText = "SELECT SUM(Prix) FROM LISTE"
        budget_prix = macommande4.ExecuteScalar
        budgetliste.Text = "Budget nécessaire à cette liste : " & budget_prix & "€"

        macommande2.Connection = maconnection
        macommande3.Connection = maconnection
        macommande2.CommandText = "SELECT COUNT(*) FROM LISTE"
        macommande3.CommandText = "SELECT COUNT(*) FROM SERIES"
        macommande2.ExecuteNonQuery()
        macommande3.ExecuteNonQuery()
        Dim getdata As Object = macommande2.ExecuteScalar()
        Dim getdata1 As Object = macommande3.ExecuteScalar()
        maconnection.Close()
        nbr_liste.Text = getdata & " Albums à acheter"
        nbr_series_view.Text = getdata1 & " Séries présentes dans la Collection"

    End Sub

#End Region

#Region "Database Net"
    '##########################################################
    '##### Database Net Collectors - DB Net Collectors
    '##########################################################

    Private Sub db_search_titre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles db_search_titre.Click
        ' Searches the online catalogue by title and lists the matching album names in
        ' resultats_box.
        Dim getdb2 As Object
        Dim getdb As Object
        Dim converttable2 As Object
        Dim find_titre As String = db_choose_titre.Text
        Dim db As New System.Net.WebClient
        ' The title is encoded before it is appended to the query string.
        Dim f As New System.IO.StreamReader(db.OpenRead("http://www.bulles-base.example/base/getalbum.php?titre=" & Uri.EscapeDataString(find_titre) & ""))
        getdb = f.ReadToEnd()
        f.Close()

        resultats_box.Items.Clear()

        ' The first and last characters are stripped, then the text is split on the
        ' quote-comma-space-quote separator; a response of "Asterix", "Tintin" becomes Asterix and
        ' Tintin. A response shorter than two characters gives a negative length, which Mid
        ' rejects with an exception.
        converttable2 = Split(Mid(getdb, 2, Len(getdb) - 2), """, """)
        For Each getdb2 In converttable2

            ' Clearing resultats_box first means its SelectedIndexChanged handler can run with no
            ' selected item.
            resultats_box.Items.Add(getdb2)
        Next
    End Sub

    Private Sub series_listbox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles series_listbox.SelectedIndexChanged
        ' SelectedItem is Nothing when no item is selected, for example after the list is cleared,
        ' so the If(..., "") guards below keep the URLs well formed.
        Dim serie1 As String = series_listbox.SelectedItem
        Dim db As New System.Net.WebClient
        ' Lists the albums of the selected series in resultats_box, using the same response format
        ' as the title search.
        Dim f As New System.IO.StreamReader(db.OpenRead("http://www.bulles-base.example/base/getalbums_serie.php?serie=" & Uri.EscapeDataString(If(serie1, "")) & ""))

        Dim getdb As Object
        getdb = f.ReadToEnd()
        f.Close()
        Dim getdb2 As Object
        Dim converttable2 As Object
        resultats_box.Items.Clear()

        converttable2 = Split(Mid(getdb, 2, Len(getdb) - 2), """, """)

        For Each getdb2 In converttable2
            resultats_box.Items.Add(getdb2)
        Next


        ' Alongside the album list, the series page is shown in base_webbrowser.
        Dim url As New Uri("http://www.bulles-base.example/base/logiciel_serie.php?serie=" & Uri.EscapeDataString(If(serie1, "")) & "")
        base_webbrowser.Navigate(url)
        base_webbrowser.Update()

    End Sub


    ''' <summary>
    ''' Loads the series list for the "0" index letter; db_a_Click differs only in the letter sent.
    ''' </summary>
    Private Sub db_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles db_0.Click
        'Series 0
        Dim getdb As Object
        Dim getdb2 As Object
        Dim converttable2 As Object
        Dim db As New System.Net.WebClient
        Dim f As New System.IO.StreamReader(db.OpenRead("http://www.bulles-base.example/base/getseries.php?lettre=0"))
        getdb = f.ReadToEnd()
        f.Close()

        ' Clearing series_listbox can raise its SelectedIndexChanged handler, which then queries
        ' with an empty series name.
        series_listbox.Items.Clear()

        converttable2 = Split(Mid(getdb, 2, Len(getdb) - 2), """, """)

        For Each getdb2 In converttable2
            series_listbox.Items.Add(getdb2)
        Next
    End Sub


    Private Sub resultats_box_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles resultats_box.SelectedIndexChanged
        Dim albume As String
        albume = resultats_box.SelectedItem
        ' Shows the catalogue page of the selected album in db_result; an empty selection sends an
        ' empty title.
        Dim url As New Uri("http://www.bulles-base.example/base/info_album.php?titre=" & Uri.EscapeDataString(If(albume, "")) & "")
        db_result.Navigate(url)
        db_result.Update()
    End Sub


    Private Sub db_a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles db_a.Click
        Dim getdb As Object
        Dim getdb2 As Object
        Dim converttable2 As Object
        Dim db As New System.Net.WebClient
        ' Same parsing as db_0_Click, but it requests the series listed under the letter "a".
        Dim f As New System.IO.StreamReader(db.OpenRead("http://www.bulles-base.example/base/getseries.php?lettre=a"))
        getdb = f.ReadToEnd()
        f.Close()

        series_listbox.Items.Clear()

        converttable2 = Split(Mid(getdb, 2, Len(getdb) - 2), """, """)

        For Each getdb2 In converttable2
            series_listbox.Items.Add(getdb2)
        Next
    End Sub
#End Region

End Class
