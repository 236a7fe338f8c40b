Namespace My

    'Starts the program with Focuser as its main form.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.ZenleNo.Focuser
        End Sub
    End Class
End Namespace
