Namespace My

    'Visual Basic's application framework: the default instance of Form_Main is the main form.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.ZalriVio.Form_Main
        End Sub
    End Class
End Namespace
