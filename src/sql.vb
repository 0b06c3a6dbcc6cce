' Provides a form for running a typed SQL statement against the local Access collection database,
' with buttons that open modal schema and help dialogs or hide the form. Running a statement first
' checks registration data stored under the current user's registry. If the key is missing, the
' user gets a demo message. If the stored serial doesn't match one computed from the stored name,
' the key is deleted. If it matches, the user confirms and the statement runs on a new connection
' that is disposed afterwards.
Imports System.Data.OleDb
Imports Microsoft.Win32
Public Class sql

    Private Sub launch_schema_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles launch_schema.Click
        schema.ShowDialog()

    End Sub

    Private Sub valid_requete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles valid_requete.Click
        ' A missing key makes OpenSubKey return Nothing, which is treated as an unregistered demo
        ' copy.
        Dim given_license As RegistryKey = Registry.CurrentUser.OpenSubKey("IS_GBU")
        If given_license Is Nothing Then
            MsgBox("Navré, vous utilisez la Version Démo et vous n'etes pas enregistré, or cette option est reservée à la version complète. Pour vous enregistrer et profiter pleinement de toutes les capacités du logiciel, consultez le Gestionnaire de License.", MsgBoxStyle.Information)
            Exit Sub
        End If
        Dim given_user As String
        Dim given_serial As String
        given_user = given_license.GetValue("Name")
        given_serial = given_license.GetValue("Serial")
        Dim user_len As Integer = Len(given_user)
        ' The expected serial is the name length plus 5, times a fixed constant. A 3-character
        ' name gives 8 times the constant. A missing Name has length 0, so it gives 5 times the
        ' constant.
        Dim UniqueSerialAlg As Long = (user_len + 5) * CLng(2537881579968412)
        If UniqueSerialAlg = given_serial Then
            Dim request As String
            request = requete_entered.Text
            Dim reply As DialogResult
            reply = MsgBox("Votre requête est " & request & ", voulez vous vraiment l'executer?", MsgBoxStyle.YesNo)
            If reply = vbYes Then
                Dim conn_string As String, open_conn As OleDbConnection
                Dim command_db As OleDbCommand
                ' The relative data source resolves against the current working directory, not the
                ' executable's folder.
                conn_string = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb"
                open_conn = New OleDb.OleDbConnection(conn_string)
                command_db = New OleDb.OleDbCommand
                Try
                    open_conn.Open()
                    command_db.Connection = open_conn
                    command_db.CommandText = request
                    ' Any statement text runs, but returned rows are discarded, so the outcome is
                    ' never checked.
                    command_db.ExecuteNonQuery()
                    MsgBox("Votre requête a bien été effectuée, toutefois, GestiBulles ne peut pas verifier si elle a produit l'effet escompté, nous vous conseillons donc de revenir à l'affichage de la collection, de rafraichir et de vérifier si cela s'est bien produit.", MsgBoxStyle.Information)
                Catch ex As OleDbException
                    MsgBox("Votre requête n'a pas pu être executée : " & ex.Message, MsgBoxStyle.Critical)
                Finally
                    command_db.Dispose()
                    open_conn.Dispose()
                End Try
            Else
                MsgBox("Votre requête n'a pas été executée.", MsgBoxStyle.Information)
                Exit Sub
            End If
        Else
            ' Deleting the whole key, with its values, makes the next click show the demo message.
            given_license = Registry.CurrentUser
            given_license.DeleteSubKey("IS_GBU", True)
            MsgBox("Un problème critique a été detecté dans la license du logiciel. Il est possible que votre clé soit sur liste noire. La clé a été annulée", MsgBoxStyle.Critical)
        End If

    End Sub

    Private Sub quit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles quit.Click
        Me.Hide()
    End Sub

    Private Sub help_to_sql_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles help_to_sql.Click
        sql_help.ShowDialog()
    End Sub
End Class
