Namespace My

    'The program starts the Visual Basic way: My.Application runs Form1 as its main form.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.prophecyexpert.Form1
        End Sub
    End Class
End Namespace
