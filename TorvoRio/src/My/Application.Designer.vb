Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' BASLA is the splash that starts the program; it leads to the login GIRIS.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.TorvoRio.BASLA
        End Sub

    End Class

End Namespace
