' Holds process-wide values: the Cls_CekSenet add and movement types, status, portfolio,
' currency-rate type, and the current record and barcode IDs, which all start at 0.
Imports TorvoRio

Namespace ElleFen
Module CekSenetDegiskenleri

    Public CekSenetEklemeTipi As Cls_CekSenet.Cek_Senet_Ekleme_Tipi
    Public CekSenetHareketTipi As Cls_CekSenet.Cek_Senet_Hareket_Tipi
    Public CekSenetDurumuSecimi As CekSenetDurumu
    Public PortfoySecimi As PortfoyTipi
    Public DovizKurTipi As Byte = 0
    Public CekSenetID As Long = 0
    Public BarkodID As Long = 0
    Public CekSenetIslemi As Byte = 0

    Public Enum PortfoyTipi
        Musteri = 0
        Firma = 1
    End Enum
    Public Enum CekSenetDurumu
        Portfoyde = 0
        Tahsilde = 1
    End Enum

End Module
End Namespace
