' Stand-in for the Jet OLE DB provider (System.Data.OleDb), which Mono does not implement.
' The command runs its SQL on SQLite through Mono.Data.Sqlite, the way Jet would have run it:
' "?" parameters bind by position whatever their names, a Date is stored as the short date text
' of the current culture, and what a statement writes as text into a number, currency or yes/no
' column is stored as a number read in the current culture (a date column refuses text that is no
' date); a statement that fails, or writes such a value, throws and leaves the table unchanged.
Imports System.Data.Common
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbCommand
        Inherits DbCommand

        Private ReadOnly _parameters As New OleDbParameterCollection()
        Private _connection As OleDbConnection
        Private _commandText As String = ""

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            _commandText = cmdText
            _connection = connection
        End Sub

        Public Overrides Property CommandText As String
            Get
                Return _commandText
            End Get
            Set(ByVal value As String)
                _commandText = value
            End Set
        End Property

        ''' <summary>
        ''' Starts at 0 and is never passed to SQLite, while System.Data.OleDb's CommandTimeout
        ''' defaults to 30 seconds.
        ''' </summary>
        Public Overrides Property CommandTimeout As Integer
        ''' <summary>
        ''' Stored but never read, so a command always runs as SQL text, unlike System.Data.OleDb,
        ''' which honours StoredProcedure and TableDirect.
        ''' </summary>
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.None
        Protected Overrides Property DbTransaction As DbTransaction

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As DbConnection)
                _connection = CType(value, OleDbConnection)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        ''' <summary>
        ''' Empty in this stub; System.Data.OleDb's Cancel tries to stop the running command.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        ''' <summary>
        ''' Empty in this stub; System.Data.OleDb's Prepare prepares the command on the data source.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return New OleDbDataReader(Bound().ExecuteReader(behavior))
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Return Bound().ExecuteScalar()
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Dim written = Regex.Match(_commandText, "^\s*(?:INSERT\s+INTO|UPDATE)\s+\[?(\w+)", RegexOptions.IgnoreCase)
            If Not written.Success Then Return Bound().ExecuteNonQuery()
            Using transaction = _connection.Inner.BeginTransaction()
                Dim count = Bound().ExecuteNonQuery()
                StoreAsJet(written.Groups(1).Value)
                transaction.Commit()
                Return count
            End Using
        End Function

        Private Function Bound() As SqliteCommand
            Dim command As New SqliteCommand(_commandText, _connection.Inner)
            For Each parameter As DbParameter In _parameters
                Dim value = parameter.Value
                ' A Date goes to SQLite as short date text of the current culture, where
                ' System.Data.OleDb hands it to the provider as a date.
                If TypeOf value Is Date Then value = CDate(value).ToShortDateString()
                command.Parameters.Add(New SqliteParameter() With {.Value = value})
            Next
            Return command
        End Function

        ' Rewrites the text that the statement left in the table's typed columns as Jet stores it.
        Private Sub StoreAsJet(ByVal table As String)
            Dim columns As New List(Of String())
            Using info As New SqliteCommand("PRAGMA table_info([" & table & "])", _connection.Inner), reader = info.ExecuteReader()
                While reader.Read()
                    columns.Add({reader.GetString(1), reader.GetString(2).ToUpperInvariant()})
                End While
            End Using
            For Each column In columns.Where(Function(c) c(1) <> "TEXT")
                Dim texts As New List(Of Object())
                Using query As New SqliteCommand("SELECT rowid, CAST([" & column(0) & "] AS TEXT) FROM [" & table & "] WHERE typeof([" & column(0) & "]) = 'text'", _connection.Inner), reader = query.ExecuteReader()
                    While reader.Read()
                        texts.Add({reader.GetInt64(0), reader.GetString(1)})
                    End While
                End Using
                For Each row In texts
                    Dim text = CStr(row(1))
                    Dim number As Decimal, flag As Boolean, day As Date
                    If column(1) = "DATETEXT" AndAlso Date.TryParse(text, day) Then Continue For
                    If column(1) = "YESNO" AndAlso Boolean.TryParse(text, flag) Then
                        number = If(flag, 1, 0)
                    ElseIf column(1) = "DATETEXT" OrElse Not Decimal.TryParse(text, NumberStyles.Number, CultureInfo.CurrentCulture, number) Then
                        Throw New InvalidCastException("Type de données incompatible dans l'expression du critère : '" & text & "' dans " & table & "." & column(0))
                    ElseIf column(1) = "YESNO" Then
                        number = If(number <> 0, 1, 0)
                    End If
                    Using store As New SqliteCommand("UPDATE [" & table & "] SET [" & column(0) & "] = ? WHERE rowid = ?", _connection.Inner)
                        store.Parameters.Add(New SqliteParameter() With {.Value = CDbl(number)})
                        store.Parameters.Add(New SqliteParameter() With {.Value = row(0)})
                        store.ExecuteNonQuery()
                    End Using
                Next
            Next
        End Sub
    End Class
End Namespace
