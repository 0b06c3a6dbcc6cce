Imports System.IO
Imports System.Net
Imports System.Data.OleDb
Imports Microsoft.Win32
Partial Public Class accueil
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fetches the series list for the letter x from the remote base and replaces the series list
    ''' box with it. The request, read and parse steps are the same as in the y, z and full-list
    ''' handlers below.
    ''' </summary>
    Private Sub db_x_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles db_x.Click
        Dim objWebClient As New WebClient()
        Dim objStreamReader As StreamReader
        ' OpenRead blocks the UI thread until the server answers, and any network or HTTP error is
        ' raised from here. Nothing catches it, so the list box keeps its previous contents.
        objStreamReader = New StreamReader(objWebClient.OpenRead("http://www.bd-collection.example/base/getseries.php?lettre=x"))
        Dim data As Object
        data = objStreamReader.ReadToEnd()
        objStreamReader.Close()
        objWebClient.Dispose()
        ' The list is cleared only after the whole response has been read, so a failed download
        ' never leaves an empty list.
        series_listbox.Items.Clear()
        Dim items As Object
        ' The first and last characters of the response are dropped, and the rest is split on a
        ' quote-comma-space-quote separator. For example, the 13-character reply "Abc", "Def"
        ' gives Mid(data, 2, 11) = Abc", "Def, which yields the items Abc and Def. A reply of
        ' exactly two characters gives one empty item. A reply shorter than two characters makes
        ' the Mid length negative, and Mid then throws.
        items = Split(Mid(data, 2, Len(data) - 2), Chr(34) & ", " & Chr(34))
        Dim srie As Object
        For Each srie In items
            ' Each item is added as received, with no trimming or removal of duplicates, so the
            ' server's order and spelling appear unchanged.
            series_listbox.Items.Add(srie)
        Next
    End Sub

    ''' <summary>
    ''' Same download-and-parse sequence as the x handler, with the letter y sent in the query
    ''' string.
    ''' </summary>
    Private Sub db_y_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles db_y.Click
        Dim objWebClient As New WebClient()
        Dim objStreamReader As StreamReader
        objStreamReader = New StreamReader(objWebClient.OpenRead("http://www.bd-collection.example/base/getseries.php?lettre=y"))
        Dim data As Object
        data = objStreamReader.ReadToEnd()
        objStreamReader.Close()
        objWebClient.Dispose()
        series_listbox.Items.Clear()
        Dim items As Object
        items = Split(Mid(data, 2, Len(data) - 2), Chr(34) & ", " & Chr(34))
        Dim srie As Object
        For Each srie In items
            series_listbox.Items.Add(srie)
        Next
    End Sub
    ''' <summary>
    ''' Same download-and-parse sequence as the x handler, with the letter z sent in the query
    ''' string.
    ''' </summary>
    Private Sub db_z_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles db_z.Click
        Dim objWebClient As New WebClient()
        Dim objStreamReader As StreamReader
        objStreamReader = New StreamReader(objWebClient.OpenRead("http://www.bd-collection.example/base/getseries.php?lettre=z"))
        Dim data As Object
        data = objStreamReader.ReadToEnd()
        objStreamReader.Close()
        objWebClient.Dispose()
        series_listbox.Items.Clear()
        Dim items As Object
        items = Split(Mid(data, 2, Len(data) - 2), Chr(34) & ", " & Chr(34))
        Dim srie As Object
        For Each srie In items
            series_listbox.Items.Add(srie)
        Next
    End Sub

    ''' <summary>
    ''' Loads every series at once from a different endpoint. The reply is parsed with the same
    ''' strip-and-split rule as the per-letter handlers, so it must use the same quoted,
    ''' comma-separated shape.
    ''' </summary>
    Private Sub search_all_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles search_all.Click
        Dim objWebClient As New WebClient()
        Dim objStreamReader As StreamReader
        objStreamReader = New StreamReader(objWebClient.OpenRead("http://www.bd-collection.example/base/series_sel.php"))
        Dim data As Object
        data = objStreamReader.ReadToEnd()
        objStreamReader.Close()
        objWebClient.Dispose()
        series_listbox.Items.Clear()
        Dim items As Object
        items = Split(Mid(data, 2, Len(data) - 2), Chr(34) & ", " & Chr(34))
        Dim srie As Object
        For Each srie In items
            series_listbox.Items.Add(srie)
        Next
    End Sub

    ''' <summary>
    ''' Sends the album described by the form fields to the remote base and shows the server's
    ''' reply. The value sent as the user field depends on the registry state under
    ''' HKEY_CURRENT_USER\IS_GBU.
    ''' </summary>
    Private Sub upload_album_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles upload_album.Click
        Dim obtention As String
        ' Default user label, still in place when the registry check below fails.
        obtention = "Inconnu"

        Dim is_gbu As RegistryKey
        is_gbu = Registry.CurrentUser.OpenSubKey("IS_GBU")
        ' Without the IS_GBU key, the upload still goes ahead, but it is labelled as coming from a
        ' demo user.
        If is_gbu Is Nothing Then
            obtention = "Utilisateur Demo"
        Else
            Dim user_name As String
            Dim serial As String
            user_name = is_gbu.GetValue("Name")
            serial = is_gbu.GetValue("Serial")
            Dim name_len As Integer
            name_len = Len(user_name)
            Dim n_serial As Long
            ' The expected serial depends only on the length of the stored name, not on its
            ' characters. It is compared with the stored Serial string through VB's implicit
            ' numeric conversion.
            n_serial = (name_len + 5) * 2537881579968412
            If n_serial = serial Then
                obtention = user_name
            Else
                ' On a mismatch, the whole IS_GBU subtree is deleted (the second argument makes a
                ' missing key throw). The upload then continues with the label "Inconnu".
                is_gbu = Registry.CurrentUser
                is_gbu.DeleteSubKey("IS_GBU", True)
                MsgBox("Un problème critique a été detecté dans la license du logiciel. Il est possible que votre clé soit sur liste noire. La clé a été annulée", MsgBoxStyle.Critical)
            End If
        End If


        Dim sId As String
        sId = choose_serie.Text
        Dim sTitre As String
        sTitre = choose_titre.Text
        Dim sNumero As String
        sNumero = choose_numero.Text
        Dim sScenar As String
        sScenar = choose_scenarist.Text
        Dim sDess As String
        sDess = choose_dessinateur.Text
        Dim sDL As String
        sDL = choose_dl.Text
        Dim sEditeur As String
        sEditeur = choose_editor.Text
        Dim sCollec As String
        sCollec = choose_collection.Text
        Dim sPlanche As String
        sPlanche = choose_nbplanches.Text
        Dim sStyle As String
        sStyle = choose_style.Text


        Dim sde1 As String
        Dim sde2 As String
        Dim sdm1 As String
        Dim sdm2 As String
        Dim sda1 As String
        Dim sda2 As String
        Dim sda3 As String
        Dim sda4 As String

        Dim dl_os As String


        ' The date text is read by fixed character positions, so it must be at least 10 characters
        ' in a dd?mm?yyyy layout. For example, 25/12/2008 gives dl_os = 2008-12-25. The separators
        ' at positions 2 and 5 are ignored, and shorter text throws IndexOutOfRangeException.
        sde1 = sDL(0)
        sde2 = sDL(1)
        sdm1 = sDL(3)
        sdm2 = sDL(4)
        sda1 = sDL(6)
        sda2 = sDL(7)
        sda3 = sDL(8)
        sda4 = sDL(9)

        dl_os = sda1 & sda2 & sda3 & sda4 & "-" & sdm1 & sdm2 & "-" & sde1 & sde2


        Dim objWebClient As WebClient
        Dim objStreamReader As StreamReader

        Dim sIdFra As String
        Dim sTitreFra As String
        Dim sScenarFra As String
        Dim sDessFra As String
        Dim sEditeurFra As String
        Dim sCollecFra As String
        Dim sStyleFra As String
        Dim obtFra As String

        ' Ten lowercase French accented letters are replaced by their plain forms, one Replace
        ' call per letter. Uppercase accented letters and other diacritics pass through unchanged.
        ' Each block below repeats this same table for one field.
        sIdFra = Replace(sId, "è", "e")
        sIdFra = Replace(sIdFra, "é", "e")
        sIdFra = Replace(sIdFra, "à", "a")
        sIdFra = Replace(sIdFra, "ê", "e")
        sIdFra = Replace(sIdFra, "ë", "e")
        sIdFra = Replace(sIdFra, "ï", "i")
        sIdFra = Replace(sIdFra, "î", "i")
        sIdFra = Replace(sIdFra, "ç", "c")
        sIdFra = Replace(sIdFra, "ô", "o")
        sIdFra = Replace(sIdFra, "ù", "u")

        sTitreFra = Replace(sTitre, "è", "e")
        sTitreFra = Replace(sTitreFra, "é", "e")
        sTitreFra = Replace(sTitreFra, "à", "a")
        sTitreFra = Replace(sTitreFra, "ê", "e")
        sTitreFra = Replace(sTitreFra, "ë", "e")
        sTitreFra = Replace(sTitreFra, "ï", "i")
        sTitreFra = Replace(sTitreFra, "î", "i")
        sTitreFra = Replace(sTitreFra, "ç", "c")
        sTitreFra = Replace(sTitreFra, "ô", "o")
        sTitreFra = Replace(sTitreFra, "ù", "u")

        sScenarFra = Replace(sScenar, "è", "e")
        sScenarFra = Replace(sScenarFra, "é", "e")
        sScenarFra = Replace(sScenarFra, "à", "a")
        sScenarFra = Replace(sScenarFra, "ê", "e")
        sScenarFra = Replace(sScenarFra, "ë", "e")
        sScenarFra = Replace(sScenarFra, "ï", "i")
        sScenarFra = Replace(sScenarFra, "î", "i")
        sScenarFra = Replace(sScenarFra, "ç", "c")
        sScenarFra = Replace(sScenarFra, "ô", "o")
        sScenarFra = Replace(sScenarFra, "ù", "u")

        sDessFra = Replace(sDess, "è", "e")
        sDessFra = Replace(sDessFra, "é", "e")
        sDessFra = Replace(sDessFra, "à", "a")
        sDessFra = Replace(sDessFra, "ê", "e")
        sDessFra = Replace(sDessFra, "ë", "e")
        sDessFra = Replace(sDessFra, "ï", "i")
        sDessFra = Replace(sDessFra, "î", "i")
        sDessFra = Replace(sDessFra, "ç", "c")
        sDessFra = Replace(sDessFra, "ô", "o")
        sDessFra = Replace(sDessFra, "ù", "u")

        sEditeurFra = Replace(sEditeur, "è", "e")
        sEditeurFra = Replace(sEditeurFra, "é", "e")
        sEditeurFra = Replace(sEditeurFra, "à", "a")
        sEditeurFra = Replace(sEditeurFra, "ê", "e")
        sEditeurFra = Replace(sEditeurFra, "ë", "e")
        sEditeurFra = Replace(sEditeurFra, "ï", "i")
        sEditeurFra = Replace(sEditeurFra, "î", "i")
        sEditeurFra = Replace(sEditeurFra, "ç", "c")
        sEditeurFra = Replace(sEditeurFra, "ô", "o")
        sEditeurFra = Replace(sEditeurFra, "ù", "u")

        sCollecFra = Replace(sCollec, "è", "e")
        sCollecFra = Replace(sCollecFra, "é", "e")
        sCollecFra = Replace(sCollecFra, "à", "a")
        sCollecFra = Replace(sCollecFra, "ê", "e")
        sCollecFra = Replace(sCollecFra, "ë", "e")
        sCollecFra = Replace(sCollecFra, "ï", "i")
        sCollecFra = Replace(sCollecFra, "î", "i")
        sCollecFra = Replace(sCollecFra, "ç", "c")
        sCollecFra = Replace(sCollecFra, "ô", "o")
        sCollecFra = Replace(sCollecFra, "ù", "u")

        sStyleFra = Replace(sStyle, "è", "e")
        sStyleFra = Replace(sStyleFra, "é", "e")
        sStyleFra = Replace(sStyleFra, "à", "a")
        sStyleFra = Replace(sStyleFra, "ê", "e")
        sStyleFra = Replace(sStyleFra, "ë", "e")
        sStyleFra = Replace(sStyleFra, "ï", "i")
        sStyleFra = Replace(sStyleFra, "î", "i")
        sStyleFra = Replace(sStyleFra, "ç", "c")
        sStyleFra = Replace(sStyleFra, "ô", "o")
        sStyleFra = Replace(sStyleFra, "ù", "u")

        ' The user label gets the same accent stripping, so a registered name with accents is sent
        ' in plain letters.
        obtFra = Replace(obtention, "è", "e")
        obtFra = Replace(obtFra, "é", "e")
        obtFra = Replace(obtFra, "à", "a")
        obtFra = Replace(obtFra, "ê", "e")
        obtFra = Replace(obtFra, "ë", "e")
        obtFra = Replace(obtFra, "ï", "i")
        obtFra = Replace(obtFra, "î", "i")
        obtFra = Replace(obtFra, "ç", "c")
        obtFra = Replace(obtFra, "ô", "o")
        obtFra = Replace(obtFra, "ù", "u")

        objWebClient = New WebClient()
        ' Every value goes through Uri.EscapeDataString, so spaces, ampersands and the remaining
        ' non-ASCII characters are percent-encoded, not treated as query syntax. The number, page
        ' count and reformatted date are passed without the If(..., "") fallback used for the
        ' other fields.
        objStreamReader = New StreamReader(objWebClient.OpenRead("http://www.bd-collection.example/base/upload_album.php?serie=" & Uri.EscapeDataString(If(sIdFra, "")) & "&n=" & Uri.EscapeDataString(sNumero) & "&titre=" & Uri.EscapeDataString(If(sTitreFra, "")) & "&scen=" & Uri.EscapeDataString(If(sScenarFra, "")) & "&dess=" & Uri.EscapeDataString(If(sDessFra, "")) & "&dl=" & Uri.EscapeDataString(dl_os) & "&editeur=" & Uri.EscapeDataString(If(sEditeurFra, "")) & "&collec=" & Uri.EscapeDataString(If(sCollecFra, "")) & "&planches=" & Uri.EscapeDataString(sPlanche) & "&genre=" & Uri.EscapeDataString(If(sStyleFra, "")) & "&user=" & Uri.EscapeDataString(If(obtFra, "")) & ""))
        Dim data As Object
        data = objStreamReader.ReadToEnd()
        objStreamReader.Close()
        objWebClient.Dispose()
        ' The server's reply text is shown as the only feedback. No status is checked here, so an
        ' error page is displayed just like a success message.
        MsgBox(data)
    End Sub

    ''' <summary>
    ''' Downloads the selected search result into the local Access collection. This requires a valid
    ''' IS_GBU registration. Along the way, the series and both authors are created as placeholder
    ''' rows when they are missing.
    ''' </summary>
    Private Sub dl_album_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dl_album.Click

        Dim titre_dl As String
        titre_dl = resultats_box.SelectedItem

        ' With no selection, SelectedItem is Nothing. In VB string comparison, Nothing equals "",
        ' so both tests catch that case.
        If titre_dl = "" Or titre_dl = Nothing Then
            MsgBox("Vous n'avez pas selectionné d'album!", MsgBoxStyle.Exclamation)
        Else

            Dim is_gbu As RegistryKey
            is_gbu = Registry.CurrentUser.OpenSubKey("IS_GBU")
            If is_gbu Is Nothing Then
                MsgBox("Désolé, vous utilisez une version démo non enregistrée. Vous pouvez consulter librement la Base Commune mais vous ne pouvez pas télécharger d'albums à partir de cette dernière. Pour ce faire, commandez la version complète.", MsgBoxStyle.Exclamation)

            Else
                Dim user_name As String
                Dim serial As String
                user_name = is_gbu.GetValue("Name")
                serial = is_gbu.GetValue("Serial")
                Dim name_len As Integer
                name_len = Len(user_name)
                Dim n_serial As Long
                n_serial = (name_len + 5) * 2537881579968412
                ' This is the same length-based serial comparison as in the upload handler. Only a
                ' match allows the download.
                If n_serial = serial Then

                    Dim DBConnectionString As String
                    ' The database path is relative, so it is resolved against the process's
                    ' current directory rather than the executable's folder.
                    DBConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb"
                    Dim conn As New System.Data.OleDb.OleDbConnection(DBConnectionString)
                    Try


                        Dim objWebClient As New WebClient()
                        Dim objStreamReader As StreamReader
                        ' The download endpoint returns text that is executed below as a database
                        ' command. Its reply is not checked before it is run.
                        objStreamReader = New StreamReader(objWebClient.OpenRead("http://www.bd-collection.example/base/download_album.php?titre=" & Uri.EscapeDataString(titre_dl) & ""))

                        Dim data As Object
                        data = objStreamReader.ReadToEnd()
                        objStreamReader.Close()
                        objWebClient.Dispose()


                        Dim comm As New System.Data.OleDb.OleDbCommand

                        conn.Open()
                        comm.Connection = conn

                        ' The whole reply becomes one OleDb command, so it must be a single
                        ' statement the Jet provider accepts.
                        comm.CommandText = data
                        comm.ExecuteNonQuery()

                        Dim ser As String
                        ' The series name comes from the series list selection, not from the
                        ' chosen album. If nothing is selected, an empty name is looked up and
                        ' possibly inserted.
                        ser = series_listbox.SelectedItem

                        Dim requete_t As New OleDbCommand
                        Dim creation As New OleDbCommand

                        requete_t.Connection = conn
                        requete_t.CommandText = "SELECT Titre FROM SERIES WHERE Titre=?"
                        requete_t.Parameters.AddWithValue("?", If(ser, ""))
                        requete_t.ExecuteNonQuery()

                        Dim reptitre As String
                        ' ExecuteScalar returns Nothing when no row matches. That is the signal to
                        ' create the series with placeholder values in the remaining columns.
                        reptitre = requete_t.ExecuteScalar

                        If reptitre Is Nothing Then

                            creation.Connection = conn
                            ' The positional INSERT relies on SERIES having exactly six columns in
                            ' this order.
                            creation.CommandText = "INSERT INTO SERIES VALUES(?,'<indeterminé>','0','0','0','0')"
                            creation.Parameters.AddWithValue("?", If(ser, ""))
                            creation.ExecuteNonQuery()

                        End If


                        'Scénaristes

                        Dim objWebClient_s As New WebClient()
                        Dim objStreamReader_s As StreamReader
                        ' The scenarist endpoint's entire reply is used as one author name. No
                        ' splitting or trimming is done, so several names in one reply become a
                        ' single author entry.
                        objStreamReader_s = New StreamReader(objWebClient_s.OpenRead("http://www.bd-collection.example/base/download_album-scen.php?titre=" & Uri.EscapeDataString(titre_dl) & ""))

                        Dim data_s As Object
                        data_s = objStreamReader_s.ReadToEnd()
                        objStreamReader_s.Close()
                        objWebClient_s.Dispose()

                        Dim requete_sc As New OleDbCommand
                        Dim creation_sc As New OleDbCommand

                        requete_sc.Connection = conn
                        requete_sc.CommandText = "SELECT NOMouPseudo FROM AUTEURS WHERE NOMouPseudo=?"
                        requete_sc.Parameters.AddWithValue("?", CStr(data_s))
                        requete_sc.ExecuteNonQuery()

                        Dim reptitre_sc As String
                        reptitre_sc = requete_sc.ExecuteScalar

                        If reptitre_sc Is Nothing Then

                            creation_sc.Connection = conn
                            ' This positional insert assumes the five-column AUTEURS layout. A
                            ' 01/01/9999 date fills both date columns, and the role column is set
                            ' to Scénariste.
                            creation_sc.CommandText = "INSERT INTO AUTEURS VALUES(?, '<indeterminé>' , '01/01/9999' , '01/01/9999' , 'Scénariste')"
                            creation_sc.Parameters.AddWithValue("?", CStr(data_s))
                            creation_sc.ExecuteNonQuery()

                        End If

                        'Dessinateurs

                        Dim objWebClient_d As New WebClient()
                        Dim objStreamReader_d As StreamReader
                        ' The illustrator is handled the same way as the scenarist: the whole
                        ' reply is looked up by name and inserted with the role Dessinateur when
                        ' absent.
                        objStreamReader_d = New StreamReader(objWebClient_d.OpenRead("http://www.bd-collection.example/base/download_album-dess.php?titre=" & Uri.EscapeDataString(titre_dl) & ""))

                        Dim data_d As Object
                        data_d = objStreamReader_d.ReadToEnd()
                        objStreamReader_d.Close()
                        objWebClient_d.Dispose()

                        Dim requete_de As New OleDbCommand
                        Dim creation_de As New OleDbCommand

                        requete_de.Connection = conn
                        requete_de.CommandText = "SELECT NOMouPseudo FROM AUTEURS WHERE NOMouPseudo=?"
                        requete_de.Parameters.AddWithValue("?", CStr(data_d))
                        requete_de.ExecuteNonQuery()

                        Dim reptitre_de As String
                        reptitre_de = requete_de.ExecuteScalar

                        If reptitre_de Is Nothing Then

                            creation_de.Connection = conn
                            creation_de.CommandText = "INSERT INTO AUTEURS VALUES(?, '<indeterminé>' , '01/01/9999' , '01/01/9999' , 'Dessinateur')"
                            creation_de.Parameters.AddWithValue("?", CStr(data_d))
                            creation_de.ExecuteNonQuery()

                        End If

                        'Fin

                        MsgBox("Album Téléchargé avec succès!", MsgBoxStyle.Information)


                        ' The album and series counts are read after the inserts, so the labels
                        ' include the rows just added.
                        Dim requete_ce As New OleDbCommand
                        Dim requete_ss As New OleDbCommand
                        requete_ce.Connection = conn
                        requete_ss.Connection = conn
                        requete_ce.CommandText = "SELECT COUNT(*) FROM ALBUMS"
                        requete_ss.CommandText = "SELECT COUNT(*) FROM SERIES"

                        Dim nbre_a As Integer
                        Dim nbre_s As Integer

                        ' COUNT(*) comes back as a numeric object and is converted implicitly to
                        ' Integer.
                        nbre_a = requete_ce.ExecuteScalar
                        nbre_s = requete_ss.ExecuteScalar

                        conn.Close()
                        nbr_albums_view.Text = nbre_a & " Albums dans la Collection"
                        nbr_series_view.Text = nbre_s & " Séries présentes dans la Collection"


                        ' The data sets are saved and then refilled so the grids show the rows
                        ' written through the raw OleDb connection. These adapters use their own
                        ' connections, which is why conn is already closed at this point.
                        Me.ALBUMSTableAdapter.Update(Me.AlbumsDataSet)
                        Me.ALBUMSTableAdapter.Fill(Me.AlbumsDataSet.ALBUMS)

                        Me.SERIESTableAdapter1.Update(Me.SeriesDataSet2)
                        Me.AUTEURSTableAdapter.Update(Me.AuteursDataSet4)
                        Me.AUTEURSTableAdapter.Fill(Me.AuteursDataSet4.AUTEURS)
                        Me.SERIESTableAdapter1.Fill(Me.SeriesDataSet2.SERIES)
                        Me.view_collec.Update()
                        Me.view_series.Update()
                        Me.view_auteurs.Update()


                    Catch
                        ' Any exception in the block lands here, including network errors, SQL
                        ' errors and duplicate-key failures. Statements already executed stay in
                        ' the database, because no transaction wraps them.
                        MsgBox("Une erreur est survenue dans le téléchargement. Vérifiez votre connexion à Internet et si l'album n'est pas déja présent dans votre collection. Si le problème persiste, contactez le support.", MsgBoxStyle.Critical)
                    Finally
                        ' Close on an already closed connection does nothing, so this is harmless
                        ' on both the success and failure paths.
                        conn.Close()
                    End Try
                Else
                    ' As in the upload handler, a serial mismatch deletes the IS_GBU subtree, so
                    ' the next attempt is treated as a demo installation.
                    is_gbu = Registry.CurrentUser
                    is_gbu.DeleteSubKey("IS_GBU", True)
                    MsgBox("Un problème critique a été detecté dans la license du logiciel. Il est possible que votre clé soit sur liste noire. La clé a été annulée", MsgBoxStyle.Critical)
                End If


            End If
        End If


    End Sub

End Class
