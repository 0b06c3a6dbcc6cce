Partial Class accueil
    Inherits System.Windows.Forms.Form

End Class
