' Holds per-instance state for Class_Devir: seven pairs of ArrayLists, one YeniYilListesi and one
' DevirListesi for each of the STOK, CARI, KASA, BANKA, GIDER, CEKSENET and FATURA areas, plus
' public Boolean option flags grouped by the same areas. Each flag is set once, when an instance
' is constructed, from a value returned by ElleFen.IconSet.SplitMenu.
Namespace TorvoRio
Partial Public Class Class_Devir

#Region " Değişkenler "

    ''' <summary>
    ''' Every list starts empty for each new instance. Each is an untyped ArrayList, so it accepts
    ''' elements of any type.
    ''' </summary>
    Private StokYeniYilListesi As New ArrayList
    Private StokDevirListesi As New ArrayList
    Private CariYeniYilListesi As New ArrayList
    Private CariDevirListesi As New ArrayList
    Private KasaYeniYilListesi As New ArrayList
    Private KasaDevirListesi As New ArrayList
    Private BankaYeniYilListesi As New ArrayList
    Private BankaDevirListesi As New ArrayList
    Private GiderYeniYilListesi As New ArrayList
    Private GiderDevirListesi As New ArrayList
    Private CekSenetYeniYilListesi As New ArrayList
    Private CekSenetDevirListesi As New ArrayList
    Private FaturaYeniYilListesi As New ArrayList
    Private FaturaDevirListesi As New ArrayList


#Region " STOK Sıfırlama "
    ''' <summary>
    ''' In Visual Basic, Not binds more loosely than =, so this reads Not (SplitMenu(7312) = 0). A
    ''' value of 0 gives False, and any other value, such as 1 or -1, gives True. The value is read
    ''' only during construction. The field is public, so callers may overwrite it later.
    ''' </summary>
    Public STOK___TUMKARTLARI_AKTAR As Boolean = Not ElleFen.IconSet.SplitMenu(7312) = 0 ' stok kartları'nı aktar
    Public STOK___PASIF_OLANLAR_SIL As Boolean = Not ElleFen.IconSet.SplitMenu(7316) = 0 ' pasif olan stokları sil
    Public STOK___MIKTAR_SIFIR_OLAN_SIL As Boolean = Not ElleFen.IconSet.SplitMenu(7320) = 0 ' stok miktarı sıfır olanları sil
    Public STOK___KALAN_MIKTARLARI_AKTAR As Boolean = Not ElleFen.IconSet.SplitMenu(7324) = 0
    Public STOK___TUM_KARTLARI_SIL As Boolean = Not ElleFen.IconSet.SplitMenu(7328) = 0
#End Region

#Region " CARİ Sıfırlama "
    ''' <summary>
    ''' The SplitMenu argument rises by 4 with each flag in declaration order: 7312 is the first
    ''' STOK flag, 7332 is the first CARI flag, and 7428 is the last FATURA flag.
    ''' </summary>
    Public CARI___TUMKARTLARI_AKTAR As Boolean = Not ElleFen.IconSet.SplitMenu(7332) = 0
    Public CARI___PASIF_OLANLAR_SIL As Boolean = Not ElleFen.IconSet.SplitMenu(7336) = 0
    Public CARI___BAKIYESI_OLMAYANLARI_SIL As Boolean = Not ElleFen.IconSet.SplitMenu(7340) = 0
    Public CARI___BORC_ALACAK_TUTARLARI_AKTAR As Boolean = Not ElleFen.IconSet.SplitMenu(7344) = 0
    Public CARI___TUM_KARTLARI_SIL As Boolean = Not ElleFen.IconSet.SplitMenu(7348) = 0
#End Region

#Region " KASA Sıfırlama "
    Public KASA___TUMKARTLARI_AKTAR As Boolean = Not ElleFen.IconSet.SplitMenu(7352) = 0 ' Kasa kartları aktar
    Public KASA___PASIF_OLANLAR_SIL As Boolean = Not ElleFen.IconSet.SplitMenu(7356) = 0
    Public KASA___TOPLAMI_SIFIR_OLAN_SIL As Boolean = Not ElleFen.IconSet.SplitMenu(7360) = 0
    Public KASA___GIRIS_CIKIS_TUTARLARI_AKTAR As Boolean = Not ElleFen.IconSet.SplitMenu(7364) = 0
    Public KASA___TUM_KARTLARI_SIL As Boolean = Not ElleFen.IconSet.SplitMenu(7368) = 0
#End Region

#Region " BANKA Sıfırlama "
    Public BANKA___TUMKARTLARI_AKTAR As Boolean = Not ElleFen.IconSet.SplitMenu(7372) = 0
    Public BANKA___PASIF_OLANLAR_SIL As Boolean = Not ElleFen.IconSet.SplitMenu(7376) = 0
    Public BANKA___TOPLAMI_SIFIR_OLAN_SIL As Boolean = Not ElleFen.IconSet.SplitMenu(7380) = 0
    Public BANKA___GIRIS_CIKIS_TUTARLARI_AKTAR As Boolean = Not ElleFen.IconSet.SplitMenu(7384) = 0
    Public BANKA___TUM_KARTLARI_SIL As Boolean = Not ElleFen.IconSet.SplitMenu(7388) = 0
#End Region

#Region " GİDER Sıfırlama "
    ''' <summary>
    ''' Unlike the stock, current, cash and bank groups, GIDER has four flags and no separate
    ''' delete-by-zero-total option.
    ''' </summary>
    Public GIDER___TUMKARTLARI_AKTAR As Boolean = Not ElleFen.IconSet.SplitMenu(7392) = 0
    Public GIDER___PASIF_OLANLAR_SIL As Boolean = Not ElleFen.IconSet.SplitMenu(7396) = 0
    Public GIDER___TUTARLARI_AKTAR As Boolean = Not ElleFen.IconSet.SplitMenu(7400) = 0
    Public GIDER___TUM_KARTLARI_SIL As Boolean = Not ElleFen.IconSet.SplitMenu(7404) = 0
#End Region

#Region " ÇEK-SENET Sıfırlama "
    ''' <summary>
    ''' CEKSENET and FATURA each have three flags: two delete options followed by one transfer
    ''' option. They have no separate card or pasif options.
    ''' </summary>
    Public CEKSENET___TUMUNU_SIL As Boolean = Not ElleFen.IconSet.SplitMenu(7408) = 0
    Public CEKSENET___BEKLEMEDE_OLAN_SIL As Boolean = Not ElleFen.IconSet.SplitMenu(7412) = 0
    Public CEKSENET___TUMUNU_AKTAR As Boolean = Not ElleFen.IconSet.SplitMenu(7416) = 0
#End Region

#Region " FATURA Sıfırlama "
    Public FATURA___TUMUNU_SIL As Boolean = Not ElleFen.IconSet.SplitMenu(7420) = 0
    Public FATURA___BEKLEMEDE_OLAN_SIL As Boolean = Not ElleFen.IconSet.SplitMenu(7424) = 0
    Public FATURA___TUMUNU_AKTAR As Boolean = Not ElleFen.IconSet.SplitMenu(7428) = 0
#End Region

    Private t As New Class1

#End Region

End Class
End Namespace
