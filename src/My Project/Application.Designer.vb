Namespace My

    'The program's start: the application framework opens Form1 as its main form.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.LCDCC.Form1
        End Sub

    End Class

End Namespace
