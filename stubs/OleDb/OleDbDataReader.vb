' Stand-in for the Jet OLE DB provider (System.Data.OleDb), which Mono does not implement.
' The reader hands on the rows of the SQLite reader that its command opened.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbDataReader
        Inherits DbDataReader

        Private ReadOnly inner As SqliteDataReader

        Friend Sub New(ByVal inner As SqliteDataReader)
            Me.inner = inner
        End Sub

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return inner.Depth
            End Get
        End Property

        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return inner.FieldCount
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return inner.HasRows
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return inner.IsClosed
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return inner.RecordsAffected
            End Get
        End Property

        Default Public Overloads Overrides ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return inner(ordinal)
            End Get
        End Property

        Default Public Overloads Overrides ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return inner(name)
            End Get
        End Property

        Public Overrides Function Read() As Boolean
            Return inner.Read()
        End Function

        Public Overrides Function NextResult() As Boolean
            Return inner.NextResult()
        End Function

        Public Overrides Sub Close()
            inner.Close()
        End Sub

        Public Overrides Function GetSchemaTable() As DataTable
            Return inner.GetSchemaTable()
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return inner.GetEnumerator()
        End Function

        Public Overrides Function GetName(ByVal ordinal As Integer) As String
            Return inner.GetName(ordinal)
        End Function

        Public Overrides Function GetOrdinal(ByVal name As String) As Integer
            Return inner.GetOrdinal(name)
        End Function

        Public Overrides Function GetDataTypeName(ByVal ordinal As Integer) As String
            Return inner.GetDataTypeName(ordinal)
        End Function

        Public Overrides Function GetFieldType(ByVal ordinal As Integer) As Type
            Return inner.GetFieldType(ordinal)
        End Function

        Public Overrides Function GetValue(ByVal ordinal As Integer) As Object
            Return inner.GetValue(ordinal)
        End Function

        Public Overrides Function GetValues(ByVal values As Object()) As Integer
            Return inner.GetValues(values)
        End Function

        Public Overrides Function IsDBNull(ByVal ordinal As Integer) As Boolean
            Return inner.IsDBNull(ordinal)
        End Function

        Public Overrides Function GetBoolean(ByVal ordinal As Integer) As Boolean
            Return inner.GetBoolean(ordinal)
        End Function

        Public Overrides Function GetByte(ByVal ordinal As Integer) As Byte
            Return inner.GetByte(ordinal)
        End Function

        Public Overrides Function GetBytes(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer As Byte(), ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return inner.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetChar(ByVal ordinal As Integer) As Char
            Return inner.GetChar(ordinal)
        End Function

        Public Overrides Function GetChars(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer As Char(), ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return inner.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        ''' <summary>
        ''' Converts whatever is stored with CDate, so short date text in the current culture comes
        ''' back as a Date; System.Data.OleDb's GetDateTime throws InvalidCastException when the
        ''' column does not hold a date.
        ''' </summary>
        Public Overrides Function GetDateTime(ByVal ordinal As Integer) As Date
            Return CDate(inner.GetValue(ordinal))
        End Function

        Public Overrides Function GetDecimal(ByVal ordinal As Integer) As Decimal
            Return inner.GetDecimal(ordinal)
        End Function

        Public Overrides Function GetDouble(ByVal ordinal As Integer) As Double
            Return inner.GetDouble(ordinal)
        End Function

        Public Overrides Function GetFloat(ByVal ordinal As Integer) As Single
            Return inner.GetFloat(ordinal)
        End Function

        Public Overrides Function GetGuid(ByVal ordinal As Integer) As Guid
            Return inner.GetGuid(ordinal)
        End Function

        Public Overrides Function GetInt16(ByVal ordinal As Integer) As Short
            Return inner.GetInt16(ordinal)
        End Function

        Public Overrides Function GetInt32(ByVal ordinal As Integer) As Integer
            Return inner.GetInt32(ordinal)
        End Function

        Public Overrides Function GetInt64(ByVal ordinal As Integer) As Long
            Return inner.GetInt64(ordinal)
        End Function

        Public Overrides Function GetString(ByVal ordinal As Integer) As String
            Return inner.GetString(ordinal)
        End Function
    End Class
End Namespace
