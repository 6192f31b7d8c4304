Namespace My

    Partial Friend Class MyApplication

        'The main menu is the program's main form: closing it ends the program.
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.MIDAS.Form1
        End Sub
    End Class
End Namespace
