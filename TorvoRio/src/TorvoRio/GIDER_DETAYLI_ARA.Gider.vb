Namespace TorvoRio
Partial Class GIDER_DETAYLI_ARA

    ''' <summary>
    ''' Set by the window that opens the search: when KontrolTableGecTus is 1, closing the search
    ''' resets KAPATTIR.
    ''' </summary>
    Public KontrolTableGecTus As Integer
    Public KAPATTIR As Integer

End Class
End Namespace
