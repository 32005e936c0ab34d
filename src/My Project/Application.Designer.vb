Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' The program starts with Form1, the default instance that frmgames writes to.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.hapen.Form1
        End Sub
    End Class
End Namespace
