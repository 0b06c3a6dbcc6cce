Imports System.Data.OleDb

'''<summary>
'''Work shared by the TableAdapters of the collection's tables: one OleDbDataAdapter on
'''My.Settings.CollectionConnectionString1, whose commands are built from the typed table's columns
'''and keyed on one column.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public MustInherit Class CollectionTableAdapter
    Inherits Global.System.ComponentModel.Component
    
    ''' <summary>
    ''' Database table name, used in the generated SQL and as the source table that Update writes.
    ''' </summary>
    Private ReadOnly tableName As String
    
    ''' <summary>
    ''' Column named in the WHERE of the UPDATE and DELETE. It is matched against the row's original
    ''' value.
    ''' </summary>
    Private ReadOnly keyName As String
    
    ''' <summary>
    ''' Built on first use by Fill or Update, then reused. Its column list comes from the first
    ''' table passed in.
    ''' </summary>
    Private _adapter As OleDbDataAdapter
    
    Private _clearBeforeFill As Boolean = true
    
    Protected Sub New(ByVal tableName As String, ByVal keyName As String)
        MyBase.New
        Me.tableName = tableName
        Me.keyName = keyName
    End Sub
    
    Public Property ClearBeforeFill() As Boolean
        Get
            Return Me._clearBeforeFill
        End Get
        Set
            Me._clearBeforeFill = value
        End Set
    End Property
    
    '''<summary>Reads the whole table into dataTable, emptying it first when ClearBeforeFill.</summary>
    Public Overridable Function Fill(ByVal dataTable As DataTable) As Integer
        ' When ClearBeforeFill is False, rows are merged. With a primary key on the DataTable,
        ' existing rows are refreshed; without one, they are appended again.
        If (Me.ClearBeforeFill = true) Then
            dataTable.Clear
        End If
        Return Me.Adapter(dataTable).Fill(dataTable)
    End Function
    
    '''<summary>Writes the added, changed and deleted rows of the table in dataSet.</summary>
    Public Overridable Function Update(ByVal dataSet As DataSet) As Integer
        ' dataSet must hold a table named tableName. Update finds it through the mapping added in
        ' Adapter.
        Return Me.Adapter(dataSet.Tables(Me.tableName)).Update(dataSet, Me.tableName)
    End Function
    
    Private Function Adapter(ByVal table As DataTable) As OleDbDataAdapter
        If (Me._adapter Is Nothing) Then
            ' The connection is left closed. The adapter opens and closes it itself for each Fill
            ' or Update.
            Dim connection As New OleDbConnection(My.Settings.CollectionConnectionString1)
            Dim columns As New List(Of String)
            Dim written As New List(Of String)
            For Each column As DataColumn In table.Columns
                columns.Add("[" & column.ColumnName & "]")
                ' AutoIncrement columns are read but never written, so the database assigns their
                ' values.
                If Not column.AutoIncrement Then written.Add(column.ColumnName)
            Next
            Me._adapter = New OleDbDataAdapter("SELECT " & String.Join(", ", columns) & " FROM [" & Me.tableName & "]", connection)
            ' Maps the database table name to the typed table's name, so Fill and Update reach the
            ' right DataTable.
            Me._adapter.TableMappings.Add(Me.tableName, table.TableName)
            ' For columns Id (AutoIncrement), Nom and Prenom this gives "INSERT INTO [T] ([Nom],
            ' [Prenom]) VALUES (?, ?)".
            Dim insert As New OleDbCommand("INSERT INTO [" & Me.tableName & "] ([" & String.Join("], [", written) & "]) VALUES (" & String.Join(", ", written.ConvertAll(Function(c) "?")) & ")", connection)
            Dim update As New OleDbCommand("UPDATE [" & Me.tableName & "] SET " & String.Join(", ", written.ConvertAll(Function(c) "[" & c & "] = ?")) & " WHERE [" & Me.keyName & "] = ?", connection)
            Dim delete As New OleDbCommand("DELETE FROM [" & Me.tableName & "] WHERE [" & Me.keyName & "] = ?", connection)
            ' OleDb binds parameters by position, so they are added in the same order as the
            ' placeholders.
            For Each column As String In written
                AddParameter(insert, column, DataRowVersion.Current)
                AddParameter(update, column, DataRowVersion.Current)
            Next
            ' The key parameter comes last to match the WHERE. Using the Original version still
            ' finds the stored row after its key is edited.
            AddParameter(update, Me.keyName, DataRowVersion.Original)
            AddParameter(delete, Me.keyName, DataRowVersion.Original)
            Me._adapter.InsertCommand = insert
            Me._adapter.UpdateCommand = update
            Me._adapter.DeleteCommand = delete
        End If
        Return Me._adapter
    End Function
    
    Private Shared Sub AddParameter(ByVal command As OleDbCommand, ByVal column As String, ByVal version As DataRowVersion)
        Dim parameter = command.CreateParameter
        parameter.SourceColumn = column
        parameter.SourceVersion = version
        command.Parameters.Add(parameter)
    End Sub
End Class
