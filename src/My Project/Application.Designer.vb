Namespace My

    'The Visual Basic application framework starts the program with Form1 as its main form.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.SILAPH3D.Form1
        End Sub
    End Class
End Namespace
