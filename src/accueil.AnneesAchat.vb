' Each click on one of the year labels annee2_label through annee20_label lists the ALBUMS rows
' whose DateAchat ends with the first four characters of that label's text. Every handler runs the
' same steps on its own: it cuts the year out of the label, opens a fresh OLE DB connection to the
' Jet database file, runs one parameterised LIKE query through a data adapter into a new DataSet,
' and binds the resulting table to albums_annee. No state is kept between clicks. The only thing
' the handlers share is the albums_annee control, and each click replaces its DataSource.
Imports System.Data.OleDb

Partial Public Class accueil
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the albums bought in the year printed on annee2_label. The same sequence is repeated
    ''' verbatim in every annee*_label handler below, so a change to the query, the path or the
    ''' binding has to be made in each of them.
    ''' </summary>
    Private Sub annee2_label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles annee2_label.Click

        Dim annee_text As String = annee2_label.Text

        ' Indexing a String yields a Char, which is converted implicitly to a one-character String
        ' here. A label text shorter than four characters makes one of these lookups throw
        ' IndexOutOfRangeException before any database work starts.
        Dim chiffre1 As String = annee_text(0)
        Dim chiffre2 As String = annee_text(1)
        Dim chiffre3 As String = annee_text(2)
        Dim chiffre4 As String = annee_text(3)

        ' Only the first four characters are kept, so a label reading "2005 (12)" gives annee =
        ' "2005". Anything after the fourth character is ignored.
        Dim annee As String = chiffre1 + chiffre2 + chiffre3 + chiffre4

        Dim ConnectString As String
        ' The Data Source path is relative, so the .mdb file is resolved against the process's
        ' current working directory rather than a fixed location. The Jet 4.0 provider is only
        ' available to 32-bit processes.
        ConnectString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb"

        Dim MyConnection As New System.Data.OleDb.OleDbConnection(ConnectString)

        ' The connection is opened explicitly, so Fill below does not open and close it itself. It
        ' stays open until the Close at the end of the handler.
        MyConnection.Open()


        Dim MyCommand As New OleDbCommand()


        MyCommand.Connection = MyConnection

        ' OLE DB commands bind parameters by position to each ? marker, so the name "@annee" given
        ' below has no effect. Only the order of the Parameters collection matters.
        MyCommand.CommandText = "SELECT * FROM ALBUMS WHERE DateAchat LIKE ?"
        ' The leading % makes the pattern match any DateAchat whose text ends with the year. For
        ' example, "%2005" matches a value written as "14/03/2005" but not one written as
        ' "2005/03/14".
        MyCommand.Parameters.AddWithValue("@annee", "%" + annee)

        Dim MyDataAdapter As New OleDbDataAdapter

        Dim MyDataSet As New DataSet
        Dim MyDataTable As New DataTable


        MyDataAdapter.SelectCommand = MyCommand

        ' Fill creates a table named ALBUMS inside the DataSet and loads every matching row. When
        ' nothing matches, the table still gets its columns and holds zero rows.
        MyDataAdapter.Fill(MyDataSet, "ALBUMS")

        MyDataTable = MyDataSet.Tables("ALBUMS")

        ' Binding replaces whatever an earlier click put in albums_annee, so the control shows
        ' only the rows for the most recently clicked year.
        albums_annee.DataSource = MyDataTable

        MyDataTable.Dispose()
        MyDataAdapter.Dispose()
        MyCommand.Dispose()

        ' Closing here is the last step. Each click therefore opens and closes its own connection,
        ' and no connection is reused across handlers.
        MyConnection.Close()

    End Sub

    ''' <summary>
    ''' Same lookup as annee2_label_Click, driven by the text of annee3_label.
    ''' </summary>
    Private Sub annee3_label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles annee3_label.Click

        ' The year comes from the label's current Text at click time, so whatever text the label
        ' holds when clicked decides the query.
        Dim annee_text As String = annee3_label.Text

        Dim chiffre1 As String = annee_text(0)
        Dim chiffre2 As String = annee_text(1)
        Dim chiffre3 As String = annee_text(2)
        Dim chiffre4 As String = annee_text(3)

        ' For a label reading exactly "1998", the four characters rebuild "1998" unchanged.
        Dim annee As String = chiffre1 + chiffre2 + chiffre3 + chiffre4

        Dim ConnectString As String
        ConnectString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb"

        Dim MyConnection As New System.Data.OleDb.OleDbConnection(ConnectString)

        MyConnection.Open()


        Dim MyCommand As New OleDbCommand()


        MyCommand.Connection = MyConnection

        MyCommand.CommandText = "SELECT * FROM ALBUMS WHERE DateAchat LIKE ?"
        ' With annee = "1998" the bound value is "%1998". Because % and _ are the wildcards under
        ' the OLE DB Jet provider, an underscore among the first four label characters would also
        ' act as a wildcard.
        MyCommand.Parameters.AddWithValue("@annee", "%" + annee)

        Dim MyDataAdapter As New OleDbDataAdapter

        Dim MyDataSet As New DataSet
        Dim MyDataTable As New DataTable


        MyDataAdapter.SelectCommand = MyCommand

        MyDataAdapter.Fill(MyDataSet, "ALBUMS")

        ' Tables("ALBUMS") finds the table by the name passed to Fill. The two strings must stay
        ' identical, or this lookup returns Nothing.
        MyDataTable = MyDataSet.Tables("ALBUMS")

        albums_annee.DataSource = MyDataTable

        MyDataTable.Dispose()
        MyDataAdapter.Dispose()
        MyCommand.Dispose()

        MyConnection.Close()

    End Sub

    ''' <summary>
    ''' Same lookup as the handlers above, reading annee4_label.
    ''' </summary>
    Private Sub annee4_label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles annee4_label.Click

        Dim annee_text As String = annee4_label.Text

        Dim chiffre1 As String = annee_text(0)
        Dim chiffre2 As String = annee_text(1)
        Dim chiffre3 As String = annee_text(2)
        Dim chiffre4 As String = annee_text(3)

        ' The result is always exactly four characters long, whatever the label's full length,
        ' provided the label holds at least four.
        Dim annee As String = chiffre1 + chiffre2 + chiffre3 + chiffre4

        Dim ConnectString As String
        ConnectString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb"

        Dim MyConnection As New System.Data.OleDb.OleDbConnection(ConnectString)

        MyConnection.Open()


        Dim MyCommand As New OleDbCommand()


        MyCommand.Connection = MyConnection

        MyCommand.CommandText = "SELECT * FROM ALBUMS WHERE DateAchat LIKE ?"
        ' A single parameter is added, matching the single ? in CommandText. Adding more without
        ' more markers would misalign positional binding.
        MyCommand.Parameters.AddWithValue("@annee", "%" + annee)

        Dim MyDataAdapter As New OleDbDataAdapter

        Dim MyDataSet As New DataSet
        Dim MyDataTable As New DataTable


        MyDataAdapter.SelectCommand = MyCommand

        ' The adapter uses MyCommand as its SELECT command. Fill runs it on the already open
        ' MyConnection.
        MyDataAdapter.Fill(MyDataSet, "ALBUMS")

        MyDataTable = MyDataSet.Tables("ALBUMS")

        albums_annee.DataSource = MyDataTable

        MyDataTable.Dispose()
        MyDataAdapter.Dispose()
        MyCommand.Dispose()

        MyConnection.Close()

    End Sub

    ''' <summary>
    ''' Same lookup, reading annee5_label.
    ''' </summary>
    Private Sub annee5_label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles annee5_label.Click

        ' Text is read once into annee_text, and all four characters are taken from that copy.
        Dim annee_text As String = annee5_label.Text

        Dim chiffre1 As String = annee_text(0)
        Dim chiffre2 As String = annee_text(1)
        Dim chiffre3 As String = annee_text(2)
        Dim chiffre4 As String = annee_text(3)

        Dim annee As String = chiffre1 + chiffre2 + chiffre3 + chiffre4

        Dim ConnectString As String
        ConnectString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb"

        Dim MyConnection As New System.Data.OleDb.OleDbConnection(ConnectString)

        MyConnection.Open()


        Dim MyCommand As New OleDbCommand()


        MyCommand.Connection = MyConnection

        MyCommand.CommandText = "SELECT * FROM ALBUMS WHERE DateAchat LIKE ?"
        ' The pattern has no trailing %, so a DateAchat that continues after the year, such as
        ' "2003 10:00", does not match "%2003".
        MyCommand.Parameters.AddWithValue("@annee", "%" + annee)

        Dim MyDataAdapter As New OleDbDataAdapter

        Dim MyDataSet As New DataSet
        Dim MyDataTable As New DataTable


        MyDataAdapter.SelectCommand = MyCommand

        ' Each click fills a new DataSet, so rows from a previous year are never merged into this
        ' result.
        MyDataAdapter.Fill(MyDataSet, "ALBUMS")

        MyDataTable = MyDataSet.Tables("ALBUMS")

        ' albums_annee receives the ALBUMS table, and its columns follow the SELECT *, so adding a
        ' column to ALBUMS changes what is displayed.
        albums_annee.DataSource = MyDataTable

        MyDataTable.Dispose()
        MyDataAdapter.Dispose()
        MyCommand.Dispose()

        MyConnection.Close()

    End Sub

    ''' <summary>
    ''' Same lookup, reading annee6_label.
    ''' </summary>
    Private Sub annee6_label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles annee6_label.Click

        Dim annee_text As String = annee6_label.Text

        Dim chiffre1 As String = annee_text(0)
        Dim chiffre2 As String = annee_text(1)
        Dim chiffre3 As String = annee_text(2)
        Dim chiffre4 As String = annee_text(3)

        Dim annee As String = chiffre1 + chiffre2 + chiffre3 + chiffre4

        Dim ConnectString As String
        ConnectString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb"

        Dim MyConnection As New System.Data.OleDb.OleDbConnection(ConnectString)

        MyConnection.Open()


        Dim MyCommand As New OleDbCommand()


        MyCommand.Connection = MyConnection

        MyCommand.CommandText = "SELECT * FROM ALBUMS WHERE DateAchat LIKE ?"
        ' The value is passed as a parameter rather than spliced into the SQL text, so a quote in
        ' the label text cannot alter the statement.
        MyCommand.Parameters.AddWithValue("@annee", "%" + annee)

        Dim MyDataAdapter As New OleDbDataAdapter

        Dim MyDataSet As New DataSet
        Dim MyDataTable As New DataTable


        MyDataAdapter.SelectCommand = MyCommand

        MyDataAdapter.Fill(MyDataSet, "ALBUMS")

        ' After Fill, this reassignment points MyDataTable at the filled table inside MyDataSet.
        MyDataTable = MyDataSet.Tables("ALBUMS")

        albums_annee.DataSource = MyDataTable

        MyDataTable.Dispose()
        MyDataAdapter.Dispose()
        MyCommand.Dispose()

        MyConnection.Close()

    End Sub

    ''' <summary>
    ''' Same lookup, reading annee7_label.
    ''' </summary>
    Private Sub annee7_label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles annee7_label.Click

        Dim annee_text As String = annee7_label.Text

        Dim chiffre1 As String = annee_text(0)
        Dim chiffre2 As String = annee_text(1)
        Dim chiffre3 As String = annee_text(2)
        Dim chiffre4 As String = annee_text(3)

        ' For example, label text "2010 albums" yields annee = "2010". Label text "10" throws at
        ' annee_text(2).
        Dim annee As String = chiffre1 + chiffre2 + chiffre3 + chiffre4

        Dim ConnectString As String
        ConnectString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb"

        Dim MyConnection As New System.Data.OleDb.OleDbConnection(ConnectString)

        MyConnection.Open()


        Dim MyCommand As New OleDbCommand()


        MyCommand.Connection = MyConnection

        MyCommand.CommandText = "SELECT * FROM ALBUMS WHERE DateAchat LIKE ?"
        ' Example trace: with annee = "2010", the query becomes SELECT * FROM ALBUMS WHERE
        ' DateAchat LIKE '%2010', with the value bound rather than concatenated.
        MyCommand.Parameters.AddWithValue("@annee", "%" + annee)

        Dim MyDataAdapter As New OleDbDataAdapter

        Dim MyDataSet As New DataSet
        Dim MyDataTable As New DataTable


        MyDataAdapter.SelectCommand = MyCommand

        MyDataAdapter.Fill(MyDataSet, "ALBUMS")

        MyDataTable = MyDataSet.Tables("ALBUMS")

        ' The binding replaces the previous DataSource in one assignment, so there is no moment
        ' where rows from two years are shown together.
        albums_annee.DataSource = MyDataTable

        MyDataTable.Dispose()
        MyDataAdapter.Dispose()
        MyCommand.Dispose()

        MyConnection.Close()

    End Sub

    ''' <summary>
    ''' Same lookup, reading annee8_label.
    ''' </summary>
    Private Sub annee8_label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles annee8_label.Click

        Dim annee_text As String = annee8_label.Text

        Dim chiffre1 As String = annee_text(0)
        Dim chiffre2 As String = annee_text(1)
        Dim chiffre3 As String = annee_text(2)
        Dim chiffre4 As String = annee_text(3)

        Dim annee As String = chiffre1 + chiffre2 + chiffre3 + chiffre4

        Dim ConnectString As String
        ConnectString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb"

        Dim MyConnection As New System.Data.OleDb.OleDbConnection(ConnectString)

        ' Open throws if the .mdb file is not found at the relative path. In that case no query
        ' runs and the displayed rows stay as they were.
        MyConnection.Open()


        Dim MyCommand As New OleDbCommand()


        MyCommand.Connection = MyConnection

        MyCommand.CommandText = "SELECT * FROM ALBUMS WHERE DateAchat LIKE ?"
        ' The match is on the end of DateAchat's text, so the year must be the last four
        ' characters of the stored value for a row to appear.
        MyCommand.Parameters.AddWithValue("@annee", "%" + annee)

        Dim MyDataAdapter As New OleDbDataAdapter

        Dim MyDataSet As New DataSet
        Dim MyDataTable As New DataTable


        MyDataAdapter.SelectCommand = MyCommand

        ' The second argument names the table that Fill creates or fills in the DataSet. It is the
        ' same name used in the lookup just after.
        MyDataAdapter.Fill(MyDataSet, "ALBUMS")

        MyDataTable = MyDataSet.Tables("ALBUMS")

        albums_annee.DataSource = MyDataTable

        MyDataTable.Dispose()
        MyDataAdapter.Dispose()
        MyCommand.Dispose()

        MyConnection.Close()

    End Sub

    ''' <summary>
    ''' Same lookup, reading annee9_label.
    ''' </summary>
    Private Sub annee9_label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles annee9_label.Click

        Dim annee_text As String = annee9_label.Text

        Dim chiffre1 As String = annee_text(0)
        Dim chiffre2 As String = annee_text(1)
        Dim chiffre3 As String = annee_text(2)
        Dim chiffre4 As String = annee_text(3)

        ' The four pieces are joined with +, which on two Strings concatenates. "2" + "0" + "0" +
        ' "7" gives "2007".
        Dim annee As String = chiffre1 + chiffre2 + chiffre3 + chiffre4

        Dim ConnectString As String
        ConnectString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb"

        Dim MyConnection As New System.Data.OleDb.OleDbConnection(ConnectString)

        MyConnection.Open()


        Dim MyCommand As New OleDbCommand()


        MyCommand.Connection = MyConnection

        MyCommand.CommandText = "SELECT * FROM ALBUMS WHERE DateAchat LIKE ?"
        ' Given annee = "2007", the parameter value is "%2007", which matches any stored text
        ' ending in 2007.
        MyCommand.Parameters.AddWithValue("@annee", "%" + annee)

        Dim MyDataAdapter As New OleDbDataAdapter

        Dim MyDataSet As New DataSet
        Dim MyDataTable As New DataTable


        MyDataAdapter.SelectCommand = MyCommand

        MyDataAdapter.Fill(MyDataSet, "ALBUMS")

        MyDataTable = MyDataSet.Tables("ALBUMS")

        ' Only albums_annee is updated here, and the label itself is left unchanged.
        albums_annee.DataSource = MyDataTable

        MyDataTable.Dispose()
        MyDataAdapter.Dispose()
        MyCommand.Dispose()

        MyConnection.Close()

    End Sub

    ''' <summary>
    ''' Same lookup, reading annee10_label.
    ''' </summary>
    Private Sub annee10_label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles annee10_label.Click

        Dim annee_text As String = annee10_label.Text

        Dim chiffre1 As String = annee_text(0)
        Dim chiffre2 As String = annee_text(1)
        Dim chiffre3 As String = annee_text(2)
        Dim chiffre4 As String = annee_text(3)

        ' Characters are copied as text, not parsed as a number, so a label starting with letters
        ' still produces a pattern. It simply matches rows ending in those letters.
        Dim annee As String = chiffre1 + chiffre2 + chiffre3 + chiffre4

        Dim ConnectString As String
        ConnectString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb"

        Dim MyConnection As New System.Data.OleDb.OleDbConnection(ConnectString)

        MyConnection.Open()


        Dim MyCommand As New OleDbCommand()


        MyCommand.Connection = MyConnection

        MyCommand.CommandText = "SELECT * FROM ALBUMS WHERE DateAchat LIKE ?"
        ' The % goes before the year only, which anchors the year to the end of DateAchat.
        MyCommand.Parameters.AddWithValue("@annee", "%" + annee)

        Dim MyDataAdapter As New OleDbDataAdapter

        Dim MyDataSet As New DataSet
        Dim MyDataTable As New DataTable


        MyDataAdapter.SelectCommand = MyCommand

        MyDataAdapter.Fill(MyDataSet, "ALBUMS")

        MyDataTable = MyDataSet.Tables("ALBUMS")

        albums_annee.DataSource = MyDataTable

        MyDataTable.Dispose()
        MyDataAdapter.Dispose()
        MyCommand.Dispose()

        MyConnection.Close()

    End Sub

    ''' <summary>
    ''' Same lookup, reading annee11_label.
    ''' </summary>
    Private Sub annee11_label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles annee11_label.Click

        Dim annee_text As String = annee11_label.Text

        Dim chiffre1 As String = annee_text(0)
        Dim chiffre2 As String = annee_text(1)
        Dim chiffre3 As String = annee_text(2)
        Dim chiffre4 As String = annee_text(3)

        Dim annee As String = chiffre1 + chiffre2 + chiffre3 + chiffre4

        Dim ConnectString As String
        ConnectString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb"

        Dim MyConnection As New System.Data.OleDb.OleDbConnection(ConnectString)

        MyConnection.Open()


        Dim MyCommand As New OleDbCommand()


        MyCommand.Connection = MyConnection

        MyCommand.CommandText = "SELECT * FROM ALBUMS WHERE DateAchat LIKE ?"
        ' The bound value is a String, so AddWithValue infers a text parameter type for the LIKE
        ' comparison.
        MyCommand.Parameters.AddWithValue("@annee", "%" + annee)

        Dim MyDataAdapter As New OleDbDataAdapter

        Dim MyDataSet As New DataSet
        Dim MyDataTable As New DataTable


        MyDataAdapter.SelectCommand = MyCommand

        ' If the query fails, for example because the ALBUMS table or the DateAchat column is
        ' missing, Fill throws and the steps after it in this handler do not run.
        MyDataAdapter.Fill(MyDataSet, "ALBUMS")

        MyDataTable = MyDataSet.Tables("ALBUMS")

        albums_annee.DataSource = MyDataTable

        MyDataTable.Dispose()
        MyDataAdapter.Dispose()
        MyCommand.Dispose()

        MyConnection.Close()

    End Sub

    ''' <summary>
    ''' Same lookup, reading annee12_label.
    ''' </summary>
    Private Sub annee12_label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles annee12_label.Click

        Dim annee_text As String = annee12_label.Text

        Dim chiffre1 As String = annee_text(0)
        Dim chiffre2 As String = annee_text(1)
        Dim chiffre3 As String = annee_text(2)
        Dim chiffre4 As String = annee_text(3)

        ' Label text "2001" gives annee = "2001". Label text "2001-2002" also gives "2001",
        ' because only four characters are kept.
        Dim annee As String = chiffre1 + chiffre2 + chiffre3 + chiffre4

        Dim ConnectString As String
        ConnectString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb"

        Dim MyConnection As New System.Data.OleDb.OleDbConnection(ConnectString)

        MyConnection.Open()


        Dim MyCommand As New OleDbCommand()


        MyCommand.Connection = MyConnection

        MyCommand.CommandText = "SELECT * FROM ALBUMS WHERE DateAchat LIKE ?"
        ' "%2001" matches stored values ending in 2001, whichever separator or day-month layout
        ' precedes the year.
        MyCommand.Parameters.AddWithValue("@annee", "%" + annee)

        Dim MyDataAdapter As New OleDbDataAdapter

        Dim MyDataSet As New DataSet
        Dim MyDataTable As New DataTable


        MyDataAdapter.SelectCommand = MyCommand

        MyDataAdapter.Fill(MyDataSet, "ALBUMS")

        MyDataTable = MyDataSet.Tables("ALBUMS")

        albums_annee.DataSource = MyDataTable

        MyDataTable.Dispose()
        MyDataAdapter.Dispose()
        MyCommand.Dispose()

        MyConnection.Close()

    End Sub

    ''' <summary>
    ''' Same lookup, reading annee13_label.
    ''' </summary>
    Private Sub annee13_label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles annee13_label.Click

        Dim annee_text As String = annee13_label.Text

        Dim chiffre1 As String = annee_text(0)
        Dim chiffre2 As String = annee_text(1)
        Dim chiffre3 As String = annee_text(2)
        Dim chiffre4 As String = annee_text(3)

        Dim annee As String = chiffre1 + chiffre2 + chiffre3 + chiffre4

        Dim ConnectString As String
        ConnectString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb"

        Dim MyConnection As New System.Data.OleDb.OleDbConnection(ConnectString)

        MyConnection.Open()


        Dim MyCommand As New OleDbCommand()


        MyCommand.Connection = MyConnection

        MyCommand.CommandText = "SELECT * FROM ALBUMS WHERE DateAchat LIKE ?"
        ' Positional binding means this first parameter fills the only ? in the WHERE clause.
        MyCommand.Parameters.AddWithValue("@annee", "%" + annee)

        Dim MyDataAdapter As New OleDbDataAdapter

        Dim MyDataSet As New DataSet
        Dim MyDataTable As New DataTable


        MyDataAdapter.SelectCommand = MyCommand

        MyDataAdapter.Fill(MyDataSet, "ALBUMS")

        MyDataTable = MyDataSet.Tables("ALBUMS")

        ' The bound control receives every column returned by SELECT *, in table order.
        albums_annee.DataSource = MyDataTable

        MyDataTable.Dispose()
        MyDataAdapter.Dispose()
        MyCommand.Dispose()

        MyConnection.Close()

    End Sub

    ''' <summary>
    ''' Same lookup, reading annee14_label.
    ''' </summary>
    Private Sub annee14_label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles annee14_label.Click

        Dim annee_text As String = annee14_label.Text

        Dim chiffre1 As String = annee_text(0)
        Dim chiffre2 As String = annee_text(1)
        Dim chiffre3 As String = annee_text(2)
        Dim chiffre4 As String = annee_text(3)

        ' Leading spaces in the label would be kept as part of the four characters. " 2004" gives
        ' " 200", and that pattern then has to match the end of DateAchat.
        Dim annee As String = chiffre1 + chiffre2 + chiffre3 + chiffre4

        Dim ConnectString As String
        ConnectString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb"

        Dim MyConnection As New System.Data.OleDb.OleDbConnection(ConnectString)

        MyConnection.Open()


        Dim MyCommand As New OleDbCommand()


        MyCommand.Connection = MyConnection

        MyCommand.CommandText = "SELECT * FROM ALBUMS WHERE DateAchat LIKE ?"
        ' With annee = " 200", the pattern "% 200" would require a space followed by 200 at the
        ' end of the stored text.
        MyCommand.Parameters.AddWithValue("@annee", "%" + annee)

        Dim MyDataAdapter As New OleDbDataAdapter

        Dim MyDataSet As New DataSet
        Dim MyDataTable As New DataTable


        MyDataAdapter.SelectCommand = MyCommand

        MyDataAdapter.Fill(MyDataSet, "ALBUMS")

        MyDataTable = MyDataSet.Tables("ALBUMS")

        albums_annee.DataSource = MyDataTable

        MyDataTable.Dispose()
        MyDataAdapter.Dispose()
        MyCommand.Dispose()

        MyConnection.Close()

    End Sub

    ''' <summary>
    ''' Same lookup, reading annee15_label.
    ''' </summary>
    Private Sub annee15_label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles annee15_label.Click

        Dim annee_text As String = annee15_label.Text

        Dim chiffre1 As String = annee_text(0)
        Dim chiffre2 As String = annee_text(1)
        Dim chiffre3 As String = annee_text(2)
        Dim chiffre4 As String = annee_text(3)

        Dim annee As String = chiffre1 + chiffre2 + chiffre3 + chiffre4

        Dim ConnectString As String
        ConnectString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb"

        Dim MyConnection As New System.Data.OleDb.OleDbConnection(ConnectString)

        MyConnection.Open()


        Dim MyCommand As New OleDbCommand()


        MyCommand.Connection = MyConnection

        MyCommand.CommandText = "SELECT * FROM ALBUMS WHERE DateAchat LIKE ?"
        ' The wildcard is added in the parameter value, not in the SQL text. The statement itself
        ' therefore stays the same for every year.
        MyCommand.Parameters.AddWithValue("@annee", "%" + annee)

        Dim MyDataAdapter As New OleDbDataAdapter

        Dim MyDataSet As New DataSet
        Dim MyDataTable As New DataTable


        MyDataAdapter.SelectCommand = MyCommand

        ' Fill loads every matching row at once, with no paging. The row count equals the number
        ' of ALBUMS rows whose DateAchat ends with the year.
        MyDataAdapter.Fill(MyDataSet, "ALBUMS")

        MyDataTable = MyDataSet.Tables("ALBUMS")

        albums_annee.DataSource = MyDataTable

        MyDataTable.Dispose()
        MyDataAdapter.Dispose()
        MyCommand.Dispose()

        MyConnection.Close()

    End Sub

    ''' <summary>
    ''' Same lookup, reading annee16_label.
    ''' </summary>
    Private Sub annee16_label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles annee16_label.Click

        Dim annee_text As String = annee16_label.Text

        Dim chiffre1 As String = annee_text(0)
        Dim chiffre2 As String = annee_text(1)
        Dim chiffre3 As String = annee_text(2)
        Dim chiffre4 As String = annee_text(3)

        Dim annee As String = chiffre1 + chiffre2 + chiffre3 + chiffre4

        Dim ConnectString As String
        ConnectString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb"

        Dim MyConnection As New System.Data.OleDb.OleDbConnection(ConnectString)

        MyConnection.Open()


        Dim MyCommand As New OleDbCommand()


        MyCommand.Connection = MyConnection

        MyCommand.CommandText = "SELECT * FROM ALBUMS WHERE DateAchat LIKE ?"
        ' With annee = "1985", only DateAchat values ending in "1985" are returned. A value such
        ' as "1985-06" would not match.
        MyCommand.Parameters.AddWithValue("@annee", "%" + annee)

        Dim MyDataAdapter As New OleDbDataAdapter

        Dim MyDataSet As New DataSet
        Dim MyDataTable As New DataTable


        MyDataAdapter.SelectCommand = MyCommand

        MyDataAdapter.Fill(MyDataSet, "ALBUMS")

        MyDataTable = MyDataSet.Tables("ALBUMS")

        ' Reassigning DataSource makes the control rebuild its rows from this table.
        albums_annee.DataSource = MyDataTable

        MyDataTable.Dispose()
        MyDataAdapter.Dispose()
        MyCommand.Dispose()

        MyConnection.Close()

    End Sub

    ''' <summary>
    ''' Same lookup, reading annee17_label.
    ''' </summary>
    Private Sub annee17_label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles annee17_label.Click

        Dim annee_text As String = annee17_label.Text

        Dim chiffre1 As String = annee_text(0)
        Dim chiffre2 As String = annee_text(1)
        Dim chiffre3 As String = annee_text(2)
        Dim chiffre4 As String = annee_text(3)

        Dim annee As String = chiffre1 + chiffre2 + chiffre3 + chiffre4

        Dim ConnectString As String
        ConnectString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb"

        Dim MyConnection As New System.Data.OleDb.OleDbConnection(ConnectString)

        MyConnection.Open()


        Dim MyCommand As New OleDbCommand()


        MyCommand.Connection = MyConnection

        MyCommand.CommandText = "SELECT * FROM ALBUMS WHERE DateAchat LIKE ?"
        ' The parameter list is rebuilt on a new OleDbCommand at each click, so values from
        ' earlier clicks never accumulate.
        MyCommand.Parameters.AddWithValue("@annee", "%" + annee)

        Dim MyDataAdapter As New OleDbDataAdapter

        Dim MyDataSet As New DataSet
        Dim MyDataTable As New DataTable


        MyDataAdapter.SelectCommand = MyCommand

        MyDataAdapter.Fill(MyDataSet, "ALBUMS")

        MyDataTable = MyDataSet.Tables("ALBUMS")

        albums_annee.DataSource = MyDataTable

        MyDataTable.Dispose()
        MyDataAdapter.Dispose()
        MyCommand.Dispose()

        MyConnection.Close()

    End Sub

    ''' <summary>
    ''' Same lookup, reading annee18_label.
    ''' </summary>
    Private Sub annee18_label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles annee18_label.Click

        Dim annee_text As String = annee18_label.Text

        Dim chiffre1 As String = annee_text(0)
        Dim chiffre2 As String = annee_text(1)
        Dim chiffre3 As String = annee_text(2)
        Dim chiffre4 As String = annee_text(3)

        Dim annee As String = chiffre1 + chiffre2 + chiffre3 + chiffre4

        Dim ConnectString As String
        ConnectString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb"

        Dim MyConnection As New System.Data.OleDb.OleDbConnection(ConnectString)

        MyConnection.Open()


        Dim MyCommand As New OleDbCommand()


        MyCommand.Connection = MyConnection

        MyCommand.CommandText = "SELECT * FROM ALBUMS WHERE DateAchat LIKE ?"
        ' The leading % lets any prefix of any length precede the year, including an empty one. A
        ' DateAchat of exactly "1999" matches "%1999".
        MyCommand.Parameters.AddWithValue("@annee", "%" + annee)

        Dim MyDataAdapter As New OleDbDataAdapter

        Dim MyDataSet As New DataSet
        Dim MyDataTable As New DataTable


        MyDataAdapter.SelectCommand = MyCommand

        MyDataAdapter.Fill(MyDataSet, "ALBUMS")

        MyDataTable = MyDataSet.Tables("ALBUMS")

        albums_annee.DataSource = MyDataTable

        MyDataTable.Dispose()
        MyDataAdapter.Dispose()
        MyCommand.Dispose()

        MyConnection.Close()

    End Sub

    ''' <summary>
    ''' Same lookup, reading annee19_label.
    ''' </summary>
    Private Sub annee19_label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles annee19_label.Click

        Dim annee_text As String = annee19_label.Text

        Dim chiffre1 As String = annee_text(0)
        Dim chiffre2 As String = annee_text(1)
        Dim chiffre3 As String = annee_text(2)
        Dim chiffre4 As String = annee_text(3)

        Dim annee As String = chiffre1 + chiffre2 + chiffre3 + chiffre4

        Dim ConnectString As String
        ConnectString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb"

        Dim MyConnection As New System.Data.OleDb.OleDbConnection(ConnectString)

        MyConnection.Open()


        Dim MyCommand As New OleDbCommand()


        MyCommand.Connection = MyConnection

        MyCommand.CommandText = "SELECT * FROM ALBUMS WHERE DateAchat LIKE ?"
        ' As in every handler, the year text is used as it stands. A label holding "19_9" would
        ' also match values ending in 1909 or 1989, because _ stands for any single character.
        MyCommand.Parameters.AddWithValue("@annee", "%" + annee)

        Dim MyDataAdapter As New OleDbDataAdapter

        Dim MyDataSet As New DataSet
        Dim MyDataTable As New DataTable


        MyDataAdapter.SelectCommand = MyCommand

        MyDataAdapter.Fill(MyDataSet, "ALBUMS")

        MyDataTable = MyDataSet.Tables("ALBUMS")

        albums_annee.DataSource = MyDataTable

        MyDataTable.Dispose()
        MyDataAdapter.Dispose()
        MyCommand.Dispose()

        MyConnection.Close()

    End Sub

    ''' <summary>
    ''' Last of the year handlers, reading annee20_label, with the same steps as the others.
    ''' </summary>
    Private Sub annee20_label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles annee20_label.Click

        Dim annee_text As String = annee20_label.Text

        Dim chiffre1 As String = annee_text(0)
        Dim chiffre2 As String = annee_text(1)
        Dim chiffre3 As String = annee_text(2)
        Dim chiffre4 As String = annee_text(3)

        ' Example: label text "2020" gives annee = "2020". Text of three characters or fewer fails
        ' at one of the indexing lines above.
        Dim annee As String = chiffre1 + chiffre2 + chiffre3 + chiffre4

        Dim ConnectString As String
        ConnectString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb"

        Dim MyConnection As New System.Data.OleDb.OleDbConnection(ConnectString)

        MyConnection.Open()


        Dim MyCommand As New OleDbCommand()


        MyCommand.Connection = MyConnection

        MyCommand.CommandText = "SELECT * FROM ALBUMS WHERE DateAchat LIKE ?"
        ' The bound value "%2020" selects rows whose DateAchat text ends in 2020.
        MyCommand.Parameters.AddWithValue("@annee", "%" + annee)

        Dim MyDataAdapter As New OleDbDataAdapter

        Dim MyDataSet As New DataSet
        Dim MyDataTable As New DataTable


        MyDataAdapter.SelectCommand = MyCommand

        MyDataAdapter.Fill(MyDataSet, "ALBUMS")

        MyDataTable = MyDataSet.Tables("ALBUMS")

        ' This assignment is the step that changes what the user sees. Everything before it only
        ' prepares the table.
        albums_annee.DataSource = MyDataTable

        MyDataTable.Dispose()
        MyDataAdapter.Dispose()
        MyCommand.Dispose()

        ' Close ends the handler's work with the database, and the connection is not kept for the
        ' next click.
        MyConnection.Close()

    End Sub

End Class
