' Process-wide invoice state: the Cls_Fatura type and movement type, pricing, VAT, discount and
' payment choices, running IDs, a total, and cached depot, staff and account details that start as
' 0 or empty. Sifirla restores only part of it; FiyatKDVDahil, OdemeSecimi, ToplamTutar,
' clsOdmTahk and the depo, personel and cari fields keep their values.
Imports TorvoRio

Namespace ElleFen
Module FaturaDegiskenleri
    Public FaturaTipi As Cls_Fatura.Fatura_Tipi
    Public FaturaHareketTipi As Cls_Fatura.Fatura_Hareket_Tipi
    Public IKarFiyatGuncelleme As Boolean = True
    Public SiradakiID As Long = 0
    Public FaturaID As Long = 0
    Public FiyatSecenekleri As Boolean = False
    Public KdvSecimi As KdvDurumu
    Public IskontoSecimi As IskontoTipi
    Public FiyatKDVDahil As Boolean = False
    Public OdemeSecimi As OdemeTipi
    Public ToplamTutar As Decimal = New Decimal
    Friend depoID As Long = 0
    Friend depoKodu As String = String.Empty
    Friend depoAdi As String = String.Empty
    Friend depoAdres1 As String = String.Empty
    Friend depoAdres2 As String = String.Empty
    Friend personelID As Long = 0
    Friend personelKodu As String = String.Empty
    Friend personelAdi As String = String.Empty
    Friend personelTelefon As String = String.Empty
    Friend personelGorevi As String = String.Empty
    Friend cariID As Long = 0
    Friend cariKodu As String = String.Empty
    Friend cariAdi As String = String.Empty
    Friend cariAdres1 As String = String.Empty
    Friend cariAdres2 As String = String.Empty
    Friend cariTelefon As String = String.Empty
    Friend cariFax As String = String.Empty
    Friend cariVergiDairesi As String = String.Empty
    Friend cariVergiNumarasi As String = String.Empty
    Friend clsOdmTahk As New Cls_Fatura_OdemeTahsilat

    Public Sub Sifirla()
        FaturaTipi = Cls_Fatura.Fatura_Tipi.SATIS
        FaturaHareketTipi = Cls_Fatura.Fatura_Hareket_Tipi.FATURA
        IKarFiyatGuncelleme = True
        SiradakiID = 0
        FaturaID = 0
        FiyatSecenekleri = False
        ' KdvDurumu numbers Dahil as 1, so before Sifirla runs KdvSecimi holds the default 0,
        ' which is Haric, and Sifirla switches it to Dahil.
        KdvSecimi = KdvDurumu.Dahil
        IskontoSecimi = IskontoTipi.Yuzde
    End Sub

    ''' <summary>
    ''' Because Pesin is 0, an unset OdemeSecimi reads as Pesin.
    ''' </summary>
    Public Enum OdemeTipi
        Pesin = 0
        Vadeli = 1
    End Enum
    Public Enum KdvDurumu
        Dahil = 1
        Haric = 0
    End Enum
    ''' <summary>
    ''' IskontoSecimi starts at 0, which is Yuzde, the same value Sifirla sets.
    ''' </summary>
    Public Enum IskontoTipi
        Yuzde = 0
        Tutar = 1
    End Enum

End Module
End Namespace
