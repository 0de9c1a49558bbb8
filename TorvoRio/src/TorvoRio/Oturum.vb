Imports System.Globalization

Namespace TorvoRio
''' <summary>
''' What the login GIRIS learns about the company, its working year and the signed-in user, and
''' the steps of the login that GIRIS calls by name.
''' </summary>
Module Oturum
    Public ReadOnly PROGRAM_KODU As String = Application.ProductName
    Public ReadOnly TR_KULTUR As New CultureInfo("tr-TR")

    Public FIRMA_ID As Integer
    Public FIRMA_UNVANI As String
    Public FIRMA_ADRESI As String
    Public FIRMA_ILCESI As String
    Public FIRMA_ILI As String
    Public FIRMA_TELEFONU As String
    Public FIRMA_FAKSI As String
    Public FIRMA_VERGI_DAIRESI As String
    Public FIRMA_VERGI_NO As String
    Public FIRMA_EPOSTA As String
    Public FIRMA_LISANS As String
    Public CALISMA_YILI As String

    Public KULLANICI_ADI_SOYADI As String
    Public KULLANICI_SIFRE As String
    Public KULLANICI_YONETICI As Boolean
    Public KULLANICI_KISITLI As Boolean

    Public GIRIS_YAPILDI As Boolean
    Public OTURUM_ACIK As Boolean
    Public OTURUM_ID As Long
    Public LISANS_GECERLI As Boolean
    Public TEKKULLANICI_KILIDI_ISLEMDE As Boolean
    Public TERAZI_SON_NUMARA As Long

    ''' <summary>
    ''' The id that stands for no selected record.
    ''' </summary>
    Public Const KAYIT_YOK As Long = -1
    Public secili_cek_senet_tipi As Cls_CekSenet.Cek_Senet_Hareket_Tipi
    Public secili_cek_senet_hareket_id As Long
    Public cek_senet_islem_kaynagi As Integer
    ''' <summary>
    ''' Whether the cheque/note movement window adds or updates; ANA.IslemPanelleri reads the member through the
    ''' variable itself (cek_senet_islem_turu.GUNCELLE).
    ''' </summary>
    Public cek_senet_islem_turu As CekSenetIslemTuru

    Public Enum CekSenetIslemTuru
        EKLE
        GUNCELLE
    End Enum

    Public Const uyari_3 As Integer = 3
    Public Const uyari_5 As Integer = 5

    ''' <summary>
    ''' The text of a numbered warning: 3 is the title of a warning box, 5 the missing-right warning.
    ''' </summary>
    Public Function bkz_UyariVer(ByVal UYARI As Integer) As String
        Select Case UYARI
            Case uyari_3
                Return "UYARI"
            Case uyari_5
                Return "Bu işlem için yetkiniz bulunmamaktadır."
        End Select
        Return ""
    End Function

    ''' <summary>
    ''' Whether the user may work on invoice movements.
    ''' </summary>
    Public Function YetkiKontrol(ByVal YETKI As Class_KullaniciYetki) As Boolean
        Return YETKI.FATURA_ISLEM
    End Function

    ''' <summary>
    ''' The program settings, the one Class_Ayarlar that SelectionLoader holds.
    ''' </summary>
    Public ReadOnly Property AYAR As Class_Ayarlar
        Get
            Return ElleFen.SelectionLoader.dog
        End Get
    End Property

    Public ReadOnly Property PROGRAM_AYARLARI As Class_Ayarlar
        Get
            Return ElleFen.SelectionLoader.dog
        End Get
    End Property

    ''' <summary>
    ''' The licence of a company's working year is confirmed by the vendor's server; without its
    ''' answer the check refuses.
    ''' </summary>
    Public Function LISANS_KONTROL(ByVal PROGRAM As String, ByVal FIRMA As Integer, ByVal YIL As String) As Boolean
        Return New Class_MSQL().FIRMA_DOGRULAMA_KONTROL(CStr(FIRMA))
    End Function

    ''' <summary>
    ''' Loads the signed-in user's rights and the program settings (SelectionLoader.ayarlari_yukle).
    ''' </summary>
    Public Sub OTURUM_BILGILERINI_AL()
        ElleFen.SelectionLoader.dmr = ElleFen.KullaniciID
        ElleFen.SelectionLoader.ayarlari_yukle()
    End Sub

    ''' <summary>
    ''' Reads the three numbers of KULLANICI_ADMIN.txt.
    ''' </summary>
    Public Sub GET_CONFIG_VARIABLES()
        ElleFen.FirmaListesi.FirmaBilgileriniOku()
    End Sub

    ''' <summary>
    ''' The number formats take the decimal settings, as AYARLAR_KAYDET does after a save.
    ''' </summary>
    Public Sub AYARLARI_UYGULA(ByVal AYARLAR As Class_Ayarlar)
        PARA_FORMAT = AYARLAR.ONDALIK_BASAMAK_PARA
        NUM_FORMAT = AYARLAR.ONDALIK_BASAMAK_NUM
    End Sub

    ''' <summary>
    ''' The name of the table made for a run of DataLoadX: the name followed by its number.
    ''' </summary>
    Public Function URETILEN_TABLO(ByVal SINIF As Class1, ByVal TABLO As String, ByVal SIRA As Short) As String
        Return TABLO & SIRA
    End Function
End Module
End Namespace
