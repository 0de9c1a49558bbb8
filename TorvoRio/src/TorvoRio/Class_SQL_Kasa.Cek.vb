Namespace TorvoRio
Partial Public Class Class_SQL_Kasa

    Enum KOMISYON_ISLEM_DURUMU
        Genel_Takip_Tum_Komisyon_Durum
    End Enum

End Class
End Namespace
