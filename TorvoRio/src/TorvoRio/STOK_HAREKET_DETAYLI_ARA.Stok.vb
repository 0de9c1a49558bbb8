Namespace TorvoRio
Partial Public Class STOK_HAREKET_DETAYLI_ARA

    Public Enum SecimTuru
        STOK
    End Enum

    Public Enum CariSecimTuru
        CARI
    End Enum

    Public Enum ListeTuru
        STOK_HAREKET
    End Enum

    ''' <summary>
    ''' What the selection form is opened for, and which list a detailed search fills; the search screen sets
    ''' them before it opens the selection form or fills it.
    ''' </summary>
    Private SECIM_TURU As SecimTuru
    Private CARI_SECIM_TURU As CariSecimTuru
    Private LISTE_TURU As ListeTuru

End Class
End Namespace
