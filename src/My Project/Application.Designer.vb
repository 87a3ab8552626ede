Namespace My

    Partial Friend Class MyApplication

        'The main window is Form1's default instance, the Form1 that frmStyle reaches
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.SharpMapDemo.Form1
        End Sub
    End Class
End Namespace
