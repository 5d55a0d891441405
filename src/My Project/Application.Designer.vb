Namespace My

    'The application framework starts the program with Start as its main form.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.hcmanager.Start
        End Sub
    End Class
End Namespace
