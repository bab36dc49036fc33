Namespace My

    'The Visual Basic application framework: the compiler's WindowsForms My template supplies
    'Sub Main, which runs this application and so opens the main form.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThrough()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.WindowsApplication1.Form1
        End Sub
    End Class
End Namespace
