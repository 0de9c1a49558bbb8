Namespace TorvoRio
''' <summary>
''' What KONTROL_ET and the old-system transfer read: the year-end window, the query pieces that the
''' checks join around the years and the code lists, and the log of the transfer.
''' </summary>
Partial Public Class Class_Devir

    Public D_IS_LISTESI As String
    Public DEVIR_ISLEMI_YAPILIYOR As Boolean

    Private ReadOnly Property Frm_Devir As YILSONU_DEVIR
        Get
            Return My.Forms.YILSONU_DEVIR
        End Get
    End Property

    Private Function BosDataSetiGetir() As DataSet
        Return New DataSet
    End Function

    ''' <summary>
    ''' The codes of a list joined for an IN (...) clause whose opening quote the query piece holds:
    ''' A', 'B')
    ''' </summary>
    Private Function ListeyiBirlestir(ByVal LISTE As ArrayList, ByVal AYRAC As String) As String
        Return String.Join(AYRAC, LISTE.Cast(Of Object).Select(Function(KOD) Replace(CStr(KOD), "'", "''"))) & "')"
    End Function

    ''' <summary>
    ''' Clears what KONTROL_ET found, so the next check starts again; True when done.
    ''' </summary>
    Public Function DEVRI_TEMIZLE(ByVal DEVIRYIL As String, ByVal YENI_YIL As String) As Boolean
        For Each LISTE As ArrayList In {StokYeniYilListesi, StokDevirListesi, CariYeniYilListesi, CariDevirListesi, KasaYeniYilListesi,
                                        KasaDevirListesi, BankaYeniYilListesi, BankaDevirListesi, GiderYeniYilListesi, GiderDevirListesi,
                                        CekSenetYeniYilListesi, CekSenetDevirListesi, FaturaYeniYilListesi, FaturaDevirListesi}
            LISTE.Clear()
        Next
        With Frm_Devir
            For Each IZGARA As DataGridView In {.DGV_STOK_YENI, .DGV_STOK_DEVIR, .DGV_CARI_YENI, .DGV_CARI_DEVIR, .DGV_KASA_YENI, .DGV_KASA_DEVIR,
                                                .DGV_BANKA_YENI, .DGV_BANKA_DEVIR, .DGV_GIDER_YENI, .DGV_GIDER_DEVIR, .DGV_CEKSENET_YENI,
                                                .DGV_CEKSENET_DEVIR, .DGV_FATURA_YENI, .DGV_FATURA_DEVIR}
                IZGARA.DataSource = Nothing
            Next
        End With
        Return True
    End Function

    ''' <summary>
    ''' Writes a line of the log of operations (ISLEMLER).
    ''' </summary>
    Private Sub ISLEM_KAYDI_EKLE(ByVal ACIKLAMA As String, ByVal DETAY As String, ByVal BILGI As Integer, ByVal TIPI As Integer, ByVal ZAMAN As Long,
                                 ByVal TARIH As String, ByVal KULLANICI As String)
        Dim KOMUT As New FirebirdSql.Data.FirebirdClient.FbCommand("INSERT INTO ISLEMLER (ISLEM, ACIKLAMA, TARIH, SAAT, KULLANICI, ISLEM_TIPI, GORUNUM, ISLEM_KODU) " &
                                                                  "VALUES (@ISLEM, @ACIKLAMA, @TARIH, @SAAT, @KULLANICI, @TIPI, @BILGI, @KOD)", ElleFen.Baglanti.SqlCon)
        KOMUT.Parameters.AddWithValue("@ISLEM", DETAY)
        KOMUT.Parameters.AddWithValue("@ACIKLAMA", ACIKLAMA)
        KOMUT.Parameters.AddWithValue("@TARIH", CDate(TARIH).Date)
        KOMUT.Parameters.AddWithValue("@SAAT", New Date(ZAMAN).ToLongTimeString())
        KOMUT.Parameters.AddWithValue("@KULLANICI", KULLANICI)
        KOMUT.Parameters.AddWithValue("@TIPI", TIPI)
        KOMUT.Parameters.AddWithValue("@BILGI", BILGI)
        KOMUT.Parameters.AddWithValue("@KOD", CStr(ZAMAN))
        KOMUT.Connection.Open()
        Try
            KOMUT.ExecuteNonQuery()
        Finally
            KOMUT.Connection.Close()
        End Try
    End Sub

    ' ---- The pieces of the year-end checks. A year goes between two pieces; DEVIR_SORGU_SONU closes the quote
    ' after the year being carried; a *_HARIC_SORGU ends where ListeyiBirlestir's list goes.
    Private Const DEVIR_SORGU_SONU As String = "'"

    Private Const STOK_KOLON As String = "KODU"
    Private Const STOK_AYRAC As String = "', '"
    Private Const STOK_BASLIK_1 As String = "Yeni Yılın Stok Kartları"
    Private Const STOK_BASLIK_2 As String = "Devredilecek Stok Kartları"
    Private Const STOK_YENIYIL_SORGU_1 As String = "SELECT KODU, ADI, MIKTAR, '"
    Private Const STOK_YENIYIL_SORGU_2 As String = "' AS DONEM FROM TIGER3STOK WHERE YIL = '"
    Private Const STOK_YENIYIL_SORGU_3 As String = "'"
    Private Const STOK_AKTAR_SORGU_1 As String = STOK_YENIYIL_SORGU_1
    Private Const STOK_AKTAR_SORGU_2 As String = STOK_YENIYIL_SORGU_2
    Private Const STOK_AKTAR_SORGU_3 As String = STOK_YENIYIL_SORGU_3
    Private Const PASIF_OLAN_STOKLARI_SIL As String = " AND STOK_DURUM = 1"
    Private Const MIKTARI_SIFIR_OLAN_STOKLARI_SIL As String = " AND MIKTAR <> 0"
    Private Const STOK_DEVIR_SORGU As String = "SELECT KODU, ADI, MIKTAR FROM TIGER3STOK WHERE YIL = '"
    Private Const STOK_DEVIR_HARIC_SORGU As String = "SELECT KODU, ADI, MIKTAR FROM TIGER3STOK WHERE KODU NOT IN ('"
    Private Const STOK_AKTAR_HARIC_SORGU As String = STOK_DEVIR_HARIC_SORGU

    Private Const CARI_KOLON As String = "KODU"
    Private Const CARI_AYRAC As String = "', '"
    Private Const CARI_AKTAR_AYRAC As String = CARI_AYRAC
    Private Const CARI_BASLIK_1 As String = "Yeni Yılın Cari Hesapları"
    Private Const CARI_BASLIK_2 As String = "Devredilecek Cari Hesaplar"
    Private Const CARI_YENIYIL_SORGU_1 As String = "SELECT KODU, UNVANI, BAKIYE, '"
    Private Const CARI_YENIYIL_SORGU_2 As String = "' AS DONEM FROM CARI WHERE DONEMLISTESI CONTAINING '"
    Private Const CARI_YENIYIL_SORGU_3 As String = "'"
    Private Const CARI_AKTAR_SORGU_2 As String = CARI_YENIYIL_SORGU_2
    Private Const CARI_AKTAR_SORGU_3 As String = CARI_YENIYIL_SORGU_3
    Private Const PASIF_OLAN_CARI_HESAPLARI_SIL As String = " AND DURUMU = 1"
    Private Const BAKIYESI_OLMAYAN_CARI_HESAPLARI_SIL As String = " AND BAKIYE <> 0"
    Private Const CARI_DEVIR_SORGU As String = "SELECT KODU, UNVANI, BAKIYE FROM CARI WHERE DONEMLISTESI CONTAINING '"
    Private Const CARI_DEVIR_HARIC_SORGU As String = "SELECT KODU, UNVANI, BAKIYE FROM CARI WHERE KODU NOT IN ('"

    Private Const KASA_KOLON As String = "KODU"
    Private Const KASA_AYRAC As String = "', '"
    Private Const KASA_BASLIK_1 As String = "Yeni Yılın Kasaları"
    Private Const KASA_BASLIK_2 As String = "Devredilecek Kasalar"
    Private Const KASA_YENIYIL_SORGU_1 As String = "SELECT KODU, KASA_ADI, BAKIYE, '"
    Private Const KASA_YENIYIL_SORGU_2 As String = "' AS DONEM FROM KASA WHERE YIL = '"
    Private Const KASA_YENIYIL_SORGU_3 As String = "'"
    Private Const KASA_AKTAR_SORGU_2 As String = KASA_YENIYIL_SORGU_2
    Private Const KASA_AKTAR_SORGU_3 As String = KASA_YENIYIL_SORGU_3
    Private Const PASIF_OLAN_KASALARI_SIL As String = " AND DURUMU = 1"
    Private Const TOPLAMI_SIFIR_OLAN_KASALARI_SIL As String = " AND BAKIYE <> 0"
    Private Const KASA_DEVIR_SORGU As String = "SELECT KODU, KASA_ADI, BAKIYE FROM KASA WHERE YIL = '"
    Private Const KASA_DEVIR_HARIC_SORGU As String = "SELECT KODU, KASA_ADI, BAKIYE FROM KASA WHERE KODU NOT IN ('"

    ' Bank accounts and expense definitions belong to no year: every year holds all of them.
    Private Const BANKA_KOLON As String = "KODU"
    Private Const BANKA_AYRAC As String = "', '"
    Private Const BANKA_AKTAR_AYRAC As String = BANKA_AYRAC
    Private Const BANKA_BASLIK_1 As String = "Yeni Yılın Bankaları"
    Private Const BANKA_BASLIK_2 As String = "Devredilecek Bankalar"
    Private Const BANKA_YENIYIL_SORGU_1 As String = "SELECT KODU, BANKA_ADI, HESAP_ADI, '"
    Private Const BANKA_YENIYIL_SORGU_2 As String = "' AS DONEM FROM KASABANKA WHERE '"
    Private Const BANKA_YENIYIL_SORGU_3 As String = "' <> ''"
    Private Const BANKA_AKTAR_SORGU_2 As String = BANKA_YENIYIL_SORGU_2
    Private Const BANKA_AKTAR_SORGU_3 As String = BANKA_YENIYIL_SORGU_3
    Private Const PASIF_OLAN_BANKALARI_SIL As String = " AND KULLANIMDA = 1"
    Private Const TOPLAMI_SIFIR_OLAN_BANKALARI_SIL As String = " AND TOPLAM_YATIRILAN <> TOPLAM_CEKILEN"
    Private Const BANKA_DEVIR_SORGU As String = "SELECT KODU, BANKA_ADI, HESAP_ADI FROM KASABANKA WHERE '' <> '"
    Private Const BANKA_DEVIR_HARIC_SORGU As String = "SELECT KODU, BANKA_ADI, HESAP_ADI FROM KASABANKA WHERE KODU NOT IN ('"

    Private Const GIDER_KOLON As String = "GIDER_KODU"
    Private Const GIDER_AYRAC As String = "', '"
    Private Const GIDER_BASLIK_1 As String = "Yeni Yılın Gider Türleri"
    Private Const GIDER_BASLIK_2 As String = "Devredilecek Gider Türleri"
    Private Const GIDER_YENIYIL_SORGU_1 As String = "SELECT GIDER_KODU, GIDER_ADI, GIDER_TUTAR, '"
    Private Const GIDER_YENIYIL_SORGU_2 As String = "' AS DONEM FROM GIDERLISTESI WHERE '"
    Private Const GIDER_YENIYIL_SORGU_3 As String = "' <> ''"
    Private Const GIDER_AKTAR_SORGU_1 As String = GIDER_YENIYIL_SORGU_1
    Private Const GIDER_AKTAR_SORGU_2 As String = GIDER_YENIYIL_SORGU_2
    Private Const GIDER_AKTAR_SORGU_3 As String = GIDER_YENIYIL_SORGU_3
    Private Const PASIF_OLAN_GIDER_TURLERINI_SIL As String = " AND GIDER_DURUMU = 1"
    Private Const GIDER_DEVIR_SORGU As String = "SELECT GIDER_KODU, GIDER_ADI, GIDER_TUTAR FROM GIDERLISTESI WHERE '' <> '"
    Private Const GIDER_DEVIR_HARIC_SORGU As String = "SELECT GIDER_KODU, GIDER_ADI, GIDER_TUTAR FROM GIDERLISTESI WHERE GIDER_KODU NOT IN ('"

    Private Const CEKSENET_KOLON As String = "CEK_SENET_ID"
    Private Const CEKSENET_AYRAC As String = "', '"
    Private Const CEKSENET_AKTAR_AYRAC As String = CEKSENET_AYRAC
    Private Const CEKSENET_BASLIK_1 As String = "Yeni Yılın Çek / Senetleri"
    Private Const CEKSENET_BASLIK_2 As String = "Devredilecek Çek / Senetler"
    Private Const CEKSENET_SORGU_SONU As String = "'"
    Private Const CEKSENET_YENIYIL_SORGU_1 As String = "SELECT CEK_SENET_ID, NUMARASI, TUTAR, DURUMU FROM CEK_SENET WHERE TARIH CONTAINING '"
    Private Const CEKSENET_YENIYIL_SORGU_2 As String = "' OR TARIH CONTAINING '"
    Private Const CEKSENET_BEKLEMEDE_SORGU As String = "SELECT CEK_SENET_ID, NUMARASI, TUTAR, DURUMU FROM CEK_SENET WHERE DURUMU = 'BEKLEMEDE' AND TARIH CONTAINING '"
    Private Const CEKSENET_AKTAR_SORGU As String = "SELECT CEK_SENET_ID, NUMARASI, TUTAR, DURUMU FROM CEK_SENET WHERE TARIH CONTAINING '"
    Private Const CEKSENET_DEVIR_SORGU As String = CEKSENET_AKTAR_SORGU
    Private Const CEKSENET_DEVIR_HARIC_SORGU As String = "SELECT CEK_SENET_ID, NUMARASI, TUTAR, DURUMU FROM CEK_SENET WHERE CEK_SENET_ID NOT IN ('"
    Private Const CEKSENET_AKTAR_HARIC_SORGU As String = CEKSENET_DEVIR_HARIC_SORGU

    Private Const FATURA_KOLON As String = "FATURA_ID"
    Private Const FATURA_AYRAC As String = "', '"
    Private Const FATURA_BASLIK_1 As String = "Yeni Yılın Faturaları"
    Private Const FATURA_BASLIK_2 As String = "Devredilecek Faturalar"
    Private Const FATURA_SORGU_SONU As String = "'"
    Private Const FATURA_YENIYIL_SORGU_1 As String = "SELECT FATURA_ID, FATURA_NO, GENEL_TOPLAM_TUTAR, FATURA_DURUMU FROM FATURA WHERE FATURA_TARIH CONTAINING '"
    Private Const FATURA_YENIYIL_SORGU_2 As String = "' OR FATURA_TARIH CONTAINING '"
    Private Const FATURA_BEKLEMEDE_SORGU As String = "SELECT FATURA_ID, FATURA_NO, GENEL_TOPLAM_TUTAR, FATURA_DURUMU FROM FATURA WHERE FATURA_DURUMU = 'BEKLEMEDE' AND FATURA_TARIH CONTAINING '"
    Private Const FATURA_AKTAR_SORGU As String = "SELECT FATURA_ID, FATURA_NO, GENEL_TOPLAM_TUTAR, FATURA_DURUMU FROM FATURA WHERE FATURA_TARIH CONTAINING '"
    Private Const FATURA_DEVIR_SORGU As String = FATURA_AKTAR_SORGU
    Private Const FATURA_DEVIR_HARIC_SORGU As String = "SELECT FATURA_ID, FATURA_NO, GENEL_TOPLAM_TUTAR, FATURA_DURUMU FROM FATURA WHERE FATURA_ID NOT IN ('"

End Class
End Namespace
