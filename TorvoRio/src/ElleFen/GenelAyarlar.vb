' Holds process-wide selections: the current record and row IDs, document type, depot order,
' record, form and cash-transfer modes, and a Block flag, together with the enums those modes use.
Namespace ElleFen
Module GenelAyarlar
    Public SeciliKayitID As Long = 0
    Public SeciliSatirID As Long = 0
    Public BelgeTuru As Byte
    Public DepoSiparisTipi As DepoSiparis
    Public KayitDurumuSecimi As KayitDurumu
    Public FormDurumuSecimi As FormDurumu
    Public FormTipiSecimi As FormTipi
    Public KasaTransferTipi As KasaTransfer
    Public Block As Boolean = False

    Public Enum FormTipi
        Normal = 0
    End Enum
    Public Enum KayitDurumu
        Acik = 0
        Kapali = 1
        ''' <summary>
        ''' No member has the value 2, so a stored 2 matches none of the names.
        ''' </summary>
        Iptal = 3
    End Enum
    Public Enum KasaTransfer
        Kasa = 0
        Banka = 1
        Cari = 2
    End Enum
    Public Enum FormDurumu
        Yeni = 0
        Duzenle = 1
        Sil = 2
        Goruntule = 3
    End Enum
    Public Enum DepoSiparis
        Giris = 0
        Cikis = 1
    End Enum

End Module
End Namespace
