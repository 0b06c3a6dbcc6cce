Imports System.Data
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' A user's session on a fresh copy of the collection: opens the main window the way the start
''' does, raises a control's event through its own On... method, and, while it lasts, closes each
''' message box the job shows with Answer and records its text, and cancels each other modal window,
''' recording its title.
''' </summary>
Public Class UserSession
    Implements IDisposable

    Public ReadOnly Collection As New TestCollection()
    Public ReadOnly Messages As New List(Of String)
    Public ReadOnly Dialogs As New List(Of String)
    Public Answer As DialogResult = DialogResult.OK
    Private WithEvents closer As New Timer With {.Interval = 50}
    Private opened As accueil

    Public Sub New()
        closer.Start()
    End Sub

    ''' <summary>The main window, opened (and its Load run) on first use.</summary>
    Public ReadOnly Property Window As accueil
        Get
            If opened Is Nothing Then
                opened = New accueil()
                opened.Show()
            End If
            Return opened
        End Get
    End Property

    Public Shared Sub Raise(target As Object, eventName As String, Optional e As EventArgs = Nothing)
        Dim handler = target.GetType().GetMethods(BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).
            First(Function(m) m.Name = "On" & eventName AndAlso m.GetParameters().Length = 1)
        handler.Invoke(target, {If(e, EventArgs.Empty)})
    End Sub

    ''' <summary>Enters, as a click does, the cell in column of the row whose keyColumn holds key.</summary>
    Public Shared Sub Pick(grid As DataGridView, keyColumn As Integer, key As String, column As Integer)
        grid.CurrentCell = Nothing
        grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(keyColumn).Value) = key).Cells(column)
    End Sub

    ''' <summary>The values of a grid's column, sorted.</summary>
    Public Shared Function Keys(grid As DataGridView, column As Integer) As String()
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(column).Value)).OrderBy(Function(k) k).ToArray()
    End Function

    Private Sub closer_Tick(sender As Object, e As EventArgs) Handles closer.Tick
        For Each shown In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
            If shown.GetType().Name = "MessageBoxForm" Then
                Messages.Add(CStr(shown.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(shown)))
                shown.DialogResult = Answer
            Else
                Dialogs.Add(shown.Text)
                shown.DialogResult = DialogResult.Cancel
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        opened?.Dispose()
        closer.Dispose()
    End Sub
End Class

''' <summary>
''' A copy of the shipped empty database and folders in a new folder, made the current directory
''' and the DataDirectory, as the program's own folder is when it runs; the shipped files stay
''' untouched.
''' </summary>
Public Class TestCollection
    Public ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())

    Public Sub New()
        For Each file In {"Resources/Collection.mdb", "Photos/noimage.jpg"}
            IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(IO.Path.Combine(Folder, file)))
            IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, file), IO.Path.Combine(Folder, file))
        Next
        IO.Directory.CreateDirectory(IO.Path.Combine(Folder, "Scans"))
        Environment.CurrentDirectory = Folder
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
    End Sub

    ''' <summary>Runs SQL through the program's own OleDbConnection, whose name the framework's also has.</summary>
    Public Function Execute(sql As String) As Object
        Dim type = GetType(accueil).Assembly.GetType("System.Data.OleDb.OleDbConnection")
        Using connection = CType(Activator.CreateInstance(type, "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb"), Common.DbConnection)
            connection.Open()
            Dim command = connection.CreateCommand()
            command.CommandText = sql
            Return If(sql.StartsWith("SELECT"), command.ExecuteScalar(), command.ExecuteNonQuery())
        End Using
    End Function
End Class
