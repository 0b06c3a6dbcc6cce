' Computes the statistics panels of the accueil form from the Access database in Resources and
' displays them: purchases per year, a running collection size by year, publisher and genre
' shares, author roles, averages and totals, then license status and database size. One
' OleDbConnection is opened in the click handler and every command uses it; the Finally block
' closes it whether the run completes or throws. No statistic is shown unless the collection holds
' at least five albums and the chosen start year is not zero. The result panels become visible
' only at the very end. ScalarOrZero turns NULL aggregates from the SUM and AVG queries into 0.
Imports System.Data.OleDb
Imports Microsoft.Win32

Partial Public Class accueil
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole statistics pass on a button click. Queries run one after another on NewConn.
    ''' Their scalar results go into Integer, Single or String locals and from there into control
    ''' widths and label texts. The code relies on implicit conversions throughout (text to Integer,
    ''' Double to Integer, String to number). A non-numeric entry therefore raises
    ''' InvalidCastException unless a local Try catches it.
    ''' </summary>
    Private Sub Calc_stats_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Calc_stats.Click
        Dim ConnStr As String
        ConnStr = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb"

        Dim NewConn As OleDbConnection = New OleDbConnection(ConnStr)
        Dim NewCmd As OleDbCommand = New OleDbCommand

        ' Open sits before the Try, so a failure to open the file propagates without reaching the
        ' Finally. Once the connection is open, every later exit goes through Close.
        NewConn.Open()
        Try
        ' NewCmd serves only the total album count. Every later query gets its own command object
        ' on the same connection.
        NewCmd.Connection = NewConn

        'calcul nombre total d'albums'
        NewCmd.CommandText = "SELECT COUNT(*) FROM ALBUMS"
        NewCmd.ExecuteNonQuery()
        Dim nbalbumtotal As Integer
        ' ExecuteScalar returns the COUNT boxed, and it is converted implicitly to Integer. This
        ' total is the denominator of every percentage and proportional bar below.
        nbalbumtotal = NewCmd.ExecuteScalar()

        ' With fewer than five albums only a warning appears, and the result panels keep their
        ' previous visibility. The threshold also guarantees that nbalbumtotal is at least 5 in
        ' the Else branch, so no division by it can meet zero.
        If nbalbumtotal < 5 Then
            MsgBox("Vous avez actuelement " & nbalbumtotal & " albums dans votre collection. Pour acceder aux statistiques complètes, vous devez avoir au moins 5 albums correctement renseignés.", MsgBoxStyle.Exclamation)
        Else
            '''''''NOMBRES POUR LES STATS PAR ANNEE'''''''
            '////Récupère l'année en cours///' 
            Dim stringdate As String
            Dim intvardate As Integer
            ' The Integer year is turned into text and back into intvardate. intvardate anchors
            ' the running-total chart, which always ends at the current year, while the per-year
            ' chart starts from the year the user typed.
            stringdate = System.DateTime.Now.Year
            intvardate = stringdate

            '////Récupère data des Choose///'
            Dim depart As Integer
            Try
                ' The text is converted implicitly. An empty or non-numeric entry throws, the
                ' message appears and depart keeps its default of 0. The check below then rejects
                ' that 0, so the user sees two messages in a row.
                depart = choose_annee_depart.Text
            Catch
                MsgBox("Erreur : l'année que vous avez choisi n'est pas un nombre entier!", MsgBoxStyle.Critical)
            End Try
            Dim annee_echelle As Integer
            Dim cumu_echelle As Integer
            Try
                ' If the first conversion fails, the second line is skipped and both scales stay
                ' at 0. If only the second fails, cumu_echelle alone stays 0. A zero scale makes
                ' every bar of that chart zero pixels wide, while the labels still show the
                ' counts.
                annee_echelle = choose_annee_echelle.Text
                cumu_echelle = choose_echelle_cumu.Text
            Catch
                MsgBox("Erreur : l'echelle que vous avez choisi n'est pas un nombre entier!", MsgBoxStyle.Critical)
            End Try

            '////Crée les différentes valeurs représentant chaque année///'
            Dim dimbarre1, dimbarre2, dimbarre3, dimbarre4, dimbarre5, dimbarre6, dimbarre7, dimbarre8, dimbarre9, dimbarre10, dimbarre11, dimbarre12, dimbarre13, dimbarre14, dimbarre15, dimbarre16, dimbarre17, dimbarre18, dimbarre19, dimbarre20 As Integer
            ' depart is compared with the text "0" through an implicit conversion. Only a start
            ' year of exactly zero, which includes a failed parse, stops here with a warning and
            ' skips all remaining work.
            If depart = "0" Then
                MsgBox("L'année de départ des statistiques d'année est incorrecte! vérifiez la.", MsgBoxStyle.Exclamation)
            Else
                Dim annee2, annee3, annee4, annee5, annee6, annee7, annee8, annee9, annee10, annee11, annee12, annee13, annee14, annee15, annee16, annee17, annee18, annee19, annee20 As Integer
                ' Each step goes back one year from the start, giving twenty consecutive years. A
                ' start year Y yields annee2 = Y-1 down to annee20 = Y-19.
                annee2 = depart - 1
                annee3 = annee2 - 1
                annee4 = annee3 - 1
                annee5 = annee4 - 1
                annee6 = annee5 - 1
                annee7 = annee6 - 1
                annee8 = annee7 - 1
                annee9 = annee8 - 1
                annee10 = annee9 - 1
                annee11 = annee10 - 1
                annee12 = annee11 - 1
                annee13 = annee12 - 1
                annee14 = annee13 - 1
                annee15 = annee14 - 1
                annee16 = annee15 - 1
                annee17 = annee16 - 1
                annee18 = annee17 - 1
                annee19 = annee18 - 1
                annee20 = annee19 - 1

                '//////////Cumulee////////
                Dim cumuannee1, cumuannee2, cumuannee3, cumuannee4, cumuannee5, cumuannee6, cumuannee7, cumuannee8, cumuannee9, cumuannee10, cumuannee11, cumuannee12, cumuannee13, cumuannee14, cumuannee15, cumuannee16, cumuannee17, cumuannee18, cumuannee19 As Integer
                ' The running-total chart covers the current year and the nineteen years before
                ' it, whatever start year was chosen. cumuannee1 is the current year minus 1 and
                ' cumuannee19 is the current year minus 19.
                cumuannee1 = intvardate - 1
                cumuannee2 = intvardate - 2
                cumuannee3 = intvardate - 3
                cumuannee4 = intvardate - 4
                cumuannee5 = intvardate - 5
                cumuannee6 = intvardate - 6
                cumuannee7 = intvardate - 7
                cumuannee8 = intvardate - 8
                cumuannee9 = intvardate - 9
                cumuannee10 = intvardate - 10
                cumuannee11 = intvardate - 11
                cumuannee12 = intvardate - 12
                cumuannee13 = intvardate - 13
                cumuannee14 = intvardate - 14
                cumuannee15 = intvardate - 15
                cumuannee16 = intvardate - 16
                cumuannee17 = intvardate - 17
                cumuannee18 = intvardate - 18
                cumuannee19 = intvardate - 19

                ' A Dim with As New over several names creates a separate OleDbCommand for each
                ' name. Every command below is therefore independent and needs its own Connection
                ' assignment.
                Dim commandenbserie, commandenbauteur As New OleDbCommand
                Dim commandenbannee1, commandenbannee2, commandenbannee3, commandenbannee4, commandenbannee5, commandenbannee6, commandenbannee7, commandenbannee8, commandenbannee9, commandenbannee10, commandenbannee11, commandenbannee12, commandenbannee13, commandenbannee14, commandenbannee15, commandenbannee16, commandenbannee17, commandenbannee18, commandenbannee19, commandenbannee20 As New OleDbCommand
                Dim commandenbcumuannee1, commandenbcumuannee2, commandenbcumuannee3, commandenbcumuannee4, commandenbcumuannee5, commandenbcumuannee6, commandenbcumuannee7, commandenbcumuannee8, commandenbcumuannee9, commandenbcumuannee10, commandenbcumuannee11, commandenbcumuannee12, commandenbcumuannee13, commandenbcumuannee14, commandenbcumuannee15, commandenbcumuannee16, commandenbcumuannee17, commandenbcumuannee18, commandenbcumuannee19, commandenbcumuannee20 As New OleDbCommand
                ' All twenty per-year commands and all twenty running-total commands share the one
                ' open connection. They run one at a time, so no two commands are active on it at
                ' once.
                commandenbannee1.Connection = NewConn
                commandenbannee2.Connection = NewConn
                commandenbannee3.Connection = NewConn
                commandenbannee4.Connection = NewConn
                commandenbannee5.Connection = NewConn
                commandenbannee6.Connection = NewConn
                commandenbannee7.Connection = NewConn
                commandenbannee8.Connection = NewConn
                commandenbannee9.Connection = NewConn
                commandenbannee10.Connection = NewConn
                commandenbannee11.Connection = NewConn
                commandenbannee12.Connection = NewConn
                commandenbannee13.Connection = NewConn
                commandenbannee14.Connection = NewConn
                commandenbannee15.Connection = NewConn
                commandenbannee16.Connection = NewConn
                commandenbannee17.Connection = NewConn
                commandenbannee18.Connection = NewConn
                commandenbannee19.Connection = NewConn
                commandenbannee20.Connection = NewConn

                commandenbcumuannee1.Connection = NewConn
                commandenbcumuannee2.Connection = NewConn
                commandenbcumuannee3.Connection = NewConn
                commandenbcumuannee4.Connection = NewConn
                commandenbcumuannee5.Connection = NewConn
                commandenbcumuannee6.Connection = NewConn
                commandenbcumuannee7.Connection = NewConn
                commandenbcumuannee8.Connection = NewConn
                commandenbcumuannee9.Connection = NewConn
                commandenbcumuannee10.Connection = NewConn
                commandenbcumuannee11.Connection = NewConn
                commandenbcumuannee12.Connection = NewConn
                commandenbcumuannee13.Connection = NewConn
                commandenbcumuannee14.Connection = NewConn
                commandenbcumuannee15.Connection = NewConn
                commandenbcumuannee16.Connection = NewConn
                commandenbcumuannee17.Connection = NewConn
                commandenbcumuannee18.Connection = NewConn
                commandenbcumuannee19.Connection = NewConn
                commandenbcumuannee20.Connection = NewConn

                ' LIKE '%<year>' matches DateAchat values whose text ends with that year. An album
                ' is counted only if its stored purchase date ends with the four-digit year. The
                ' year comes from integer arithmetic and is concatenated into the SQL text.
                commandenbannee1.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & depart & "'"
                commandenbannee2.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & annee2 & "'"
                commandenbannee3.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & annee3 & "'"
                commandenbannee4.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & annee4 & "'"
                commandenbannee5.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & annee5 & "'"
                commandenbannee6.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & annee6 & "'"
                commandenbannee7.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & annee7 & "'"
                commandenbannee8.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & annee8 & "'"
                commandenbannee9.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & annee9 & "'"
                commandenbannee10.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & annee10 & "'"
                commandenbannee11.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & annee11 & "'"
                commandenbannee12.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & annee12 & "'"
                commandenbannee13.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & annee13 & "'"
                commandenbannee14.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & annee14 & "'"
                commandenbannee15.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & annee15 & "'"
                commandenbannee16.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & annee16 & "'"
                commandenbannee17.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & annee17 & "'"
                commandenbannee18.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & annee18 & "'"
                commandenbannee19.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & annee19 & "'"
                commandenbannee20.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & annee20 & "'"

                ' The running-total queries start with intvardate itself, so command n counts
                ' purchases in year intvardate - (n - 1). For example, commandenbcumuannee2 counts
                ' the year cumuannee1.
                commandenbcumuannee1.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & intvardate & "'"
                commandenbcumuannee2.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & cumuannee1 & "'"
                commandenbcumuannee3.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & cumuannee2 & "'"
                commandenbcumuannee4.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & cumuannee3 & "'"
                commandenbcumuannee5.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & cumuannee4 & "'"
                commandenbcumuannee6.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & cumuannee5 & "'"
                commandenbcumuannee7.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & cumuannee6 & "'"
                commandenbcumuannee8.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & cumuannee7 & "'"
                commandenbcumuannee9.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & cumuannee8 & "'"
                commandenbcumuannee10.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & cumuannee9 & "'"
                commandenbcumuannee11.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & cumuannee10 & "'"
                commandenbcumuannee12.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & cumuannee11 & "'"
                commandenbcumuannee13.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & cumuannee12 & "'"
                commandenbcumuannee14.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & cumuannee13 & "'"
                commandenbcumuannee15.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & cumuannee14 & "'"
                commandenbcumuannee16.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & cumuannee15 & "'"
                commandenbcumuannee17.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & cumuannee16 & "'"
                commandenbcumuannee18.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & cumuannee17 & "'"
                commandenbcumuannee19.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & cumuannee18 & "'"
                commandenbcumuannee20.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE DateAchat LIKE '%" & cumuannee19 & "'"

                Dim annee1_nb_int, annee2_nb_int, annee3_nb_int, annee4_nb_int, annee5_nb_int, annee6_nb_int, annee7_nb_int, annee8_nb_int, annee9_nb_int, annee10_nb_int, annee11_nb_int, annee12_nb_int, annee13_nb_int, annee14_nb_int, annee15_nb_int, annee16_nb_int, annee17_nb_int, annee18_nb_int, annee19_nb_int, annee20_nb_int As Integer
                ' Each COUNT comes back boxed and is converted to Integer. These per-year counts
                ' set both the bar widths and the numbers in the labels.
                annee1_nb_int = commandenbannee1.ExecuteScalar()
                annee2_nb_int = commandenbannee2.ExecuteScalar()
                annee3_nb_int = commandenbannee3.ExecuteScalar()
                annee4_nb_int = commandenbannee4.ExecuteScalar()
                annee5_nb_int = commandenbannee5.ExecuteScalar()
                annee6_nb_int = commandenbannee6.ExecuteScalar()
                annee7_nb_int = commandenbannee7.ExecuteScalar()
                annee8_nb_int = commandenbannee8.ExecuteScalar()
                annee9_nb_int = commandenbannee9.ExecuteScalar()
                annee10_nb_int = commandenbannee10.ExecuteScalar()
                annee11_nb_int = commandenbannee11.ExecuteScalar()
                annee12_nb_int = commandenbannee12.ExecuteScalar()
                annee13_nb_int = commandenbannee13.ExecuteScalar()
                annee14_nb_int = commandenbannee14.ExecuteScalar()
                annee15_nb_int = commandenbannee15.ExecuteScalar()
                annee16_nb_int = commandenbannee16.ExecuteScalar()
                annee17_nb_int = commandenbannee17.ExecuteScalar()
                annee18_nb_int = commandenbannee18.ExecuteScalar()
                annee19_nb_int = commandenbannee19.ExecuteScalar()
                annee20_nb_int = commandenbannee20.ExecuteScalar()

                Dim cumuannee1_nb_int, cumuannee2_nb_int, cumuannee3_nb_int, cumuannee4_nb_int, cumuannee5_nb_int, cumuannee6_nb_int, cumuannee7_nb_int, cumuannee8_nb_int, cumuannee9_nb_int, cumuannee10_nb_int, cumuannee11_nb_int, cumuannee12_nb_int, cumuannee13_nb_int, cumuannee14_nb_int, cumuannee15_nb_int, cumuannee16_nb_int, cumuannee17_nb_int, cumuannee18_nb_int, cumuannee19_nb_int, cumuannee20_nb_int As Integer
                cumuannee1_nb_int = commandenbcumuannee1.ExecuteScalar()
                cumuannee2_nb_int = commandenbcumuannee2.ExecuteScalar()
                cumuannee3_nb_int = commandenbcumuannee3.ExecuteScalar()
                cumuannee4_nb_int = commandenbcumuannee4.ExecuteScalar()
                cumuannee5_nb_int = commandenbcumuannee5.ExecuteScalar()
                cumuannee6_nb_int = commandenbcumuannee6.ExecuteScalar()
                cumuannee7_nb_int = commandenbcumuannee7.ExecuteScalar()
                cumuannee8_nb_int = commandenbcumuannee8.ExecuteScalar()
                cumuannee9_nb_int = commandenbcumuannee9.ExecuteScalar()
                cumuannee10_nb_int = commandenbcumuannee10.ExecuteScalar()
                cumuannee11_nb_int = commandenbcumuannee11.ExecuteScalar()
                cumuannee12_nb_int = commandenbcumuannee12.ExecuteScalar()
                cumuannee13_nb_int = commandenbcumuannee13.ExecuteScalar()
                cumuannee14_nb_int = commandenbcumuannee14.ExecuteScalar()
                cumuannee15_nb_int = commandenbcumuannee15.ExecuteScalar()
                cumuannee16_nb_int = commandenbcumuannee16.ExecuteScalar()
                cumuannee17_nb_int = commandenbcumuannee17.ExecuteScalar()
                cumuannee18_nb_int = commandenbcumuannee18.ExecuteScalar()
                cumuannee19_nb_int = commandenbcumuannee19.ExecuteScalar()
                cumuannee20_nb_int = commandenbcumuannee20.ExecuteScalar()

                Dim reste1, reste2, reste3, reste4, reste5, reste6, reste7, reste8, reste9, reste10, reste11, reste12, reste13, reste14, reste15, reste16, reste17, reste18, reste19 As Integer
                ' Purchases are removed year by year, newest first. reste1 is the total minus the
                ' albums bought this year, which is what the collection held at the end of the
                ' previous year. Example: 12 albums, 3 bought this year and 4 last year give
                ' reste1 = 9 and reste2 = 5. Albums whose DateAchat ends in none of these years
                ' stay in every remainder.
                reste1 = nbalbumtotal - cumuannee1_nb_int
                reste2 = reste1 - cumuannee2_nb_int
                reste3 = reste2 - cumuannee3_nb_int
                reste4 = reste3 - cumuannee4_nb_int
                reste5 = reste4 - cumuannee5_nb_int
                reste6 = reste5 - cumuannee6_nb_int
                reste7 = reste6 - cumuannee7_nb_int
                reste8 = reste7 - cumuannee8_nb_int
                reste9 = reste8 - cumuannee9_nb_int
                reste10 = reste9 - cumuannee10_nb_int
                reste11 = reste10 - cumuannee11_nb_int
                reste12 = reste11 - cumuannee12_nb_int
                reste13 = reste12 - cumuannee13_nb_int
                reste14 = reste13 - cumuannee14_nb_int
                reste15 = reste14 - cumuannee15_nb_int
                reste16 = reste15 - cumuannee16_nb_int
                reste17 = reste16 - cumuannee17_nb_int
                reste18 = reste17 - cumuannee18_nb_int
                reste19 = reste18 - cumuannee19_nb_int


                '////Pour la création des barres de graphes////'

                dimbarre1 = annee1_nb_int * annee_echelle
                ' Bar width in pixels is the year's count times the chosen scale. For example, 7
                ' albums with a scale of 10 give a 70-pixel bar, and a year with no purchases gets
                ' a zero-width bar.
                dimbarre2 = annee2_nb_int * annee_echelle
                dimbarre3 = annee3_nb_int * annee_echelle
                dimbarre4 = annee4_nb_int * annee_echelle
                dimbarre5 = annee5_nb_int * annee_echelle
                dimbarre6 = annee6_nb_int * annee_echelle
                dimbarre7 = annee7_nb_int * annee_echelle
                dimbarre8 = annee8_nb_int * annee_echelle
                dimbarre9 = annee9_nb_int * annee_echelle
                dimbarre10 = annee10_nb_int * annee_echelle
                dimbarre11 = annee11_nb_int * annee_echelle
                dimbarre12 = annee12_nb_int * annee_echelle
                dimbarre13 = annee13_nb_int * annee_echelle
                dimbarre14 = annee14_nb_int * annee_echelle
                dimbarre15 = annee15_nb_int * annee_echelle
                dimbarre16 = annee16_nb_int * annee_echelle
                dimbarre17 = annee17_nb_int * annee_echelle
                dimbarre18 = annee18_nb_int * annee_echelle
                dimbarre19 = annee19_nb_int * annee_echelle
                dimbarre20 = annee20_nb_int * annee_echelle

                '//////////Cumulee////////
                Dim dimbarrecumu1, dimbarrecumu2, dimbarrecumu3, dimbarrecumu4, dimbarrecumu5, dimbarrecumu6, dimbarrecumu7, dimbarrecumu8, dimbarrecumu9, dimbarrecumu10, dimbarrecumu11, dimbarrecumu12, dimbarrecumu13, dimbarrecumu14, dimbarrecumu15, dimbarrecumu16, dimbarrecumu17, dimbarrecumu18, dimbarrecumu19, dimbarrecumu20 As Integer
                ' The first running-total bar uses the full album count for the current year, then
                ' each remainder in turn, so the bars shrink going back in time. With the 12/9/5
                ' example and a scale of 2, the widths are 24, 18 and 10 pixels.
                dimbarrecumu1 = nbalbumtotal * cumu_echelle
                dimbarrecumu2 = reste1 * cumu_echelle
                dimbarrecumu3 = reste2 * cumu_echelle
                dimbarrecumu4 = reste3 * cumu_echelle
                dimbarrecumu5 = reste4 * cumu_echelle
                dimbarrecumu6 = reste5 * cumu_echelle
                dimbarrecumu7 = reste6 * cumu_echelle
                dimbarrecumu8 = reste7 * cumu_echelle
                dimbarrecumu9 = reste8 * cumu_echelle
                dimbarrecumu10 = reste9 * cumu_echelle
                dimbarrecumu11 = reste10 * cumu_echelle
                dimbarrecumu12 = reste11 * cumu_echelle
                dimbarrecumu13 = reste12 * cumu_echelle
                dimbarrecumu14 = reste13 * cumu_echelle
                dimbarrecumu15 = reste14 * cumu_echelle
                dimbarrecumu16 = reste15 * cumu_echelle
                dimbarrecumu17 = reste16 * cumu_echelle
                dimbarrecumu18 = reste17 * cumu_echelle
                dimbarrecumu19 = reste18 * cumu_echelle
                dimbarrecumu20 = reste19 * cumu_echelle


                '''////Création des barres'''
                annee1_barre.Size = New Size(dimbarre1, 6)
                ' Every per-year bar is 6 pixels high, and only the width carries the value. Index
                ' n of the bars lines up with index n of the counts and the labels.
                annee2_barre.Size = New Size(dimbarre2, 6)
                annee3_barre.Size = New Size(dimbarre3, 6)
                annee4_barre.Size = New Size(dimbarre4, 6)
                annee5_barre.Size = New Size(dimbarre5, 6)
                annee6_barre.Size = New Size(dimbarre6, 6)
                annee7_barre.Size = New Size(dimbarre7, 6)
                annee8_barre.Size = New Size(dimbarre8, 6)
                annee9_barre.Size = New Size(dimbarre9, 6)
                annee10_barre.Size = New Size(dimbarre10, 6)
                annee11_barre.Size = New Size(dimbarre11, 6)
                annee12_barre.Size = New Size(dimbarre12, 6)
                annee13_barre.Size = New Size(dimbarre13, 6)
                annee14_barre.Size = New Size(dimbarre14, 6)
                annee15_barre.Size = New Size(dimbarre15, 6)
                annee16_barre.Size = New Size(dimbarre16, 6)
                annee17_barre.Size = New Size(dimbarre17, 6)
                annee18_barre.Size = New Size(dimbarre18, 6)
                annee19_barre.Size = New Size(dimbarre19, 6)
                annee20_barre.Size = New Size(dimbarre20, 6)

                ' The running-total bars use the same 6-pixel height, so both charts line up when
                ' drawn side by side.
                cumuannee1_barre.Size = New Size(dimbarrecumu1, 6)
                cumuannee2_barre.Size = New Size(dimbarrecumu2, 6)
                cumuannee3_barre.Size = New Size(dimbarrecumu3, 6)
                cumuannee4_barre.Size = New Size(dimbarrecumu4, 6)
                cumuannee5_barre.Size = New Size(dimbarrecumu5, 6)
                cumuannee6_barre.Size = New Size(dimbarrecumu6, 6)
                cumuannee7_barre.Size = New Size(dimbarrecumu7, 6)
                cumuannee8_barre.Size = New Size(dimbarrecumu8, 6)
                cumuannee9_barre.Size = New Size(dimbarrecumu9, 6)
                cumuannee10_barre.Size = New Size(dimbarrecumu10, 6)
                cumuannee11_barre.Size = New Size(dimbarrecumu11, 6)
                cumuannee12_barre.Size = New Size(dimbarrecumu12, 6)
                cumuannee13_barre.Size = New Size(dimbarrecumu13, 6)
                cumuannee14_barre.Size = New Size(dimbarrecumu14, 6)
                cumuannee15_barre.Size = New Size(dimbarrecumu15, 6)
                cumuannee16_barre.Size = New Size(dimbarrecumu16, 6)
                cumuannee17_barre.Size = New Size(dimbarrecumu17, 6)
                cumuannee18_barre.Size = New Size(dimbarrecumu18, 6)
                cumuannee19_barre.Size = New Size(dimbarrecumu19, 6)
                cumuannee20_barre.Size = New Size(dimbarrecumu20, 6)

                '///////////Renseigne les graphes cote et achat par annee///////////
                annee1_label.Text = depart & " - (" & annee1_nb_int & ")"
                ' Each label reads "year - (count)". The first one, set just before, uses depart,
                ' so the top entry is always the chosen start year.
                annee2_label.Text = annee2 & " - (" & annee2_nb_int & ")"
                annee3_label.Text = annee3 & " - (" & annee3_nb_int & ")"
                annee4_label.Text = annee4 & " - (" & annee4_nb_int & ")"
                annee5_label.Text = annee5 & " - (" & annee5_nb_int & ")"
                annee6_label.Text = annee6 & " - (" & annee6_nb_int & ")"
                annee7_label.Text = annee7 & " - (" & annee7_nb_int & ")"
                annee8_label.Text = annee8 & " - (" & annee8_nb_int & ")"
                annee9_label.Text = annee9 & " - (" & annee9_nb_int & ")"
                annee10_label.Text = annee10 & " - (" & annee10_nb_int & ")"
                annee11_label.Text = annee11 & " - (" & annee11_nb_int & ")"
                annee12_label.Text = annee12 & " - (" & annee12_nb_int & ")"
                annee13_label.Text = annee13 & " - (" & annee13_nb_int & ")"
                annee14_label.Text = annee14 & " - (" & annee14_nb_int & ")"
                annee15_label.Text = annee15 & " - (" & annee15_nb_int & ")"
                annee16_label.Text = annee16 & " - (" & annee16_nb_int & ")"
                annee17_label.Text = annee17 & " - (" & annee17_nb_int & ")"
                annee18_label.Text = annee18 & " - (" & annee18_nb_int & ")"
                annee19_label.Text = annee19 & " - (" & annee19_nb_int & ")"
                annee20_label.Text = annee20 & " - (" & annee20_nb_int & ")"

                '/////Cumule/////
                cumuannee1_label.Text = intvardate & " - (" & nbalbumtotal & ")"
                ' Each running-total label pairs a year with the remainder left after removing
                ' later years' purchases. cumuannee2_label thus shows the previous year next to
                ' reste1, matching the bar widths set above.
                cumuannee2_label.Text = cumuannee1 & " - (" & reste1 & ")"
                cumuannee3_label.Text = cumuannee2 & " - (" & reste2 & ")"
                cumuannee4_label.Text = cumuannee3 & " - (" & reste3 & ")"
                cumuannee5_label.Text = cumuannee4 & " - (" & reste4 & ")"
                cumuannee6_label.Text = cumuannee5 & " - (" & reste5 & ")"
                cumuannee7_label.Text = cumuannee6 & " - (" & reste6 & ")"
                cumuannee8_label.Text = cumuannee7 & " - (" & reste7 & ")"
                cumuannee9_label.Text = cumuannee8 & " - (" & reste8 & ")"
                cumuannee10_label.Text = cumuannee9 & " - (" & reste9 & ")"
                cumuannee11_label.Text = cumuannee10 & " - (" & reste10 & ")"
                cumuannee12_label.Text = cumuannee11 & " - (" & reste11 & ")"
                cumuannee13_label.Text = cumuannee12 & " - (" & reste12 & ")"
                cumuannee14_label.Text = cumuannee13 & " - (" & reste13 & ")"
                cumuannee15_label.Text = cumuannee14 & " - (" & reste14 & ")"
                cumuannee16_label.Text = cumuannee15 & " - (" & reste15 & ")"
                cumuannee17_label.Text = cumuannee16 & " - (" & reste16 & ")"
                cumuannee18_label.Text = cumuannee17 & " - (" & reste17 & ")"
                cumuannee19_label.Text = cumuannee18 & " - (" & reste18 & ")"
                cumuannee20_label.Text = cumuannee19 & " - (" & reste19 & ")"

                '''''''PARTIE SUIVANTE DE CALCS - CALC EDITEUR/GENRE''''''
                Dim nbserie As Integer
                Dim nbauteur As Integer
                '////Crée les commandes///'
                commandenbserie.Connection = NewConn
                commandenbauteur.Connection = NewConn
                ' The series and author totals are denominators for the averages and the
                ' author-role percentages further down.
                commandenbserie.CommandText = "SELECT COUNT(*) FROM SERIES"
                commandenbauteur.CommandText = "SELECT COUNT(*) FROM AUTEURS"
                nbserie = commandenbserie.ExecuteScalar()
                nbauteur = commandenbauteur.ExecuteScalar()

                Dim editperso1 As String
                Dim editperso2 As String
                Dim genreperso1 As String
                Dim genreperso2 As String
                ' The four custom publisher and genre names are read as typed. They are later
                ' passed as query parameters and matched exactly against Editeur or Style, and
                ' empty text is matched as an empty value.
                editperso1 = choose_editeurperso1.Text
                editperso2 = choose_editeurperso2.Text
                genreperso1 = choose_genreperso1.Text
                genreperso2 = choose_genreperso2.Text

                ' There are nineteen commands here: author roles, planche and value aggregates,
                ' four fixed publishers, four fixed genres, and four commands that carry a
                ' user-supplied name as a parameter.
                Dim commscenariste, commdessinateur, commscendess, commaveragepage, commsumpage, commsumcote, commsumprix, commeditcasterman, commeditdupuis, commeditdargaud, commeditdelcourt, commeditperso1, commeditperso2, commgenreaventure, commgenrehumour, commgenrepolicier, commgenresf, commgenreperso1, commgenreperso2 As New OleDbCommand

                commscenariste.Connection = NewConn
                commdessinateur.Connection = NewConn
                commscendess.Connection = NewConn
                commaveragepage.Connection = NewConn
                commsumpage.Connection = NewConn
                commsumcote.Connection = NewConn
                commsumprix.Connection = NewConn
                commeditcasterman.Connection = NewConn
                commeditdupuis.Connection = NewConn
                commeditdargaud.Connection = NewConn
                commeditdelcourt.Connection = NewConn
                commeditperso1.Connection = NewConn
                commeditperso2.Connection = NewConn
                commgenreaventure.Connection = NewConn
                commgenrehumour.Connection = NewConn
                commgenrepolicier.Connection = NewConn
                commgenresf.Connection = NewConn
                commgenreperso1.Connection = NewConn
                commgenreperso2.Connection = NewConn

                ' Author roles come from the Commentaires column by exact text. An author whose
                ' comment differs in any way falls in none of the three groups, so the three role
                ' percentages can add up to less than 100.
                commscenariste.CommandText = "SELECT COUNT(*) FROM AUTEURS WHERE Commentaires = 'Scénariste'"
                commdessinateur.CommandText = "SELECT COUNT(*) FROM AUTEURS WHERE Commentaires = 'Dessinateur'"
                commscendess.CommandText = "SELECT COUNT(*) FROM AUTEURS WHERE Commentaires = 'Dessinateur et Scénariste'"
                ' AVG and SUM return NULL when no row holds a value. That is why these four
                ' queries are read through ScalarOrZero while the COUNT queries are read directly.
                commaveragepage.CommandText = "SELECT AVG(NbPlanches) FROM ALBUMS"
                commsumpage.CommandText = "SELECT SUM(NbPlanches) FROM ALBUMS"
                commsumcote.CommandText = "SELECT SUM(Cote) FROM ALBUMS"
                commsumprix.CommandText = "SELECT SUM(PrixAchat) FROM ALBUMS"
                commeditcasterman.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE Editeur = 'Casterman'"
                commeditdupuis.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE Editeur = 'Dupuis'"
                commeditdargaud.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE Editeur = 'Dargaud'"
                commeditdelcourt.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE Editeur = 'Delcourt'"
                ' OleDb placeholders are positional "?" markers. The "@editeur" name is not
                ' matched against the SQL; only the order in which parameters are added matters,
                ' and each command here has exactly one.
                commeditperso1.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE Editeur = ?"
                commeditperso1.Parameters.AddWithValue("@editeur", editperso1)
                commeditperso2.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE Editeur = ?"
                commeditperso2.Parameters.AddWithValue("@editeur", editperso2)
                ' The fixed genres are matched by exact equality on Style. Albums with any other
                ' Style, or none, end up in the "other genres" remainder.
                commgenreaventure.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE Style = 'Aventure'"
                commgenrehumour.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE Style = 'Humour'"
                commgenrepolicier.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE Style = 'Policier'"
                commgenresf.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE Style = 'Science-Fiction'"
                commgenreperso1.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE Style = ?"
                commgenreperso1.Parameters.AddWithValue("@style", genreperso1)
                commgenreperso2.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE Style = ?"
                commgenreperso2.Parameters.AddWithValue("@style", genreperso2)

                commscenariste.ExecuteNonQuery()
                commdessinateur.ExecuteNonQuery()
                commscendess.ExecuteNonQuery()
                commaveragepage.ExecuteNonQuery()
                commsumpage.ExecuteNonQuery()
                commsumcote.ExecuteNonQuery()
                commsumprix.ExecuteNonQuery()
                commeditcasterman.ExecuteNonQuery()
                commeditdupuis.ExecuteNonQuery()
                commeditdargaud.ExecuteNonQuery()
                commeditdelcourt.ExecuteNonQuery()

                ' Role counts and aggregates are Integers, so AVG and SUM results are rounded on
                ' assignment. Publisher and genre counts are first held as String, which is why
                ' each is checked for Nothing and converted back to Integer below.
                Dim nbscenaristes, nbdessinateurs, scendess, sumpage, averagepage, sumprix, sumcote As Integer
                Dim caster, delc, darg, dupu, editperso1_nb, editperso2_nb, aventure, humour, policier, sf, genreperso1_nb, genreperso2_nb As String

                nbscenaristes = commscenariste.ExecuteScalar()
                nbdessinateurs = commdessinateur.ExecuteScalar()
                scendess = commscendess.ExecuteScalar()
                ' An average of 47.6 planches is stored as 48. The Integer conversion rounds
                ' halves to the even neighbour, so 47.5 also gives 48 while 46.5 gives 46.
                averagepage = ScalarOrZero(commaveragepage)
                sumpage = ScalarOrZero(commsumpage)
                sumcote = ScalarOrZero(commsumcote)
                sumprix = ScalarOrZero(commsumprix)
                caster = commeditcasterman.ExecuteScalar()
                dupu = commeditdupuis.ExecuteScalar()
                darg = commeditdargaud.ExecuteScalar()
                delc = commeditdelcourt.ExecuteScalar()
                editperso1_nb = commeditperso1.ExecuteScalar()
                editperso2_nb = commeditperso2.ExecuteScalar()
                aventure = commgenreaventure.ExecuteScalar()
                humour = commgenrehumour.ExecuteScalar()
                policier = commgenrepolicier.ExecuteScalar()
                sf = commgenresf.ExecuteScalar()
                genreperso1_nb = commgenreperso1.ExecuteScalar()
                genreperso2_nb = commgenreperso2.ExecuteScalar()

                'declaration de variables pour le calcul des stats par editeur - evite que les albums et series sans editeur/genre declare n'apparaissent'
                Dim editter, editdu, editdar, editcast, nbeditperso1, nbeditperso2, editautre, editsommedeter As Integer
                ' A missing result becomes zero; otherwise the text form of the count is converted
                ' back to Integer. The same pattern repeats for each publisher and, further down,
                ' for each genre.
                If caster Is Nothing Then
                    editcast = 0
                Else
                    editcast = caster
                End If
                If dupu Is Nothing Then
                    editdu = 0
                Else
                    editdu = dupu
                End If
                If darg Is Nothing Then
                    editdar = 0
                Else
                    editdar = darg
                End If
                If delc Is Nothing Then
                    editter = 0
                Else
                    editter = delc
                End If
                If editperso1_nb Is Nothing Then
                    nbeditperso1 = 0
                Else
                    nbeditperso1 = editperso1_nb
                End If
                If editperso2_nb Is Nothing Then
                    nbeditperso2 = 0
                Else
                    nbeditperso2 = editperso2_nb
                End If

                ' This adds up the six named publishers, and editautre is everything else,
                ' including albums with no publisher. If a custom publisher repeats a fixed one or
                ' the other custom one, those albums are counted twice and the remainder shrinks,
                ' possibly below zero.
                editsommedeter = editcast + editdu + editdar + editter + nbeditperso1 + nbeditperso2
                editautre = nbalbumtotal - editsommedeter

                Dim casterpc, dupupc, darpc, delcpc, pceditperso1, pceditperso2, otherpublishpc As Integer
                ' The "/" operator yields a Double, and assigning it to Integer rounds the result.
                ' For example, 3 Casterman albums out of 8 give 37.5, stored as 38. Because of
                ' this rounding, the seven percentages need not add up to exactly 100.
                casterpc = (editcast / nbalbumtotal) * 100
                dupupc = (editdu / nbalbumtotal) * 100
                darpc = (editdar / nbalbumtotal) * 100
                delcpc = (editter / nbalbumtotal) * 100
                pceditperso1 = (nbeditperso1 / nbalbumtotal) * 100
                pceditperso2 = (nbeditperso2 / nbalbumtotal) * 100
                otherpublishpc = (editautre / nbalbumtotal) * 100

                castermanpc.Text = editcast & " Album(s) Casterman soit " & casterpc & "%"
                dupuispc.Text = editdu & " Album(s) Dupuis soit " & dupupc & "%"
                dargaudpc.Text = editdar & " Album(s) Dargaud soit " & darpc & "%"
                delcourtpc.Text = editter & " Album(s) Delcourt soit " & delcpc & "%"
                ' The custom publisher labels embed the name exactly as typed, so an empty box
                ' produces a label with no publisher name.
                editperso1pc.Text = nbeditperso1 & " Album(s) " & editperso1 & " soit " & pceditperso1 & "%"
                editperso2pc.Text = nbeditperso2 & " Album(s) " & editperso2 & " soit " & pceditperso2 & "%"
                autrespc.Text = editautre & " Album(s) d'autres éditeurs soit " & otherpublishpc & "%"

                'valeurs des editeurs pour les barres
                Dim castermanbe, delcbe, dargbe, dupube, bareditperso1, bareditperso2, otherpublishb As Integer
                ' Widths are shares of a 240-pixel maximum: 3 albums out of 8 give 0.375 × 240 =
                ' 90 pixels. When no album is counted in two categories, the seven bars together
                ' span about 240 pixels.
                castermanbe = (editcast / nbalbumtotal) * 240 'multiplier par la constante de mesure maximale du graphe'
                dupube = (editdu / nbalbumtotal) * 240
                dargbe = (editdar / nbalbumtotal) * 240
                delcbe = (editter / nbalbumtotal) * 240
                bareditperso1 = (nbeditperso1 / nbalbumtotal) * 240
                bareditperso2 = (nbeditperso2 / nbalbumtotal) * 240
                otherpublishb = (editautre / nbalbumtotal) * 240
                ' The publisher and genre bars are 12 pixels high, twice the per-year bars.
                castermanbarre.Size = New Size(castermanbe, 12)
                dupuisbarre.Size = New Size(dupube, 12)
                dargaudbarre.Size = New Size(dargbe, 12)
                delcourtbarre.Size = New Size(delcbe, 12)
                editperso1barre.Size = New Size(bareditperso1, 12)
                editperso2barre.Size = New Size(bareditperso2, 12)
                autresbarre.Size = New Size(otherpublishb, 12)

                Dim avent, hum, police, scifi, otherstyle, genreperso1_sup, genreperso2_sup, genreaveragee As Integer
                If aventure Is Nothing Then
                    avent = 0
                Else
                    avent = aventure
                End If
                If humour Is Nothing Then
                    hum = 0
                Else
                    hum = humour
                End If

                If policier Is Nothing Then
                    police = 0
                Else
                    police = policier
                End If

                If sf Is Nothing Then
                    scifi = 0
                Else
                    scifi = sf
                End If

                If genreperso1_nb Is Nothing Then
                    genreperso1_sup = 0
                Else
                    genreperso1_sup = genreperso1_nb
                End If

                If genreperso2_nb Is Nothing Then
                    genreperso2_sup = 0
                Else
                    genreperso2_sup = genreperso2_nb
                End If

                ' The remainder logic matches the publishers: genreaveragee adds up the six named
                ' genres and otherstyle takes the rest. A custom genre that repeats another is
                ' counted twice.
                genreaveragee = avent + hum + police + scifi + genreperso1_sup + genreperso2_sup
                otherstyle = nbalbumtotal - genreaveragee

                Dim pcaventure, pchumour, pcpolicier, pcsciencefiction, pcgenreperso1, pcgenreperso2, otherstylepc As Integer
                ' Genre shares use the same rounding as the publisher shares. For example, 5
                ' humour albums out of 12 give 41.67, shown as 42.
                pcaventure = (avent / nbalbumtotal) * 100
                pchumour = (hum / nbalbumtotal) * 100
                pcpolicier = (police / nbalbumtotal) * 100
                pcsciencefiction = (scifi / nbalbumtotal) * 100
                pcgenreperso1 = (genreperso1_sup / nbalbumtotal) * 100
                pcgenreperso2 = (genreperso2_sup / nbalbumtotal) * 100
                otherstylepc = (otherstyle / nbalbumtotal) * 100

                aventurepc.Text = avent & " Album(s) d'aventure soit " & pcaventure & "%"
                humourpc.Text = hum & " Album(s) d'humour soit " & pchumour & "%"
                policierpc.Text = police & " Album(s) policiers soit " & pcpolicier & "%"
                sciencefictionpc.Text = scifi & " Album(s) de science-fiction soit " & pcsciencefiction & "%"
                genreperso1pc.Text = genreperso1_sup & " Album(s) du genre " & genreperso1 & " soit " & pcgenreperso1 & "%"
                genreperso2pc.Text = genreperso2_sup & " Album(s) du genre " & genreperso2 & " soit " & pcgenreperso2 & "%"
                autresgenrespc.Text = otherstyle & " Album(s) d'autres genres soit " & otherstylepc & "%"

                'valeurs des genres pour les barres
                Dim aventbe, humbe, policebe, scifibe, othergenreb, bargenreperso1, bargenreperso2 As Integer
                ' For example, 2 adventure albums out of 12 give 2/12 × 240 = 40 pixels.
                aventbe = (avent / nbalbumtotal) * 240 'multiplier par la constante de mesure maximale du graphe'
                humbe = (hum / nbalbumtotal) * 240
                policebe = (police / nbalbumtotal) * 240
                scifibe = (scifi / nbalbumtotal) * 240
                bargenreperso1 = (genreperso1_sup / nbalbumtotal) * 240
                bargenreperso2 = (genreperso2_sup / nbalbumtotal) * 240
                othergenreb = (otherstyle / nbalbumtotal) * 240

                aventurebarre.Size = New Size(aventbe, 12)
                humourbarre.Size = New Size(humbe, 12)
                policierbarre.Size = New Size(policebe, 12)
                sciencefictionbarre.Size = New Size(scifibe, 12)
                genreperso1barre.Size = New Size(bargenreperso1, 12)
                genreperso2barre.Size = New Size(bargenreperso2, 12)
                autresgenresbarre.Size = New Size(othergenreb, 12)

                Dim pcscenaristes, pcdessinateur, pcscendess As Single
                ' These quotients are computed in floating point and stored as Single, so they
                ' keep decimals in the labels. With no authors, the division yields a non-finite
                ' value instead of raising an error.
                pcscenaristes = (nbscenaristes / nbauteur) * 100
                pcdessinateur = (nbdessinateurs / nbauteur) * 100
                pcscendess = (scendess / nbauteur) * 100

                '''''''PARTIE SUIVANTE DE CALCS - CALCS DES MOYENNES''''''
                Dim nbpage, getachatparalbum, getachatparserie, coteparalbumm, coteparseriee As Integer
                Dim albumparserie, albumparauteur, nbserieparauteur As Single
                'Calcul du nombre d'albums par serie'
                albumparserie = nbalbumtotal / nbserie
                albumsparserie.Text = albumparserie & " Albums par série"
                'Calcul du nombre d'albums par auteur'
                albumparauteur = nbalbumtotal / nbauteur
                albumsparauteur.Text = albumparauteur & " Albums par auteur"
                'Calcul du nombre de series par auteur'
                nbserieparauteur = nbserie / nbauteur
                'Calcul nombre de planches moyen par serie'
                nbpage = If(nbserie = 0, 0, sumpage / nbserie)
                'Calcul de la valeur moyenne d'un album a l'achat'
                getachatparalbum = sumprix / nbalbumtotal
                'Calcul de la valeur moyenne d'un album a la cote'
                coteparalbumm = sumcote / nbalbumtotal
                'Calcul de la valeur moyenne d'une serie a l'achat'
                getachatparserie = If(nbserie = 0, 0, (sumprix / nbserie))
                'Calcul de la valeur moyenne d'une serie a la cote'
                coteparseriee = If(nbserie = 0, 0, (sumcote / nbserie))

                'Feed des strings'
                achatparalbum.Text = "Valeur moyenne d'un album à l'achat : " & getachatparalbum & "€"
                ' When nbserie is 0, the per-series values show 0 € instead of an undefined
                ' average.
                achatparserie.Text = "Valeur moyenne d'une série à l'achat : " & getachatparserie & "€"
                coteparalbum.Text = "Valeur moyenne d'un album à la cote : " & coteparalbumm & "€"
                coteparserie.Text = "Valeur moyenne d'une série à la cote : " & coteparseriee & "€"


                'Calc les valeurs des barres en fonction des tendances par rappport aux autres relevés'

                'valeurs des barre de cotes et achats totaux'
                Dim cotetotbarre As Integer
                ' The two total-value bars split 240 pixels in proportion. For example, a cote
                ' total of 300 and a purchase total of 500 give 90 and 150 pixels. The guard keeps
                ' both bars at 0 when both totals are zero.
                cotetotbarre = If(sumcote + sumprix = 0, 0, (sumcote / (sumcote + sumprix)) * 240)
                value_graph_cote_total.Size = New Size(cotetotbarre, 25)
                graph_cote_tot.Text = sumcote & "€"

                Dim achattotbarre As Integer
                ' This is the complement of cotetotbarre, so the pair spans 240 pixels up to
                ' rounding.
                achattotbarre = If(sumcote + sumprix = 0, 0, (sumprix / (sumcote + sumprix)) * 240)
                value_graph_achat_total.Size = New Size(achattotbarre, 25)
                graph_achat_tot.Text = sumprix & "€"

                nbplanchesparserie.Text = "Nombre de planches moyen par série : " & nbpage & ""
                seriesparauteur.Text = nbserieparauteur & " Séries par auteur"
                nbplanchestotal.Text = "Nombre de planches total : " & sumpage & ""
                nbplanchesmoyen.Text = "Nombre de planches moyen par album : " & averagepage & ""
                ' The headline counts of albums, series and authors are the same values used as
                ' denominators above.
                albums.Text = nbalbumtotal & " Albums"
                series.Text = nbserie & " Séries"
                auteurs.Text = nbauteur & " Auteurs"

                scenaristes.Text = nbscenaristes & " Scénaristes (" & pcscenaristes & "%)"
                dessinateurs.Text = nbdessinateurs & " Dessinateurs (" & pcdessinateur & "%)"
                ' The doubled "&&" makes a WinForms label show one ampersand, because a single "&"
                ' would mark a mnemonic key.
                scenaristesdessinateurs.Text = scendess & " Scén. && Dess. (" & pcscendess & "%)"

                achattotal.Text = "Valeur totale de la collection à l'achat : " & sumprix & "€"
                cotetotal.Text = "Valeur totale de la collection à la cote : " & sumcote & "€"

                Dim currentdate As Date
                currentdate = Date.Today
                ' Date.Today is turned into text using the current culture's short date format.
                ' The same value goes into four controls.
                choose_date.Text = currentdate
                choose_dl.Text = currentdate
                print_date.Text = currentdate
                dat.Text = "Nous sommes le " & currentdate & "."

                'afiche l'user dans le panel a propos'
                Dim nom, n2 As String
                Dim lic As Integer
                ' OpenSubKey opens IS_GBU under the current user read-only and returns Nothing
                ' when the key is absent. That absent key is the demo case.
                Dim exists As RegistryKey = Registry.CurrentUser.OpenSubKey("IS_GBU")
                If (exists Is Nothing) Then
                    version_demo_or_complete.Text = "Version Démo"
                    version.Text = "Version Démo"
                Else
                    'Lecture de la clé
                    nom = exists.GetValue("Name")
                    n2 = exists.GetValue("Serial")
                    Dim registre As Long
                    'Test validite clé'
                    lic = Len(nom)
                    ' The expected serial is (Len(nom) + 5) multiplied by a fixed constant. The
                    ' product fits in a Long only while the name has at most 3629 characters; a
                    ' longer name raises OverflowException.
                    registre = (lic + 5) * 2537881579968412L
                    ' n2 is text and is converted implicitly to a number for this comparison. A
                    ' non-numeric Serial raises InvalidCastException, which leaves the handler
                    ' through Finally before the panels are shown.
                    If registre = n2 Then
                        version_demo_or_complete.Text = "Version Complète accordée à : " & nom & ""
                        version.Text = "License accordée à " & nom & "."
                    Else
                        exists = Registry.CurrentUser
                        ' On a mismatch the whole IS_GBU key is removed from the current user's
                        ' registry, so the next run shows the demo labels. In this run the version
                        ' labels keep whatever text they already had.
                        exists.DeleteSubKey("IS_GBU", True)
                        MsgBox("Un problème critique a été detecté dans la license du logiciel. Il est possible que votre clé soit sur liste noire. La clé a été annulée", MsgBoxStyle.Critical)
                    End If
                End If

                Dim bytesize As Long = 0
                ' FileLen returns the size in bytes of the file at the same relative path as the
                ' connection string, and throws if no file is found there.
                bytesize = FileLen(".\Resources\Collection.mdb")
                collec_size.Text = "Taille de la base : " & bytesize & " octets"

                ' The panels appear only after every value has been computed. An exception
                ' anywhere above leaves them hidden, or as a previous run left them.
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
        End If

        Finally
        ' This closes the shared connection after a full run, after the early warning branches,
        ' and when any query or conversion throws.
        NewConn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Runs the command and returns 0 when the result is DBNull, which is what SUM and AVG return
    ''' when there are no values. Any other result is returned unchanged as an Object for the caller
    ''' to convert, including Nothing, since IsDBNull(Nothing) is False.
    ''' </summary>
    Private Function ScalarOrZero(ByVal cmd As OleDbCommand) As Object
        Dim result As Object = cmd.ExecuteScalar()
        If IsDBNull(result) Then Return 0
        Return result
    End Function

End Class
