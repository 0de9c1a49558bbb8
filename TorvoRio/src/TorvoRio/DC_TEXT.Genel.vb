Namespace TorvoRio
Partial Public Class DC_TEXT

    ''' <summary>
    ''' The same flag as KeyEnter: Enter moves the focus on to the next control.
    ''' </summary>
    Public Property KeyEnterTab As Boolean
        Get
            Return KeyEnter
        End Get
        Set(ByVal value As Boolean)
            KeyEnter = value
        End Set
    End Property
End Class
End Namespace
