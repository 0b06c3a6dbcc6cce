''' <summary>
''' Checks that every link-like control in the main and about windows passes the expected folder,
''' web address or mail target to explorer. Opened points the EXPLORER_LOG environment variable at a
''' fresh temporary file, raises the control's event, polls that file until it holds text or five
''' seconds pass, then returns the trimmed text. Each call gets its own log file, so one control's
''' target cannot be read as another's. The about window is opened from the main window, checked the
''' same way, then closed with its exit button.
''' </summary>
Public Class ExplorerTests

    ''' <summary>Raises the event and returns what the program then asked explorer to open.</summary>
    Private Shared Function Opened(target As Object, Optional eventName As String = "Click") As String
        ' GetTempFileName creates an empty file, so the length test below can tell when something
        ' has been written.
        Dim log = IO.Path.GetTempFileName()
        Environment.SetEnvironmentVariable("EXPLORER_LOG", log)
        UserSession.Raise(target, eventName)
        Dim waited = Stopwatch.StartNew()
        ' After five seconds the loop gives up, and the empty text then fails the caller's
        ' assertion.
        While New IO.FileInfo(log).Length = 0 AndAlso waited.ElapsedMilliseconds < 5000
            Threading.Thread.Sleep(50)
        End While
        Return IO.File.ReadAllText(log).TrimEnd()
    End Function

    <Fact>
    Public Sub FoldersMailAndWebPagesOpenInExplorer()
        Using session As New UserSession()
            Dim w = session.Window
            Assert.Equal(".\Scans", Opened(w.scan_open))
            Assert.Equal(".\Scans", Opened(w.OuvrirLeDossierDesCouverturesDalbumsToolStripMenuItem))
            Assert.Equal(".\Resources", Opened(w.OuvrirLeDossierDeLaBaseDeDonnéesToolStripMenuItem))
            Assert.Equal(".\Photos", Opened(w.OuvrirLeDossierDesPhotosParaBDToolStripMenuItem))
            Assert.Equal(".\Photos", Opened(w.open_photos_folder))
            Assert.Equal("http://www.google.fr", Opened(w.liste_open_internet))
            Assert.StartsWith("mailto:contact@bulles-base.example?subject=A propos de ", Opened(w.MailToolStripMenuItem))
            Assert.Equal("http://www.collection-base.example/base", Opened(w.LaBaseCommuneSurLeWebToolStripMenuItem))
        End Using
    End Sub

    <Fact>
    Public Sub HelpForumAndMailOpenInExplorerFromTheMainAndAboutWindows()
        Using session As New UserSession()
            Dim w = session.Window
            For Each item In {CObj(w.Web), w.help, w.AideToolStripMenuItem1}
                ' The pattern leaves the host name free and pins only the path and query.
                Assert.Matches("^http://www\.\w+\.example/aide\.php$", Opened(item))
            Next
            For Each item In {CObj(w.forum), w.ObtenezDuSupportSurLeForumToolStripMenuItem}
                Assert.Matches("^http://www\.\w+\.example/forum/index\.php&c=8$", Opened(item))
            Next
            Assert.StartsWith("mailto:contact@bulles-base.example?subject=A propos de ", Opened(w.mail))
            UserSession.Raise(w.apropos, "Click")
            Dim window = Application.OpenForms.OfType(Of about)().Single()
            Assert.Matches("^http://www\.\w+\.example/aide\.php$", Opened(window.web))
            Assert.Matches("^http://www\.\w+\.example/forum/index\.php&c=8$", Opened(window.support))
            Assert.Matches("^mailto:contact@\w+\.example\?subject=A propos de ", Opened(window.mail))
            UserSession.Raise(window.exit_about, "Click")
        End Using
    End Sub
End Class
