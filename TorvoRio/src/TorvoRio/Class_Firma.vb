Namespace TorvoRio
Partial Public Class Class_Firma
    ''' <summary>
    ''' Asked when the working year has no LISANS_KILIT row: the vendor's server gives the company's
    ''' registration state (0 when it can't be reached).
    ''' </summary>
    Public Function GetQueueConfig() As Byte
        Return New Class_MSQL().FIRMA_BILGILERI_AL(CStr(FIRMA_ID))
    End Function
End Class
End Namespace
