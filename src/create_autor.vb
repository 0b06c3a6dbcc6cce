''' <summary>
''' Collects an author's last name, first name, birth date, death date and state from five controls
''' and inserts them as one row into the AUTEURS table of a local Access database. The save button
''' validates before saving, and the cancel button hides the form without saving.
''' </summary>
Public Class create_autor

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim fan_nom As String = nom.Text
        ' Fields are checked in order, and each jumps to its own label, so only the first empty
        ' field is reported.
        If fan_nom = "" Then GoTo nom_manquant
        Dim fan_prenom As String = prenom.Text
        If fan_prenom = "" Then GoTo prenom_manquant
        Dim fan_naif As String = naissance.Text
        If fan_naif = "" Then GoTo naissance_manquante
        Dim fan_death As String = décès.Text
        If fan_death = "" Then GoTo deces_manquant
        Dim fan_etat As String = etat.Text
        If fan_etat = "" Then GoTo etat_manquant


        Dim connStr As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb"
        Dim conn As New OleDb.OleDbConnection(connStr)


        Dim cmd As New OleDb.OleDbCommand()
        conn.Open()
        Try
        cmd.Connection = conn
        ' OleDb binds "?" placeholders by the order they are added, so the five values must follow
        ' the table's column order.
        cmd.CommandText = "INSERT INTO AUTEURS VALUES(?, ? , ? , ? , ?)"
        cmd.Parameters.AddWithValue("?", fan_nom)
        cmd.Parameters.AddWithValue("?", fan_prenom)
        cmd.Parameters.AddWithValue("?", fan_naif)
        cmd.Parameters.AddWithValue("?", fan_death)
        cmd.Parameters.AddWithValue("?", fan_etat)
        cmd.ExecuteNonQuery()
        Finally
            conn.Close()
        End Try

        ' After saving, control falls through to nom_manquant, where the name is non-empty, so
        ' Exit Sub ends silently.
        Me.Hide()

nom_manquant:
        If fan_nom = "" Then MsgBox("Vous devez entrer un nom!", MsgBoxStyle.Critical)
        Exit Sub
prenom_manquant:
        If fan_prenom = "" Then MsgBox("Vous devez entrer un prenom! SI vous ne le connaissez pas, laissez <indeterminé>.", MsgBoxStyle.Critical)
        Exit Sub
naissance_manquante:
        If fan_naif = "" Then MsgBox("Vous devez entrer une date de naissance pour cet auteur! Si vous ne le connaissez pas, laissez 01/01/9999.", MsgBoxStyle.Critical)
        Exit Sub
deces_manquant:
        If fan_death = "" Then MsgBox("Vous devez entrer une date de décès! Si l'auteur est encore vivant, vous devez laisser 01/01/9999.", MsgBoxStyle.Critical)
        Exit Sub
etat_manquant:
        If fan_etat = "" Then MsgBox("Erreur! Vous n'avez pas choisi d'état pour cet auteur!", MsgBoxStyle.Critical)

    End Sub

    ''' <summary>
    ''' Hide keeps the form instance, so typed values remain if it is shown again.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Hide()
    End Sub

End Class
