' Stand-in for the Base Commune web site, the shared on-line catalogue whose PHP pages the program
' reads and writes on several host names. The program reaches it through http_proxy, whatever the
' host, and each page is answered from the albums it holds: those of Albums.txt beside it, and
' those uploaded through it, which it keeps in the store file so that they last between runs.
' A line of either file is one album, its fields separated by tabs in the order of the upload's
' query: serie, n, titre, scen, dess, dl (yyyy-MM-dd), editeur, collec, planches, genre, user.
' Use: mono BaseCommune.exe PORT [STORE]   (STORE defaults to uploads.txt in the current folder)
Imports System.IO
Imports System.Net
Imports System.Text

Module Program
    Private store As String
    Private ReadOnly albums As New List(Of String())

    Sub Main(args As String())
        store = If(args.Length > 1, args(1), "uploads.txt")
        For Each file In {Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Albums.txt"), store}
            If IO.File.Exists(file) Then albums.AddRange(IO.File.ReadAllLines(file).Where(Function(line) line <> "").Select(Function(line) line.Split(ControlChars.Tab)))
        Next
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://*:" & args(0) & "/")
        listener.Start()
        Console.WriteLine("Base Commune stand-in listening on port " & args(0))
        While True
            Dim context = listener.GetContext()
            Dim reply = Answer(context.Request.Url.Segments.Last(), Query(context.Request.Url.Query))
            If reply Is Nothing Then
                context.Response.StatusCode = 404
                reply = "Page introuvable"
            End If
            Dim bytes = Encoding.UTF8.GetBytes(reply)
            context.Response.ContentType = If(reply.StartsWith("<html>"), "text/html", "text/plain") & "; charset=utf-8"
            context.Response.OutputStream.Write(bytes, 0, bytes.Length)
            context.Response.Close()
        End While
    End Sub

    Function Query(text As String) As Dictionary(Of String, String)
        Dim values As New Dictionary(Of String, String)
        For Each pair In text.TrimStart("?"c).Split("&"c).Where(Function(p) p.Contains("="))
            Dim parts = pair.Split({"="c}, 2)
            values(parts(0)) = Uri.UnescapeDataString(parts(1))
        Next
        Return values
    End Function

    Function Answer(page As String, q As Dictionary(Of String, String)) As String
        Select Case page
            Case "series_sel.php"
                Return Quoted(albums.Select(Function(a) a(0)))
            Case "getseries.php"
                Return Quoted(albums.Select(Function(a) a(0)).Where(Function(serie) StartsWith(serie, q("lettre"))))
            Case "getalbums_serie.php"
                Return Quoted(OfSerie(q("serie")).Select(Function(a) a(2)))
            Case "getalbum.php"
                Return Quoted(albums.Where(Function(a) a(2).IndexOf(q("titre"), StringComparison.OrdinalIgnoreCase) >= 0).Select(Function(a) a(2)))
            Case "upload_album.php"
                Return Upload(q)
            Case "download_album.php"
                Return Insert(Find(q("titre")))
            Case "download_album-scen.php"
                Return Find(q("titre"))?(3)
            Case "download_album-dess.php"
                Return Find(q("titre"))?(4)
            Case "download_serie.php"
                Return Quoted(OfSerie(q("serie")).Select(AddressOf Insert))
            Case "gbu_base_infos.php"
                Return Html("La Base Commune", albums.Count & " albums de " & albums.Select(Function(a) a(0)).Distinct().Count() & " séries, partagés par les utilisateurs. Licence : " & q("license"))
            Case "logiciel_serie.php"
                Return Html(q("serie"), String.Join("<br>", OfSerie(q("serie")).Select(Function(a) WebUtility.HtmlEncode(a(1) & ". " & a(2)))))
            Case "info_album.php"
                Dim album = Find(q("titre"))
                If album Is Nothing Then Return Nothing
                Return Html(album(2), WebUtility.HtmlEncode(album(0) & " n°" & album(1) & ", scénario " & album(3) & ", dessin " & album(4) & ", " & album(6) & " " & album(7) & ", dépôt légal " & album(5) & ", " & album(8) & " planches, " & album(9) & ". Envoyé par " & album(10) & "."))
        End Select
        Return Nothing
    End Function

    ' A list as the program reads it: "a", "b", "c"; an empty one is "".
    Function Quoted(items As IEnumerable(Of String)) As String
        Return """" & String.Join(""", """, items.Distinct().OrderBy(Function(item) item)) & """"
    End Function

    ' Whether the series' title starts with the letter, "0" standing for any digit.
    Function StartsWith(serie As String, lettre As String) As Boolean
        Dim first = serie.Normalize(NormalizationForm.FormD).ToLowerInvariant().FirstOrDefault()
        Return If(lettre = "0", Char.IsDigit(first), first.ToString() = lettre)
    End Function

    Function OfSerie(serie As String) As IEnumerable(Of String())
        Return albums.Where(Function(a) String.Equals(a(0), serie, StringComparison.OrdinalIgnoreCase))
    End Function

    Function Find(titre As String) As String()
        Return albums.FirstOrDefault(Function(a) String.Equals(a(2), titre, StringComparison.OrdinalIgnoreCase))
    End Function

    Function Upload(q As Dictionary(Of String, String)) As String
        Dim album = {"serie", "n", "titre", "scen", "dess", "dl", "editeur", "collec", "planches", "genre", "user"}.Select(Function(key) If(q.ContainsKey(key), q(key).Replace(ControlChars.Tab, " "), "")).ToArray()
        If Find(album(2)) IsNot Nothing Then Return "L'album """ & album(2) & """ est déjà dans la Base Commune."
        albums.Add(album)
        File.AppendAllLines(store, {String.Join(ControlChars.Tab, album)})
        Return "L'album """ & album(2) & """ a été ajouté à la Base Commune. Merci, " & album(10) & "!"
    End Function

    ' The statement that adds the album to the program's ALBUMS table, in its column order: the
    ' purchase date is the day of the download, the price, value and personal fields are empty.
    Function Insert(album As String()) As String
        If album Is Nothing Then Return Nothing
        Dim dl As Date
        Dim depot = If(Date.TryParseExact(album(5), "yyyy-MM-dd", Nothing, Globalization.DateTimeStyles.None, dl), dl.ToString("dd/MM/yyyy"), album(5))
        Dim values = {album(0), album(1), album(2), album(3), album(4), depot, "", "0", Date.Today.ToString("dd/MM/yyyy"), "", album(6), album(7), album(8), "0", album(9), "", "", "", "", ""}
        Return "INSERT INTO ALBUMS VALUES(" & String.Join(", ", values.Select(Function(v) "'" & v.Replace("'", "''") & "'")) & ")"
    End Function

    Function Html(title As String, body As String) As String
        Return "<html><head><meta charset=""utf-8""><title>" & WebUtility.HtmlEncode(title) & "</title></head><body><h1>" & WebUtility.HtmlEncode(title) & "</h1><p>" & body & "</p></body></html>"
    End Function
End Module
