Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a job as a user does: raises a control's event through its own On... method, and, while
''' the session lasts, closes each message box the job shows with Answer and records its text.
''' </summary>
Public Class UserSession
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Public Answer As DialogResult = DialogResult.OK
    Private WithEvents closer As New Timer With {.Interval = 50}

    Public Sub New()
        closer.Start()
    End Sub

    Public Shared Sub Raise(target As Object, eventName As String, Optional e As EventArgs = Nothing)
        Dim handler = target.GetType().GetMethods(BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).
            First(Function(m) m.Name = "On" & eventName AndAlso m.GetParameters().Length = 1)
        handler.Invoke(target, {If(e, EventArgs.Empty)})
    End Sub

    Private Sub closer_Tick(sender As Object, e As EventArgs) Handles closer.Tick
        For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
            Messages.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box)))
            box.DialogResult = Answer
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        closer.Dispose()
    End Sub
End Class

''' <summary>
''' A copy of the shipped empty database in a new folder, made the current directory and the
''' DataDirectory, as the program's own folder is when it runs; the shipped file stays untouched.
''' </summary>
Public Class TestCollection
    Public ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())

    Public Sub New()
        IO.Directory.CreateDirectory(IO.Path.Combine(Folder, "Resources"))
        IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Resources", "Collection.mdb"), IO.Path.Combine(Folder, "Resources", "Collection.mdb"))
        Environment.CurrentDirectory = Folder
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
    End Sub
End Class
