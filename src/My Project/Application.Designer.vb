Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' The main window is Form1's default instance, so the other windows that read Form1 find
        ''' the same form the user works on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.WindowsApplication2.Form1
        End Sub
    End Class
End Namespace
