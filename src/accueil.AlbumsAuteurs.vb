' Keeps an album and author collection in a Jet database file reached through OleDb, with each
' handler opening its own connection to .\Resources\Collection.mdb and closing it before it
' returns. Entering a title cell (column 2) of view_collec copies that album's fields into the
' choose_* controls and enables modify, delete and cover editing; entering any other column
' disables them and puts the defaults back. Creating or modifying an album first inserts a missing
' series into SERIES and a missing scenarist or artist into AUTEURS, so names used on albums saved
' here also exist in those tables. The author tab works the same way on column 0 of view_auteurs
' and also lists the albums each author wrote or drew. After a write, the handlers count rows
' again into the nbr_*_view labels and refill the typed table adapters so the grids show the
' database's current rows.
Partial Public Class accueil
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Deletes every ALBUMS row whose Titre equals the current cell's text, but only when that cell
    ''' is in column 2. If two albums share a title, both rows go. Afterwards the edit panel goes
    ''' back to its defaults, the grid is refilled and the album count label is recomputed on a
    ''' second open of the same connection.
    ''' </summary>
    Private Sub supp_album_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles supp_album.Click, SupprimerUnAlbumDeLaCollectionToolStripMenuItem.Click
        ' The cell value is converted to String on assignment. If it is Nothing, the If(…, "")
        ' below sends an empty string so the parameter is never a null reference.
        Dim item_selected As String = view_collec.CurrentCell.Value
        Dim colone_select = view_collec.CurrentCell.ColumnIndex

        ' Column 2 is the title column. The message in the Else branch tells the user to select
        ' the 'Titre' column.
        If colone_select = 2 Then
            Dim connecstringillu As String
            Dim accescollillu As OleDb.OleDbConnection
            Dim executeurillu As OleDb.OleDbCommand

            ' The relative Data Source is resolved against the process's current directory, so the
            ' program must run with the folder containing Resources as its working directory.
            connecstringillu = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb"
            accescollillu = New OleDb.OleDbConnection(connecstringillu)
            executeurillu = New OleDb.OleDbCommand()

            accescollillu.Open()
            executeurillu.Connection = accescollillu

            ' OleDb parameters are positional: the "?" name is ignored, and the order of
            ' AddWithValue calls must match the order of the ? marks.
            executeurillu.CommandText = "DELETE FROM ALBUMS WHERE Titre=?"
            executeurillu.Parameters.AddWithValue("?", If(item_selected, ""))
            executeurillu.ExecuteNonQuery()


            ' ExecuteNonQuery's row count is not checked, so this message appears even when no row
            ' matched the title.
            MsgBox("Album supprimé de la Collection avec succès!", MsgBoxStyle.Information)
            accescollillu.Close()

            ' With no album selected, the buttons that act on the current album are disabled.
            ' view_collec_CellClick enables them again when a title cell is entered.
            modif_album.Enabled = False
            supp_album.Enabled = False
            upload_album.Enabled = False

            ' The Date is turned into text with the current culture's format when it is assigned
            ' to the date boxes.
            Dim ourday As Date = Date.Today
            choose_date.Text = ourday
            choose_dl.Text = ourday

            choose_serie.Text = ""
            choose_titre.Text = ""
            choose_numero.Text = ""
            ' These prompt texts and the "0"/"44" numbers are the panel's defaults. They are not
            ' empty, so create_album_Click's required-field check accepts them as entered values.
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


            ' Update pushes any pending changes in AlbumsDataSet. Fill then reloads ALBUMS so the
            ' grid drops the deleted row.
            ALBUMSTableAdapter.Update(AlbumsDataSet)
            ALBUMSTableAdapter.Fill(AlbumsDataSet.ALBUMS)

            Dim exeeditor As New OleDb.OleDbCommand
            Dim NbAlbToShow As Integer

            ' The connection closed after the delete can be opened again for the count query.
            accescollillu.Open()
            exeeditor.Connection = accescollillu

            exeeditor.CommandText = "SELECT COUNT(*) FROM ALBUMS"
            ' COUNT(*) always returns exactly one row, so ExecuteScalar yields a number (0 for an
            ' empty table), which is converted implicitly to Integer.
            NbAlbToShow = exeeditor.ExecuteScalar()

            accescollillu.Close()

            nbr_albums_view.Text = NbAlbToShow & " Albums dans la Collection"

        Else
            MsgBox("Pour supprimer un album via ce bouton, vous devez selectionner uniquement son titre dans la colonne 'Titre'", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' Despite its name, this handles CellEnter, so it runs every time the current cell changes,
    ''' including by keyboard and when the grid first gets a current cell.
    ''' </summary>
    Private Sub view_collec_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles view_collec.CellEnter
        Dim item_selected As String = view_collec.CurrentCell.Value
        Dim colone_select = view_collec.CurrentCell.ColumnIndex

        ' Each album field is read with a separate single-column query on the title. ExecuteScalar
        ' returns the first column of the first row the engine gives back, and Nothing when no row
        ' matches.
        If colone_select = 2 Then

            ' === Déclaration et définition des variables ===

            ' DECLARATIONS
            Dim serie_of_album As String
            Dim numb_of_album As String
            Dim scenarist_of_album As String
            Dim dessinateur_of_album As String
            Dim dl_of_album As String
            Dim edition_of_album As String
            Dim price_of_album As String
            Dim date_of_album As String
            Dim loc_of_album As String
            Dim editor_of_album As String
            Dim collec_of_album As String
            Dim nbpages_of_album As String
            Dim cote_of_album As String
            Dim style_of_album As String
            Dim com_of_album As String
            Dim scan_of_album As String
            Dim perso1_of_album As String
            Dim perso2_of_album As String
            Dim perso3_of_album As String

            ' DEFINITIONS
            Dim connecstringillu As String
            Dim accescollillu As OleDb.OleDbConnection
            Dim exequerserie As OleDb.OleDbCommand
            Dim exequernumb As OleDb.OleDbCommand
            Dim exequerscenarist As OleDb.OleDbCommand
            Dim exequerdessinateur As OleDb.OleDbCommand
            Dim exequerdl As OleDb.OleDbCommand
            Dim exequeredition As OleDb.OleDbCommand
            Dim exequerprice As OleDb.OleDbCommand
            Dim exequerdate As OleDb.OleDbCommand
            Dim ExequerLoc As OleDb.OleDbCommand
            Dim ExequerEditor As OleDb.OleDbCommand
            Dim ExequerCollec As OleDb.OleDbCommand
            Dim exequerNbpages As OleDb.OleDbCommand
            Dim ExequerCote As OleDb.OleDbCommand
            Dim ExequerStyle As OleDb.OleDbCommand
            Dim exequercom As OleDb.OleDbCommand
            Dim ExequerScan As OleDb.OleDbCommand
            Dim ExequerPerso1 As OleDb.OleDbCommand
            Dim exequerPerso2 As OleDb.OleDbCommand
            Dim ExequerPerso3 As OleDb.OleDbCommand

            ' PREPARATION
            connecstringillu = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb"
            accescollillu = New OleDb.OleDbConnection(connecstringillu)
            exequerserie = New OleDb.OleDbCommand()
            exequernumb = New OleDb.OleDbCommand()
            exequerscenarist = New OleDb.OleDbCommand()
            exequerdessinateur = New OleDb.OleDbCommand()
            exequerdl = New OleDb.OleDbCommand()
            exequeredition = New OleDb.OleDbCommand()
            exequerprice = New OleDb.OleDbCommand()
            exequerdate = New OleDb.OleDbCommand()
            ExequerLoc = New OleDb.OleDbCommand()
            ExequerEditor = New OleDb.OleDbCommand()
            ExequerCollec = New OleDb.OleDbCommand()
            exequerNbpages = New OleDb.OleDbCommand()
            ExequerCote = New OleDb.OleDbCommand()
            ExequerStyle = New OleDb.OleDbCommand()
            exequercom = New OleDb.OleDbCommand()
            ExequerScan = New OleDb.OleDbCommand()
            ExequerPerso1 = New OleDb.OleDbCommand()
            exequerPerso2 = New OleDb.OleDbCommand()
            ExequerPerso3 = New OleDb.OleDbCommand()


            'REQUETES SQL
            accescollillu.Open()
            exequerserie.Connection = accescollillu
            exequernumb.Connection = accescollillu
            exequerscenarist.Connection = accescollillu
            exequerdessinateur.Connection = accescollillu
            exequerdl.Connection = accescollillu
            exequeredition.Connection = accescollillu
            exequerprice.Connection = accescollillu
            exequerdate.Connection = accescollillu
            ExequerLoc.Connection = accescollillu
            ExequerEditor.Connection = accescollillu
            ExequerCollec.Connection = accescollillu
            exequerNbpages.Connection = accescollillu
            ExequerCote.Connection = accescollillu
            ExequerStyle.Connection = accescollillu
            exequercom.Connection = accescollillu
            ExequerScan.Connection = accescollillu
            ExequerPerso1.Connection = accescollillu
            exequerPerso2.Connection = accescollillu
            ExequerPerso3.Connection = accescollillu

            'SELECT des champs par titre d'album
            exequerserie.CommandText = "SELECT Série FROM ALBUMS WHERE Titre=?"
            exequerserie.Parameters.AddWithValue("?", If(item_selected, ""))
            exequernumb.CommandText = "SELECT Numero FROM ALBUMS WHERE Titre=?"
            exequernumb.Parameters.AddWithValue("?", If(item_selected, ""))
            exequerscenarist.CommandText = "SELECT Scénariste FROM ALBUMS WHERE Titre=?"
            exequerscenarist.Parameters.AddWithValue("?", If(item_selected, ""))
            exequerdessinateur.CommandText = "SELECT Dessinateur FROM ALBUMS WHERE Titre=?"
            exequerdessinateur.Parameters.AddWithValue("?", If(item_selected, ""))
            exequerdl.CommandText = "SELECT DL FROM ALBUMS WHERE Titre=?"
            exequerdl.Parameters.AddWithValue("?", If(item_selected, ""))
            exequeredition.CommandText = "SELECT Edition FROM ALBUMS WHERE Titre=?"
            exequeredition.Parameters.AddWithValue("?", If(item_selected, ""))
            exequerprice.CommandText = "SELECT PrixAchat FROM ALBUMS WHERE Titre=?"
            exequerprice.Parameters.AddWithValue("?", If(item_selected, ""))
            exequerdate.CommandText = "SELECT DateAchat FROM ALBUMS WHERE Titre=?"
            exequerdate.Parameters.AddWithValue("?", If(item_selected, ""))
            ExequerLoc.CommandText = "SELECT LieuAchat FROM ALBUMS WHERE Titre=?"
            ExequerLoc.Parameters.AddWithValue("?", If(item_selected, ""))
            ExequerEditor.CommandText = "SELECT Editeur FROM ALBUMS WHERE Titre=?"
            ExequerEditor.Parameters.AddWithValue("?", If(item_selected, ""))
            ExequerCollec.CommandText = "SELECT Collection FROM ALBUMS WHERE Titre=?"
            ExequerCollec.Parameters.AddWithValue("?", If(item_selected, ""))
            exequerNbpages.CommandText = "SELECT NbPlanches FROM ALBUMS WHERE Titre=?"
            exequerNbpages.Parameters.AddWithValue("?", If(item_selected, ""))
            ExequerCote.CommandText = "SELECT Cote FROM ALBUMS WHERE Titre=?"
            ExequerCote.Parameters.AddWithValue("?", If(item_selected, ""))
            ExequerStyle.CommandText = "SELECT Style FROM ALBUMS WHERE Titre=?"
            ExequerStyle.Parameters.AddWithValue("?", If(item_selected, ""))
            exequercom.CommandText = "SELECT CommentairesPersonnels FROM ALBUMS WHERE Titre=?"
            exequercom.Parameters.AddWithValue("?", If(item_selected, ""))
            ExequerScan.CommandText = "SELECT Scan FROM ALBUMS WHERE Titre=?"
            ExequerScan.Parameters.AddWithValue("?", If(item_selected, ""))
            ExequerPerso1.CommandText = "SELECT Perso1 FROM ALBUMS WHERE Titre=?"
            ExequerPerso1.Parameters.AddWithValue("?", If(item_selected, ""))
            exequerPerso2.CommandText = "SELECT Perso2 FROM ALBUMS WHERE Titre=?"
            exequerPerso2.Parameters.AddWithValue("?", If(item_selected, ""))
            ExequerPerso3.CommandText = "SELECT Perso3 FROM ALBUMS WHERE Titre=?"
            ExequerPerso3.Parameters.AddWithValue("?", If(item_selected, ""))

            'Execution des requetes SQL grâce aux commandes précédentes
            scan_of_album = ExequerScan.ExecuteScalar
            ' Scan holds the path of the cover image. Image.FromFile keeps that file open until
            ' the Image is disposed, so the file cannot be replaced or deleted while it is loaded.
            ' The stored path is a Windows one (.\Photos\noimage.jpg); its separators are made this
            ' system's, which GDI+ needs to find the file under Mono.
            couv.Image = Image.FromFile(("" & scan_of_album & "").Replace("\", IO.Path.DirectorySeparatorChar))
            ' The scan is read and the cover is loaded before the other fields. The order of the
            ' remaining reads does not matter, because each command carries its own parameter.
            perso1_of_album = ExequerPerso1.ExecuteScalar
            perso2_of_album = exequerPerso2.ExecuteScalar
            perso3_of_album = ExequerPerso3.ExecuteScalar
            serie_of_album = exequerserie.ExecuteScalar
            numb_of_album = exequernumb.ExecuteScalar
            scenarist_of_album = exequerscenarist.ExecuteScalar
            dessinateur_of_album = exequerdessinateur.ExecuteScalar
            dl_of_album = exequerdl.ExecuteScalar
            edition_of_album = exequeredition.ExecuteScalar
            price_of_album = exequerprice.ExecuteScalar
            date_of_album = exequerdate.ExecuteScalar
            loc_of_album = ExequerLoc.ExecuteScalar
            editor_of_album = ExequerEditor.ExecuteScalar
            collec_of_album = ExequerCollec.ExecuteScalar
            nbpages_of_album = exequerNbpages.ExecuteScalar
            cote_of_album = ExequerCote.ExecuteScalar
            style_of_album = ExequerStyle.ExecuteScalar
            com_of_album = exequercom.ExecuteScalar
            ' All values are already in locals, so the connection can be closed before the
            ' controls are filled.
            accescollillu.Close()

            choose_serie.Text = serie_of_album
            ' The title box takes the grid cell's value directly instead of querying it. This
            ' makes it the same text that modif_album_Click later uses as the old title.
            choose_titre.Text = item_selected
            choose_numero.Text = numb_of_album
            choose_scenarist.Text = scenarist_of_album
            choose_dessinateur.Text = dessinateur_of_album
            choose_dl.Text = dl_of_album
            choose_edition.Text = edition_of_album
            choose_price.Text = price_of_album
            choose_date.Text = date_of_album
            choose_lieu.Text = loc_of_album
            choose_editor.Text = editor_of_album
            choose_collection.Text = collec_of_album
            choose_nbplanches.Text = nbpages_of_album
            choose_cote.Text = cote_of_album
            choose_style.Text = style_of_album
            choose_com.Text = com_of_album
            choose_perso1.Text = perso1_of_album
            choose_perso2.Text = perso2_of_album
            choose_perso3.Text = perso3_of_album


            ' The cover path box and its buttons are enabled only on this branch, so they are
            ' active only while a title cell is current.
            adress_couv.Enabled = True
            adress_couv.Text = scan_of_album
            parcourir_couv.Enabled = True
            enregistrer_couv.Enabled = True
            modif_album.Enabled = True
            supp_album.Enabled = True
            upload_album.Enabled = True

        Else : modif_album.Enabled = False
            supp_album.Enabled = False
            parcourir_couv.Enabled = False
            enregistrer_couv.Enabled = False
            upload_album.Enabled = False
            adress_couv.Enabled = False
            adress_couv.Text = ""
            couv.Image = Nothing

            Dim ourday As Date = Date.Today
            choose_date.Text = ourday
            choose_dl.Text = ourday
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

        End If
    End Sub

    ''' <summary>
    ''' Adds the album of the form to the collection. As in modif_album_Click, a series, scenarist or
    ''' artist not yet in SERIES or AUTEURS is added first. The cover starts as the blank picture.
    ''' </summary>
    Private Sub create_album_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles create_album.Click
        Dim serie As String = choose_serie.Text
        Dim numero As String = choose_numero.Text
        Dim titre As String = choose_titre.Text
        Dim scenariste As String = choose_scenarist.Text
        Dim dessinateur As String = choose_dessinateur.Text
        Dim dl As String = choose_dl.Text
        Dim edition As String = choose_edition.Text
        Dim prix As String = choose_price.Text
        Dim date_achat As String = choose_date.Text
        Dim planches As String = choose_nbplanches.Text
        Dim cote As String = choose_cote.Text
        Dim style As String = choose_style.Text

        ' The fields marked * on the form.
        If serie = "" Or numero = "" Or titre = "" Or scenariste = "" Or dessinateur = "" Or dl = "" Or edition = "" Or prix = "" Or date_achat = "" Or planches = "" Or cote = "" Then
            MsgBox("Vous devez remplir tous les champs marqués d'une étoile (*) pour créer cet album!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' One connection is opened for the whole method: checks, inserts and the final count all
        ' run on it before the single Close.
        Dim accescollillu As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb")
        accescollillu.Open()
        ' ExecuteScalar returns Nothing when no SERIES row has this title, which is the test for
        ' adding it.
        Dim check_serie As New OleDb.OleDbCommand("SELECT Titre FROM SERIES WHERE Titre=?", accescollillu)
        check_serie.Parameters.AddWithValue("?", serie)
        If check_serie.ExecuteScalar Is Nothing Then
            ' This is a positional insert: the series title, then the album's style, then four '0'
            ' literals. It requires SERIES to have exactly six columns in that order.
            Dim add_serie As New OleDb.OleDbCommand("INSERT INTO SERIES VALUES(?,?,'0','0','0','0')", accescollillu)
            add_serie.Parameters.AddWithValue("?", serie)
            add_serie.Parameters.AddWithValue("?", style)
            add_serie.ExecuteNonQuery()
        End If
        ' The loop walks two pairs of name and role. If the same name is in both fields, the first
        ' pass inserts it as Scénariste, and the second pass finds it and adds nothing, so the
        ' role stays Scénariste.
        For Each auteur In {({scenariste, "Scénariste"}), ({dessinateur, "Dessinateur"})}
            Dim check_auteur As New OleDb.OleDbCommand("SELECT NOMouPseudo FROM AUTEURS WHERE NOMouPseudo=?", accescollillu)
            check_auteur.Parameters.AddWithValue("?", auteur(0))
            If check_auteur.ExecuteScalar Is Nothing Then
                ' A new author gets '<indeterminé>' as first name and '01/01/9999' for both dates,
                ' the same placeholders the author form uses for unknown values.
                Dim add_auteur As New OleDb.OleDbCommand("INSERT INTO AUTEURS VALUES(?, '<indeterminé>' , '01/01/9999' , '01/01/9999' , ?)", accescollillu)
                add_auteur.Parameters.AddWithValue("?", auteur(0))
                add_auteur.Parameters.AddWithValue("?", auteur(1))
                add_auteur.ExecuteNonQuery()
            End If
        Next

        ' No column list: the values follow the ALBUMS column order, Scan last.
        Dim add_album As New OleDb.OleDbCommand("INSERT INTO ALBUMS VALUES(?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", accescollillu)
        ' The 20 values match the 20 ? marks in order. All of them are Strings, so conversion to
        ' the column types (price, dates, page count) is left to the database during
        ' ExecuteNonQuery.
        For Each valeur In {serie, numero, titre, scenariste, dessinateur, dl, edition, prix, date_achat, choose_lieu.Text, choose_editor.Text, choose_collection.Text, planches, cote, style, choose_com.Text, choose_perso1.Text, choose_perso2.Text, choose_perso3.Text, ".\Photos\noimage.jpg"}
            add_album.Parameters.AddWithValue("?", valeur)
        Next
        add_album.ExecuteNonQuery()
        ' The count is read on the still-open connection, so it includes the row just inserted.
        Dim NbAlbToShow As Integer = New OleDb.OleDbCommand("SELECT COUNT(*) FROM ALBUMS", accescollillu).ExecuteScalar()
        accescollillu.Close()
        nbr_albums_view.Text = NbAlbToShow & " Albums dans la Collection"

        ' Called with this handler's own sender and e, before the adapter refresh below.
        AlbumsToolStripMenuItem_Click(sender, e)
        ' Update then Fill reloads ALBUMS so the grid shows the new row.
        ALBUMSTableAdapter.Update(AlbumsDataSet)
        ALBUMSTableAdapter.Fill(AlbumsDataSet.ALBUMS)
        view_collec.Update()
        MsgBox("Album ajouté à la Collection avec succès!", MsgBoxStyle.Information)
    End Sub

    ''' <summary>
    ''' Rewrites every ALBUMS row whose Titre equals the grid's current cell with all the panel's
    ''' values, after adding a missing series or author as create_album_Click does. There is no
    ''' column check here. The button is enabled only by entering a title cell and is disabled when
    ''' another column is entered.
    ''' </summary>
    Private Sub modif_album_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles modif_album.Click
        ' The old title comes from the grid and the new one from choose_titre, which allows
        ' renaming. For example, a grid cell "A" with "B" typed in the box turns the rows titled A
        ' into B.
        Dim title_of_album As String = view_collec.CurrentCell.Value
        'DECLARATIONS
        Dim connecstringillu As String
        Dim accescollillu As OleDb.OleDbConnection
        Dim exequermodif As OleDb.OleDbCommand
        Dim exequercheck_the_serie2 As OleDb.OleDbCommand
        Dim exequeradd_the_serie As OleDb.OleDbCommand
        Dim exequercheck_the_scenarist2 As OleDb.OleDbCommand
        Dim exequeradd_the_scenarist As OleDb.OleDbCommand
        Dim exequercheck_the_dessinateur As OleDb.OleDbCommand
        Dim exequeradd_the_dessinateur As OleDb.OleDbCommand

        Dim serie_of_album2 As String
        Dim titre_of_album2 As String
        Dim numb_of_album2 As String
        Dim scenarist_of_album2 As String
        Dim dessinateur_of_album2 As String
        Dim dl_of_album2 As String
        Dim edition_of_album2 As String
        Dim price_of_album2 As String
        Dim date_of_album2 As String
        Dim loc_of_album2 As String
        Dim editor_of_album2 As String
        Dim collec_of_album2 As String
        Dim nbpages_of_album2 As String
        Dim cote_of_album2 As String
        Dim style_of_album2 As String
        Dim com_of_album2 As String
        Dim perso1_of_album2 As String
        Dim perso2_of_album2 As String
        Dim perso3_of_album2 As String

        'DEFINITIONS
        serie_of_album2 = choose_serie.Text
        titre_of_album2 = choose_titre.Text
        numb_of_album2 = choose_numero.Text
        scenarist_of_album2 = choose_scenarist.Text
        dessinateur_of_album2 = choose_dessinateur.Text
        dl_of_album2 = choose_dl.Text
        edition_of_album2 = choose_edition.Text
        price_of_album2 = choose_price.Text
        date_of_album2 = choose_date.Text
        loc_of_album2 = choose_lieu.Text
        editor_of_album2 = choose_editor.Text
        collec_of_album2 = choose_collection.Text
        nbpages_of_album2 = choose_nbplanches.Text
        cote_of_album2 = choose_cote.Text
        style_of_album2 = choose_style.Text
        com_of_album2 = choose_com.Text
        perso1_of_album2 = choose_perso1.Text
        perso2_of_album2 = choose_perso2.Text
        perso3_of_album2 = choose_perso3.Text

        'PREPARATION
        connecstringillu = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb"
        accescollillu = New OleDb.OleDbConnection(connecstringillu)
        exequermodif = New OleDb.OleDbCommand()
        exequercheck_the_serie2 = New OleDb.OleDbCommand()
        exequeradd_the_serie = New OleDb.OleDbCommand()
        exequercheck_the_scenarist2 = New OleDb.OleDbCommand()
        exequeradd_the_scenarist = New OleDb.OleDbCommand()
        exequercheck_the_dessinateur = New OleDb.OleDbCommand()
        exequeradd_the_dessinateur = New OleDb.OleDbCommand()


        Dim resultdataserie As String
        Dim resultdatascenarist As String
        Dim resultdatadessinateur As String
        'OPERATIONS

        accescollillu.Open()
        exequercheck_the_serie2.Connection = accescollillu

        exequercheck_the_serie2.CommandText = "SELECT Titre FROM SERIES WHERE Titre=?"
        exequercheck_the_serie2.Parameters.AddWithValue("?", serie_of_album2)
        ' The SELECT is run twice: once here and once by ExecuteScalar. Only ExecuteScalar's
        ' result is used.
        exequercheck_the_serie2.ExecuteNonQuery()
        resultdataserie = exequercheck_the_serie2.ExecuteScalar

        ' Nothing means no SERIES row has this title. The new series takes the album's style and
        ' four '0' columns, as in create_album_Click.
        If resultdataserie Is Nothing Then
            exequeradd_the_serie.Connection = accescollillu
            exequeradd_the_serie.CommandText = "INSERT INTO SERIES VALUES(?,?,'0','0','0','0')"
            exequeradd_the_serie.Parameters.AddWithValue("?", serie_of_album2)
            exequeradd_the_serie.Parameters.AddWithValue("?", style_of_album2)
            exequeradd_the_serie.ExecuteNonQuery()
        End If

        exequercheck_the_scenarist2.Connection = accescollillu
        exequercheck_the_scenarist2.CommandText = "SELECT NOMouPseudo FROM AUTEURS WHERE NOMouPseudo=?"
        exequercheck_the_scenarist2.Parameters.AddWithValue("?", scenarist_of_album2)
        exequercheck_the_scenarist2.ExecuteNonQuery()
        resultdatascenarist = exequercheck_the_scenarist2.ExecuteScalar

        If resultdatascenarist Is Nothing Then
            exequeradd_the_scenarist.Connection = accescollillu
            ' The role is fixed as 'Scénariste' for an author first added from the scenarist
            ' field.
            exequeradd_the_scenarist.CommandText = "INSERT INTO AUTEURS VALUES(?, '<indeterminé>' , '01/01/9999' , '01/01/9999' , 'Scénariste')"
            exequeradd_the_scenarist.Parameters.AddWithValue("?", scenarist_of_album2)
            exequeradd_the_scenarist.ExecuteNonQuery()
        End If


        exequercheck_the_dessinateur.Connection = accescollillu
        exequercheck_the_dessinateur.CommandText = "SELECT NOMouPseudo FROM AUTEURS WHERE NOMouPseudo=?"
        exequercheck_the_dessinateur.Parameters.AddWithValue("?", dessinateur_of_album2)
        exequercheck_the_dessinateur.ExecuteNonQuery()
        resultdatadessinateur = exequercheck_the_dessinateur.ExecuteScalar

        If resultdatadessinateur Is Nothing Then
            exequeradd_the_dessinateur.Connection = accescollillu
            ' The role is fixed as 'Dessinateur' here. A name already inserted as scenarist just
            ' above is found by the check and keeps that role.
            exequeradd_the_dessinateur.CommandText = "INSERT INTO AUTEURS VALUES(?, '<indeterminé>' , '01/01/9999' , '01/01/9999' , 'Dessinateur')"
            exequeradd_the_dessinateur.Parameters.AddWithValue("?", dessinateur_of_album2)
            exequeradd_the_dessinateur.ExecuteNonQuery()
        End If

        exequermodif.Connection = accescollillu
        ' There are 20 positional parameters: the 19 SET values in this order, then the old title
        ' for WHERE. Adding a column means adding both a "= ?" and an AddWithValue at the matching
        ' position.
        exequermodif.CommandText = "UPDATE ALBUMS SET Série = ?, Numero = ?, Titre = ?, Scénariste = ?, Dessinateur = ?, DL = ?, Edition = ?, PrixAchat = ?, DateAchat = ?, LieuAchat  = ?, Editeur = ?, Collection = ?, NbPlanches = ?, Cote = ?, Style = ?, CommentairesPersonnels = ?, Perso1 = ?, Perso2 = ?, Perso3 = ? WHERE Titre = ?"
        exequermodif.Parameters.AddWithValue("?", serie_of_album2)
        exequermodif.Parameters.AddWithValue("?", numb_of_album2)
        exequermodif.Parameters.AddWithValue("?", titre_of_album2)
        exequermodif.Parameters.AddWithValue("?", scenarist_of_album2)
        exequermodif.Parameters.AddWithValue("?", dessinateur_of_album2)
        exequermodif.Parameters.AddWithValue("?", dl_of_album2)
        exequermodif.Parameters.AddWithValue("?", edition_of_album2)
        exequermodif.Parameters.AddWithValue("?", price_of_album2)
        exequermodif.Parameters.AddWithValue("?", date_of_album2)
        exequermodif.Parameters.AddWithValue("?", loc_of_album2)
        exequermodif.Parameters.AddWithValue("?", editor_of_album2)
        exequermodif.Parameters.AddWithValue("?", collec_of_album2)
        exequermodif.Parameters.AddWithValue("?", nbpages_of_album2)
        exequermodif.Parameters.AddWithValue("?", cote_of_album2)
        exequermodif.Parameters.AddWithValue("?", style_of_album2)
        exequermodif.Parameters.AddWithValue("?", com_of_album2)
        exequermodif.Parameters.AddWithValue("?", perso1_of_album2)
        exequermodif.Parameters.AddWithValue("?", perso2_of_album2)
        exequermodif.Parameters.AddWithValue("?", perso3_of_album2)
        ' The old title is the last parameter because its ? comes last in the SQL.
        exequermodif.Parameters.AddWithValue("?", If(title_of_album, ""))
        exequermodif.ExecuteNonQuery()

        accescollillu.Close()


        ' After saving, no album is considered selected, so the album buttons are disabled and the
        ' panel returns to its defaults.
        modif_album.Enabled = False
        supp_album.Enabled = False
        upload_album.Enabled = False

        Dim ourday As Date = Date.Today
        choose_date.Text = ourday
        choose_dl.Text = ourday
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

        MsgBox("Album modifié avec succès!", MsgBoxStyle.Information)
        ' The connection was already closed above. Calling Close on a closed OleDbConnection does
        ' nothing.
        accescollillu.Close()
        ' Update then Fill reloads ALBUMS so the grid shows the changed values.
        ALBUMSTableAdapter.Update(AlbumsDataSet)
        ALBUMSTableAdapter.Fill(AlbumsDataSet.ALBUMS)
        view_collec.Update()

    End Sub

    ''' <summary>
    ''' Handles CellEnter on the author grid. Column 0 holds the name (NOMouPseudo), which is
    ''' matched against AUTEURS and against the Scénariste and Dessinateur columns of ALBUMS.
    ''' </summary>
    Private Sub view_auteurs_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles view_auteurs.CellEnter

        Dim colone_select = view_auteurs.CurrentCell.ColumnIndex

        If colone_select = 0 Then
            'DECLARATIONS
            Dim item_selected As String
            Dim commentaires As String
            Dim nbalbumsdeleur As String
            Dim nbalbumdesondessin As String
            Dim connecstringcolaut As String
            Dim couteuraut As OleDb.OleDbConnection
            Dim exeAuteurPrenom As OleDb.OleDbCommand
            Dim exeAuteurDate As OleDb.OleDbCommand
            Dim exeAuteurDeces As OleDb.OleDbCommand
            Dim exeAuteurcomm As OleDb.OleDbCommand
            Dim exeAuteurdeleur As OleDb.OleDbCommand
            Dim exeAuteurdesondessin As OleDb.OleDbCommand

            'PREPARATION
            connecstringcolaut = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb"
            couteuraut = New OleDb.OleDbConnection(connecstringcolaut)
            exeAuteurPrenom = New OleDb.OleDbCommand()
            exeAuteurdeleur = New OleDb.OleDbCommand()
            exeAuteurdesondessin = New OleDb.OleDbCommand()
            exeAuteurDate = New OleDb.OleDbCommand()
            exeAuteurDeces = New OleDb.OleDbCommand()
            exeAuteurcomm = New OleDb.OleDbCommand()

            'OPERATIONS
            couteuraut.Open()
            exeAuteurPrenom.Connection = couteuraut
            exeAuteurdeleur.Connection = couteuraut
            exeAuteurdesondessin.Connection = couteuraut
            exeAuteurDate.Connection = couteuraut
            exeAuteurDeces.Connection = couteuraut
            exeAuteurcomm.Connection = couteuraut
            ' The name is read once and used for every parameter below. Its value may be Nothing,
            ' which the If(…, "") calls turn into an empty string.
            item_selected = view_auteurs.CurrentCell.Value


            'prépartion des sous-tableaux des oeuvres de cet auteur
            Dim nbrelesup0_prepar As OleDb.OleDbCommand
            Dim nbrelessup1_prepar As OleDb.OleDbCommand
            Dim sousbddeleur As OleDb.OleDbDataAdapter
            Dim sousbddesondess As OleDb.OleDbDataAdapter
            Dim fleurdelis As DataSet
            Dim fleurdeltoile As DataSet
            Dim satoride As DataTable
            Dim tableaudechariot As DataTable


            'on récupère le nb d'albums du type de l'auteur (scénariste ou dessinateur)
            exeAuteurdeleur.CommandText = "SELECT COUNT (*) FROM ALBUMS WHERE Scénariste = ?"
            exeAuteurdeleur.Parameters.AddWithValue("?", If(item_selected, ""))
            exeAuteurdesondessin.CommandText = "SELECT COUNT (*) FROM ALBUMS WHERE Dessinateur = ?"
            exeAuteurdesondessin.Parameters.AddWithValue("?", If(item_selected, ""))
            exeAuteurPrenom.CommandText = "SELECT Prenom FROM AUTEURS WHERE NOMouPseudo=?"
            exeAuteurPrenom.Parameters.AddWithValue("?", If(item_selected, ""))
            exeAuteurDate.CommandText = "SELECT Naissance FROM AUTEURS WHERE NOMouPseudo=?"
            exeAuteurDate.Parameters.AddWithValue("?", If(item_selected, ""))
            exeAuteurDeces.CommandText = "SELECT Décès FROM AUTEURS WHERE NOMouPseudo=?"
            exeAuteurDeces.Parameters.AddWithValue("?", If(item_selected, ""))
            exeAuteurcomm.CommandText = "SELECT Commentaires FROM AUTEURS WHERE NOMouPseudo=?"
            exeAuteurcomm.Parameters.AddWithValue("?", If(item_selected, ""))
            ' COUNT(*) always returns one row, so the "0" fallback applies only if nothing comes
            ' back at all. The Else branch runs the same count again and stores the same result.
            nbalbumsdeleur = exeAuteurdeleur.ExecuteScalar

            If nbalbumsdeleur Is Nothing Then
                nbalbumsdeleur = "0"
            Else : nbalbumsdeleur = exeAuteurdeleur.ExecuteScalar
            End If

            nbalbumdesondessin = exeAuteurdesondessin.ExecuteScalar

            If nbalbumdesondessin Is Nothing Then
                nbalbumdesondessin = "0"
            Else : nbalbumdesondessin = exeAuteurdesondessin.ExecuteScalar
            End If

            'et on l'affiche...
            Label2.Text = "Albums de cet auteur en tant que scénariste" & " (" & nbalbumsdeleur & ")" & " :"


            Label8.Text = "Albums de cet auteur en tant que dessinateur" & " (" & nbalbumdesondessin & ")" & " :"

            'D'autres infos sur l'auteur
            nomdelauteur.Text = item_selected & ", " & exeAuteurPrenom.ExecuteScalar


            'On affiche enfin les tableaux de la BDD listant les oeuvres de l'auteur
            nbrelesup0_prepar = New OleDb.OleDbCommand()
            nbrelessup1_prepar = New OleDb.OleDbCommand()
            sousbddeleur = New OleDb.OleDbDataAdapter()
            sousbddesondess = New OleDb.OleDbDataAdapter()
            fleurdelis = New DataSet()
            fleurdeltoile = New DataSet()

            nbrelesup0_prepar.CommandText = "SELECT * FROM ALBUMS WHERE Scénariste = ?"
            nbrelesup0_prepar.Parameters.AddWithValue("?", If(item_selected, ""))
            nbrelessup1_prepar.CommandText = "SELECT * FROM ALBUMS WHERE Dessinateur = ?"
            nbrelessup1_prepar.Parameters.AddWithValue("?", If(item_selected, ""))

            nbrelesup0_prepar.Connection = couteuraut
            nbrelessup1_prepar.Connection = couteuraut

            sousbddeleur.SelectCommand = nbrelesup0_prepar
            sousbddesondess.SelectCommand = nbrelessup1_prepar

            sousbddeleur.Fill(fleurdelis, "ALBUMS")
            sousbddesondess.Fill(fleurdeltoile, "ALBUMS")

            satoride = fleurdelis.Tables("ALBUMS")
            albumsofthisscenar_view.DataSource = satoride

            tableaudechariot = fleurdeltoile.Tables("ALBUMS")
            albumsofthisdessin_view.DataSource = tableaudechariot

            satoride.Dispose()
            sousbddeleur.Dispose()
            nbrelesup0_prepar.Dispose()
            tableaudechariot.Dispose()
            sousbddesondess.Dispose()
            nbrelessup1_prepar.Dispose()

            '-- Remplissage des champs modifiables 
            'REMPLISSAGE
            choose_prenom.Text = exeAuteurPrenom.ExecuteScalar
            choose_naissance.Text = exeAuteurDate.ExecuteScalar
            choose_deces.Text = exeAuteurDeces.ExecuteScalar
            commentaires = exeAuteurcomm.ExecuteScalar
            couteuraut.Close()

            ' Enabled only here, so modifying or deleting an author requires a name cell to be
            ' current.
            modif_auteur.Enabled = True
            supp_auteur.Enabled = True

            '-- on permet de communiquer le nom de l'auteur sélectionné aux autres boutons de côté
            choose_name.Text = item_selected
            choose_etat.Text = commentaires


        Else : modif_auteur.Enabled = False
            supp_auteur.Enabled = False
            Label2.Text = "AUCUN AUTEUR SELECTIONE"
            Label8.Text = "AUCUN AUTEUR SELECTIONE"
            nomdelauteur.Text = "AUCUN AUTEUR SELECTIONE"
            choose_name.Text = ""
            choose_prenom.Text = "<indeterminé>"
            choose_naissance.Text = "01/01/9999"
            choose_deces.Text = "01/01/9999"
            choose_etat.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Inserts a new AUTEURS row from the five boxes after checking that none is empty. Then it
    ''' resets the panel, counts the authors into nbr_auteurs_view and refills the author grid.
    ''' </summary>
    Private Sub create_auteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles create_auteur.Click
        'DECLARATIONS
        Dim nom_auteur As String = choose_name.Text
        Dim prenom_auteur As String = choose_prenom.Text
        Dim naissance_auteur As String = choose_naissance.Text
        Dim deces_auteur As String = choose_deces.Text
        Dim commentaires_auteur As String = choose_etat.Text
        'VERIFS PRELIMINAIRES

        If nom_auteur = "" Then
            MsgBox("Vous devez entrer un nom!", MsgBoxStyle.Critical)
            Exit Sub

        ElseIf prenom_auteur = "" Then
            MsgBox("Vous devez entrer un prénom! Si celui-ci est inconnu, laissez <indeterminé>", MsgBoxStyle.Critical)
            Exit Sub

        ElseIf naissance_auteur = "" Then
            MsgBox("Les champs de type date ne peuvent jamais rester nuls! Si une date n'existe pas ou est inconnue, laissez 01/01/9999. Vous pourrez toujours la rechanger ensuite.", MsgBoxStyle.Critical)
            Exit Sub


        ElseIf deces_auteur = "" Then
            MsgBox("Les champs de type date ne peuvent jamais rester nuls! Si une date n'existe pas ou est inconnue, laissez 01/01/9999. Vous pourrez toujours la rechanger ensuite.", MsgBoxStyle.Critical)
            Exit Sub


        ElseIf commentaires_auteur = "" Then

            MsgBox("Vous devez selectioner un état pour cet auteur!", MsgBoxStyle.Critical)
            Exit Sub
        End If


        'PREPARATION
        Dim connecstringauteurs As String
        Dim couteurauteur As OleDb.OleDbConnection
        Dim exeaccesauteurs As OleDb.OleDbCommand
        connecstringauteurs = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb"
        couteurauteur = New OleDb.OleDbConnection(connecstringauteurs)
        exeaccesauteurs = New OleDb.OleDbCommand()


        'OPERATIONS
        couteurauteur.Open()
        ' Finally closes the connection even if the insert throws. The exception still propagates,
        ' so the reset and recount below do not run on failure.
        Try
        exeaccesauteurs.Connection = couteurauteur
        ' This is a positional insert of five values in the order name, first name, birth, death,
        ' comments, matching the order in which the AUTEURS columns are read elsewhere.
        exeaccesauteurs.CommandText = "INSERT INTO AUTEURS VALUES(?, ? , ? , ? , ?)"
        exeaccesauteurs.Parameters.AddWithValue("?", nom_auteur)
        exeaccesauteurs.Parameters.AddWithValue("?", prenom_auteur)
        exeaccesauteurs.Parameters.AddWithValue("?", naissance_auteur)
        exeaccesauteurs.Parameters.AddWithValue("?", deces_auteur)
        exeaccesauteurs.Parameters.AddWithValue("?", commentaires_auteur)
        exeaccesauteurs.ExecuteNonQuery()
        Finally
            couteurauteur.Close()
        End Try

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


        ' The connection is reopened only to count authors, including the one just inserted.
        couteurauteur.Open()

        Dim exeauteur4 As New OleDb.OleDbCommand
        Dim nombredauteurstroite As Integer
        exeauteur4.Connection = couteurauteur
        exeauteur4.CommandText = "SELECT COUNT(*) FROM AUTEURS"
        ' The SELECT is run once by ExecuteNonQuery and again by ExecuteScalar. Only
        ' ExecuteScalar's result is used.
        exeauteur4.ExecuteNonQuery()
        nombredauteurstroite = exeauteur4.ExecuteScalar
        couteurauteur.Close()

        nbr_auteurs_view.Text = nombredauteurstroite & " Auteurs repertoriés dans la Collection"

        ' Update then Fill reloads AUTEURS so the new author appears in view_auteurs.
        AUTEURSTableAdapter.Update(AuteursDataSet4)
        AUTEURSTableAdapter.Fill(AuteursDataSet4.AUTEURS)
        view_auteurs.Update()

    End Sub

    ''' <summary>
    ''' Clears the author panel for a new entry. The placeholder first name and dates are not empty,
    ''' so only the name and état must be typed for create_auteur_Click to accept it.
    ''' </summary>
    Private Sub nouv_auteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nouv_auteur.Click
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
    ''' Deletes every AUTEURS row whose NOMouPseudo equals the current cell of view_auteurs. Albums
    ''' naming this author are not touched, because only AUTEURS is changed.
    ''' </summary>
    Private Sub supp_auteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles supp_auteur.Click
        Dim nom_auteur As String = view_auteurs.CurrentCell.Value
        Dim connecstringauteurs As String
        Dim couteurauteur As OleDb.OleDbConnection
        Dim exeaccesauteurs As OleDb.OleDbCommand
        connecstringauteurs = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb"
        couteurauteur = New OleDb.OleDbConnection(connecstringauteurs)
        exeaccesauteurs = New OleDb.OleDbCommand()
        couteurauteur.Open()
        exeaccesauteurs.Connection = couteurauteur

        exeaccesauteurs.CommandText = "DELETE FROM AUTEURS WHERE NOMouPseudo = ?"
        exeaccesauteurs.Parameters.AddWithValue("?", If(nom_auteur, ""))
        ' The number of deleted rows is not checked, so the success message below appears even
        ' when nothing matched.
        exeaccesauteurs.ExecuteNonQuery()

        couteurauteur.Close()
        MsgBox("Auteur supprimé avec succés!", MsgBoxStyle.Information)

        ' The same connection is reopened for the author count after the delete.
        couteurauteur.Open()

        Dim exeauteur4 As New OleDb.OleDbCommand
        Dim nombredauteurstroite As Integer
        exeauteur4.Connection = couteurauteur
        exeauteur4.CommandText = "SELECT COUNT(*) FROM AUTEURS"
        exeauteur4.ExecuteNonQuery()
        nombredauteurstroite = exeauteur4.ExecuteScalar
        couteurauteur.Close()

        nbr_auteurs_view.Text = nombredauteurstroite & " Auteurs repertoriés dans la Collection"

        ' Update then Fill reloads AUTEURS so the deleted author disappears from the grid.
        AUTEURSTableAdapter.Update(AuteursDataSet4)
        AUTEURSTableAdapter.Fill(AuteursDataSet4.AUTEURS)
        view_auteurs.Update()

        ' With the author gone, the panel returns to the no-selection state and the modify and
        ' delete buttons are disabled.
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
End Class
