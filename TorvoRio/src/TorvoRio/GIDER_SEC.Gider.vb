Namespace TorvoRio
Partial Class GIDER_SEC

    ''' <summary>
    ''' The window whose expense box takes the expense picked here.
    ''' </summary>
    Public Enum SECIM_YERLERI
        Yok
        GIDER_HAREKET_DETAYLI_ARA
        GIDERLER_HAREKET_EKLE
    End Enum
    Public SECIM_YERI As SECIM_YERLERI

    ''' <summary>
    ''' The list that receives the movements a detailed search finds.
    ''' </summary>
    Public Enum ARAMA_YERLERI
        Yok
        GIDER_HAREKET_LISTESI
    End Enum
    Public ARAMA_YERI As ARAMA_YERLERI

End Class
End Namespace
