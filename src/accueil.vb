Imports System.IO
Imports System.Data.OleDb
Partial Public Class accueil
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form loads and does all its start-up work in one sequence. It fills the
    ''' bound datasets and puts collection counts on the home page. It checks the registry license,
    ''' builds the statistics tabs when at least five albums exist, downloads the online series
    ''' list, and points the About browser at a page chosen by the license. An exception from the
    ''' database, the registry or the network ends the handler early, so every later step is
    ''' skipped.
    ''' </summary>
    Private Sub accueil_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each table adapter loads its table into the dataset that its bound controls read from.
        ' These fills use the adapters' own connections, not the connection built further down in
        ' this handler.
        Me.AUTEURSTableAdapter2.Fill(Me.DessDataSet.AUTEURS)
        Me.AUTEURSTableAdapter1.Fill(Me.DessinateursDataSet.AUTEURS)
        Me.PARATableAdapter.Fill(Me.ParaDataSet.PARA)
        Me.LISTETableAdapter.Fill(Me.ListeDataSet.LISTE)
        Me.SERIESTableAdapter1.Fill(Me.SeriesDataSet2.SERIES)
        Me.ALBUMSTableAdapter.Fill(Me.AlbumsDataSet.ALBUMS)
        Me.AUTEURSTableAdapter.Fill(Me.AuteursDataSet4.AUTEURS)
        Me.SERIESTableAdapter1.Fill(Me.SeriesDataSet2.SERIES)
        ' The Jet 4.0 provider opens a file path relative to the process working directory, so the
        ' database is found only when the program starts from the folder that holds Resources.
        ' FileLen near the end depends on the same relative path.
        Dim constring As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb"
        ' One connection is shared by every command in this handler. It is opened, closed after
        ' the home counts, reopened for the statistics, and closed again before the web download.
        Dim conDataBase As New OleDbConnection(constring)
        'Gestion de l'accueil et du module statistique
        Dim scrcommand As New OleDbCommand
        Dim srccommand_sf As New OleDbCommand
        Dim srccommand_des As New OleDbCommand
        Dim srccommand_liste As New OleDbCommand
        Dim srccommand_budget As New OleDbCommand
        Dim srccommand_para As New OleDbCommand

        ' These are kept as Object because the LISTE and PARA results are tested for Nothing, and
        ' the budget also for DBNull, before being turned into label text.
        Dim scrout_liste As Object
        Dim scrout_budget As Object
        Dim scrout_para As Object

        conDataBase.Open()
        scrcommand.Connection = conDataBase
        srccommand_sf.Connection = conDataBase
        srccommand_des.Connection = conDataBase
        srccommand_liste.Connection = conDataBase
        srccommand_budget.Connection = conDataBase
        srccommand_para.Connection = conDataBase

        ' A COUNT(*) query returns one row even on an empty table, so the CInt calls below get 0
        ' rather than Nothing for an empty collection.
        scrcommand.CommandText = "SELECT COUNT(*) FROM ALBUMS"
        srccommand_sf.CommandText = "SELECT COUNT(*) FROM SERIES"
        srccommand_des.CommandText = "SELECT COUNT(*) FROM AUTEURS"
        srccommand_liste.CommandText = "SELECT COUNT(*) FROM LISTE"
        srccommand_budget.CommandText = "SELECT SUM(Prix) FROM LISTE"
        srccommand_para.CommandText = "SELECT COUNT(*) FROM PARA"
        ' numrows is the album total. It is later the divisor for every publisher and genre
        ' percentage and the starting value of the cumulative year chart.
        Dim numrows As Integer = CInt(scrcommand.ExecuteScalar)
        Dim numrows_sf As Integer = CInt(srccommand_sf.ExecuteScalar)
        Dim numrows_des As Integer = CInt(srccommand_des.ExecuteScalar)
        scrout_liste = srccommand_liste.ExecuteScalar
        scrout_budget = srccommand_budget.ExecuteScalar
        ' COUNT(*) always yields a value, so this Nothing branch is reached only if the command
        ' returns no row; an empty LISTE table shows "0 Albums à acheter" instead.
        If scrout_liste Is Nothing Then
            nbr_liste.Text = "Aucun album à acheter"
        Else
            nbr_liste.Text = scrout_liste & " Albums à acheter"
        End If
        ' SUM over an empty LISTE, or over rows whose Prix values are all null, returns DBNull
        ' rather than Nothing. Both cases are tested here, and either one blanks the budget label.
        If scrout_budget Is Nothing OrElse IsDBNull(scrout_budget) Then
            budgetliste.Text = ""
        Else
            ' The sum is concatenated as returned and formatted by the current culture, so a
            ' decimal total such as 42.5 appears with that culture's decimal separator before the
            ' euro sign.
            budgetliste.Text = "Budget nécessaire à cette liste : " & scrout_budget & "€"
        End If

        ' This follows the same pattern as the shopping list: an empty PARA table gives a count of
        ' 0, which is shown as "0 Objets".
        scrout_para = srccommand_para.ExecuteScalar
        If scrout_para Is Nothing Then
            nbr_para.Text = "Aucun Objet dans la Collection"
        Else
            nbr_para.Text = scrout_para & " Objets"
        End If

        ' The connection is closed here because the date and license steps that follow do not
        ' touch the database; the statistics block opens it again.
        conDataBase.Close()
        nbr_albums_view.Text = numrows & " Albums dans la Collection"
        nbr_series_view.Text = numrows_sf & " Séries présentes dans la Collection"
        nbr_auteurs_view.Text = numrows_des & " Auteurs repertoriés dans la Collection"
        ' Date.Today has a zero time part. Assigning it to these Text properties converts it with
        ' the current culture's short date format, so each field starts on today's date.
        Dim datactuelle_new As Date = Date.Today
        choose_date.Text = datactuelle_new
        choose_dl.Text = datactuelle_new
        print_date.Text = datactuelle_new

        para_choose_dateachat.Text = datactuelle_new
        para_choose_datesortie.Text = datactuelle_new
        'Recuperation de la license presente dans le registre Windows
        Dim registrykeyaccueil As Microsoft.Win32.RegistryKey
        ' OpenSubKey returns Nothing when the subkey is absent under the current user, and that
        ' case is shown as the demo version. No key is created here.
        registrykeyaccueil = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("IS_GBU")
        If registrykeyaccueil Is Nothing Then
            version_demo_or_complete.Text = "Version Démo"
        Else
            Dim registq_name_accueil As String
            Dim registr_lic_accueil As String
            registq_name_accueil = registrykeyaccueil.GetValue("Name")
            registr_lic_accueil = registrykeyaccueil.GetValue("Serial")
            Dim lenregname_accueil As Integer
            Dim tablengname_accueil As Long
            ' Len of a missing Name value gives 0, so a key without a Name is checked as if the
            ' name were empty, against 5 times the constant.
            lenregname_accueil = Len(registq_name_accueil)
            ' The expected serial is the name length plus five, multiplied by a fixed Long
            ' constant. For a three-character name the expected value is 8 times that constant. A
            ' name longer than about 3,629 characters pushes the product past Long.MaxValue and
            ' raises an OverflowException.
            tablengname_accueil = (lenregname_accueil + 5) * 2537881579968412
            ' The Long is compared with the Serial string, so Visual Basic converts the string to
            ' a number first. A Serial that holds exactly the digits of the product matches.
            If tablengname_accueil = registr_lic_accueil Then
                version_demo_or_complete.Text = "Version Complète accordée à : " & registq_name_accueil & ""
            Else
                ' On a mismatch the variable is switched to the HKEY_CURRENT_USER root, and the
                ' whole IS_GBU subkey is deleted with its subtree. Passing True makes the call
                ' throw if the subkey is already gone.
                registrykeyaccueil = Microsoft.Win32.Registry.CurrentUser
                registrykeyaccueil.DeleteSubKey("IS_GBU", True)
                MsgBox("Un problème critique a été detecté dans la license du logiciel. Il est possible que votre clé soit sur liste noire. La clé a été annulée", MsgBoxStyle.Critical)
            End If
        End If

        'Module statistique
        conDataBase.Open()
        ' The shared connection is reopened after the earlier close, and every statistics query
        ' that follows runs on it.
        scrcommand.Connection = conDataBase
        scrcommand.CommandText = "SELECT COUNT(*) FROM ALBUMS"
        scrcommand.ExecuteNonQuery()
        ' Five albums is the threshold for the statistics module. Below it only a warning appears,
        ' and the statistics windows keep their designer visibility, because they are made visible
        ' only at the end of the Else branch.
        If numrows < 5 Then
            MsgBox("Vous avez actuelement " & numrows & " albums dans votre collection. Vous ne pourrez pas accéder au module de statistiques de GestiBulles car ce dernier requiert au moins 5 albums enregistrés correctement dans la base pour generer des statistiques complètes.", MsgBoxStyle.Exclamation)
        Else

            'generation de l'année courante
            Dim dateinput As Date = Date.Now
            ' The year is stored as a String, written to the combo, and then read back from the
            ' combo text into an Integer, so annee_0 holds whatever choose_annee_depart shows
            ' after that assignment.
            Dim yearinput As String = dateinput.Year
            choose_annee_depart.Text = yearinput

            'gestion des 20 dernieres annees
            Dim annee_0, annee_0plus As Integer
            annee_0 = choose_annee_depart.Text
            ' The paired names step back one year each. annee_0 is the current year Y, annee_0plus
            ' is Y-1, annee_1 is Y-2, annee_1plus is Y-3, and so on down to annee_9plus at Y-19,
            ' giving twenty consecutive years.
            annee_0plus = annee_0 - 1
            Dim annee_1, annee_1plus As Integer
            annee_1 = annee_0plus - 1
            annee_1plus = annee_1 - 1
            Dim annee_2, annee_2plus As Integer
            annee_2 = annee_1plus - 1
            annee_2plus = annee_2 - 1
            Dim annee_3, annee_3plus As Integer
            annee_3 = annee_2plus - 1
            annee_3plus = annee_3 - 1
            Dim annee_4, annee_4plus As Integer
            annee_4 = annee_3plus - 1
            annee_4plus = annee_4 - 1
            Dim annee_5, annee_5plus As Integer
            annee_5 = annee_4plus - 1
            annee_5plus = annee_5 - 1
            Dim annee_6, annee_6plus As Integer
            annee_6 = annee_5plus - 1
            annee_6plus = annee_6 - 1
            Dim annee_7, annee_7plus As Integer
            annee_7 = annee_6plus - 1
            annee_7plus = annee_7 - 1
            Dim annee_8, annee_8plus As Integer
            annee_8 = annee_7plus - 1
            annee_8plus = annee_8 - 1
            Dim annee_9, annee_9plus As Integer
            annee_9 = annee_8plus - 1
            annee_9plus = annee_9 - 1

            'conversion en annexes
            Dim an_0_string As Integer = CInt(yearinput)
            ' A second set of the same twenty years feeds the cumulative chart, with an_k_string
            ' holding Y-k. For Y = 2024, an_19_string is 2005.
            Dim an_1_string As Integer = an_0_string - 1
            Dim an_2_string As Integer = an_0_string - 2
            Dim an_3_string As Integer = an_0_string - 3
            Dim an_4_string As Integer = an_0_string - 4
            Dim an_5_string As Integer = an_0_string - 5
            Dim an_6_string As Integer = an_0_string - 6
            Dim an_7_string As Integer = an_0_string - 7
            Dim an_8_string As Integer = an_0_string - 8
            Dim an_9_string As Integer = an_0_string - 9
            Dim an_10_string As Integer = an_0_string - 10
            Dim an_11_string As Integer = an_0_string - 11
            Dim an_12_string As Integer = an_0_string - 12
            Dim an_13_string As Integer = an_0_string - 13
            Dim an_14_string As Integer = an_0_string - 14
            Dim an_15_string As Integer = an_0_string - 15
            Dim an_16_string As Integer = an_0_string - 16
            Dim an_17_string As Integer = an_0_string - 17
            Dim an_18_string As Integer = an_0_string - 18
            Dim an_19_string As Integer = an_0_string - 19

            'requetes SQL
            Dim scrcommand_an_0 As New OleDbCommand
            Dim scrcommand_an_1 As New OleDbCommand
            Dim scrcommand_an_2 As New OleDbCommand
            Dim scrcommand_an_3 As New OleDbCommand
            Dim scrcommand_an_4 As New OleDbCommand
            Dim scrcommand_an_5 As New OleDbCommand
            Dim scrcommand_an_6 As New OleDbCommand
            Dim scrcommand_an_7 As New OleDbCommand
            Dim scrcommand_an_8 As New OleDbCommand
            Dim scrcommand_an_9 As New OleDbCommand
            Dim scrcommand_an_10 As New OleDbCommand
            Dim scrcommand_an_11 As New OleDbCommand
            Dim scrcommand_an_12 As New OleDbCommand
            Dim scrcommand_an_13 As New OleDbCommand
            Dim scrcommand_an_14 As New OleDbCommand
            Dim scrcommand_an_15 As New OleDbCommand
            Dim scrcommand_an_16 As New OleDbCommand
            Dim scrcommand_an_17 As New OleDbCommand
            Dim scrcommand_an_18 As New OleDbCommand
            Dim scrcommand_an_19 As New OleDbCommand

            Dim srccommand_annee_1 As New OleDbCommand
            Dim srccommand_annee_2 As New OleDbCommand
            Dim srccommand_annee_3 As New OleDbCommand
            Dim srccommand_annee_4 As New OleDbCommand
            Dim srccommand_annee_5 As New OleDbCommand
            Dim srccommand_annee_6 As New OleDbCommand
            Dim srccommand_annee_7 As New OleDbCommand
            Dim srccommand_annee_8 As New OleDbCommand
            Dim srccommand_annee_9 As New OleDbCommand
            Dim srccommand_annee_10 As New OleDbCommand
            Dim srccommand_annee_11 As New OleDbCommand
            Dim srccommand_annee_12 As New OleDbCommand
            Dim srccommand_annee_13 As New OleDbCommand
            Dim srccommand_annee_14 As New OleDbCommand
            Dim srccommand_annee_15 As New OleDbCommand
            Dim srccommand_annee_16 As New OleDbCommand
            Dim srccommand_annee_17 As New OleDbCommand
            Dim srccommand_annee_18 As New OleDbCommand
            Dim srccommand_annee_19 As New OleDbCommand
            Dim srccommand_annee_20 As New OleDbCommand

            scrcommand_an_0.Connection = conDataBase
            scrcommand_an_1.Connection = conDataBase
            scrcommand_an_2.Connection = conDataBase
            scrcommand_an_3.Connection = conDataBase
            scrcommand_an_4.Connection = conDataBase
            scrcommand_an_5.Connection = conDataBase
            scrcommand_an_6.Connection = conDataBase
            scrcommand_an_7.Connection = conDataBase
            scrcommand_an_8.Connection = conDataBase
            scrcommand_an_9.Connection = conDataBase
            scrcommand_an_10.Connection = conDataBase
            scrcommand_an_11.Connection = conDataBase
            scrcommand_an_12.Connection = conDataBase
            scrcommand_an_13.Connection = conDataBase
            scrcommand_an_14.Connection = conDataBase
            scrcommand_an_15.Connection = conDataBase
            scrcommand_an_16.Connection = conDataBase
            scrcommand_an_17.Connection = conDataBase
            scrcommand_an_18.Connection = conDataBase
            scrcommand_an_19.Connection = conDataBase

            srccommand_annee_1.Connection = conDataBase
            srccommand_annee_2.Connection = conDataBase
            srccommand_annee_3.Connection = conDataBase
            srccommand_annee_4.Connection = conDataBase
            srccommand_annee_5.Connection = conDataBase
            srccommand_annee_6.Connection = conDataBase
            srccommand_annee_7.Connection = conDataBase
            srccommand_annee_8.Connection = conDataBase
            srccommand_annee_9.Connection = conDataBase
            srccommand_annee_10.Connection = conDataBase
            srccommand_annee_11.Connection = conDataBase
            srccommand_annee_12.Connection = conDataBase
            srccommand_annee_13.Connection = conDataBase
            srccommand_annee_14.Connection = conDataBase
            srccommand_annee_15.Connection = conDataBase
            srccommand_annee_16.Connection = conDataBase
            srccommand_annee_17.Connection = conDataBase
            srccommand_annee_18.Connection = conDataBase
            srccommand_annee_19.Connection = conDataBase
            srccommand_annee_20.Connection = conDataBase

            ' Each query counts albums whose DateAchat text ends with the year digits; through OLE
            ' DB, Jet takes % as the wildcard. With Y = 2024 the pattern is '%2024'. A date whose
            ' text does not end in its year is counted in no year.
            scrcommand_an_0.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & annee_0 & "'"
            scrcommand_an_1.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & annee_0plus & "'"
            scrcommand_an_2.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & annee_1 & "'"
            scrcommand_an_3.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & annee_1plus & "'"
            scrcommand_an_4.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & annee_2 & "'"
            scrcommand_an_5.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & annee_2plus & "'"
            scrcommand_an_6.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & annee_3 & "'"
            scrcommand_an_7.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & annee_3plus & "'"
            scrcommand_an_8.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & annee_4 & "'"
            scrcommand_an_9.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & annee_4plus & "'"
            scrcommand_an_10.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & annee_5 & "'"
            scrcommand_an_11.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & annee_5plus & "'"
            scrcommand_an_12.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & annee_6 & "'"
            scrcommand_an_13.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & annee_6plus & "'"
            scrcommand_an_14.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & annee_7 & "'"
            scrcommand_an_15.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & annee_7plus & "'"
            scrcommand_an_16.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & annee_8 & "'"
            scrcommand_an_17.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & annee_8plus & "'"
            scrcommand_an_18.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & annee_9 & "'"
            scrcommand_an_19.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & annee_9plus & "'"

            ' nbr_an_k is the number of albums bought in year Y-k, and these twenty values drive
            ' the first bar chart.
            Dim nbr_an_0 As Integer = CInt(scrcommand_an_0.ExecuteScalar)
            Dim nbr_an_1 As Integer = CInt(scrcommand_an_1.ExecuteScalar)
            Dim nbr_an_2 As Integer = CInt(scrcommand_an_2.ExecuteScalar)
            Dim nbr_an_3 As Integer = CInt(scrcommand_an_3.ExecuteScalar)
            Dim nbr_an_4 As Integer = CInt(scrcommand_an_4.ExecuteScalar)
            Dim nbr_an_5 As Integer = CInt(scrcommand_an_5.ExecuteScalar)
            Dim nbr_an_6 As Integer = CInt(scrcommand_an_6.ExecuteScalar)
            Dim nbr_an_7 As Integer = CInt(scrcommand_an_7.ExecuteScalar)
            Dim nbr_an_8 As Integer = CInt(scrcommand_an_8.ExecuteScalar)
            Dim nbr_an_9 As Integer = CInt(scrcommand_an_9.ExecuteScalar)
            Dim nbr_an_10 As Integer = CInt(scrcommand_an_10.ExecuteScalar)
            Dim nbr_an_11 As Integer = CInt(scrcommand_an_11.ExecuteScalar)
            Dim nbr_an_12 As Integer = CInt(scrcommand_an_12.ExecuteScalar)
            Dim nbr_an_13 As Integer = CInt(scrcommand_an_13.ExecuteScalar)
            Dim nbr_an_14 As Integer = CInt(scrcommand_an_14.ExecuteScalar)
            Dim nbr_an_15 As Integer = CInt(scrcommand_an_15.ExecuteScalar)
            Dim nbr_an_16 As Integer = CInt(scrcommand_an_16.ExecuteScalar)
            Dim nbr_an_17 As Integer = CInt(scrcommand_an_17.ExecuteScalar)
            Dim nbr_an_18 As Integer = CInt(scrcommand_an_18.ExecuteScalar)
            Dim nbr_an_19 As Integer = CInt(scrcommand_an_19.ExecuteScalar)

            Dim nbr_an_1_cr, nbr_an_2_cr, nbr_an_3_cr, nbr_an_4_cr, nbr_an_5_cr, nbr_an_6_cr, nbr_an_7_cr, nbr_an_8_cr, nbr_an_9_cr, nbr_an_10_cr As Integer
            Dim nbr_an_11_cr, nbr_an_12_cr, nbr_an_13_cr, nbr_an_14_cr, nbr_an_15_cr, nbr_an_16_cr, nbr_an_17_cr, nbr_an_18_cr, nbr_an_19_cr, nbr_an_20_cr As Integer

            Dim nbr_cumuan_0, nbr_cumuan_1, nbr_cumuan_2, nbr_cumuan_3, nbr_cumuan_4, nbr_cumuan_5, nbr_cumuan_6, nbr_cumuan_7, nbr_cumuan_8, nbr_cumuan_9, nbr_cumuan_10 As Integer
            Dim nbr_cumuan_11, nbr_cumuan_12, nbr_cumuan_13, nbr_cumuan_14, nbr_cumuan_15, nbr_cumuan_16, nbr_cumuan_17, nbr_cumuan_18, nbr_cumuan_19 As Integer

            ' srccommand_annee_k counts year Y-(k-1), so the nbr_an_k_cr values repeat the
            ' per-year counts with the index shifted by one: nbr_an_1_cr is the current year.
            srccommand_annee_1.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & an_0_string & "'"
            srccommand_annee_2.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & an_1_string & "'"
            srccommand_annee_3.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & an_2_string & "'"
            srccommand_annee_4.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & an_3_string & "'"
            srccommand_annee_5.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & an_4_string & "'"
            srccommand_annee_6.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & an_5_string & "'"
            srccommand_annee_7.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & an_6_string & "'"
            srccommand_annee_8.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & an_7_string & "'"
            srccommand_annee_9.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & an_8_string & "'"
            srccommand_annee_10.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & an_9_string & "'"
            srccommand_annee_11.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & an_10_string & "'"
            srccommand_annee_12.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & an_11_string & "'"
            srccommand_annee_13.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & an_12_string & "'"
            srccommand_annee_14.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & an_13_string & "'"
            srccommand_annee_15.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & an_14_string & "'"
            srccommand_annee_16.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & an_15_string & "'"
            srccommand_annee_17.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & an_16_string & "'"
            srccommand_annee_18.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & an_17_string & "'"
            srccommand_annee_19.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & an_18_string & "'"
            srccommand_annee_20.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & an_19_string & "'"

            nbr_an_1_cr = CInt(srccommand_annee_1.ExecuteScalar)
            nbr_an_2_cr = CInt(srccommand_annee_2.ExecuteScalar)
            nbr_an_3_cr = CInt(srccommand_annee_3.ExecuteScalar)
            nbr_an_4_cr = CInt(srccommand_annee_4.ExecuteScalar)
            nbr_an_5_cr = CInt(srccommand_annee_5.ExecuteScalar)
            nbr_an_6_cr = CInt(srccommand_annee_6.ExecuteScalar)
            nbr_an_7_cr = CInt(srccommand_annee_7.ExecuteScalar)
            nbr_an_8_cr = CInt(srccommand_annee_8.ExecuteScalar)
            nbr_an_9_cr = CInt(srccommand_annee_9.ExecuteScalar)
            nbr_an_10_cr = CInt(srccommand_annee_10.ExecuteScalar)
            nbr_an_11_cr = CInt(srccommand_annee_11.ExecuteScalar)
            nbr_an_12_cr = CInt(srccommand_annee_12.ExecuteScalar)
            nbr_an_13_cr = CInt(srccommand_annee_13.ExecuteScalar)
            nbr_an_14_cr = CInt(srccommand_annee_14.ExecuteScalar)
            nbr_an_15_cr = CInt(srccommand_annee_15.ExecuteScalar)
            nbr_an_16_cr = CInt(srccommand_annee_16.ExecuteScalar)
            nbr_an_17_cr = CInt(srccommand_annee_17.ExecuteScalar)
            nbr_an_18_cr = CInt(srccommand_annee_18.ExecuteScalar)
            nbr_an_19_cr = CInt(srccommand_annee_19.ExecuteScalar)
            nbr_an_20_cr = CInt(srccommand_annee_20.ExecuteScalar)

            ' The cumulative series starts from the album total and subtracts one year at a time,
            ' newest first. With 50 albums, 6 bought in Y and 10 in Y-1, the values are 50 for Y,
            ' 44 for Y-1 and 34 for Y-2. Albums whose date matches none of the years stay in every
            ' cumulative value.
            nbr_cumuan_0 = numrows
            nbr_cumuan_1 = nbr_cumuan_0 - nbr_an_1_cr
            nbr_cumuan_2 = nbr_cumuan_1 - nbr_an_2_cr
            nbr_cumuan_3 = nbr_cumuan_2 - nbr_an_3_cr
            nbr_cumuan_4 = nbr_cumuan_3 - nbr_an_4_cr
            nbr_cumuan_5 = nbr_cumuan_4 - nbr_an_5_cr
            nbr_cumuan_6 = nbr_cumuan_5 - nbr_an_6_cr
            nbr_cumuan_7 = nbr_cumuan_6 - nbr_an_7_cr
            nbr_cumuan_8 = nbr_cumuan_7 - nbr_an_8_cr
            nbr_cumuan_9 = nbr_cumuan_8 - nbr_an_9_cr
            nbr_cumuan_10 = nbr_cumuan_9 - nbr_an_10_cr
            nbr_cumuan_11 = nbr_cumuan_10 - nbr_an_11_cr
            nbr_cumuan_12 = nbr_cumuan_11 - nbr_an_12_cr
            nbr_cumuan_13 = nbr_cumuan_12 - nbr_an_13_cr
            nbr_cumuan_14 = nbr_cumuan_13 - nbr_an_14_cr
            nbr_cumuan_15 = nbr_cumuan_14 - nbr_an_15_cr
            nbr_cumuan_16 = nbr_cumuan_15 - nbr_an_16_cr
            nbr_cumuan_17 = nbr_cumuan_16 - nbr_an_17_cr
            nbr_cumuan_18 = nbr_cumuan_17 - nbr_an_18_cr
            nbr_cumuan_19 = nbr_cumuan_18 - nbr_an_19_cr

            'mise en fome des barres de progression des annees
            Dim barre_an_0, barre_an_1, barre_an_2, barre_an_3, barre_an_4, barre_an_5, barre_an_6, barre_an_7, barre_an_8, barre_an_9 As Integer
            Dim barre_an_10, barre_an_11, barre_an_12, barre_an_13, barre_an_14, barre_an_15, barre_an_16, barre_an_17, barre_an_18, barre_an_19 As Integer
            Dim barre_cumu_0, barre_cumu_1, barre_cumu_2, barre_cumu_3, barre_cumu_4, barre_cumu_5, barre_cumu_6, barre_cumu_7, barre_cumu_8, barre_cumu_9 As Integer
            Dim barre_cumu_10, barre_cumu_11, barre_cumu_12, barre_cumu_13, barre_cumu_14, barre_cumu_15, barre_cumu_16, barre_cumu_17, barre_cumu_18, barre_cumu_19 As Integer
            ' Bars use 2 pixels per album with no upper limit, so a year with 150 albums draws a
            ' 300-pixel bar, and a count of zero gives a bar of zero width.
            barre_an_0 = nbr_an_0 * 2
            barre_an_1 = nbr_an_1 * 2
            barre_an_2 = nbr_an_2 * 2
            barre_an_3 = nbr_an_3 * 2
            barre_an_4 = nbr_an_4 * 2
            barre_an_5 = nbr_an_5 * 2
            barre_an_6 = nbr_an_6 * 2
            barre_an_7 = nbr_an_7 * 2
            barre_an_8 = nbr_an_8 * 2
            barre_an_9 = nbr_an_9 * 2
            barre_an_10 = nbr_an_10 * 2
            barre_an_11 = nbr_an_11 * 2
            barre_an_12 = nbr_an_12 * 2
            barre_an_13 = nbr_an_13 * 2
            barre_an_14 = nbr_an_14 * 2
            barre_an_15 = nbr_an_15 * 2
            barre_an_16 = nbr_an_16 * 2
            barre_an_17 = nbr_an_17 * 2
            barre_an_18 = nbr_an_18 * 2
            barre_an_19 = nbr_an_19 * 2
            barre_cumu_0 = nbr_cumuan_0 * 2
            barre_cumu_1 = nbr_cumuan_1 * 2
            barre_cumu_2 = nbr_cumuan_2 * 2
            barre_cumu_3 = nbr_cumuan_3 * 2
            barre_cumu_4 = nbr_cumuan_4 * 2
            barre_cumu_5 = nbr_cumuan_5 * 2
            barre_cumu_6 = nbr_cumuan_6 * 2
            barre_cumu_7 = nbr_cumuan_7 * 2
            barre_cumu_8 = nbr_cumuan_8 * 2
            barre_cumu_9 = nbr_cumuan_9 * 2
            barre_cumu_10 = nbr_cumuan_10 * 2
            barre_cumu_11 = nbr_cumuan_11 * 2
            barre_cumu_12 = nbr_cumuan_12 * 2
            barre_cumu_13 = nbr_cumuan_13 * 2
            barre_cumu_14 = nbr_cumuan_14 * 2
            barre_cumu_15 = nbr_cumuan_15 * 2
            barre_cumu_16 = nbr_cumuan_16 * 2
            barre_cumu_17 = nbr_cumuan_17 * 2
            barre_cumu_18 = nbr_cumuan_18 * 2
            barre_cumu_19 = nbr_cumuan_19 * 2

            ' annee1_barre through annee20_barre run from the current year backwards, and all of
            ' them have a fixed height of 6 pixels.
            annee1_barre.Size = New Size(barre_an_0, 6)
            annee2_barre.Size = New Size(barre_an_1, 6)
            annee3_barre.Size = New Size(barre_an_2, 6)
            annee4_barre.Size = New Size(barre_an_3, 6)
            annee5_barre.Size = New Size(barre_an_4, 6)
            annee6_barre.Size = New Size(barre_an_5, 6)
            annee7_barre.Size = New Size(barre_an_6, 6)
            annee8_barre.Size = New Size(barre_an_7, 6)
            annee9_barre.Size = New Size(barre_an_8, 6)
            annee10_barre.Size = New Size(barre_an_9, 6)
            annee11_barre.Size = New Size(barre_an_10, 6)
            annee12_barre.Size = New Size(barre_an_11, 6)
            annee13_barre.Size = New Size(barre_an_12, 6)
            annee14_barre.Size = New Size(barre_an_13, 6)
            annee15_barre.Size = New Size(barre_an_14, 6)
            annee16_barre.Size = New Size(barre_an_15, 6)
            annee17_barre.Size = New Size(barre_an_16, 6)
            annee18_barre.Size = New Size(barre_an_17, 6)
            annee19_barre.Size = New Size(barre_an_18, 6)
            annee20_barre.Size = New Size(barre_an_19, 6)
            ' The cumulative bars use the same order and the same scale, so the first one, the
            ' album total, is never shorter than any of the others.
            cumuannee1_barre.Size = New Size(barre_cumu_0, 6)
            cumuannee2_barre.Size = New Size(barre_cumu_1, 6)
            cumuannee3_barre.Size = New Size(barre_cumu_2, 6)
            cumuannee4_barre.Size = New Size(barre_cumu_3, 6)
            cumuannee5_barre.Size = New Size(barre_cumu_4, 6)
            cumuannee6_barre.Size = New Size(barre_cumu_5, 6)
            cumuannee7_barre.Size = New Size(barre_cumu_6, 6)
            cumuannee8_barre.Size = New Size(barre_cumu_7, 6)
            cumuannee9_barre.Size = New Size(barre_cumu_8, 6)
            cumuannee10_barre.Size = New Size(barre_cumu_9, 6)
            cumuannee11_barre.Size = New Size(barre_cumu_10, 6)
            cumuannee12_barre.Size = New Size(barre_cumu_11, 6)
            cumuannee13_barre.Size = New Size(barre_cumu_12, 6)
            cumuannee14_barre.Size = New Size(barre_cumu_13, 6)
            cumuannee15_barre.Size = New Size(barre_cumu_14, 6)
            cumuannee16_barre.Size = New Size(barre_cumu_15, 6)
            cumuannee17_barre.Size = New Size(barre_cumu_16, 6)
            cumuannee18_barre.Size = New Size(barre_cumu_17, 6)
            cumuannee19_barre.Size = New Size(barre_cumu_18, 6)
            cumuannee20_barre.Size = New Size(barre_cumu_19, 6)

            'generation de la page des annees
            annee1_label.Text = annee_0 & " - (" & nbr_an_0 & ")"
            ' Each year label reads "year - (count)", for example "2024 - (6)". The cumulative
            ' labels below use the same layout with the cumulative value.
            annee2_label.Text = annee_0plus & " - (" & nbr_an_1 & ")"
            annee3_label.Text = annee_1 & " - (" & nbr_an_2 & ")"
            annee4_label.Text = annee_1plus & " - (" & nbr_an_3 & ")"
            annee5_label.Text = annee_2 & " - (" & nbr_an_4 & ")"
            annee6_label.Text = annee_2plus & " - (" & nbr_an_5 & ")"
            annee7_label.Text = annee_3 & " - (" & nbr_an_6 & ")"
            annee8_label.Text = annee_3plus & " - (" & nbr_an_7 & ")"
            annee9_label.Text = annee_4 & " - (" & nbr_an_8 & ")"
            annee10_label.Text = annee_4plus & " - (" & nbr_an_9 & ")"
            annee11_label.Text = annee_5 & " - (" & nbr_an_10 & ")"
            annee12_label.Text = annee_5plus & " - (" & nbr_an_11 & ")"
            annee13_label.Text = annee_6 & " - (" & nbr_an_12 & ")"
            annee14_label.Text = annee_6plus & " - (" & nbr_an_13 & ")"
            annee15_label.Text = annee_7 & " - (" & nbr_an_14 & ")"
            annee16_label.Text = annee_7plus & " - (" & nbr_an_15 & ")"
            annee17_label.Text = annee_8 & " - (" & nbr_an_16 & ")"
            annee18_label.Text = annee_8plus & " - (" & nbr_an_17 & ")"
            annee19_label.Text = annee_9 & " - (" & nbr_an_18 & ")"
            annee20_label.Text = annee_9plus & " - (" & nbr_an_19 & ")"

            cumuannee1_label.Text = an_0_string & " - (" & nbr_cumuan_0 & ")"
            cumuannee2_label.Text = an_1_string & " - (" & nbr_cumuan_1 & ")"
            cumuannee3_label.Text = an_2_string & " - (" & nbr_cumuan_2 & ")"
            cumuannee4_label.Text = an_3_string & " - (" & nbr_cumuan_3 & ")"
            cumuannee5_label.Text = an_4_string & " - (" & nbr_cumuan_4 & ")"
            cumuannee6_label.Text = an_5_string & " - (" & nbr_cumuan_5 & ")"
            cumuannee7_label.Text = an_6_string & " - (" & nbr_cumuan_6 & ")"
            cumuannee8_label.Text = an_7_string & " - (" & nbr_cumuan_7 & ")"
            cumuannee9_label.Text = an_8_string & " - (" & nbr_cumuan_8 & ")"
            cumuannee10_label.Text = an_9_string & " - (" & nbr_cumuan_9 & ")"
            cumuannee11_label.Text = an_10_string & " - (" & nbr_cumuan_10 & ")"
            cumuannee12_label.Text = an_11_string & " - (" & nbr_cumuan_11 & ")"
            cumuannee13_label.Text = an_12_string & " - (" & nbr_cumuan_12 & ")"
            cumuannee14_label.Text = an_13_string & " - (" & nbr_cumuan_13 & ")"
            cumuannee15_label.Text = an_14_string & " - (" & nbr_cumuan_14 & ")"
            cumuannee16_label.Text = an_15_string & " - (" & nbr_cumuan_15 & ")"
            cumuannee17_label.Text = an_16_string & " - (" & nbr_cumuan_16 & ")"
            cumuannee18_label.Text = an_17_string & " - (" & nbr_cumuan_17 & ")"
            cumuannee19_label.Text = an_18_string & " - (" & nbr_cumuan_18 & ")"
            cumuannee20_label.Text = an_19_string & " - (" & nbr_cumuan_19 & ")"

            'gestion autres statistiques (onglet general)
            'Gestion des Temporarily variables
            srccommand_sf.Connection = conDataBase
            ' These two commands keep the connection and text they were given at the start, so
            ' reassigning them here leaves their queries unchanged.
            srccommand_des.Connection = conDataBase
            srccommand_sf.CommandText = "SELECT COUNT(*) FROM SERIES"
            srccommand_des.CommandText = "SELECT COUNT(*) FROM AUTEURS"
            Dim edit_perso1 As String
            Dim edit_perso2 As String
            Dim genre_perso1 As String
            Dim genre_perso2 As String
            ' The two custom publishers and the two custom genres come from user-editable combo
            ' boxes, so the text they hold at load time decides which rows are counted.
            edit_perso1 = choose_editeurperso1.Text
            edit_perso2 = choose_editeurperso2.Text
            genre_perso1 = choose_genreperso1.Text
            genre_perso2 = choose_genreperso2.Text
            'Gestion des Commands
            Dim srccommand_scenaristes As New OleDbCommand
            ' Fixed-text queries cover the author roles, page counts, value totals, and the four
            ' built-in publishers and genres. Four parameterized queries cover the custom entries.
            Dim srccommand_dessinateurs As New OleDbCommand
            Dim srccommand_dess_scenaristes As New OleDbCommand
            Dim srccommand_nbr_planches_moyen As New OleDbCommand
            Dim srccommand_nbr_planches_total As New OleDbCommand
            Dim scrcommand_cote_total As New OleDbCommand
            Dim scrcommand_achat_total As New OleDbCommand

            Dim srccommand_editeur_casterman As New OleDbCommand
            Dim srccommand_editeur_dupuis As New OleDbCommand
            Dim srccommand_editeur_dargaud As New OleDbCommand
            Dim srccommand_editeur_delcourt As New OleDbCommand
            Dim srccommand_editeur_perso1 As New OleDbCommand
            Dim srccommand_editeur_perso2 As New OleDbCommand

            Dim srccommand_genre_aventure As New OleDbCommand
            Dim srccommand_genre_humour As New OleDbCommand
            Dim srccommand_genre_policier As New OleDbCommand
            Dim srccommand_genre_science_fiction As New OleDbCommand
            Dim srccommand_genre_perso1 As New OleDbCommand
            Dim srccommand_genre_perso2 As New OleDbCommand

            srccommand_scenaristes.Connection = conDataBase
            srccommand_dessinateurs.Connection = conDataBase
            srccommand_dess_scenaristes.Connection = conDataBase
            srccommand_nbr_planches_moyen.Connection = conDataBase
            srccommand_nbr_planches_total.Connection = conDataBase
            scrcommand_cote_total.Connection = conDataBase
            scrcommand_achat_total.Connection = conDataBase
            srccommand_editeur_casterman.Connection = conDataBase
            srccommand_editeur_dupuis.Connection = conDataBase
            srccommand_editeur_dargaud.Connection = conDataBase
            srccommand_editeur_delcourt.Connection = conDataBase
            srccommand_editeur_perso1.Connection = conDataBase
            srccommand_editeur_perso2.Connection = conDataBase
            srccommand_genre_aventure.Connection = conDataBase
            srccommand_genre_humour.Connection = conDataBase
            srccommand_genre_policier.Connection = conDataBase
            srccommand_genre_science_fiction.Connection = conDataBase
            srccommand_genre_perso1.Connection = conDataBase
            srccommand_genre_perso2.Connection = conDataBase

            ' Author roles are read from the Commentaires column by exact string match, so an
            ' author whose comment is worded differently is counted in none of the three role
            ' totals.
            srccommand_scenaristes.CommandText = "SELECT COUNT(*) FROM AUTEURS WHERE Commentaires = 'Scénariste'"
            srccommand_dessinateurs.CommandText = "SELECT COUNT(*) FROM AUTEURS WHERE Commentaires = 'Dessinateur'"
            srccommand_dess_scenaristes.CommandText = "SELECT COUNT(*) FROM AUTEURS WHERE Commentaires = 'Dessinateur et Scénariste'"
            srccommand_nbr_planches_moyen.CommandText = "SELECT AVG(NbPlanches) FROM ALBUMS"
            srccommand_nbr_planches_total.CommandText = "SELECT SUM(NbPlanches) FROM ALBUMS"
            scrcommand_cote_total.CommandText = "SELECT SUM(Cote) FROM ALBUMS"
            scrcommand_achat_total.CommandText = "SELECT SUM(PrixAchat) FROM ALBUMS"
            srccommand_editeur_casterman.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE Editeur = 'Casterman'"
            srccommand_editeur_dupuis.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE Editeur = 'Dupuis'"
            srccommand_editeur_dargaud.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE Editeur = 'Dargaud'"
            srccommand_editeur_delcourt.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE Editeur = 'Delcourt'"
            ' OLE DB binds each ? placeholder by position, not by name, so the "@editeur" label is
            ' informational only, and each command must keep exactly one parameter in this order.
            srccommand_editeur_perso1.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE Editeur = ?"
            srccommand_editeur_perso1.Parameters.AddWithValue("@editeur", edit_perso1)
            srccommand_editeur_perso2.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE Editeur = ?"
            srccommand_editeur_perso2.Parameters.AddWithValue("@editeur", edit_perso2)
            srccommand_genre_aventure.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE Style = 'Aventure'"
            srccommand_genre_humour.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE Style = 'Humour'"
            srccommand_genre_policier.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE Style = 'Policier'"
            srccommand_genre_science_fiction.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE Style = 'Science-Fiction'"
            srccommand_genre_perso1.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE Style = ?"
            ' The genre parameters follow the same positional rule as the publisher ones; the
            ' combo text is passed as a typed value rather than spliced into the SQL.
            srccommand_genre_perso1.Parameters.AddWithValue("@style", genre_perso1)
            srccommand_genre_perso2.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE Style = ?"
            srccommand_genre_perso2.Parameters.AddWithValue("@style", genre_perso2)

            srccommand_scenaristes.ExecuteNonQuery()
            srccommand_dessinateurs.ExecuteNonQuery()
            srccommand_dess_scenaristes.ExecuteNonQuery()
            srccommand_nbr_planches_moyen.ExecuteNonQuery()
            srccommand_nbr_planches_total.ExecuteNonQuery()
            scrcommand_cote_total.ExecuteNonQuery()
            scrcommand_achat_total.ExecuteNonQuery()
            srccommand_editeur_casterman.ExecuteNonQuery()
            srccommand_editeur_dupuis.ExecuteNonQuery()
            srccommand_editeur_dargaud.ExecuteNonQuery()
            srccommand_editeur_delcourt.ExecuteNonQuery()
            ' ExecuteScalar returns the first column of the first row. For COUNT(*) that is a
            ' number, which is converted here to Integer.
            Dim res_scenaristes As Integer = CInt(srccommand_scenaristes.ExecuteScalar)
            Dim res_dessinateurs As Integer = CInt(srccommand_dessinateurs.ExecuteScalar)
            Dim res_dess_scenaristes As Integer = CInt(srccommand_dess_scenaristes.ExecuteScalar)
            ' The average and the sums pass through ScalarOrZero before CInt. CInt rounds half to
            ' even, so an average of 46.5 pages becomes 46 and one of 47.5 becomes 48.
            Dim res_nbr_planches_moyen As Integer = CInt(ScalarOrZero(srccommand_nbr_planches_moyen))
            Dim res_nbr_planches_total As Integer = CInt(ScalarOrZero(srccommand_nbr_planches_total))
            Dim res_cote_total As Integer = CInt(ScalarOrZero(scrcommand_cote_total))
            Dim res_achat_total As Integer = CInt(ScalarOrZero(scrcommand_achat_total))
            ' The publisher and genre counts are kept as text here and converted back to Integer
            ' in the If blocks below.
            Dim scrout_editeur_casterman As String = CStr(srccommand_editeur_casterman.ExecuteScalar)
            Dim scrout_editeur_dupuis As String = CStr(srccommand_editeur_dupuis.ExecuteScalar)
            Dim scrout_editeur_dargaud As String = CStr(srccommand_editeur_dargaud.ExecuteScalar)
            Dim scrout_editeur_delcourt As String = CStr(srccommand_editeur_delcourt.ExecuteScalar)
            Dim scrout_editeur_perso1 As String = CStr(srccommand_editeur_perso1.ExecuteScalar)
            Dim scrout_editeur_perso2 As String = CStr(srccommand_editeur_perso2.ExecuteScalar)
            Dim scrout_genre_aventure As String = CStr(srccommand_genre_aventure.ExecuteScalar)
            Dim scrout_genre_humour As String = CStr(srccommand_genre_humour.ExecuteScalar)
            Dim scrout_genre_policier As String = CStr(srccommand_genre_policier.ExecuteScalar)
            Dim scrout_genre_science_fiction As String = CStr(srccommand_genre_science_fiction.ExecuteScalar)
            Dim scrout_genre_perso1 As String = CStr(srccommand_genre_perso1.ExecuteScalar)
            Dim scrout_genre_perso2 As String = CStr(srccommand_genre_perso2.ExecuteScalar)
            Dim num_editeur_casterman, num_editeur_dargaud, num_editeur_dupuis, num_editeur_delcourt, num_editeur_perso1, num_editeur_perso2 As Integer
            Dim percent_editeur_casterman, percent_editeur_dargaud, percent_editeur_dupuis, percent_editeur_delcourt, percent_editeur_perso1, percent_editeur_perso2, percent_editeur_autre As Integer
            ' Each Nothing test maps a missing scalar to zero; otherwise the count text is parsed
            ' back into an Integer.
            If scrout_editeur_casterman Is Nothing Then
                num_editeur_casterman = 0
            Else
                num_editeur_casterman = CInt(scrout_editeur_casterman)
            End If
            If scrout_editeur_dupuis Is Nothing Then
                num_editeur_dupuis = 0
            Else
                num_editeur_dupuis = CInt(scrout_editeur_dupuis)
            End If
            If scrout_editeur_dargaud Is Nothing Then
                num_editeur_dargaud = 0
            Else
                num_editeur_dargaud = CInt(scrout_editeur_dargaud)
            End If
            If scrout_editeur_delcourt Is Nothing Then
                num_editeur_delcourt = 0
            Else
                num_editeur_delcourt = CInt(scrout_editeur_delcourt)
            End If
            If scrout_editeur_perso1 Is Nothing Then
                num_editeur_perso1 = 0
            Else
                num_editeur_perso1 = CInt(scrout_editeur_perso1)
            End If
            If scrout_editeur_perso2 Is Nothing Then
                num_editeur_perso2 = 0
            Else
                num_editeur_perso2 = CInt(scrout_editeur_perso2)
            End If
            'pour etre sur d'avoir tous les stats avec prise en compte des editeurs personnalises
            Dim editor_sum As Integer
            Dim editor_autre As Integer
            ' editor_sum adds the four fixed publishers and the two custom ones. If a custom
            ' publisher is typed as one of the fixed names, those albums are counted twice, and
            ' the "other publishers" figure drops by the same amount.
            editor_sum = num_editeur_casterman + num_editeur_dupuis + num_editeur_dargaud + num_editeur_delcourt + num_editeur_perso1 + num_editeur_perso2
            editor_autre = numrows - editor_sum
            ' numrows is at least 5 inside this branch, so none of these divisions is by zero.
            ' Each share is rounded on its own: 3 albums out of 8 is 37.5, rounded to 38%. The
            ' seven percentages therefore need not add up to exactly 100.
            percent_editeur_casterman = CInt(num_editeur_casterman / numrows * 100)
            percent_editeur_dupuis = CInt(num_editeur_dupuis / numrows * 100)
            percent_editeur_dargaud = CInt(num_editeur_dargaud / numrows * 100)
            percent_editeur_delcourt = CInt(num_editeur_delcourt / numrows * 100)
            percent_editeur_perso1 = CInt(num_editeur_perso1 / numrows * 100)
            percent_editeur_perso2 = CInt(num_editeur_perso2 / numrows * 100)
            percent_editeur_autre = CInt(editor_autre / numrows * 100)

            castermanpc.Text = num_editeur_casterman & " Album(s) Casterman soit " & percent_editeur_casterman & "%"
            dupuispc.Text = num_editeur_dupuis & " Album(s) Dupuis soit " & percent_editeur_dupuis & "%"
            dargaudpc.Text = num_editeur_dargaud & " Album(s) Dargaud soit " & percent_editeur_dargaud & "%"
            delcourtpc.Text = num_editeur_delcourt & " Album(s) Delcourt soit " & percent_editeur_delcourt & "%"
            editperso1pc.Text = num_editeur_perso1 & " Album(s) " & edit_perso1 & " soit " & percent_editeur_perso1 & "%"
            editperso2pc.Text = num_editeur_perso2 & " Album(s) " & edit_perso2 & " soit " & percent_editeur_perso2 & "%"
            autrespc.Text = editor_autre & " Album(s) d'autres éditeurs soit " & percent_editeur_autre & "%"
            Dim width_editeur_casterman, width_editeur_dupuis, width_editeur_dargaud, width_editeur_delcourt, width_editeur_perso1, width_editeur_perso2, width_editeur_autre As Integer
            ' Publisher bars share a 240-pixel full scale. Three albums out of 8 draws a 90-pixel
            ' bar, and a publisher holding every album fills all 240 pixels.
            width_editeur_casterman = CInt(num_editeur_casterman / numrows * 240)
            width_editeur_dupuis = CInt(num_editeur_dupuis / numrows * 240)
            width_editeur_dargaud = CInt(num_editeur_dargaud / numrows * 240)
            width_editeur_delcourt = CInt(num_editeur_delcourt / numrows * 240)
            width_editeur_perso1 = CInt(num_editeur_perso1 / numrows * 240)
            width_editeur_perso2 = CInt(num_editeur_perso2 / numrows * 240)
            width_editeur_autre = CInt(editor_autre / numrows * 240)
            castermanbarre.Size = New Size(width_editeur_casterman, 12)
            dupuisbarre.Size = New Size(width_editeur_dupuis, 12)
            dargaudbarre.Size = New Size(width_editeur_dargaud, 12)
            delcourtbarre.Size = New Size(width_editeur_delcourt, 12)
            editperso1barre.Size = New Size(width_editeur_perso1, 12)
            editperso2barre.Size = New Size(width_editeur_perso2, 12)
            autresbarre.Size = New Size(width_editeur_autre, 12)

            ' The genre section reuses the publisher variables: the casterman slot holds
            ' adventure, dupuis humour, dargaud police, delcourt science fiction, and the perso
            ' slots hold the custom genres. This works only because the publisher labels and bars
            ' were already set above.
            If scrout_genre_aventure Is Nothing Then
                num_editeur_casterman = 0
            Else
                num_editeur_casterman = CInt(scrout_genre_aventure)
            End If
            If scrout_genre_humour Is Nothing Then
                num_editeur_dupuis = 0
            Else
                num_editeur_dupuis = CInt(scrout_genre_humour)
            End If
            If scrout_genre_policier Is Nothing Then
                num_editeur_dargaud = 0
            Else
                num_editeur_dargaud = CInt(scrout_genre_policier)
            End If
            If scrout_genre_science_fiction Is Nothing Then
                num_editeur_delcourt = 0
            Else
                num_editeur_delcourt = CInt(scrout_genre_science_fiction)
            End If
            If scrout_genre_perso1 Is Nothing Then
                num_editeur_perso1 = 0
            Else
                num_editeur_perso1 = CInt(scrout_genre_perso1)
            End If
            If scrout_genre_perso2 Is Nothing Then
                num_editeur_perso2 = 0
            Else
                num_editeur_perso2 = CInt(scrout_genre_perso2)
            End If
            ' The arithmetic is the same as for publishers: the remainder after the six genre
            ' counts becomes the "other genres" share and bar.
            editor_sum = num_editeur_casterman + num_editeur_dupuis + num_editeur_dargaud + num_editeur_delcourt + num_editeur_perso1 + num_editeur_perso2
            editor_autre = numrows - editor_sum
            percent_editeur_casterman = CInt(num_editeur_casterman / numrows * 100)
            percent_editeur_dupuis = CInt(num_editeur_dupuis / numrows * 100)
            percent_editeur_dargaud = CInt(num_editeur_dargaud / numrows * 100)
            percent_editeur_delcourt = CInt(num_editeur_delcourt / numrows * 100)
            percent_editeur_perso1 = CInt(num_editeur_perso1 / numrows * 100)
            percent_editeur_perso2 = CInt(num_editeur_perso2 / numrows * 100)
            percent_editeur_autre = CInt(editor_autre / numrows * 100)
            aventurepc.Text = num_editeur_casterman & " Album(s) d'aventure soit " & percent_editeur_casterman & "%"
            humourpc.Text = num_editeur_dupuis & " Album(s) d'humour soit " & percent_editeur_dupuis & "%"
            policierpc.Text = num_editeur_dargaud & " Album(s) policiers soit " & percent_editeur_dargaud & "%"
            sciencefictionpc.Text = num_editeur_delcourt & " Album(s) de science-fiction soit " & percent_editeur_delcourt & "%"
            genreperso1pc.Text = num_editeur_perso1 & " Album(s) du genre " & genre_perso1 & " soit " & percent_editeur_perso1 & "%"
            genreperso2pc.Text = num_editeur_perso2 & " Album(s) du genre " & genre_perso2 & " soit " & percent_editeur_perso2 & "%"
            autresgenrespc.Text = editor_autre & " Album(s) d'autres genres soit " & percent_editeur_autre & "%"
            Dim width_genre_casterman, width_genre_dupuis, width_genre_dargaud, width_genre_delcourt, width_genre_perso1, width_genre_perso2, width_genre_autre As Integer
            width_genre_casterman = CInt(num_editeur_casterman / numrows * 240)
            width_genre_dupuis = CInt(num_editeur_dupuis / numrows * 240)
            width_genre_dargaud = CInt(num_editeur_dargaud / numrows * 240)
            width_genre_delcourt = CInt(num_editeur_delcourt / numrows * 240)
            width_genre_perso1 = CInt(num_editeur_perso1 / numrows * 240)
            width_genre_perso2 = CInt(num_editeur_perso2 / numrows * 240)
            width_genre_autre = CInt(editor_autre / numrows * 240)
            aventurebarre.Size = New Size(width_genre_casterman, 12)
            humourbarre.Size = New Size(width_genre_dupuis, 12)
            policierbarre.Size = New Size(width_genre_dargaud, 12)
            sciencefictionbarre.Size = New Size(width_genre_delcourt, 12)
            genreperso1barre.Size = New Size(width_genre_perso1, 12)
            genreperso2barre.Size = New Size(width_genre_perso2, 12)
            autresgenresbarre.Size = New Size(width_genre_autre, 12)

            Dim percent_scenaristes, percent_dessinateurs, percent_dess_scenaristes As Single
            ' These percentages are Single values divided by the author total and are not rounded,
            ' so a third of the authors is displayed as 33.33333%.
            percent_scenaristes = res_scenaristes / numrows_des * 100
            percent_dessinateurs = res_dessinateurs / numrows_des * 100
            percent_dess_scenaristes = res_dess_scenaristes / numrows_des * 100
            Dim albums_par_serie As Single
            ' Albums per series and albums per author are also unrounded Single ratios. For 50
            ' albums in 12 series the label shows about 4.166667.
            albums_par_serie = numrows / numrows_sf
            albumsparserie.Text = albums_par_serie & " Albums par série"
            Dim albums_par_auteur As Single
            albums_par_auteur = numrows / numrows_des
            albumsparauteur.Text = albums_par_auteur & " Albums par auteur"
            Dim series_par_auteur As Single
            series_par_auteur = numrows_sf / numrows_des
            Dim nbr_planches_par_serie As Integer
            ' The value stays at its default of 0 when there are no series, so the label reads 0.
            If numrows_sf > 0 Then nbr_planches_par_serie = CInt(res_nbr_planches_total / numrows_sf)
            Dim valeur_achat_par_album As Integer
            Dim valeur_cote_par_album As Integer
            ' Average purchase and rating values per album are rounded with CInt. A purchase total
            ' of 611 over 50 albums gives 12.22, which is displayed as 12.
            valeur_achat_par_album = CInt(res_achat_total / numrows)
            valeur_cote_par_album = CInt(res_cote_total / numrows)
            Dim valeur_achat_par_serie As Integer
            Dim valeur_cote_par_serie As Integer
            ' With no series at all, both per-series values stay at 0 and their labels show 0€.
            If numrows_sf > 0 Then
                valeur_achat_par_serie = CInt(res_achat_total / numrows_sf)
                valeur_cote_par_serie = CInt(res_cote_total / numrows_sf)
            End If
            achatparalbum.Text = "Valeur moyenne d'un album à l'achat : " & valeur_achat_par_album & "€"
            achatparserie.Text = "Valeur moyenne d'une série à l'achat : " & valeur_achat_par_serie & "€"
            coteparalbum.Text = "Valeur moyenne d'un album à la cote : " & valeur_cote_par_album & "€"
            coteparserie.Text = "Valeur moyenne d'une série à la cote : " & valeur_cote_par_serie & "€"
            Dim largeur_graph_cote As Integer
            ' The two value bars split 240 pixels in proportion to the rating total and the
            ' purchase total. A rating total of 300€ and a purchase total of 100€ give 180 and 60
            ' pixels. When both totals are 0, both widths stay 0.
            If res_cote_total + res_achat_total <> 0 Then largeur_graph_cote = CInt(res_cote_total / (res_cote_total + res_achat_total) * 240)
            value_graph_cote_total.Size = New Size(largeur_graph_cote, 25)
            graph_cote_tot.Text = res_cote_total & "€"
            Dim largeur_graph_achat As Integer
            If res_cote_total + res_achat_total <> 0 Then largeur_graph_achat = CInt(res_achat_total / (res_cote_total + res_achat_total) * 240)
            value_graph_achat_total.Size = New Size(largeur_graph_achat, 25)
            graph_achat_tot.Text = res_achat_total & "€"
            'conversion en texte des differents resutats
            nbplanchesparserie.Text = "Nombre de planches moyen par série : " & nbr_planches_par_serie & ""
            seriesparauteur.Text = series_par_auteur & " Séries par auteur"
            nbplanchestotal.Text = "Nombre de planches total : " & res_nbr_planches_total & ""
            nbplanchesmoyen.Text = "Nombre de planches moyen par album : " & res_nbr_planches_moyen & ""
            albums.Text = numrows & " Albums"
            series.Text = numrows_sf & " Séries"
            auteurs.Text = numrows_des & " Auteurs"
            scenaristes.Text = res_scenaristes & " Scénaristes " & "(" & percent_scenaristes & "%" & ")"
            dessinateurs.Text = res_dessinateurs & " Dessinateurs " & "(" & percent_dessinateurs & "%" & ")"
            ' "&&" is needed because a single ampersand in a label's text marks a mnemonic;
            ' doubled, it prints one "&".
            scenaristesdessinateurs.Text = res_dess_scenaristes & " Scén. && Dess. " & "(" & percent_dess_scenaristes & "%" & ")"
            achattotal.Text = "Valeur totale de la collection à l'achat : " & res_achat_total & "€"
            cotetotal.Text = "Valeur totale de la collection à la cote : " & res_cote_total & "€"
            'Definition de la barre de menu status grace a la Date du Jour
            datactuelle_new = Date.Today
            choose_date.Text = datactuelle_new
            choose_dl.Text = datactuelle_new
            print_date.Text = datactuelle_new
            dat.Text = "Nous sommes le " & datactuelle_new & "." 'remplacement de la ligne de status par une date
            'Definition automatique de la version complete ou de la version demo (registry readout)
            If registrykeyaccueil Is Nothing Then
                version_demo_or_complete.Text = "Version Démo"
                version.Text = "Version Démo"
            Else
                Dim registq_name_accueil As String
                Dim registr_lic_accueil As String
                registq_name_accueil = registrykeyaccueil.GetValue("Name")
                registr_lic_accueil = registrykeyaccueil.GetValue("Serial")
                Dim lenregname_accueil As Integer
                Dim tablengname_accueil As Long
                lenregname_accueil = Len(registq_name_accueil)
                tablengname_accueil = (lenregname_accueil + 5) * 2537881579968412
                If tablengname_accueil = registr_lic_accueil Then
                    version_demo_or_complete.Text = "Version Complète accordée à : " & registq_name_accueil & ""
                    version.Text = "License accordée à " & registq_name_accueil & "."
                Else
                    registrykeyaccueil = Microsoft.Win32.Registry.CurrentUser
                    registrykeyaccueil.DeleteSubKey("IS_GBU", True)
                    MsgBox("Un problème critique a été detecté dans la license du logiciel. Il est possible que votre clé soit sur liste noire. La clé a été annulée", MsgBoxStyle.Critical)
                End If
            End If
            'display file size for the base
            Dim fileSize As Long = 0
            ' FileLen returns the size in bytes of the database file, which it finds through the
            ' same relative path as the connection string.
            fileSize = FileLen(".\Resources\Collection.mdb")
            collec_size.Text = "Taille de la base : " & fileSize & " octets"
            ' The statistics windows and titles become visible only here, at the end of the branch
            ' taken when there are five or more albums.
            general_window.Visible = True
            general_title.Visible = True
            value_window.Visible = True
            value_title.Visible = True
            editeur_window.Visible = True
            editeur_title.Visible = True
            genres_window.Visible = True
            genres_title.Visible = True
            annee_window.Visible = True
            annee_title.Visible = True
            TabStats_interne.Visible = True
            cumu_window.Visible = True
            cumu_title.Visible = True

        End If
        ' This closes the connection that was reopened for the statistics; the close runs on both
        ' branches.
        conDataBase.Close()

        'liste des series depuis le serveur
        Dim client As New System.Net.WebClient
        ' The series list is fetched synchronously over HTTP on the UI thread, so the form waits
        ' for the response. If the request fails, the exception leaves this handler, and the About
        ' page and the scenarist prompts below are not set.
        Dim stream As New StreamReader(client.OpenRead("http://www.bd-catalogue.example/base/series_sel.php"))
        Dim data As Object = stream.ReadToEnd
        stream.Close()
        client.Dispose()
        ' The list box is emptied first, so the server response replaces any existing items
        ' instead of being added to them.
        series_listbox.Items.Clear()
        Dim lines As Object
        ' Mid drops the first and last characters, and Split cuts on quote-comma-space-quote. A
        ' response of "Alpha", "Beta", including its outer quotes, becomes the two items Alpha and
        ' Beta. A response shorter than two characters makes Mid's length negative and throws.
        lines = Split(Mid(data, 2, Len(data) - 2), Chr(34) & ", " & Chr(34))
        For Each line In lines
            series_listbox.Items.Add(line)
        Next

        'onglet A propos : informations de la base selon la license
        registrykeyaccueil = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("IS_GBU")
        ' The subkey is reopened here, so a key deleted after an earlier mismatch now reads as
        ' absent, and the demo page is loaded.
        If registrykeyaccueil Is Nothing Then
            Dim newURI As New System.Uri("http://www.bd-catalogue.example/base/gbu_base_infos.php?license=demo")
            ' Navigate starts loading the page asynchronously; Update only repaints the control
            ' and does not wait for the page.
            base_webbrowser.Navigate(newURI)
            base_webbrowser.Update()
        Else
            Dim registq_name_accueil As String
            Dim registr_lic_accueil As String
            registq_name_accueil = registrykeyaccueil.GetValue("Name")
            registr_lic_accueil = registrykeyaccueil.GetValue("Serial")
            Dim lenregname_accueil As Integer
            Dim tablengname_accueil As Long
            lenregname_accueil = Len(registq_name_accueil)
            tablengname_accueil = (lenregname_accueil + 5) * 2537881579968412
            ' Only a matching serial sends the registered name as the license query value. A
            ' mismatch deletes the key and leaves the browser on its current page.
            If tablengname_accueil = registr_lic_accueil Then
                Dim newURI As New System.Uri("http://www.bd-catalogue.example/base/gbu_base_infos.php?license=" & registq_name_accueil & "")
                base_webbrowser.Navigate(newURI)
                base_webbrowser.Update()
            Else
                registrykeyaccueil = Microsoft.Win32.Registry.CurrentUser
                registrykeyaccueil.DeleteSubKey("IS_GBU", True)
                MsgBox("Un problème critique a été detecté dans la license du logiciel. Il est possible que votre clé soit sur liste noire. La clé a été annulée", MsgBoxStyle.Critical)
            End If
        End If

        ' Both author search boxes start with a prompt asking for the surname only.
        choose_scenarist.Text = "Entrez uniquement le NOM"
        choose_dessinateur.Text = "Entrez uniquement le NOM"
    End Sub
End Class
