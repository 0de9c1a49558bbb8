Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' Form1 is the program's only window.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.GeriYukle.Form1
        End Sub

    End Class

End Namespace
