Public Class StartTests

    <Fact>
    Public Sub MainWindowOpensOnTheAlbumsTab()
        Using window As New accueil()
            window.Show()
            Application.DoEvents()
            Assert.True(window.Visible)
            Assert.Equal({"Albums", "Séries", "Auteurs", "Para BD", "Liste d'achat", "Statistiques", "Base Commune"},
                         window.screen_selecter.TabPages.Cast(Of TabPage)().Select(Function(t) t.Text).ToArray())
            Assert.Same(window.TabAlbums, window.screen_selecter.SelectedTab)
        End Using
    End Sub
End Class
