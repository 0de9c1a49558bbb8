' Holds session-wide values: the selected module, the Cls_KasaHareket movement type and direction,
' edition, active page, record count, and the firm, period, user and branch IDs. FirmaListesi
' loads FirmaID from a file and saves it back; the numeric fields start at 0.
Imports TorvoRio

Namespace ElleFen
Module OturumBilgileri

    Public KasaHareketTipi As Cls_KasaHareket.Kasa_Hareket_Tipi
    Public SeciliModul As ModulTipi
    Public KasaHareketYonu As HareketYonu
    Public Surum As SurumTipi
    Public AktifSayfa As Byte = 0
    Public KayitSayisi As Short = 0
    Public FirmaID As Long = 0
    Public DonemID As Long = 0
    Public KullaniciID As Long = 0
    Public SubeID As Long = 0

    Public Enum ModulTipi
        CARI = 0
        STOK = 1
        FATURA = 2
        IRSALIYE = 3
        SIPARIS = 4
        TEKLIF = 5
        KASA = 6
        BANKA = 7
        CEK = 8
        SENET = 9
        PERSONEL = 10
        RAPOR = 11
        AYARLAR = 12
    End Enum
    Public Enum HareketYonu
        GIRIS = 0
        CIKIS = 1
    End Enum
    Public Enum SurumTipi
        TAM = 0
        kbs = 1
    End Enum

End Module
End Namespace
