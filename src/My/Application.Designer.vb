Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Gestionnaire_de_Collection_TelneTec.accueil
        End Sub
    End Class
End Namespace
