Imports System.ComponentModel
Imports System.Text.RegularExpressions

Public Class ExportTests

    ''' <summary>
    ''' Opens the export's save dialog from its menu item, then confirms a file name as the dialog
    ''' does, and returns the file written. An export reads the database beside the running program
    ''' (Application.StartupPath, here the test host's folder): the test's copy is put there for it
    ''' and taken away afterwards.
    ''' </summary>
    Private Shared Function Export(session As UserSession, menu As ToolStripItem, dialog As SaveFileDialog, extension As String) As String()
        UserSession.Raise(menu, "Click")
        ' Checking the dialog title first confirms that the menu item opened the save dialog
        ' before anything was written.
        Assert.Equal("Choisissez un emplacement pour cet export", session.Dialogs.Last())
        dialog.FileName = IO.Path.Combine(session.Collection.Folder, "export." & extension)
        Dim beside = IO.Path.Combine(Application.StartupPath, "Resources")
        ' Recorded before creating the folder, so that only a folder this call made is deleted
        ' afterwards.
        Dim made = Not IO.Directory.Exists(beside)
        ' Overwrite is on, so a copy left by an earlier call does not make this one throw.
        IO.File.Copy(IO.Path.Combine(session.Collection.Folder, "Resources", "Collection.mdb"), IO.Path.Combine(IO.Directory.CreateDirectory(beside).FullName, "Collection.mdb"), True)
        Try
            UserSession.Raise(dialog, "FileOk", New CancelEventArgs())
        Finally
            IO.File.Delete(IO.Path.Combine(beside, "Collection.mdb"))
            If made Then IO.Directory.Delete(beside)
            ' The current directory is set back to the collection folder after every export, so
            ' later relative paths resolve there.
            Environment.CurrentDirectory = session.Collection.Folder
        End Try
        ' Returns the written lines; if no file was written, ReadAllLines throws.
        Return IO.File.ReadAllLines(dialog.FileName)
    End Function

    Private Shared Function Cells(html As String) As String()
        ' The lazy match takes each cell's content in document order. A dot does not cross line
        ' breaks, which is why the caller joins the lines before matching.
        Return Regex.Matches(html, "<td>(.*?)</td>").Cast(Of Match)().Select(Function(m) m.Groups(1).Value).ToArray()
    End Function

    ''' <summary>
    ''' Expected cells: the exports drop accents, write prices as comma decimals without trailing
    ''' zeros (12,50 becomes 12,5), and leave NULL columns empty.
    ''' </summary>
    Private Shared ReadOnly Header As String() = {"Serie", "N", "Titre", "Scenariste", "Dessinateur", "DL", "Edition", "Prix Achat", "Date Achat", "Lieu Achat", "Editeur", "Collection", "Planches", "Cote", "Style", "Commentaires", "Perso1", "Perso2", "Perso3"}
    Private Shared ReadOnly Lotus As String() = {"Tintin", "5", "Le Lotus bleu", "Herge", "Herge", "01/01/1936", "EO", "12,5", "14/12/2025", "Bruxelles", "Casterman", "Tintin", "62", "20", "Aventure", "Tres bon etat; complet", "a", "b", "c"}
    Private Shared ReadOnly Gaulois As String() = {"Asterix", "1", "Asterix le Gaulois", "Goscinny", "Uderzo", "01/10/1961", "REED", "8,75", "03/02/2024", "Paris", "Dargaud", "Pilote", "48", "10", "Humour", "", "", "", ""}
    Private Shared ReadOnly Noel As String() = {"Spirou", "2", "Un Noel ou le maitre danse", "Franquin", "Franquin", "01/01/1960", "EO", "10", "01/01/2024", "Gaite", "Dupuis", "Noel", "46", "15", "Humour", "", "", "", ""}

    ''' <summary>
    ''' Rows are inserted in a different order from the expected export order, so the checks show
    ''' the exports sort albums by series. Each insert also supplies a 20th column that no export
    ''' shows.
    ''' </summary>
    Private Shared Sub FillCollection(c As TestCollection)
        c.Execute("INSERT INTO ALBUMS VALUES('Tintin', 5, 'Le Lotus bleu', 'Hergé', 'Hergé', '01/01/1936', 'EO', '12,50', '14/12/2025', 'Bruxelles', 'Casterman', 'Tintin', 62, 20, 'Aventure', 'Très bon état; complet', 'a', 'b', 'c', '')")
        c.Execute("INSERT INTO ALBUMS VALUES('Asterix', 1, 'Asterix le Gaulois', 'Goscinny', 'Uderzo', '01/10/1961', 'REED', '8,75', '03/02/2024', 'Paris', 'Dargaud', 'Pilote', 48, 10, 'Humour', '', '', '', '', '')")
        c.Execute("INSERT INTO ALBUMS VALUES('Spirou', 2, 'Un Noël où le maître danse', 'Franquin', 'Franquin', '01/01/1960', 'EO', '10', '01/01/2024', 'Gaîté', 'Dupuis', 'Noël', 46, 15, 'Humour', NULL, NULL, NULL, NULL, '')")
    End Sub

    <Fact>
    Public Sub HtmlAndWordExportsListEveryAlbumUnderTheirHeader()
        Using session As New UserSession()
            FillCollection(session.Collection)
            Dim w = session.Window
            For Each written In {Export(session, w.EnHTMLToolStripMenuItem, w.choose_emplacement_export_html, "htm"), Export(session, w.EnDocumentWORDToolStripMenuItem, w.choose_emplacement_export_doc, "doc")}
                ' The HTML and Word exports yield the same cells: the header, then the albums
                ' sorted by series.
                Assert.Equal(Header.Concat(Gaulois).Concat(Noel).Concat(Lotus).ToArray(), Cells(String.Join("", written)))
                Assert.StartsWith("<html>", written(0))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub CsvAndTextExportsListEveryAlbum()
        Using session As New UserSession()
            FillCollection(session.Collection)
            Dim w = session.Window
            Dim csv = Export(session, w.EnDocumentEXCELToolStripMenuItem, w.choose_emplacement_export_csv, "csv")
            ' The CSV starts with a caption line, then semicolon-joined fields. A field that
            ' contains a semicolon is wrapped in double quotes, as in the last row's comment.
            ' Take(5) ignores any later lines.
            Assert.Equal({"Mes albums", String.Join(";", Header), String.Join(";", Gaulois), String.Join(";", Noel), String.Join(";", Lotus.Select(Function(c) If(c.Contains(";"), """" & c & """", c)))}, csv.Take(5))
            ' The success message is checked after the CSV export only.
            Assert.Equal("Exportation effectuée avec succès!", session.Messages.Last())
            Dim txt = Export(session, w.EnTEXTEBrutUniquementNTitresToolStripMenuItem, w.choose_emplacement_export_txt, "txt")
            ' The text export keeps only series, number and title joined by " - ", under a caption
            ' and a dashed rule, and is followed by an empty line.
            Assert.Equal({"Mes albums", "----------", "Serie - N - Titre", "Asterix - 1 - Asterix le Gaulois", "Spirou - 2 - Un Noel ou le maitre danse", "Tintin - 5 - Le Lotus bleu", ""}, txt.Take(7))
        End Using
    End Sub
End Class
