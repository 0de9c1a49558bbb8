Namespace ElleFen
Module FormAyarlari
    ''' <summary>
    ''' UygulamaBolumu starts at 0, so an unassigned AktifBolum reads as TICARI and looks the same
    ''' as an explicit choice of TICARI.
    ''' </summary>
    Public AktifBolum As UygulamaBolumu
    Public SonKisayol As KisayolTusu
    ''' <summary>
    ''' BelgeYetkisi and KisayolTusu start at 1, so unassigned AktifYetki and SonKisayol hold 0,
    ''' which matches no member.
    ''' </summary>
    Public AktifYetki As BelgeYetkisi
    ''' <summary>
    ''' KayitIslemi and AramaTipi also start at 0, so unassigned AktifKayitIslemi holds Ekle and
    ''' AktifAramaTipi holds Kod.
    ''' </summary>
    Public AktifKayitIslemi As KayitIslemi
    Public AktifAramaTipi As AramaTipi
    Public FirmaNoDeger As Long = 0
    Public CrdNo As Long = 0
    ''' <summary>
    ''' VB checks overflow by default, so assigning anything outside 0 to 255 raises
    ''' OverflowException.
    ''' </summary>
    Public IslemTuru As Byte = 0

    Public Enum KayitIslemi
        Ekle = 0
        Duzelt = 1
        Sil = 2
        Listele = 3
        Yazdir = 4
    End Enum
    Public Enum AramaTipi
        Kod = 0
        Ad = 1
        Barkod = 2
        Grup = 3
    End Enum
    Public Enum UygulamaBolumu
        TICARI = 0
        HIZMET = 1
        FATURA = 2
        GIRIS = 3
        CIKIS = 4
        STOK = 5
        TANIM = 6
    End Enum
    ''' <summary>
    ''' The values are sequential, not powers of two, so they cannot be combined as flags:
    ''' FaturaEnable Or IrsaliyeEnable gives 3, which equals TeklifEnable.
    ''' </summary>
    Public Enum BelgeYetkisi
        FaturaEnable = 1
        IrsaliyeEnable = 2
        TeklifEnable = 3
        SiparisEnable = 4
        StokFiyatEnable = 5
    End Enum
    Public Enum KisayolTusu
        Kapat_ShiftF9 = 1
        YeniKayitAcik_F9 = 2
        YeniKayit_alt_n = 3
    End Enum
End Module
End Namespace
