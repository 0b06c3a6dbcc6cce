' Exports the album collection to an HTML page once the user confirms a save path, and opens the
' CSV save dialog from a menu item. The export handler writes the page header and a 19-column
' header row. It then reads every ALBUMS record, sorted by series, number and title, and writes
' one table row per record. Text columns lose a fixed set of accents and are HTML-encoded; number
' and date columns go out as plain converted text. A timestamp footer ends the page, and a Finally
' block closes the writer and the connection on both the success and the error path.
Imports System.Data.OleDb
Imports System.IO

Partial Public Class accueil
    Inherits System.Windows.Forms.Form

    '########################################################################
    '#                        Exportation en HTML                           #
    '########################################################################

    Private Sub choose_emplacement_export_html_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles choose_emplacement_export_html.FileOk
        ' FileOk fires only after the user confirms a path in the save dialog. FileMode.Create
        ' creates that file or truncates an existing one, so a previous export at the same path is
        ' replaced.
        Dim emplacement = choose_emplacement_export_html.FileName
        Dim fs As FileStream = New FileStream(emplacement, FileMode.Create, FileAccess.Write)
        ' A StreamWriter built on a stream without an explicit encoding writes UTF-8. The page
        ' declares that charset in a meta tag.
        Dim sw As StreamWriter = New StreamWriter(fs)
        sw.WriteLine("<html><head><meta http-equiv=""Content-Type"" content=""text/html; charset=utf-8""><title>Mes albums</title></head><body>")
        ' The 19 header cells must stay in the same order as the GetValue indexes 0 to 18 read in
        ' the loop below. Adding or moving a column means changing both places.
        sw.WriteLine("<center><table border=""1""><tr><td>Serie</td><td>N</td><td>Titre</td><td>Scenariste</td><td>Dessinateur</td><td>DL</td><td>Edition</td><td>Prix Achat</td><td>Date Achat</td><td>Lieu Achat</td><td>Editeur</td><td>Collection</td><td>Planches</td><td>Cote</td><td>Style</td><td>Commentaires</td><td>Perso1</td><td>Perso2</td><td>Perso3</td></tr> ")

        Dim cheminutil As String
        Dim reader As OleDbDataReader
        Dim strm_requete As String
        Dim cn_requeteExp As OleDbConnection = Nothing
        Dim cmd As OleDbCommand
        Try

        ' The Data Source in the connection string is relative. A file dialog can change the
        ' process's current directory, so resetting it to the startup folder makes the database
        ' resolve against the application folder.
        Directory.SetCurrentDirectory(Application.StartupPath)
        cheminutil = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb"

        cn_requeteExp = New OleDbConnection(cheminutil)
        cmd = New OleDbCommand()
        cn_requeteExp.Open()
        cmd.Connection = cn_requeteExp
        ' SELECT * ties each GetValue index below to the column order of the ALBUMS table
        ' definition. Reordering the table's columns shifts every cell in the export.
        cmd.CommandText = "SELECT * FROM ALBUMS ORDER BY Série, Numero, Titre"

        reader = cmd.ExecuteReader

        ' Each Read moves to the next record and returns False after the last one. Each record
        ' therefore produces exactly one table row, and an empty table leaves only the header row.
        While reader.Read

            Dim serie, serietemp As String
            Dim c, ctemp As String

            ' GetValue returns Object and is converted to String implicitly. A DBNull field fails
            ' that conversion and throws, leaving the output file partly written.
            serietemp = reader.GetValue(0)
            ' The chain maps ten lowercase accented letters to plain letters, so "Thérèse" becomes
            ' "Therese". Uppercase accents such as "É" and other characters are left alone and
            ' passed to HtmlEncode as they are.
            c = Replace(serietemp, "è", "e")
            c = Replace(c, "é", "e")
            c = Replace(c, "à", "a")
            c = Replace(c, "ê", "e")
            c = Replace(c, "ë", "e")
            c = Replace(c, "ï", "i")
            c = Replace(c, "î", "i")
            ctemp = Replace(c, "ç", "c")
            c = Replace(ctemp, "ô", "o")
            serie = Replace(c, "ù", "u")

            ' HtmlEncode escapes markup characters, so a series named "Tom & Jerry" is written as
            ' "Tom &amp; Jerry" and cannot break the table.
            sw.WriteLine("<tr><td>" & Net.WebUtility.HtmlEncode(serie) & "</td>")

            Dim tome As String
            ' The number column is written without accent stripping or encoding. Its text comes
            ' from VB's implicit Object-to-String conversion.
            tome = reader.GetValue(1)
            sw.WriteLine("<td>" & tome & "</td>")

            Dim titre, titretemp As String
            Dim ttemp, t As String
            titretemp = reader.GetValue(2)
            t = Replace(titretemp, "è", "e")
            t = Replace(t, "é", "e")
            t = Replace(t, "à", "a")
            t = Replace(t, "ê", "e")
            t = Replace(t, "ë", "e")
            t = Replace(t, "ï", "i")
            t = Replace(t, "î", "i")
            ttemp = Replace(t, "ç", "c")
            titre = Replace(ttemp, "ô", "o")
            ' The same ten-letter chain is applied to the title, with the result left in titre.
            titre = Replace(titre, "ù", "u")
            sw.WriteLine("<td>" & Net.WebUtility.HtmlEncode(titre) & "</td>")

            Dim scenar, scenartemp As String
            scenar = reader.GetValue(3)
            scenar = Replace(scenar, "è", "e")
            scenar = Replace(scenar, "é", "e")
            scenar = Replace(scenar, "à", "a")
            scenar = Replace(scenar, "ê", "e")
            scenar = Replace(scenar, "ë", "e")
            scenar = Replace(scenar, "ï", "i")
            scenar = Replace(scenar, "î", "i")
            scenar = Replace(scenar, "ç", "c")
            scenar = Replace(scenar, "ô", "o")
            scenar = Replace(scenar, "ù", "u")
            sw.WriteLine("<td>" & Net.WebUtility.HtmlEncode(scenar) & "</td>")

            Dim dessin, dessintemp As String
            Dim x, xtemp As String
            dessintemp = reader.GetValue(4)
            x = Replace(dessintemp, "è", "e")
            x = Replace(x, "é", "e")
            x = Replace(x, "à", "a")
            x = Replace(x, "ê", "e")
            x = Replace(x, "ë", "e")
            x = Replace(x, "ï", "i")
            x = Replace(x, "î", "i")
            xtemp = Replace(x, "ç", "c")
            x = Replace(xtemp, "ô", "o")
            dessin = Replace(x, "ù", "u")
            sw.WriteLine("<td>" & Net.WebUtility.HtmlEncode(dessin) & "</td>")

            Dim DL As String
            ' The columns at indexes 5, 7, 8, 12 and 13 are written raw, in the form produced by
            ' implicit string conversion. A date is formatted with the current culture's settings.
            DL = reader.GetValue(5)
            sw.WriteLine("<td>" & DL & "</td>")

            ' The column at index 6 is HTML-encoded but keeps its accents, unlike the other
            ' encoded text columns.
            Dim edit As String : edit = reader.GetValue(6)
            sw.WriteLine("<td>" & Net.WebUtility.HtmlEncode(edit) & "</td>")

            Dim PA As String : PA = reader.GetValue(7)
            sw.WriteLine("<td>" & PA & "</td>")

            Dim date_achat As String : date_achat = reader.GetValue(8)
            sw.WriteLine("<td>" & date_achat & "</td>")

            ' The two variables take turns holding intermediate results, but the same ten
            ' replacements run in the same order. The final text ends up in Lieuz.
            Dim Lieua, Lieuz, Lieut As String
            Lieua = reader.GetValue(9)
            Lieuz = Replace(Lieua, "è", "e")
            Lieuz = Replace(Lieuz, "é", "e")
            Lieut = Replace(Lieuz, "à", "a")
            Lieuz = Replace(Lieut, "ê", "e")
            Lieuz = Replace(Lieuz, "ë", "e")
            Lieut = Replace(Lieuz, "ï", "i")
            Lieut = Replace(Lieut, "î", "i")
            Lieuz = Replace(Lieut, "ç", "c")
            Lieut = Replace(Lieuz, "ô", "o")
            Lieuz = Replace(Lieut, "ù", "u")
            sw.WriteLine("<td>" & Net.WebUtility.HtmlEncode(Lieuz) & "</td>")

            Dim edit_album As String : edit_album = reader.GetValue(10)
            Dim p_ar As String
            Dim p As String

            ' This is the same alternating pattern, with the final result in p_ar.
            p_ar = Replace(edit_album, "è", "e")
            p_ar = Replace(p_ar, "é", "e")
            p = Replace(p_ar, "à", "a")
            p_ar = Replace(p, "ê", "e")
            p = Replace(p_ar, "ë", "e")
            p = Replace(p, "ï", "i")
            p_ar = Replace(p, "î", "i")
            p_ar = Replace(p_ar, "ç", "c")
            p = Replace(p_ar, "ô", "o")
            p_ar = Replace(p, "ù", "u")

            sw.WriteLine("<td>" & Net.WebUtility.HtmlEncode(p_ar) & "</td>")

            Dim v As String : v = reader.GetValue(11)
            Dim v_ar As String
            Dim vtemp, u As String
            ' This is the same ten-letter chain split across vtemp and v_ar, with the result
            ' written from u.
            vtemp = Replace(v, "è", "e")
            vtemp = Replace(vtemp, "é", "e")
            v_ar = Replace(vtemp, "à", "a")

            v_ar = Replace(v_ar, "ê", "e")
            vtemp = Replace(v_ar, "ë", "e")
            vtemp = Replace(vtemp, "ï", "i")
            v_ar = Replace(vtemp, "î", "i")
            v_ar = Replace(v_ar, "ç", "c")
            vtemp = Replace(v_ar, "ô", "o")
            u = Replace(vtemp, "ù", "u")
            sw.WriteLine("<td>" & Net.WebUtility.HtmlEncode(u) & "</td>")

            Dim planches As String = reader.GetValue(12)
            sw.WriteLine("<td>" & planches & "</td>")

            Dim cote As String = reader.GetValue(13)
            sw.WriteLine("<td>" & cote & "</td>")

            Dim style, style_ar, styletemp As String
            style = reader.GetValue(14)
            ' The style chain ends by writing back into style, which is then encoded.
            styletemp = Replace(style, "è", "e")
            styletemp = Replace(styletemp, "é", "e")
            style_ar = Replace(styletemp, "à", "a")

            style_ar = Replace(style_ar, "ê", "e")
            style_ar = Replace(style_ar, "ë", "e")
            styletemp = Replace(style_ar, "ï", "i")
            styletemp = Replace(styletemp, "î", "i")
            style_ar = Replace(styletemp, "ç", "c")
            styletemp = Replace(style_ar, "ô", "o")
            style = Replace(styletemp, "ù", "u")

            sw.WriteLine("<td>" & Net.WebUtility.HtmlEncode(style) & "</td>")

            Dim comms, comms_ar, comms_temp As String
            ' For indexes 15 to 18, Convert.ToString turns a DBNull field into an empty string.
            ' Null comments or personal fields therefore produce empty cells instead of an
            ' exception.
            comms = Convert.ToString(reader.GetValue(15))
            comms_temp = Replace(comms, "è", "e")
            comms_temp = Replace(comms_temp, "é", "e")
            comms_ar = Replace(comms_temp, "à", "a")

            comms_ar = Replace(comms_ar, "ê", "e")
            comms_ar = Replace(comms_ar, "ë", "e")
            comms_temp = Replace(comms_ar, "ï", "i")
            comms_temp = Replace(comms_temp, "î", "i")
            comms_ar = Replace(comms_temp, "ç", "c")
            comms_temp = Replace(comms_ar, "ô", "o")
            comms = Replace(comms_temp, "ù", "u")

            sw.WriteLine("<td>" & Net.WebUtility.HtmlEncode(comms) & "</td>")

            Dim perso1, perso1b, perso1c, perso1d As String
            perso1 = Convert.ToString(reader.GetValue(16))
            perso1d = Replace(perso1, "è", "e")
            perso1d = Replace(perso1d, "é", "e")
            perso1c = Replace(perso1d, "à", "a")
            perso1d = Replace(perso1c, "ê", "e")
            perso1c = Replace(perso1d, "ë", "e")
            perso1c = Replace(perso1c, "ï", "i")
            perso1d = Replace(perso1c, "î", "i")
            perso1d = Replace(perso1d, "ç", "c")
            perso1c = Replace(perso1d, "ô", "o")
            perso1b = Replace(perso1c, "ù", "u")
            sw.WriteLine("<td>" & Net.WebUtility.HtmlEncode(perso1b) & "</td>")

            Dim perso2, perso2b, perso2c, perso2d As String
            perso2 = Convert.ToString(reader.GetValue(17))
            perso2d = Replace(perso2, "è", "e")
            perso2d = Replace(perso2d, "é", "e")
            perso2c = Replace(perso2d, "à", "a")
            perso2d = Replace(perso2c, "ê", "e")
            perso2c = Replace(perso2d, "ë", "e")
            perso2c = Replace(perso2c, "ï", "i")
            perso2d = Replace(perso2c, "î", "i")
            perso2d = Replace(perso2d, "ç", "c")
            perso2c = Replace(perso2d, "ô", "o")
            perso2b = Replace(perso2c, "ù", "u")

            sw.WriteLine("<td>" & Net.WebUtility.HtmlEncode(perso2b) & "</td>")

            Dim perso3, perso3b, perso3c, perso3d As String
            perso3 = Convert.ToString(reader.GetValue(18))
            perso3d = Replace(perso3, "è", "e")
            perso3d = Replace(perso3d, "é", "e")
            perso3c = Replace(perso3d, "à", "a")
            perso3d = Replace(perso3c, "ê", "e")
            perso3c = Replace(perso3d, "ë", "e")
            perso3c = Replace(perso3c, "ï", "i")
            perso3d = Replace(perso3c, "î", "i")
            perso3d = Replace(perso3d, "ç", "c")
            perso3c = Replace(perso3d, "ô", "o")
            perso3b = Replace(perso3c, "ù", "u")
            ' The last cell also closes the row opened with the series cell at index 0.
            sw.WriteLine("<td>" & Net.WebUtility.HtmlEncode(perso3b) & "</td></tr>")
        End While
        sw.WriteLine("</table><br><br>")
        ' The connection is closed once the reader is exhausted. The Finally block closes it
        ' again, and a second Close on an OleDbConnection has no effect.
        cn_requeteExp.Close()

        sw.WriteLine("<font color=""red""><b>Page modifiee la derniere fois : </b></font>")
        ' Now goes through StreamWriter.WriteLine(Object), so the export time is formatted with
        ' the current culture's date and time settings.
        sw.WriteLine(Now)
        sw.WriteLine("</center></body></html>")

        ' Closing the StreamWriter also closes the FileStream beneath it. The later fs.Close and
        ' the Close in Finally are repeat closes, which these stream types accept.
        sw.Flush()
        sw.Close()
        fs.Close()
        ' The message appears only when every step above succeeds. There is no Catch, so any
        ' exception goes to the caller once Finally has run.
        MsgBox("Exportation effectuée avec succès!")
        Finally
            ' This runs on both success and failure. After a failure the partly written HTML file
            ' stays at the chosen path.
            sw.Close()
            If cn_requeteExp IsNot Nothing Then cn_requeteExp.Close()
        End Try

    End Sub

    Private Sub EnDocumentEXCELToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnDocumentEXCELToolStripMenuItem.Click
        ' Only the CSV save dialog is shown here, and its result is not checked by this handler.
        choose_emplacement_export_csv.ShowDialog()
    End Sub

End Class
