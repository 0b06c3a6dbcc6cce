' Exports the album collection to an HTML page at the path the user picks in a save dialog. The
' FileOk handler writes the page head and a 19-column header row, then reads every ALBUMS record
' from the Jet database and writes one table row per record. The handler then writes a timestamp
' footer and shows a confirmation box. Before HTML-encoding, most text columns go through the same
' chain of Replace calls, which turns a fixed set of lowercase French accented letters into plain
' letters. Numeric and date columns are written as converted, without encoding.
Imports System.IO
Imports System.Data.OleDb

Partial Public Class accueil
    Inherits System.Windows.Forms.Form

#Region "Exportation en document HTML"
    ''' <summary>
    ''' Runs when the user confirms a path in the save dialog. The event's Cancel flag is never set,
    ''' so the dialog closes whatever happens here. FileMode.Create truncates an existing file at
    ''' that path, and an error opening it is raised before the Try block below.
    ''' </summary>
    Private Sub choose_emplacement_export_doc_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles choose_emplacement_export_doc.FileOk
        'On récupère le nom du fichier à sauvegarder
        Dim NomDuFichier As String = choose_emplacement_export_doc.FileName

        'Puis on enchaine par le fichier

        Dim GenerateFile As FileStream = New FileStream(NomDuFichier, FileMode.Create, FileAccess.Write)
        ' Built on a Stream with no encoding given, the StreamWriter writes UTF-8 without a byte
        ' order mark. The page declares that charset in a meta tag.
        Dim Writer As StreamWriter = New StreamWriter(GenerateFile)

        'On ecrit au sein du fichier
        '   296 = HTML
        Writer.WriteLine("<html><head><meta http-equiv=""Content-Type"" content=""text/html; charset=utf-8""><title>Mes albums</title></head><body>")

        '   300 = Tableau
        Writer.WriteLine("<center><table border=""1""><tr>" & _
                         "<td>Serie</td>" & _
                         "<td>N</td>" & _
                         "<td>Titre</td>" & _
                         "<td>Scenariste</td>" & _
                         "<td>Dessinateur</td>" & _
                         "<td>DL</td>" & _
                         "<td>Edition</td>" & _
                         "<td>Prix Achat</td>" & _
                         "<td>Date Achat</td>" & _
                         "<td>Lieu Achat</td>" & _
                         "<td>Editeur</td>" & _
                         "<td>Collection</td>" & _
                         "<td>Planches</td>" & _
                         "<td>Cote</td>" & _
                         "<td>Style</td>" & _
                         "<td>Commentaires</td>" & _
                         "<td>Perso1</td>" & _
                         "<td>Perso2</td>" & _
                         "<td>Perso3</td>" & _
                         "</tr> ")


        '    = Contenu
        'Connection à la Base de Données
        System.IO.Directory.SetCurrentDirectory(Application.StartupPath)
        ' The connection string uses a path relative to the current directory, which the line
        ' above has just set to the executable's folder. The database must therefore sit in a
        ' Resources subfolder next to the program, whatever folder the user saved into. The Jet
        ' 4.0 OLE DB provider exists only as a 32-bit provider.
        Dim request As OleDbDataReader
        Dim requete As OleDbCommand
        Dim source As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb"
        Dim connexion As OleDbConnection = New OleDbConnection(source)
        ' The FileStream, StreamWriter and connection are already built at this point. The Finally
        ' block closes the writer and the connection even if the query or a column conversion
        ' throws. The exception still propagates, so the success message is shown only after a
        ' complete run.
        Try
        requete = New OleDbCommand
        connexion.Open()

        requete.Connection = connexion
        ' SELECT * gives columns in table order, and the loop reads them by position from 0 to 18.
        ' The table's column order must match the header row written above, or values land under
        ' the wrong headings. Rows sort by series, then number, then title.
        requete.CommandText = "SELECT * FROM ALBUMS ORDER BY Série, Numero, Titre"

        request = requete.ExecuteReader()
        Dim valeur As String
        ' Each Read moves to the next record and returns False after the last one. An empty table
        ' leaves only the header row in the output.
        While request.Read 'Tant que l'on peut lire
            ' GetValue returns an Object that is implicitly converted to String. A DBNull field
            ' cannot be converted and raises InvalidCastException, so every column read here but the
            ' last four must hold a value.
            valeur = request.GetValue(0)
            ' Each Replace swaps one lowercase accented letter for its plain form, so "Astérix à
            ' Rome" becomes "Asterix a Rome". Uppercase accents such as "É" and letters not in the
            ' list pass through unchanged.
            Dim remp1 As String = Replace(valeur, "è", "e")
            Dim remp2 As String = Replace(remp1, "é", "e")
            Dim remp3 As String = Replace(remp2, "à", "a")
            Dim remp4 As String = Replace(remp3, "ê", "e")
            Dim remp4bis As String = Replace(remp4, "ë", "e")
            Dim remp5 As String = Replace(remp4bis, "ï", "i")
            Dim remp6 As String = Replace(remp5, "î", "i")
            Dim remp7 As String = Replace(remp6, "ç", "c")
            Dim remp8 As String = Replace(remp7, "ô", "o")
            Dim remp9 As String = Replace(remp8, "ù", "u")

            ' HtmlEncode runs after the replacements and escapes markup characters, so "Tintin &
            ' Milou" is written as "Tintin &amp; Milou". It also writes the remaining Latin-1
            ' letters such as "É" as numeric character references. This cell opens the row's tr
            ' element, which closes after column 18.
            Writer.WriteLine("<tr><td>" & Net.WebUtility.HtmlEncode(remp9) & "</td>")
            Dim valeur2 As String

            valeur2 = request.GetValue(1)

            ' The number column is written without HtmlEncode, as converted by Visual Basic from
            ' the field's type.
            Writer.WriteLine("<td>" & valeur2 & "</td>")

            Dim valeur3 As String
            Dim remp3cat As String
            Dim remp4cat As String
            Dim remp5cat As String
            Dim remp6cat As String
            Dim remp7cat As String
            Dim remp8cat As String
            Dim remp9cat As String
            Dim remp10cat As String
            Dim remp13cat As String

            ' remp10cat first holds the result of the first replacement, then is overwritten with
            ' the final result of the chain before it is written.
            valeur3 = request.GetValue(2)
            remp10cat = Replace(valeur3, "è", "e")
            remp4cat = Replace(remp10cat, "é", "e")
            remp9cat = Replace(remp4cat, "à", "a")
            remp8cat = Replace(remp9cat, "ê", "e")
            remp7cat = Replace(remp8cat, "ë", "e")
            remp6cat = Replace(remp7cat, "ï", "i")
            remp5cat = Replace(remp6cat, "î", "i")
            remp13cat = Replace(remp5cat, "ç", "c")
            remp3cat = Replace(remp13cat, "ô", "o")
            remp10cat = Replace(remp3cat, "ù", "u")
            Writer.WriteLine("<td>" & Net.WebUtility.HtmlEncode(remp10cat) & "</td>") 'Titre

            Dim valeur4 As String
            Dim remp3g As String
            Dim remp4g As String
            Dim remp4bisg As String
            Dim remp5g As String
            Dim remp6g As String

            valeur4 = request.GetValue(3)
            remp4g = Replace(valeur4, "è", "e")
            remp4bisg = Replace(remp4g, "é", "e")
            remp3g = Replace(remp4bisg, "à", "a")
            remp5g = Replace(remp3g, "ê", "e")
            remp6g = Replace(remp5g, "ë", "e")
            ' remp7cat, remp8cat, remp5cat, remp9cat and remp10cat are reused by several columns.
            ' Each column's chain assigns every one of them before reading it, so no value from a
            ' previous column or record reaches the output.
            remp7cat = Replace(remp6g, "ï", "i")
            remp8cat = Replace(remp7cat, "î", "i")
            remp5cat = Replace(remp8cat, "ç", "c")
            remp9cat = Replace(remp5cat, "ô", "o")
            remp10cat = Replace(remp9cat, "ù", "u")
            Writer.WriteLine("<td>" & Net.WebUtility.HtmlEncode(remp10cat) & "</td>") 'Scénariste

            Dim valeur5 As String
            Dim remp3N As String
            Dim remp4N As String
            Dim remp4bisN As String
            Dim remp5N As String
            Dim remp6N As String

            valeur5 = request.GetValue(4)
            remp3N = Replace(valeur5, "è", "e")
            remp4N = Replace(remp3N, "é", "e")
            remp4bisN = Replace(remp4N, "à", "a")
            remp5N = Replace(remp4bisN, "ê", "e")
            remp6N = Replace(remp5N, "ë", "e")
            remp7cat = Replace(remp6N, "ï", "i")
            remp8cat = Replace(remp7cat, "î", "i")
            remp5cat = Replace(remp8cat, "ç", "c")
            remp9cat = Replace(remp5cat, "ô", "o")
            remp10cat = Replace(remp9cat, "ù", "u")
            Writer.WriteLine("<td>" & Net.WebUtility.HtmlEncode(remp10cat) & "</td>") 'Dessinateur

            Dim valeur6 As String
            valeur6 = request.GetValue(5)
            ' Written raw, without accent replacement or encoding.
            Writer.WriteLine("<td>" & valeur6 & "</td>") 'DL

            Dim valeur7 As String
            valeur7 = request.GetValue(6)
            ' Edition is HTML-encoded but skips the accent replacement, so its accented letters
            ' reach the page as character references instead of plain letters.
            Writer.WriteLine("<td>" & Net.WebUtility.HtmlEncode(valeur7) & "</td>") 'Edition

            Dim valeur8 As String
            valeur8 = request.GetValue(7)
            ' The purchase price is written raw. Its text is whatever the implicit
            ' Object-to-String conversion produces under the current culture, for example a comma
            ' as the decimal separator on a French system.
            Writer.WriteLine("<td>" & valeur8 & "</td>") 'Prix d'achat

            Dim valeur9 As String
            valeur9 = request.GetValue(8)
            ' The purchase date is converted by Visual Basic's date-to-string rules for the
            ' current culture, so the cell's format follows the machine's regional settings.
            Writer.WriteLine("<td>" & valeur9 & "</td>") 'Date d'achat

            Dim valeur10 As String
            valeur10 = request.GetValue(9)
            ' The purchase place goes through the full accent chain into its own set of local
            ' variables before encoding.
            Dim remp3ed As String = Replace(valeur10, "è", "e")
            Dim remp4ed As String = Replace(remp3ed, "é", "e")
            Dim remp4bised As String = Replace(remp4ed, "à", "a")
            Dim remp5ed As String = Replace(remp4bised, "ê", "e")
            Dim remp6ed As String = Replace(remp5ed, "ë", "e")
            Dim remp7ed As String = Replace(remp6ed, "ï", "i")
            Dim remp8ed As String = Replace(remp7ed, "î", "i")
            Dim remp5ed0 As String = Replace(remp8ed, "ç", "c")
            Dim remp9ed As String = Replace(remp5ed0, "ô", "o")
            Dim remp10ed As String = Replace(remp9ed, "ù", "u")
            Writer.WriteLine("<td>" & Net.WebUtility.HtmlEncode(remp10ed) & "</td>") 'Lieu d'achat

            Dim valeur11 As String
            valeur11 = request.GetValue(10)
            ' Same chain for the publisher column, again with its own locals.
            Dim remp3cat0 As String = Replace(valeur11, "è", "e")
            Dim remp4cat0 As String = Replace(remp3cat0, "é", "e")
            Dim remp4bisc As String = Replace(remp4cat0, "à", "a")
            Dim remp5cat0 As String = Replace(remp4bisc, "ê", "e")
            Dim remp6cat0 As String = Replace(remp5cat0, "ë", "e")
            Dim remp7cat0 As String = Replace(remp6cat0, "ï", "i")
            Dim remp8cat0 As String = Replace(remp7cat0, "î", "i")
            Dim remp11cat0 As String = Replace(remp8cat0, "ç", "c")
            Dim remp9cat0 As String = Replace(remp11cat0, "ô", "o")
            Dim remp10cat0 As String = Replace(remp9cat0, "ù", "u")
            Writer.WriteLine("<td>" & Net.WebUtility.HtmlEncode(remp10cat0) & "</td>") 'Editeur

            Dim valeur12 As String
            Dim remp3S As String
            Dim remp4S As String
            Dim remp4bisS As String
            Dim remp5S As String
            Dim remp6S As String

            valeur12 = request.GetValue(11)
            remp3S = Replace(valeur12, "è", "e")
            remp4S = Replace(remp3S, "é", "e")
            remp4bisS = Replace(remp4S, "à", "a")
            remp5S = Replace(remp4bisS, "ê", "e")
            remp6S = Replace(remp5S, "ë", "e")
            remp7cat = Replace(remp6S, "ï", "i")
            remp8cat = Replace(remp7cat, "î", "i")
            remp5cat = Replace(remp8cat, "ç", "c")
            remp9cat = Replace(remp5cat, "ô", "o")
            remp10cat = Replace(remp9cat, "ù", "u")
            Writer.WriteLine("<td>" & Net.WebUtility.HtmlEncode(remp10cat) & "</td>") 'Collection

            Dim valeur13 As String
            valeur13 = request.GetValue(12)
            ' Page count is written raw, like the other numeric columns.
            Writer.WriteLine("<td>" & valeur13 & "</td>") 'Planches

            Dim valeur14 As String
            valeur14 = request.GetValue(13)
            ' The rating column is written raw, without encoding.
            Writer.WriteLine("<td>" & valeur14 & "</td>") 'Cote

            Dim valeur15 As String
            Dim remp3Style As String
            Dim remp4Style As String
            Dim remp4bisStyle As String
            Dim remp5Style As String
            Dim remp6Style As String

            ' Style is the last column read with an implicit conversion, so a null here still ends
            ' the export with an exception.
            valeur15 = request.GetValue(14)
            remp3Style = Replace(valeur15, "è", "e")
            remp4Style = Replace(remp3Style, "é", "e")
            remp4bisStyle = Replace(remp4Style, "à", "a")
            remp5Style = Replace(remp4bisStyle, "ê", "e")
            remp6Style = Replace(remp5Style, "ë", "e")
            remp7cat = Replace(remp6Style, "ï", "i")
            remp8cat = Replace(remp7cat, "î", "i")
            remp5cat = Replace(remp8cat, "ç", "c")
            remp9cat = Replace(remp5cat, "ô", "o")
            remp10cat = Replace(remp9cat, "ù", "u")
            Writer.WriteLine("<td>" & Net.WebUtility.HtmlEncode(remp10cat) & "</td>")

            Dim valeur16 As String
            Dim remp3v As String
            Dim remp4v As String
            Dim remp4bisv As String
            Dim remp5v As String
            Dim remp6v As String

            ' Convert.ToString returns an empty string for DBNull. For the comment column and the
            ' three custom fields, a record with no value gives an empty cell instead of an
            ' exception.
            valeur16 = Convert.ToString(request.GetValue(15))
            remp3v = Replace(valeur16, "è", "e")
            remp4v = Replace(remp3v, "é", "e")
            remp4bisv = Replace(remp4v, "à", "a")
            remp5v = Replace(remp4bisv, "ê", "e")
            remp6v = Replace(remp5v, "ë", "e")
            remp7cat = Replace(remp6v, "ï", "i")
            remp8cat = Replace(remp7cat, "î", "i")
            remp5cat = Replace(remp8cat, "ç", "c")
            remp9cat = Replace(remp5cat, "ô", "o")
            remp10cat = Replace(remp9cat, "ù", "u")
            Writer.WriteLine("<td>" & Net.WebUtility.HtmlEncode(remp10cat) & "</td>")

            Dim valeur17 As String
            Dim remp3w As String
            Dim remp4w As String
            Dim remp4bisw As String
            Dim remp5w As String
            Dim remp6w As String

            valeur17 = Convert.ToString(request.GetValue(16))
            remp3w = Replace(valeur17, "è", "e")
            remp4w = Replace(remp3w, "é", "e")
            remp4bisw = Replace(remp4w, "à", "a")
            remp5w = Replace(remp4bisw, "ê", "e")
            remp6w = Replace(remp5w, "ë", "e")
            remp7cat = Replace(remp6w, "ï", "i")
            remp8cat = Replace(remp7cat, "î", "i")
            remp5cat = Replace(remp8cat, "ç", "c")
            remp9cat = Replace(remp5cat, "ô", "o")
            remp10cat = Replace(remp9cat, "ù", "u")
            Writer.WriteLine("<td>" & Net.WebUtility.HtmlEncode(remp10cat) & "</td>")

            Dim valeur18 As String
            Dim remp3x As String
            Dim remp4x As String
            Dim remp4bisx As String
            Dim remp5x As String
            Dim remp6x As String

            valeur18 = Convert.ToString(request.GetValue(17))
            remp3x = Replace(valeur18, "è", "e")
            remp4x = Replace(remp3x, "é", "e")
            remp4bisx = Replace(remp4x, "à", "a")
            remp5x = Replace(remp4bisx, "ê", "e")
            remp6x = Replace(remp5x, "ë", "e")
            remp7cat = Replace(remp6x, "ï", "i")
            remp8cat = Replace(remp7cat, "î", "i")
            remp5cat = Replace(remp8cat, "ç", "c")
            remp9cat = Replace(remp5cat, "ô", "o")
            remp10cat = Replace(remp9cat, "ù", "u")
            Writer.WriteLine("<td>" & Net.WebUtility.HtmlEncode(remp10cat) & "</td>")

            Dim valeur19 As String
            Dim remp3y As String
            Dim remp4y As String
            Dim remp4bisy As String
            Dim remp5y As String
            Dim remp6y As String

            valeur19 = Convert.ToString(request.GetValue(18))
            remp3y = Replace(valeur19, "è", "e")
            remp4y = Replace(remp3y, "é", "e")
            remp4bisy = Replace(remp4y, "à", "a")
            remp5y = Replace(remp4bisy, "ê", "e")
            remp6y = Replace(remp5y, "ë", "e")
            remp7cat = Replace(remp6y, "ï", "i")
            remp8cat = Replace(remp7cat, "î", "i")
            remp5cat = Replace(remp8cat, "ç", "c")
            remp9cat = Replace(remp5cat, "ô", "o")
            remp10cat = Replace(remp9cat, "ù", "u")
            ' The last cell also closes the row opened with column 0.
            Writer.WriteLine("<td>" & Net.WebUtility.HtmlEncode(remp10cat) & "</td></tr>")
        End While
        ' Closes the table once the reader is exhausted, followed by two line breaks before the
        ' footer.
        Writer.WriteLine("</table><br><br>")

        ' The connection closes as soon as reading ends. The Finally block calls Close again,
        ' which does nothing on a connection that is already closed.
        connexion.Close()

        '    = Date
        Writer.WriteLine("<font color=""red""><b>Page modifiee la derniere fois : </b></font>")
        ' Now is a Date, so WriteLine receives it as an Object and writes its ToString text. That
        ' is the date and time in the current culture's general format, on its own line.
        Writer.WriteLine(Now) 'pour la date du jour et l'heure

        '   308 = ferme le html
        Writer.WriteLine("</center></body></html>")

        'On termine la boucle d'écriture
        Writer.Flush()
        ' Closing the StreamWriter also closes the FileStream beneath it, so the next Close does
        ' nothing further.
        Writer.Close()
        GenerateFile.Close()
        Finally
            ' On the normal path this repeats the close above with no further effect. When an
            ' exception interrupts the export, it flushes what was buffered and releases the file,
            ' which keeps the partial page written so far.
            Writer.Close()
            ' Ensures the database is released if reading fails. The message box after End Try
            ' appears only when no exception escaped, since an exception leaves the handler right
            ' after this block.
            connexion.Close()
        End Try

        'Pour avertir l'utilisateur, on affiche une boxMessage
        MsgBox("Exportation effectuée avec succès!")
    End Sub
#End Region
End Class
