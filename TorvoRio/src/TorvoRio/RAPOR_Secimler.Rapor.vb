Namespace TorvoRio

' How the report centre (RAPORLAR_ANA) opens a report window from its search button: as a report. The
' report windows keep the choice for the caller; they list the same way whichever kind opened them.

Partial Public Class RAPOR_CARI_BAKIYELER
    Public Enum Secim
        Rapor
    End Enum
    Public RaporSecimi As Secim
End Class

Partial Public Class RAPOR_FATURA_HAREKETLER
    Public Enum Secim
        Rapor
    End Enum
    Public RaporSecimi As Secim
End Class

Partial Public Class RAPOR_STOKBAZLI_FATURA_HAREKETLER
    Public Enum Secim
        Rapor
    End Enum
    Public RaporSecimi As Secim
End Class

Partial Public Class RAPOR_BANKA_BAKIYELER
    Public Enum KartSecim
        Rapor
    End Enum
    Public Enum HareketSecim
        Rapor
    End Enum
    Public KartSecimi As KartSecim
    Public HareketSecimi As HareketSecim
End Class

Partial Public Class RAPOR_STOK_ENVANTER
    Public Enum KartSecim
        Rapor
    End Enum
    Public Enum HareketSecim
        Rapor
    End Enum
    Public KartSecimi As KartSecim
    Public HareketSecimi As HareketSecim
End Class

End Namespace
