' Stand-in for the Jet OLE DB provider (System.Data.OleDb), which Mono does not implement.
' DbDataAdapter does Fill and Update through the stand-in's commands.
Imports System.Data.Common

Namespace Global.System.Data.OleDb

    Public Class OleDbDataAdapter
        Inherits DbDataAdapter

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub
    End Class
End Namespace
