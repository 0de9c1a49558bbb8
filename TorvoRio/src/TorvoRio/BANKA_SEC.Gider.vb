Namespace TorvoRio
Partial Public Class BANKA_SEC

    ''' <summary>
    ''' A window outside the picker's own selection list that asked for the pick (GIDER_HAREKET_DETAYLI_ARA).
    ''' </summary>
    Public Enum SECIM_YERLERI
        Yok
        GIDER_HAREKET_DETAYLI_ARA
    End Enum
    Public SECIM_YERI As SECIM_YERLERI

End Class
End Namespace
