' Handles the author edit, series management and album cover parts of the accueil form, plus its
' menu shortcuts. Each database handler opens its own OleDb connection to the Jet file under
' .\Resources, runs commands with positional parameters, writes a fresh row count into a status
' label, then reloads the bound grids through their table adapters and resets the matching input
' fields. Series are keyed by their title: selecting a title in the first grid column loads its
' flags and albums, and a delete or rename carries over to ALBUMS through its Série column. The
' series edit and delete buttons are enabled by that selection and disabled again after each write
' or reset.
Imports System.Data.OleDb

Partial Public Class accueil
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the edited author back to AUTEURS. The row is found by the grid's current cell value,
    ''' taken as the author's current name, so a new name typed in choose_name renames that row
    ''' rather than adding one.
    ''' </summary>
    Private Sub modif_auteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles modif_auteur.Click

        Dim TheRecordID As String = view_auteurs.CurrentCell.Value
        Dim NOMouPseudo As String = choose_name.Text
        Dim PrenomDauteur As String = choose_prenom.Text
        Dim DateDeNaissance As String = choose_naissance.Text
        Dim DateDeDeces As String = choose_deces.Text
        Dim Etat As String = choose_etat.Text
        ' Fields are checked in order and only the first empty one is reported; nothing is written
        ' until all five hold text. After a reset the first name and dates already hold
        ' "<indeterminé>" and "01/01/9999", so only the name and state still need input. Dates are
        ' compared only against the empty string; their format is not checked here.
        If (NOMouPseudo = "" Or NOMouPseudo = "") Then
            MsgBox("Vous devez entrer un nom!", MsgBoxStyle.Critical)

        ElseIf (PrenomDauteur = "" Or PrenomDauteur = "") Then
            MsgBox("Vous devez entrer un prénom! Si celui-ci est inconnu, laissez <indeterminé>", MsgBoxStyle.Critical)

        ElseIf (DateDeNaissance = "" Or DateDeNaissance = "") Then
            MsgBox("Les champs de type date ne peuvent jamais rester nuls! Si une date n'existe pas ou est inconnue, laissez 01/01/9999. Vous pourrez toujours la rechanger ensuite.", MsgBoxStyle.Critical)

        ElseIf (DateDeDeces = "" Or DateDeDeces = "") Then
            MsgBox("Les champs de type date ne peuvent jamais rester nuls! Si une date n'existe pas ou est inconnue, laissez 01/01/9999. Vous pourrez toujours la rechanger ensuite.", MsgBoxStyle.Critical)

        ElseIf (Etat = "" Or Etat = "") Then
            MsgBox("Vous devez selectioner un état pour cet auteur!", MsgBoxStyle.Critical)

        Else
            ' Every handler here builds this same Jet 4.0 connection string; the relative Data
            ' Source is resolved against the process's current directory.
            Dim ConnecString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb"

            ' Create a connection object
            Dim ItemConnection As New OleDbConnection(ConnecString)

            Dim ItemInserter As New OleDbCommand


            ' Open the connection.
            ItemConnection.Open()

            ' Point command to one open connection.
            ItemInserter.Connection = ItemConnection

            ' OleDb ignores parameter names with "?" placeholders, so the AddWithValue calls must
            ' follow the placeholders' order: five new values, then the old name for the WHERE
            ' clause. The state text is written into the Commentaires column.
            ItemInserter.CommandText = "UPDATE AUTEURS SET NOMouPseudo = ?, Prenom = ?, Naissance = ?, Décès = ?, Commentaires = ? WHERE NOMouPseudo = ?"
            ItemInserter.Parameters.AddWithValue("?", NOMouPseudo)
            ItemInserter.Parameters.AddWithValue("?", PrenomDauteur)
            ItemInserter.Parameters.AddWithValue("?", DateDeNaissance)
            ItemInserter.Parameters.AddWithValue("?", DateDeDeces)
            ItemInserter.Parameters.AddWithValue("?", Etat)
            ' A Nothing cell value becomes an empty string, so the key parameter is never null and
            ' the WHERE clause then matches only a row whose name is empty.
            ItemInserter.Parameters.AddWithValue("?", If(TheRecordID, ""))



            ' Execute command.
            ItemInserter.ExecuteNonQuery()

            ' Close connection.
            ItemConnection.Close()

            ' Resets the author form to the same defaults as the Auteurs menu item, so the next
            ' edit needs a fresh selection before the buttons come back.
            modif_auteur.Enabled = False
            supp_auteur.Enabled = False
            Label2.Text = "AUCUN AUTEUR SELECTIONE"
            Label8.Text = "AUCUN AUTEUR SELECTIONE"
            nomdelauteur.Text = "AUCUN AUTEUR SELECTIONE"
            choose_name.Text = ""

            choose_prenom.Text = "<indeterminé>"
            choose_naissance.Text = "01/01/9999"
            choose_deces.Text = "01/01/9999"
            choose_etat.Text = ""
            ' Open the connection.
            ItemConnection.Open()

            ' The same connection object is opened a second time after its Close; the count is
            ' taken after the update, so it reflects the table as it now stands.
            Dim NumberAllAuthors As New OleDbCommand

            ' Point command to one open connection.
            NumberAllAuthors.Connection = ItemConnection

            ' SQL Statement.
            NumberAllAuthors.CommandText = "SELECT COUNT(*) FROM AUTEURS"

            ' Execute command.
            NumberAllAuthors.ExecuteNonQuery()

            ' ExecuteScalar returns the single COUNT value, converted to Integer; with 12 rows the
            ' label below reads "12 Auteurs repertoriés dans la Collection".
            Dim NumAuth As Integer = NumberAllAuthors.ExecuteScalar()

            ' Close connection.
            ItemConnection.Close()


            MsgBox("Auteur modifié avec succès!", MsgBoxStyle.Information)
            nbr_auteurs_view.Text = NumAuth & " Auteurs repertoriés dans la Collection"

            ' Update writes any pending changes held in the bound dataset, then Fill reloads
            ' AUTEURS from the file so the grid shows the row changed through the separate command
            ' above.
            AUTEURSTableAdapter.Update(Me.AuteursDataSet4)
            Me.AUTEURSTableAdapter.Fill(Me.AuteursDataSet4.AUTEURS)
            view_auteurs.Update()
        End If

    End Sub

    ''' <summary>
    ''' Runs on CellEnter despite its name, so it fires whenever a series grid cell gains focus, by
    ''' mouse or keyboard. Only the first column counts as selecting a series; any other column
    ''' clears the series form and disables editing.
    ''' </summary>
    Private Sub view_series_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles view_series.CellEnter
        Dim TheRecordID As String = view_series.CurrentCell.Value
        Dim ConnecString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb"

        ' Create a connection object
        Dim ItemConnection As New OleDbConnection(ConnecString)

        Dim ColumnIndex = view_series.CurrentCell.ColumnIndex

        ' Column 0 holds the title used as the key for SERIES.Titre and ALBUMS.Série, so the
        ' queries below are built only when that column is current.
        If ColumnIndex = 0 Then

            Dim startItems As New System.Data.OleDb.OleDbCommand

            Dim startStyle As New System.Data.OleDb.OleDbCommand
            Dim startComplete As New System.Data.OleDb.OleDbCommand
            Dim startFinie As New System.Data.OleDb.OleDbCommand
            Dim startEncours As New System.Data.OleDb.OleDbCommand
            Dim startOneShot As New System.Data.OleDb.OleDbCommand

            startStyle.Connection = ItemConnection
            startComplete.Connection = ItemConnection
            startFinie.Connection = ItemConnection
            startEncours.Connection = ItemConnection
            startOneShot.Connection = ItemConnection
            ' One connection serves all seven commands, and each is assigned to it before it
            ' executes.
            ItemConnection.Open()
            startItems.Connection = ItemConnection
            startItems.CommandText = "SELECT COUNT (*) FROM ALBUMS WHERE Série = ?"
            startItems.Parameters.AddWithValue("?", If(TheRecordID, ""))
            Dim Everyting As New System.Data.OleDb.OleDbCommand
            Everyting.Connection = ItemConnection
            Everyting.CommandText = "SELECT * FROM ALBUMS WHERE Série = ?"
            Everyting.Parameters.AddWithValue("?", If(TheRecordID, ""))

            startStyle.CommandText = "SELECT Style FROM SERIES WHERE Titre = ?"
            startStyle.Parameters.AddWithValue("?", If(TheRecordID, ""))
            startComplete.CommandText = "SELECT Complète FROM SERIES WHERE Titre = ?"
            startComplete.Parameters.AddWithValue("?", If(TheRecordID, ""))
            startFinie.CommandText = "SELECT Finie FROM SERIES WHERE Titre = ?"
            startFinie.Parameters.AddWithValue("?", If(TheRecordID, ""))
            startEncours.CommandText = "SELECT EnCours FROM SERIES WHERE Titre = ?"
            startEncours.Parameters.AddWithValue("?", If(TheRecordID, ""))
            startOneShot.CommandText = "SELECT OneShot FROM SERIES WHERE Titre = ?"
            startOneShot.Parameters.AddWithValue("?", If(TheRecordID, ""))
            ' Each flag comes from its own single-column query. If no SERIES row has this title,
            ' ExecuteScalar returns Nothing, which VB converts to False for the checkboxes and
            ' leaves as Nothing for the genre text.
            Dim genreSerie As String = startStyle.ExecuteScalar
            Dim ItemStatue As Boolean = startComplete.ExecuteScalar
            Dim ItemStatue2 As Boolean = startFinie.ExecuteScalar
            Dim ItemStatue3 As Boolean = startEncours.ExecuteScalar
            Dim ItemStatue4 As Boolean = startOneShot.ExecuteScalar
            serie_complete.Checked = ItemStatue
            serie_finie.Checked = ItemStatue2
            serie_encours.Checked = ItemStatue3
            serie_oneshot.Checked = ItemStatue4
            choose_genre_serie.Text = genreSerie

            ' The album list is filled into a new DataSet under the table name "ALBUMS" and bound
            ' to serie_viewer, replacing the list shown for the previous series.
            Dim viewitems As New OleDbDataAdapter
            Dim viewitems2 As New DataSet
            viewitems.SelectCommand = Everyting
            viewitems.Fill(viewitems2, "ALBUMS")
            Dim viewitems3 As DataTable = viewitems2.Tables("ALBUMS")

            serie_viewer.DataSource = viewitems3

            viewitems3.Dispose()
            viewitems.Dispose()
            Everyting.Dispose()

            ' The COUNT result is converted to text here; with three albums the label reads
            ' "Albums de la série (3)". When the scalar is Nothing the text becomes "0", otherwise
            ' the count is fetched once more.
            Dim ItemStatus As String = startItems.ExecuteScalar
            If (ItemStatus Is Nothing) Then
                ItemStatus = 0
            Else
                ItemStatus = startItems.ExecuteScalar
            End If
            ItemConnection.Close()

            ' Selecting a title is what enables modify and delete; the title is also copied into
            ' choose_titre_serie so the edit form starts from the stored value.
            modif_serie.Enabled = True
            supp_serie.Enabled = True
            Label12.Text = TheRecordID
            Label13.Text = "Albums de la série " & "(" & ItemStatus & ")"
            choose_titre_serie.Text = TheRecordID

        Else
            ' The else branch clears only the form, labels and buttons; serie_viewer keeps the
            ' album list of the previously selected series.
            modif_serie.Enabled = False
            supp_serie.Enabled = False
            Label12.Text = "AUCUNE SERIE SELECTIONEE"
            Label13.Text = "AUCUNE SERIE SELECTIONEE"
            choose_titre_serie.Text = ""
            choose_genre_serie.Text = ""
            serie_complete.Checked = False
            serie_finie.Checked = False
            serie_encours.Checked = False
            serie_oneshot.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Clears the series form for a new entry; the same reset appears in the Séries and Toutes menu
    ''' handlers and after each series write.
    ''' </summary>
    Private Sub nouv_serie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nouv_serie.Click
        modif_serie.Enabled = False
        supp_serie.Enabled = False
        Label12.Text = "AUCUNE SERIE SELECTIONEE"
        Label13.Text = "AUCUNE SERIE SELECTIONEE"
        choose_titre_serie.Text = ""
        choose_genre_serie.Text = ""
        serie_complete.Checked = False
        serie_finie.Checked = False
        serie_encours.Checked = False
        serie_oneshot.Checked = False
    End Sub

    ''' <summary>
    ''' Adds a series after checking that both text fields hold something and that no SERIES row
    ''' already has that title.
    ''' </summary>
    Private Sub create_serie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles create_serie.Click


        Dim TitreDeLaSerie As String = choose_titre_serie.Text
        Dim GenreDeLaserie As String = choose_genre_serie.Text
        ' The flags are declared Integer but assigned string literals; VB converts "0" and "1" to
        ' the numbers 0 and 1 that are stored.
        Dim isComplete As Integer = "0"
        Dim isEncours As Integer = "0"
        Dim isFinie As Integer = "0"
        Dim isOneShot As Integer = "0"

        ' diagerror stays True, so in each Select Case below the second branch is simply the
        ' checked case: a checked box gives 1, an unchecked one 0.
        Dim diagerror As Boolean = True


        '################ GESTION DES DIFFERENTES COCHES DE VALIDATION
        Select Case serie_complete.Checked()
            Case False
                isComplete = "0"


            Case diagerror
                isComplete = "1"

        End Select

        Select Case serie_finie.Checked()
            Case False
                isFinie = "0"


            Case diagerror
                isFinie = "1"

        End Select

        Select Case serie_encours.Checked()
            Case False
                isEncours = "0"


            Case diagerror
                isEncours = "1"

        End Select

        Select Case serie_oneshot.Checked()
            Case False
                isOneShot = "0"


            Case diagerror
                isOneShot = "1"


        End Select


        '################ VERIFICATION DES CHAMPS NONVIDES

        If (TitreDeLaSerie = "" Or TitreDeLaSerie = "") Then
            MsgBox("Vous devez choisir un titre pour cette nouvelle série!", MsgBoxStyle.Critical)

        ElseIf (GenreDeLaserie = "" Or GenreDeLaserie = "") Then
            MsgBox("Vous devez entrer un genre pour cette série!", MsgBoxStyle.Exclamation)
        Else
            'COMMENCER LA VERIFICATION AVEC INSERTION


            Dim ConnecString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb"

            ' Create a connection object
            Dim ItemConnection As New OleDbConnection(ConnecString)


            ' Open the connection.
            ItemConnection.Open()

            ' Duplicate check: ExecuteScalar returns Nothing when no row matches, and only then
            ' does the insert run. The database's own text comparison decides what counts as the
            ' same title.
            Dim VerificateurSeries As New OleDbCommand
            Dim VerifTitre As String
            ' Point command to one open connection.
            VerificateurSeries.Connection = ItemConnection

            ' SQL Statement.
            VerificateurSeries.CommandText = "SELECT Titre FROM SERIES WHERE Titre = ?"
            VerificateurSeries.Parameters.AddWithValue("?", TitreDeLaSerie)

            ' Execute command.
            VerifTitre = VerificateurSeries.ExecuteScalar

            If (VerifTitre Is Nothing) Then


                Dim AddNew As New OleDbCommand
                ' Point command to one open connection.
                AddNew.Connection = ItemConnection

                ' The INSERT gives no column list, so the six values must follow the column order
                ' of SERIES: title, style, complete, in progress, finished, one-shot, the same
                ' order the UPDATE in modif_serie_Click names explicitly.
                AddNew.CommandText = "INSERT INTO SERIES VALUES(?, ?, ?, ?, ?, ?)"
                AddNew.Parameters.AddWithValue("?", TitreDeLaSerie)
                AddNew.Parameters.AddWithValue("?", GenreDeLaserie)
                AddNew.Parameters.AddWithValue("?", isComplete)
                AddNew.Parameters.AddWithValue("?", isEncours)
                AddNew.Parameters.AddWithValue("?", isFinie)
                AddNew.Parameters.AddWithValue("?", isOneShot)
                AddNew.ExecuteNonQuery()

                MsgBox("Série ajoutée!", MsgBoxStyle.Information)


                Dim NumberAllSeries As New OleDbCommand
                ' Point command to one open connection.
                NumberAllSeries.Connection = ItemConnection

                ' SQL Statement.
                NumberAllSeries.CommandText = "SELECT COUNT(*) FROM SERIES"

                ' Execute command.
                NumberAllSeries.ExecuteNonQuery()

                ' Counted after the insert, so adding the first series shows "1 Séries présentes
                ' dans la Collection".
                Dim NumSeries As Integer = NumberAllSeries.ExecuteScalar

                nbr_series_view.Text = NumSeries & " Séries présentes dans la Collection"

                ' Reloads the grid's SERIES data so the new title appears; the form is then reset,
                ' and the connection is closed on this branch as on the duplicate branch below.
                SERIESTableAdapter1.Update(Me.SeriesDataSet2)
                Me.SERIESTableAdapter1.Fill(Me.SeriesDataSet2.SERIES)
                view_series.Update()

                modif_serie.Enabled = False
                supp_serie.Enabled = False
                Label12.Text = "AUCUNE SERIE SELECTIONEE"
                Label13.Text = "AUCUNE SERIE SELECTIONEE"
                choose_titre_serie.Text = ""
                choose_genre_serie.Text = ""
                serie_complete.Checked = False
                serie_finie.Checked = False
                serie_encours.Checked = False
                serie_oneshot.Checked = False

                ItemConnection.Close()

            Else
                ' Since titles serve as the key, the message proposes the typed title followed by
                ' " (2)" as a distinct alternative.
                MsgBox("Cette série est déja enregistrée! Si vous possédez deux séries au même nom, operez une distinction dans le titre, exemple = " & TitreDeLaSerie & " (2)" & ".", MsgBoxStyle.Critical)
                ItemConnection.Close()

            End If


        End If
    End Sub

    ''' <summary>
    ''' Deletes the selected series and then every album whose Série equals its title, on one open
    ''' connection. The title comes from the grid's current cell, and this button is enabled by a
    ''' first-column selection in view_series_CellClick.
    ''' </summary>
    Private Sub supp_serie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles supp_serie.Click

        Dim TheRecordID As String = view_series.CurrentCell.Value
        Dim ConnecString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb"

        ' Create a connection object
        Dim ItemConnection As New OleDbConnection(ConnecString)


        ' Open the connection.
        ItemConnection.Open()


        ' The series row is deleted first, then its albums; both commands use the same key value.
        Dim Destroyer As New OleDbCommand
        Dim DestroyerAlbms As New OleDbCommand


        ' Point command to one open connection.
        Destroyer.Connection = ItemConnection
        ' SQL Statement.
        Destroyer.CommandText = "DELETE FROM SERIES WHERE Titre = ?"
        ' Nothing becomes an empty string, so the WHERE clause compares against "" rather than a
        ' null parameter.
        Destroyer.Parameters.AddWithValue("?", If(TheRecordID, ""))

        ' Execute command.
        Destroyer.ExecuteNonQuery()


        ' Point command to one open connection.
        DestroyerAlbms.Connection = ItemConnection
        ' SQL Statement.
        DestroyerAlbms.CommandText = "DELETE FROM ALBUMS WHERE Série = ?"
        DestroyerAlbms.Parameters.AddWithValue("?", If(TheRecordID, ""))

        ' Execute command.
        DestroyerAlbms.ExecuteNonQuery()

        MsgBox("Série supprimée!", MsgBoxStyle.Information)

        ' NB_Series in db
        Dim TheSerieCount As New OleDbCommand
        TheSerieCount.Connection = ItemConnection
        TheSerieCount.CommandText = "SELECT COUNT(*) FROM SERIES"
        ' Both counts are taken after the deletes; removing a series with 4 albums from 10 series
        ' and 50 albums shows 9 and 46.
        Dim NumberOfSeries As Integer = TheSerieCount.ExecuteScalar


        ' NB_Albums in db
        Dim TheAlbumCount As New OleDbCommand
        ' Point command to one open connection.
        TheAlbumCount.Connection = ItemConnection

        ' SQL Statement.
        TheAlbumCount.CommandText = "SELECT COUNT(*) FROM ALBUMS"

        Dim NumberOfAlbums As Integer = TheAlbumCount.ExecuteScalar

        nbr_series_view.Text = NumberOfSeries & " Séries présentes dans la Collection"
        nbr_albums_view.Text = NumberOfAlbums & " Albums dans la Collection"

        ' Both grids are reloaded, since the albums table changed as well as the series table.
        SERIESTableAdapter1.Update(Me.SeriesDataSet2)
        Me.SERIESTableAdapter1.Fill(Me.SeriesDataSet2.SERIES)
        view_series.Update()
        ALBUMSTableAdapter.Update(Me.AlbumsDataSet)
        Me.ALBUMSTableAdapter.Fill(Me.AlbumsDataSet.ALBUMS)
        view_collec.Update()
        ' Only the title field and labels are cleared here; the genre text and checkboxes keep the
        ' deleted series' values until another reset.
        modif_serie.Enabled = False
        supp_serie.Enabled = False
        Label12.Text = "AUCUNE SERIE SELECTIONEE"
        Label13.Text = "AUCUNE SERIE SELECTIONEE"
        choose_titre_serie.Text = ""

        ' Close connection.
        ItemConnection.Close()



    End Sub

    ''' <summary>
    ''' Saves the series form over the row selected in the grid. TitreDeLaSerie2 is the stored title
    ''' from the current cell and serves as the key; TitreDeLaSerie is the possibly new title, so a
    ''' changed title renames the series.
    ''' </summary>
    Private Sub modif_serie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles modif_serie.Click

        Dim TitreDeLaSerie As String = choose_titre_serie.Text
        Dim TitreDeLaSerie2 As String = view_series.CurrentCell.Value
        Dim GenreDeLaserie As String = choose_genre_serie.Text
        Dim isComplete As Integer = "0"
        Dim isEncours As Integer = "0"
        Dim isFinie As Integer = "0"
        Dim isOneShot As Integer = "0"

        ' As in create_serie_Click, diagerror stays True, so each second branch is the checked
        ' case and yields 1.
        Dim diagerror As Boolean = True


        '################ GESTION DES DIFFERENTES COCHES DE VALIDATION
        Select Case serie_complete.Checked()
            Case False
                isComplete = "0"


            Case diagerror
                isComplete = "1"

        End Select

        Select Case serie_finie.Checked()
            Case False
                isFinie = "0"


            Case diagerror
                isFinie = "1"

        End Select

        Select Case serie_encours.Checked()
            Case False
                isEncours = "0"


            Case diagerror
                isEncours = "1"

        End Select

        Select Case serie_oneshot.Checked()
            Case False
                isOneShot = "0"


            Case diagerror
                isOneShot = "1"


        End Select

        ' Only title and genre must hold text; the four flags need no input and default to 0.
        If (TitreDeLaSerie = "" Or TitreDeLaSerie = "") Then
            MsgBox("Vous devez choisir un titre pour modifier cette série!", MsgBoxStyle.Critical)

        ElseIf (GenreDeLaserie = "" Or GenreDeLaserie = "") Then
            MsgBox("Vous devez choisir un genre pour cette série!", MsgBoxStyle.Exclamation)
        Else
            'COMMENCER LA VERIFICATION AVEC INSERTION


            Dim ConnecString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb"

            ' Create a connection object
            Dim ItemConnection As New OleDbConnection(ConnecString)


            ' Open the connection.
            ItemConnection.Open()

            Dim ItemInserter As New OleDbCommand


            ' Point command to one open connection.
            ItemInserter.Connection = ItemConnection

            ' Seven positional values: six new column values followed by the old title for the
            ' WHERE clause.
            ItemInserter.CommandText = "UPDATE SERIES SET Titre = ?, Style = ?, Complète = ?, EnCours = ?, Finie = ?, OneShot = ? WHERE Titre = ?"
            ItemInserter.Parameters.AddWithValue("?", TitreDeLaSerie)
            ItemInserter.Parameters.AddWithValue("?", GenreDeLaserie)
            ItemInserter.Parameters.AddWithValue("?", isComplete)
            ItemInserter.Parameters.AddWithValue("?", isEncours)
            ItemInserter.Parameters.AddWithValue("?", isFinie)
            ItemInserter.Parameters.AddWithValue("?", isOneShot)
            ItemInserter.Parameters.AddWithValue("?", If(TitreDeLaSerie2, ""))

            ' Execute command.
            ItemInserter.ExecuteNonQuery()

            ' The albums name their series by its title, so they follow a renamed series.
            Dim AlbumsRenamer As New OleDbCommand("UPDATE ALBUMS SET Série = ? WHERE Série = ?", ItemConnection)
            AlbumsRenamer.Parameters.AddWithValue("?", TitreDeLaSerie)
            AlbumsRenamer.Parameters.AddWithValue("?", If(TitreDeLaSerie2, ""))
            ' Runs after the series update on the same connection, so both tables move to the new
            ' title; when the title is unchanged it rewrites Série with the same value.
            AlbumsRenamer.ExecuteNonQuery()

            MsgBox("Série Modifiée!", MsgBoxStyle.Information)

            Dim TheNumberOfSeriesInBDD As New OleDbCommand
            ' Point command to one open connection.
            TheNumberOfSeriesInBDD.Connection = ItemConnection

            ' SQL Statement.
            TheNumberOfSeriesInBDD.CommandText = "SELECT COUNT(*) FROM SERIES"

            ' Execute command.
            TheNumberOfSeriesInBDD.ExecuteNonQuery()

            Dim NumberOfSeries As Integer = TheNumberOfSeriesInBDD.ExecuteScalar
            nbr_series_view.Text = NumberOfSeries & " Séries présentes dans la Collection"


            SERIESTableAdapter1.Update(Me.SeriesDataSet2)
            Me.SERIESTableAdapter1.Fill(Me.SeriesDataSet2.SERIES)
            view_series.Update()
            ' ALBUMS is only refilled, not updated, so the collection grid picks up the Série
            ' values written by the command above.
            Me.ALBUMSTableAdapter.Fill(Me.AlbumsDataSet.ALBUMS)


            modif_serie.Enabled = False
            supp_serie.Enabled = False
            Label12.Text = "AUCUNE SERIE SELECTIONEE"
            Label13.Text = "AUCUNE SERIE SELECTIONEE"
            choose_titre_serie.Text = ""
            choose_genre_serie.Text = ""
            serie_complete.Checked = False
            serie_finie.Checked = False
            serie_encours.Checked = False
            serie_oneshot.Checked = False

            ' Close connection.
            ItemConnection.Close()
        End If

    End Sub

    ''' <summary>
    ''' Runs once a file is confirmed in the dialog; the chosen path goes into adress_couv for
    ''' saving and the picture is shown at once. Nothing reaches the database until enregistrer_couv
    ''' is clicked.
    ''' </summary>
    Private Sub selec_couv_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles selec_couv.FileOk
        Dim FileName As String = selec_couv.FileName
        adress_couv.Text = FileName
        couv.Image = System.Drawing.Bitmap.FromFile("" & FileName & "")


    End Sub

    ''' <summary>
    ''' ShowDialog blocks until the dialog closes; selec_couv_FileOk does the work when a file is
    ''' accepted.
    ''' </summary>
    Private Sub parcourir_couv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles parcourir_couv.Click
        selec_couv.ShowDialog()

    End Sub

    ''' <summary>
    ''' Stores the cover path in the Scan column of the album whose Titre equals view_collec's
    ''' current cell value, then shows that picture.
    ''' </summary>
    Private Sub enregistrer_couv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles enregistrer_couv.Click
        Dim TitreDalbum As String = view_collec.CurrentCell.Value
        Dim Adresse As String = adress_couv.Text

        ' Only an empty field is refused; the path is stored as typed, whether chosen in the
        ' dialog or entered by hand.
        If (Adresse = "") Then
            MsgBox("Le champ de l'adresse est vide! Pour enregistrer une image pour cet album, tapez une adresse correcte ou cliquez sur le bouton parcourir pour selectioner une image", MsgBoxStyle.Critical)

        Else
            'BDD SAVE PICTURE
            Dim ConnecString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb"

            ' Create a connection object
            Dim ItemConnection As New OleDbConnection(ConnecString)


            ' Open the connection.
            ItemConnection.Open()

            Dim ItemInserter As New OleDbCommand


            ' Point command to one open connection.
            ItemInserter.Connection = ItemConnection

            ItemInserter.CommandText = "UPDATE ALBUMS SET Scan = ? WHERE Titre = ?"
            ItemInserter.Parameters.AddWithValue("?", Adresse)
            ItemInserter.Parameters.AddWithValue("?", If(TitreDalbum, ""))

            ' Execute command.
            ItemInserter.ExecuteNonQuery()

            adress_couv.Text = Adresse
            ' On Windows DirectorySeparatorChar is the backslash, so the Replace leaves the path
            ' unchanged; elsewhere it turns ".\Scans\a.jpg" into "./Scans/a.jpg". The row is
            ' already written before the file is opened.
            couv.Image = System.Drawing.Bitmap.FromFile(("" & Adresse & "").Replace("\", IO.Path.DirectorySeparatorChar))


            MsgBox("Image correctement associée!", MsgBoxStyle.Information)

            ' Close connection.
            ItemConnection.Close()

        End If

    End Sub
    ' TOOLSTRIP
    Private Sub StatistiquesDeCollectionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatistiquesDeCollectionToolStripMenuItem.Click
        ' SelectedIndex is zero-based, so 5 selects the sixth entry of screen_selecter.
        screen_selecter.SelectedIndex = 5
    End Sub

    Private Sub int_alb_open_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Shell("explorer http://www.google.fr")
    End Sub

    Private Sub scan_open_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles scan_open.Click

        ' The relative ".\Scans" is passed to explorer as is, so, like the database path, it
        ' depends on the current directory.
        Shell("explorer .\Scans")
    End Sub

    Private Sub OuvrirLeDossierDesCouverturesDalbumsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OuvrirLeDossierDesCouverturesDalbumsToolStripMenuItem.Click
        Shell("explorer .\Scans")
    End Sub

    ''' <summary>
    ''' Handles both the menu item and the nouvel_album button, clearing the album form for a new
    ''' entry and disabling album modify and delete. Assigning the Date to Text converts it to a
    ''' string in the current culture's format.
    ''' </summary>
    Private Sub AlbumsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlbumsToolStripMenuItem.Click, nouvel_album.Click
        ' Get Today's date.
        Dim Today As Date = Date.Today
        choose_date.Text = Today
        choose_dl.Text = Today
        choose_serie.Text = ""
        choose_titre.Text = ""
        choose_numero.Text = ""
        ' These hints are real Text values, so they stay in the fields unless replaced. Numeric
        ' defaults are 44 pages and 0 for price and rating.
        choose_scenarist.Text = "Entrez uniquement le NOM"
        choose_dessinateur.Text = "Entrez uniquement le NOM"
        choose_edition.Text = "Choisissez une édition"
        choose_price.Text = "0"
        choose_lieu.Text = ""
        choose_editor.Text = ""
        choose_collection.Text = ""
        choose_nbplanches.Text = "44"
        choose_cote.Text = "0"
        choose_style.Text = ""
        choose_com.Text = "Un court commentaire sur l album"
        choose_perso1.Text = ""
        choose_perso2.Text = ""
        choose_perso3.Text = ""

        modif_album.Enabled = False
        supp_album.Enabled = False

    End Sub

    ''' <summary>
    ''' Same reset as nouv_serie_Click, reached from the menu.
    ''' </summary>
    Private Sub SériesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SériesToolStripMenuItem.Click
        modif_serie.Enabled = False
        supp_serie.Enabled = False
        Label12.Text = "AUCUNE SERIE SELECTIONEE"
        Label13.Text = "AUCUNE SERIE SELECTIONEE"
        choose_titre_serie.Text = ""
        choose_genre_serie.Text = ""
        serie_complete.Checked = False
        serie_finie.Checked = False
        serie_encours.Checked = False
        serie_oneshot.Checked = False
    End Sub

    ''' <summary>
    ''' Restores the author defaults; "&lt;indeterminé&gt;" and "01/01/9999" are the values that
    ''' modif_auteur_Click's messages ask the user to leave when a name part or date is unknown.
    ''' </summary>
    Private Sub AuteursToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AuteursToolStripMenuItem.Click
        modif_auteur.Enabled = False
        supp_auteur.Enabled = False
        Label2.Text = "AUCUN AUTEUR SELECTIONE"
        Label8.Text = "AUCUN AUTEUR SELECTIONE"
        nomdelauteur.Text = "AUCUN AUTEUR SELECTIONE"
        choose_name.Text = ""

        choose_prenom.Text = "<indeterminé>"
        choose_naissance.Text = "01/01/9999"
        choose_deces.Text = "01/01/9999"
        choose_etat.Text = ""


    End Sub

    ''' <summary>
    ''' Combines the album, series and author resets in one handler, using the same values as each
    ''' separate handler.
    ''' </summary>
    Private Sub ToutesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToutesToolStripMenuItem.Click
        ' Get Today's date.
        Dim Today As Date = Date.Today
        choose_date.Text = Today
        choose_dl.Text = Today
        choose_serie.Text = ""
        choose_titre.Text = ""
        choose_numero.Text = ""
        choose_scenarist.Text = "Entrez uniquement le NOM"
        choose_dessinateur.Text = "Entrez uniquement le NOM"
        choose_edition.Text = "Choisissez une édition"
        choose_price.Text = "0"
        choose_lieu.Text = ""
        choose_editor.Text = ""
        choose_collection.Text = ""
        choose_nbplanches.Text = "44"
        choose_cote.Text = "0"
        choose_style.Text = ""
        choose_com.Text = "Un court commentaire sur l album"
        choose_perso1.Text = ""
        choose_perso2.Text = ""
        choose_perso3.Text = ""

        modif_album.Enabled = False
        supp_album.Enabled = False

        modif_serie.Enabled = False
        supp_serie.Enabled = False
        Label12.Text = "AUCUNE SERIE SELECTIONEE"
        Label13.Text = "AUCUNE SERIE SELECTIONEE"
        choose_titre_serie.Text = ""
        choose_genre_serie.Text = ""
        serie_complete.Checked = False
        serie_finie.Checked = False
        serie_encours.Checked = False
        serie_oneshot.Checked = False

        modif_auteur.Enabled = False
        supp_auteur.Enabled = False
        Label2.Text = "AUCUN AUTEUR SELECTIONE"
        Label8.Text = "AUCUN AUTEUR SELECTIONE"
        nomdelauteur.Text = "AUCUN AUTEUR SELECTIONE"
        choose_name.Text = ""

        choose_prenom.Text = "<indeterminé>"
        choose_naissance.Text = "01/01/9999"
        choose_deces.Text = "01/01/9999"
        choose_etat.Text = ""

    End Sub

    Private Sub CréationRapideDauteurToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CréationRapideDauteurToolStripMenuItem.Click
        ' Calls Show on create_autor; nothing in this handler reads a result back.
        create_autor.Show()
    End Sub

End Class
