Imports FirebirdSql.Data.FirebirdClient
Imports ElleFen

Namespace TorvoRio
Public Class Class_SQL_Fatura
    Public SQL_CONNECTX As New FbConnection(userDataToken)
    Dim yeniksorgu As FbCommand
    Dim da As FbDataAdapter = New FbDataAdapter
    Dim ds As New DataSet()
    Dim sorgu As String = ""
    Dim sorgucumle As String = ""
    Dim cumle As String = ""
    Dim KAYITID As String = ""

    Dim islemlerkayit As New Class1


    Sub SQL_DATABASE_SOURCE_X(ByRef CMD_SOURCE As String)
        If SQL_CONNECTX.State = ConnectionState.Open Then
            SQL_CONNECTX.Close()
        End If
        SQL_CONNECTX.Open()
        Try
            yeniksorgu = New FbCommand(CMD_SOURCE, SQL_CONNECTX)
            ds = New DataSet
            da = New FbDataAdapter(yeniksorgu)
            Dim solsorgu As Integer = da.Fill(ds)
        Finally
            SQL_CONNECTX.Close()
        End Try
    End Sub


    Public ReadOnly Property FATURA_ID_AL As Long
        Get
            Call SQL_DATABASE_SOURCE_X(SQL_METIN.FATURA_ID_SORGU)

            If ds.Tables(0).Rows.Count = 0 Then
                Return 0
            Else
                Return CLng(ds.Tables(0).Rows(0).Item(0))
            End If


        End Get
    End Property

    Public Function FATURA_ISLEM_NO_OLUSTUR(FATURA_NO As String) As String
        Dim kontrol As DataSet = New DataSet
        Dim sorgu_id As Integer = 1
        Do
            If sorgu_id = 1 Then
                kontrol = New DataSet
                kontrol = SQL_SORGU(SQL_METIN.ISLEM_NO_SORGU _
                    & islemlerkayit.SQL_METIN(FATURA_NO) & SQL_METIN.TIRNAK)
            ElseIf sorgu_id > 1 Then
                kontrol = New DataSet
                kontrol = SQL_SORGU(SQL_METIN.ISLEM_NO_SORGU & islemlerkayit.SQL_METIN(FATURA_NO) & SQL_METIN.ISLEM_NO_AYRAC & CStr(sorgu_id) & SQL_METIN.TIRNAK)
            End If

            If kontrol.Tables(0).Rows.Count > 0 Then
                sorgu_id += 1
            Else
                Return FATURA_NO & SQL_METIN.ISLEM_NO_AYRAC & CStr(sorgu_id)
            End If
        Loop While kontrol.Tables(0).Rows.Count <> 0
        Return CStr(sorgu_id)

    End Function

    Public ReadOnly Property MAL_ALIS_FATURA_NO_URET As String
        Get
            Return BELGE_NO_URET(Class_KayitGoster.ISLEM_BILGI_ID.FATURA___Mal_Alis_Faturasi_Ekle)
        End Get
    End Property
    Public ReadOnly Property PERAKENDE_SATIS_FATURA_NO_URET As String
        Get
            Return BELGE_NO_URET(Class_KayitGoster.ISLEM_BILGI_ID.FATURA___Perakende_Satis_Faturasi_Ekle)
        End Get
    End Property

    Public ReadOnly Property MAL_ALISIADE_FATURA_NO_URET As String
        Get
            Return BELGE_NO_URET(Class_KayitGoster.ISLEM_BILGI_ID.FATURA___IADE_Mal_Alis_Faturasi_Ekle)
        End Get
    End Property
    Public ReadOnly Property PERAKENDE_SATISIADE_FATURA_NO_URET As String
        Get
            Return BELGE_NO_URET(Class_KayitGoster.ISLEM_BILGI_ID.FATURA___IADE_Perakende_Satis_Faturasi_Ekle)
        End Get
    End Property


    Sub FATURA_KAYIT_GUNCELLE(SORGU_ID As Long, SORGUKOLON As String, Optional FATURA_NO As String = Nothing, Optional FATURA_TURU As String = Nothing, Optional FATURA_DURUMU As String = Nothing, Optional ACIKLAMA As String = Nothing, Optional FATURA_TARIH As String = Nothing, Optional ARA_TUTAR As String = Nothing, Optional KDV_TIP As String = Nothing, Optional KDV_TUTAR As String = Nothing, Optional ISKONTO_TUTAR As String = Nothing, Optional INDIRIM_TURU As String = Nothing, Optional INDIRIM_TUTAR As String = Nothing, Optional TOPLAM_TUTAR As String = Nothing, Optional GENEL_TOPLAM_TUTAR As String = Nothing, Optional CARI_ID As Long = Nothing, Optional CARI_UNVAN As String = Nothing, Optional FATURA_ISLEM_NO As String = Nothing, Optional IRSALIYE_ID As Long = Nothing, Optional IRSALIYE_NO As String = Nothing, Optional IRSALIYE_TARIH As String = Nothing, Optional TEVKIFAT_PAY As String = Nothing, Optional TEVKIFAT_PAYDA As String = Nothing, Optional TEVKIFAT_VAR As Boolean? = Nothing, Optional TEVKIFAT_TEVKIF_EDILEN As String = Nothing, Optional TEVKIFAT_TAHSIL_EDILEN As String = Nothing)
        Dim sorgu As String = SQL_METIN.FATURA_GUNCELLE
        If FATURA_NO <> Nothing Then
            sorgu = sorgu & SQL_METIN.FATURA_NO_ALANI & islemlerkayit.SQL_METIN(FATURA_NO) & SQL_METIN.DEGER_SONU
        End If

        If FATURA_TURU <> Nothing Then
            sorgu = sorgu & SQL_METIN.FATURA_TURU_ALANI & FATURA_TURU & SQL_METIN.DEGER_SONU
        End If

        If FATURA_DURUMU <> Nothing Then
            sorgu = sorgu & SQL_METIN.FATURA_DURUMU_ALANI & FATURA_DURUMU & SQL_METIN.DEGER_SONU
        End If

        If ACIKLAMA <> Nothing Then
            sorgu = sorgu & SQL_METIN.ACIKLAMA_ALANI & islemlerkayit.SQL_METIN(ACIKLAMA) & SQL_METIN.DEGER_SONU
        End If

        If FATURA_TARIH <> Nothing Then
            sorgu = sorgu & SQL_METIN.FATURA_TARIH_ALANI & FATURA_TARIH & SQL_METIN.DEGER_SONU
        End If

        If ARA_TUTAR <> Nothing Then
            sorgu = sorgu & SQL_METIN.ARA_TUTAR_ALANI & islemlerkayit.AracKutusuNoktalariHesaplayici(ARA_TUTAR) & SQL_METIN.DEGER_SONU
        End If


        If KDV_TIP <> Nothing Then
            sorgu = sorgu & SQL_METIN.KDV_TIP_ALANI & KDV_TIP & SQL_METIN.DEGER_SONU
        End If

        If KDV_TUTAR <> Nothing Then
            sorgu = sorgu & SQL_METIN.KDV_TUTAR_ALANI & islemlerkayit.AracKutusuNoktalariHesaplayici(KDV_TUTAR) & SQL_METIN.DEGER_SONU
        End If

        If ISKONTO_TUTAR <> Nothing Then
            sorgu = sorgu & SQL_METIN.ISKONTO_TUTAR_ALANI & islemlerkayit.AracKutusuNoktalariHesaplayici(ISKONTO_TUTAR) & SQL_METIN.DEGER_SONU
        End If

        If INDIRIM_TURU <> Nothing Then
            sorgu = sorgu & SQL_METIN.INDIRIM_TURU_ALANI & INDIRIM_TURU & SQL_METIN.DEGER_SONU
        End If

        If INDIRIM_TUTAR <> Nothing Then
            sorgu = sorgu & SQL_METIN.INDIRIM_TUTAR_ALANI & islemlerkayit.AracKutusuNoktalariHesaplayici(INDIRIM_TUTAR) & SQL_METIN.DEGER_SONU
        End If

        If TOPLAM_TUTAR <> Nothing Then
            sorgu = sorgu & SQL_METIN.TOPLAM_TUTAR_ALANI & islemlerkayit.AracKutusuNoktalariHesaplayici(TOPLAM_TUTAR) & SQL_METIN.DEGER_SONU
        End If

        If GENEL_TOPLAM_TUTAR <> Nothing Then
            sorgu = sorgu & SQL_METIN.GENEL_TOPLAM_TUTAR_ALANI & islemlerkayit.AracKutusuNoktalariHesaplayici(GENEL_TOPLAM_TUTAR) & SQL_METIN.DEGER_SONU
        End If

        If CARI_ID <> 0 Then
            sorgu = sorgu & SQL_METIN.CARI_ID_ALANI & CStr(CARI_ID) & SQL_METIN.DEGER_SONU
        End If

        If CARI_UNVAN <> Nothing Then
            sorgu = sorgu & SQL_METIN.CARI_UNVAN_ALANI & islemlerkayit.SQL_METIN(CARI_UNVAN) & SQL_METIN.DEGER_SONU
        End If

        If FATURA_ISLEM_NO <> Nothing Then
            sorgu = sorgu & SQL_METIN.FATURA_ISLEM_NO_ALANI & islemlerkayit.SQL_METIN(FATURA_ISLEM_NO) & SQL_METIN.DEGER_SONU
        End If


        If IRSALIYE_ID <> 0 Then
            sorgu = sorgu & SQL_METIN.IRSALIYE_ID_ALANI & CStr(IRSALIYE_ID) & SQL_METIN.DEGER_SONU
        End If

        If IRSALIYE_NO <> Nothing Then
            sorgu = sorgu & SQL_METIN.IRSALIYE_NO_ALANI & islemlerkayit.SQL_METIN(IRSALIYE_NO) & SQL_METIN.DEGER_SONU
        End If

        If IRSALIYE_TARIH <> Nothing Then
            sorgu = sorgu & SQL_METIN.IRSALIYE_TARIH_ALANI & IRSALIYE_TARIH & SQL_METIN.DEGER_SONU
        End If

        If TEVKIFAT_PAY <> Nothing Then
            sorgu = sorgu & SQL_METIN.TEVKIFAT_PAY_ALANI & TEVKIFAT_PAY & SQL_METIN.DEGER_SONU
        End If

        If TEVKIFAT_PAYDA <> Nothing Then
            sorgu = sorgu & SQL_METIN.TEVKIFAT_PAYDA_ALANI & TEVKIFAT_PAYDA & SQL_METIN.DEGER_SONU
        End If


        If TEVKIFAT_VAR.HasValue Then
            sorgu = sorgu & SQL_METIN.TEVKIFAT_VAR_ALANI & CStr(Convert.ToInt32(TEVKIFAT_VAR.Value)) & SQL_METIN.DEGER_SONU
        End If


        If TEVKIFAT_TEVKIF_EDILEN <> Nothing Then
            sorgu = sorgu & SQL_METIN.TEVKIFAT_TEVKIF_EDILEN_ALANI & TEVKIFAT_TEVKIF_EDILEN & SQL_METIN.DEGER_SONU
        End If

        If TEVKIFAT_TAHSIL_EDILEN <> Nothing Then
            sorgu = sorgu & SQL_METIN.TEVKIFAT_TAHSIL_EDILEN_ALANI & TEVKIFAT_TAHSIL_EDILEN & SQL_METIN.DEGER_SONU
        End If


        sorgu = sorgu & SQL_METIN.DEGISTIREN_ALANI & islemlerkayit.SQL_METIN(KULLANICI_ADI_SOYADI) & SQL_METIN.DEGER_SONU
        sorgu = sorgu & SQL_METIN.DEGISTIREN_BILGISAYAR_ALANI & BILGISAYAR_ADI & SQL_METIN.DEGER_SONU
        sorgu = sorgu & SQL_METIN.DEGISTIRME_ON
        sorgu = sorgu & SQL_METIN.DEGISTIRME_TARIHI_ALANI & CStr(Now.Date) & SQL_METIN.TARIH_SAAT_AYRAC & Now.ToLongTimeString & SQL_METIN.DEGER_SONU

        sorgu = sorgu & SQL_METIN.SUBE_ALANI & SUBE_KODU & SQL_METIN.DEGER_SONU
        sorgu = sorgu & SQL_METIN.FIRMA_ALANI & FIRMA_ID & SQL_METIN.TIRNAK

        sorgu = sorgu & SQL_METIN.KOSUL_BASI & SORGUKOLON & SQL_METIN.KOSUL_ESIT & CStr(SORGU_ID) & SQL_METIN.TIRNAK

        SQL_KOMUT(sorgu, True)

    End Sub


    Sub FATURA_KAYIT_EKLE(FATURA_NO As String, FATURA_TURU As String, FATURA_DURUMU As String, ACIKLAMA As String, FATURA_TARIH As String, ARA_TUTAR As String, KDV_TIP As String, KDV_TUTAR As String, ISKONTO_TUTAR As String, INDIRIM_TURU As String, INDIRIM_TUTAR As String, TOPLAM_TUTAR As String, GENEL_TOPLAM_TUTAR As String, CARI_ID As Long, CARI_UNVAN As String, FATURA_ISLEM_NO As String, Optional IRSALIYE_ID As Long = Nothing, Optional IRSALIYE_NO As String = Nothing, Optional IRSALIYE_TARIH As String = Nothing, Optional TEVKIFAT_PAY As String = Nothing, Optional TEVKIFAT_PAYDA As String = Nothing, Optional TEVKIFAT_VAR As Boolean = Nothing, Optional TEVKIFAT_TEVKIF_EDILEN As String = Nothing, Optional TEVKIFAT_TAHSIL_EDILEN As String = Nothing)

        SQL_KOMUT(SQL_METIN.FATURA_EKLE & islemlerkayit.SQL_METIN(FATURA_NO) & SQL_METIN.DEGER_AYRAC & _
            FATURA_TURU & SQL_METIN.DEGER_AYRAC & _
            FATURA_DURUMU & SQL_METIN.DEGER_AYRAC & _
            islemlerkayit.SQL_METIN(ACIKLAMA) & SQL_METIN.DEGER_AYRAC & _
            FATURA_TARIH & SQL_METIN.DEGER_AYRAC & _
            islemlerkayit.AracKutusuNoktalariHesaplayici(ARA_TUTAR) & SQL_METIN.DEGER_AYRAC & _
            KDV_TIP & SQL_METIN.DEGER_AYRAC & _
            islemlerkayit.AracKutusuNoktalariHesaplayici(KDV_TUTAR) & SQL_METIN.DEGER_AYRAC & _
            islemlerkayit.AracKutusuNoktalariHesaplayici(ISKONTO_TUTAR) & SQL_METIN.DEGER_AYRAC & _
            INDIRIM_TURU & SQL_METIN.DEGER_AYRAC & _
            islemlerkayit.AracKutusuNoktalariHesaplayici(INDIRIM_TUTAR) & SQL_METIN.DEGER_AYRAC & _
            islemlerkayit.AracKutusuNoktalariHesaplayici(TOPLAM_TUTAR) & SQL_METIN.DEGER_AYRAC & _
            islemlerkayit.AracKutusuNoktalariHesaplayici(GENEL_TOPLAM_TUTAR) & SQL_METIN.DEGER_AYRAC & _
            CStr(CARI_ID) & SQL_METIN.DEGER_AYRAC & _
            islemlerkayit.SQL_METIN(CARI_UNVAN) & SQL_METIN.DEGER_AYRAC & _
            islemlerkayit.SQL_METIN(FATURA_ISLEM_NO) & SQL_METIN.DEGER_AYRAC & _
            CStr(ElleFen.KullaniciID) & SQL_METIN.DEGER_AYRAC & _
            SUBE_KODU & SQL_METIN.DEGER_AYRAC & _
            islemlerkayit.SQL_METIN(KULLANICI_ADI_SOYADI) & SQL_METIN.DEGER_AYRAC & _
            CStr(IRSALIYE_ID) & SQL_METIN.DEGER_AYRAC & _
            islemlerkayit.SQL_METIN(IRSALIYE_NO) & SQL_METIN.DEGER_AYRAC & _
            IRSALIYE_TARIH & SQL_METIN.DEGER_AYRAC & _
            BILGISAYAR_ADI & SQL_METIN.DEGER_AYRAC & _
            CStr(Convert.ToInt32(KAYIT_AKTIF)) & SQL_METIN.DEGER_AYRAC & _
            FIRMA_ID & SQL_METIN.DEGER_AYRAC & _
            CStr(Now.Date) & SQL_METIN.TARIH_SAAT_AYRAC & Now.ToLongTimeString & SQL_METIN.DEGER_AYRAC & _
            islemlerkayit.AracKutusuNoktalariHesaplayici(TEVKIFAT_PAY) & SQL_METIN.DEGER_AYRAC & _
            islemlerkayit.AracKutusuNoktalariHesaplayici(TEVKIFAT_PAYDA) & SQL_METIN.DEGER_AYRAC & _
            CStr(Convert.ToInt32(TEVKIFAT_VAR)) & SQL_METIN.DEGER_AYRAC & _
            islemlerkayit.AracKutusuNoktalariHesaplayici(TEVKIFAT_TEVKIF_EDILEN) & SQL_METIN.DEGER_AYRAC & _
            islemlerkayit.AracKutusuNoktalariHesaplayici(TEVKIFAT_TAHSIL_EDILEN) & SQL_METIN.DEGER_KAPANIS, True)


    End Sub

    Sub FATURA_KAYIT_EKBILGI_EKLE(FATURA_ID As Long, VADE_TARIHI As String, CARI_ID As Long, CARI_UNVANI As String, CARI_YETKILI As String, CARI_ADRESI As String, VERGI_DAIRESI As String, VERGI_NO As String)

        SQL_KOMUT(SQL_METIN.FATURA_EKBILGI_EKLE & CStr(FATURA_ID) & SQL_METIN.SAYI_METIN_AYRAC & _
            VADE_TARIHI & SQL_METIN.DEGER_SONU & _
            CStr(CARI_ID) & SQL_METIN.SAYI_METIN_AYRAC & _
            islemlerkayit.SQL_METIN(CARI_UNVANI) & SQL_METIN.DEGER_AYRAC & _
            islemlerkayit.SQL_METIN(CARI_YETKILI) & SQL_METIN.DEGER_AYRAC & _
            islemlerkayit.SQL_METIN(CARI_ADRESI) & SQL_METIN.DEGER_AYRAC & _
            islemlerkayit.SQL_METIN(VERGI_DAIRESI) & SQL_METIN.DEGER_AYRAC & _
            islemlerkayit.SQL_METIN(VERGI_NO) & SQL_METIN.DEGER_AYRAC & _
            FIRMA_ID & SQL_METIN.DEGER_KAPANIS, True)


    End Sub

    Sub FATURA_KAYIT_EKBILGI_GUNCELLE(SORGUID As Long, SORGUKOLON As String, VADE_TARIHI As String, CARI_ID As Long, CARI_UNVANI As String, CARI_YETKILI As String, CARI_ADRESI As String, VERGI_DAIRESI As String, VERGI_NO As String)

        Dim sorgu As String = SQL_METIN.FATURA_EKBILGI_GUNCELLE
        If VADE_TARIHI <> Nothing Then
            sorgu = sorgu & SQL_METIN.VADE_TARIHI_ALANI & VADE_TARIHI & SQL_METIN.TIRNAK
        End If

        If CARI_ID <> 0 Then
            sorgu = sorgu & SQL_METIN.EKBILGI_CARI_ID_ALANI & CStr(CARI_ID) & SQL_METIN.TIRNAK
        End If

        If CARI_UNVANI <> Nothing Then
            sorgu = sorgu & SQL_METIN.CARI_UNVANI_ALANI & islemlerkayit.SQL_METIN(CARI_UNVANI) & SQL_METIN.TIRNAK
        End If

        If CARI_YETKILI <> Nothing Then
            sorgu = sorgu & SQL_METIN.CARI_YETKILI_ALANI & islemlerkayit.SQL_METIN(CARI_YETKILI) & SQL_METIN.TIRNAK
        End If

        If CARI_ADRESI <> Nothing Then
            sorgu = sorgu & SQL_METIN.CARI_ADRESI_ALANI & islemlerkayit.SQL_METIN(CARI_ADRESI) & SQL_METIN.TIRNAK
        End If

        If VERGI_DAIRESI <> Nothing Then
            sorgu = sorgu & SQL_METIN.VERGI_DAIRESI_ALANI & islemlerkayit.SQL_METIN(VERGI_DAIRESI) & SQL_METIN.TIRNAK
        End If

        If VERGI_NO <> Nothing Then
            sorgu = sorgu & SQL_METIN.VERGI_NO_ALANI & islemlerkayit.SQL_METIN(VERGI_NO) & SQL_METIN.TIRNAK
        End If

        sorgu = sorgu & SQL_METIN.EKBILGI_FIRMA_ALANI & FIRMA_ID & SQL_METIN.TIRNAK


        sorgu = sorgu & SQL_METIN.KOSUL_BASI & SORGUKOLON & SQL_METIN.KOSUL_ESIT & CStr(SORGUID) & SQL_METIN.TIRNAK

        SQL_KOMUT(sorgu, True)

    End Sub


    Sub FATURA_ISLEM_HAREKET_GUNCELLE(SORGU_ID As Long, SORGUKOLON As String, FATURA_ID As Long, FATURA_ISLEM_NO As String, TARIH As String, ISLEM_TURU As String, ISLEM_HAREKET_ID As Long, ISLEM_HAREKET_ADI As String, ISLEM_TUTAR As String, STOK_HAREKET_ISLE As Boolean, CARI_HAREKET_ISLE As Boolean)

        Dim sorgu As String = SQL_METIN.ISLEM_HAREKET_GUNCELLE
        If FATURA_ID <> 0 Then
            sorgu = sorgu & SQL_METIN.ISLEM_FATURA_ID_ALANI & CStr(FATURA_ID) & SQL_METIN.SAYI_AYRAC
        End If

        If FATURA_ISLEM_NO <> Nothing Then
            sorgu = sorgu & SQL_METIN.ISLEM_FATURA_ISLEM_NO_ALANI & islemlerkayit.SQL_METIN(FATURA_ISLEM_NO) & SQL_METIN.DEGER_SONU
        End If

        If TARIH <> Nothing Then
            sorgu = sorgu & SQL_METIN.ISLEM_TARIH_ALANI & TARIH & SQL_METIN.DEGER_SONU
        End If

        If ISLEM_TURU <> Nothing Then
            sorgu = sorgu & SQL_METIN.ISLEM_TURU_ALANI & ISLEM_TURU & SQL_METIN.DEGER_SONU
        End If

        If ISLEM_HAREKET_ID <> 0 Then
            sorgu = sorgu & SQL_METIN.ISLEM_HAREKET_ID_ALANI & CStr(ISLEM_HAREKET_ID) & SQL_METIN.SAYI_AYRAC
        End If

        If ISLEM_HAREKET_ADI <> Nothing Then
            sorgu = sorgu & SQL_METIN.ISLEM_HAREKET_ADI_ALANI & islemlerkayit.SQL_METIN(ISLEM_HAREKET_ADI) & SQL_METIN.DEGER_SONU
        End If

        If ISLEM_TUTAR <> Nothing Then
            sorgu = sorgu & SQL_METIN.ISLEM_TUTAR_ALANI & islemlerkayit.AracKutusuNoktalariHesaplayici(ISLEM_TUTAR) & SQL_METIN.DEGER_SONU
        End If


        sorgu = sorgu & SQL_METIN.STOK_HAREKET_ISLE_ALANI & CStr(Convert.ToInt32(STOK_HAREKET_ISLE)) & SQL_METIN.DEGER_SONU

        sorgu = sorgu & SQL_METIN.CARI_HAREKET_ISLE_ALANI & CStr(Convert.ToInt32(CARI_HAREKET_ISLE)) & SQL_METIN.DEGER_SONU

        sorgu = sorgu & SQL_METIN.DEGISTIRME_TARIHI_ALANI & CStr(Now.Date) & SQL_METIN.TARIH_SAAT_AYRAC & Now.ToLongTimeString & SQL_METIN.DEGER_SONU

        sorgu = sorgu & SQL_METIN.SUBE_ALANI & SUBE_KODU & SQL_METIN.DEGER_SONU
        sorgu = sorgu & SQL_METIN.FIRMA_ALANI & FIRMA_ID & SQL_METIN.TIRNAK


        sorgu = sorgu & SQL_METIN.KOSUL_BASI & SORGUKOLON & SQL_METIN.KOSUL_ESIT & CStr(SORGU_ID) & SQL_METIN.TIRNAK

        SQL_KOMUT(sorgu, True)

    End Sub

    Sub FATURA_ISLEM_HAREKET_EKLE(FATURA_ID As Long, FATURA_ISLEM_NO As String, TARIH As String, ISLEM_TURU As String, ISLEM_HAREKET_ID As Long, ISLEM_HAREKET_ADI As String, ISLEM_TUTAR As String, STOK_HAREKET_ISLE As Boolean, CARI_HAREKET_ISLE As Boolean, ACIKLAMA As String, Optional SON_ISLEM_ID As Long = Nothing)
        If SON_ISLEM_ID = 0 Then
            SON_ISLEM_ID = SON_ISLEM_ID_AL(KULLANICI_ADI_SOYADI)
        End If

        SQL_KOMUT(SQL_METIN.ISLEM_HAREKET_EKLE & CStr(FATURA_ID) & SQL_METIN.SAYI_METIN_AYRAC & _
            TARIH & SQL_METIN.DEGER_AYRAC & _
            ISLEM_TURU & SQL_METIN.DEGER_SONU & _
            CStr(ISLEM_HAREKET_ID) & SQL_METIN.SAYI_METIN_AYRAC & _
            islemlerkayit.SQL_METIN(ISLEM_HAREKET_ADI) & SQL_METIN.DEGER_AYRAC & _
            islemlerkayit.AracKutusuNoktalariHesaplayici(ISLEM_TUTAR) & SQL_METIN.DEGER_SONU & _
            CStr(SON_ISLEM_ID) & SQL_METIN.SAYI_METIN_AYRAC & _
            islemlerkayit.SQL_METIN(FATURA_ISLEM_NO) & SQL_METIN.DEGER_SONU & _
            CStr(Convert.ToInt32(STOK_HAREKET_ISLE)) & SQL_METIN.SAYI_AYRAC & _
            CStr(Convert.ToInt32(CARI_HAREKET_ISLE)) & SQL_METIN.SAYI_METIN_AYRAC & _
            CStr(Now.Date) & SQL_METIN.TARIH_SAAT_AYRAC & Now.ToLongTimeString & SQL_METIN.DEGER_AYRAC & _
            SUBE_KODU & SQL_METIN.DEGER_AYRAC & _
            FIRMA_ID & SQL_METIN.DEGER_AYRAC & _
            islemlerkayit.SQL_METIN(ACIKLAMA) & SQL_METIN.DEGER_KAPANIS, True)

    End Sub


    Sub FATURA_ISLEM_SIL(SORGU_ID As Long, SORGU_KOLON As String)
        SQL_KOMUT(SQL_METIN.FATURA_ISLEM_SIL & SORGU_KOLON & SQL_METIN.KOSUL_ESITTIR & CStr(SORGU_ID), True)

    End Sub

    Sub FATURA_HAREKET_KAYIT_EKLE(FATURA_ID As Long, FATURA_NO As String, HAREKET_TARIH As String, STOK_ID As Long, STOK_KODU As String, STOK_BARKODU As String, STOK_ADI As String, MIKTAR As String, STOK_BIRIM As String, STOK_FIYAT As String, STOK_ISB_FIYAT As String, STOK_IS_TUTAR As String, STOK_KDV As String, STOK_KDV_YUZDESI As Integer, STOK_KDV_TUTAR As String, STOK_ISK_TURU As String, STOK_ISKONTO_YUZDE As String, STOK_ISKONTO_TUTAR As String, STOK_TOPLAM_TUTAR As String)

        SQL_KOMUT((SQL_METIN.FATURA_HAREKET_EKLE & CStr(FATURA_ID) & SQL_METIN.DEGER_AYRAC & _
            islemlerkayit.SQL_METIN(FATURA_NO) & SQL_METIN.DEGER_AYRAC & _
            HAREKET_TARIH & SQL_METIN.DEGER_AYRAC & _
            CStr(STOK_ID) & SQL_METIN.DEGER_AYRAC & _
            islemlerkayit.SQL_METIN(STOK_KODU) & SQL_METIN.DEGER_AYRAC & _
            islemlerkayit.SQL_METIN(STOK_BARKODU) & SQL_METIN.DEGER_AYRAC & _
            islemlerkayit.SQL_METIN(STOK_ADI) & SQL_METIN.DEGER_AYRAC & _
            islemlerkayit.AracKutusuNoktalariHesaplayici(MIKTAR) & SQL_METIN.DEGER_AYRAC & _
            islemlerkayit.SQL_METIN(STOK_BIRIM) & SQL_METIN.DEGER_AYRAC & _
            islemlerkayit.AracKutusuNoktalariHesaplayici(STOK_FIYAT) & SQL_METIN.DEGER_AYRAC & _
            islemlerkayit.AracKutusuNoktalariHesaplayici(STOK_ISB_FIYAT) & SQL_METIN.DEGER_AYRAC & _
            islemlerkayit.AracKutusuNoktalariHesaplayici(STOK_IS_TUTAR) & SQL_METIN.DEGER_AYRAC & _
            STOK_KDV & SQL_METIN.DEGER_SONU) & _
            CStr(STOK_KDV_YUZDESI) & SQL_METIN.SAYI_METIN_AYRAC & _
            islemlerkayit.AracKutusuNoktalariHesaplayici(STOK_KDV_TUTAR) & SQL_METIN.DEGER_AYRAC & _
            STOK_ISK_TURU & SQL_METIN.DEGER_AYRAC & _
            islemlerkayit.AracKutusuNoktalariHesaplayici(STOK_ISKONTO_YUZDE) & SQL_METIN.DEGER_AYRAC & _
            islemlerkayit.AracKutusuNoktalariHesaplayici(STOK_ISKONTO_TUTAR) & SQL_METIN.DEGER_AYRAC & _
            islemlerkayit.AracKutusuNoktalariHesaplayici(STOK_TOPLAM_TUTAR) & SQL_METIN.DEGER_AYRAC & _
            SUBE_KODU & SQL_METIN.DEGER_AYRAC & _
            islemlerkayit.SQL_METIN(KULLANICI_ADI_SOYADI) & SQL_METIN.DEGER_AYRAC & _
            BILGISAYAR_ADI & SQL_METIN.DEGER_AYRAC & _
            CStr(Convert.ToInt32(KAYIT_AKTIF)) & SQL_METIN.DEGER_AYRAC & _
            FIRMA_ID & SQL_METIN.DEGER_KAPANIS, True)

    End Sub

    Sub FATURA_SIL(SORGU_ID As Long, SORGUKOLON As String)
        SQL_KOMUT(SQL_METIN.FATURA_SIL & FIRMA_ID & SQL_METIN.VE_KOSUL & SORGUKOLON & SQL_METIN.KOSUL_ESITTIR & CStr(SORGU_ID), True)

    End Sub

    Sub FATURA_EKBILGI_SIL(SORGU_ID As Long, SORGU_KOLON As String)
        SQL_KOMUT(SQL_METIN.FATURA_EKBILGI_SIL & FIRMA_ID & SQL_METIN.VE_KOSUL & SORGU_KOLON & SQL_METIN.KOSUL_ESITTIR & CStr(SORGU_ID), True)
    End Sub

    Sub FATURA_HAREKET_SIL(SORGU_ID As Long, SORGUKOLON As String)
        SQL_KOMUT(SQL_METIN.FATURA_HAREKET_SIL & FIRMA_ID & SQL_METIN.VE_KOSUL & SORGUKOLON & SQL_METIN.KOSUL_ESITTIR & CStr(SORGU_ID), True)

    End Sub

    Sub FATURA_HAREKET_SIL_DELETE(SORGU_ID As Long, SORGU_KOLON As String)
        SQL_KOMUT(SQL_METIN.FATURA_HAREKET_SIL_DELETE & SORGU_KOLON & SQL_METIN.KOSUL_ESITTIR & CStr(SORGU_ID), True)

    End Sub

    Sub FATURA_HAREKET_GUNCELLE(SORGU_ID As Long, SORGUKOLON As String, Optional FATURA_ID As Long = Nothing, Optional FATURA_NO As String = Nothing, Optional HAREKET_TARIH As String = Nothing, Optional STOK_ID As Long = Nothing, Optional STOK_KODU As String = Nothing, Optional STOK_BARKODU As String = Nothing, Optional STOK_ADI As String = Nothing, Optional MIKTAR As String = Nothing, Optional STOK_BIRIM As String = Nothing, Optional STOK_FIYAT As String = Nothing, Optional STOK_ISB_FIYAT As String = Nothing, Optional STOK_IS_TUTAR As String = Nothing, Optional STOK_KDV As String = Nothing, Optional STOK_KDV_YUZDESI As Integer = Nothing, Optional STOK_KDV_TUTAR As String = Nothing, Optional STOK_ISK_TURU As String = Nothing, Optional STOK_ISKONTO_YUZDE As String = Nothing, Optional STOK_ISKONTO_TUTAR As String = Nothing, Optional STOK_TOPLAM_TUTAR As String = Nothing)

        Dim sorgu As String = SQL_METIN.FATURA_HAREKET_GUNCELLE

        If FATURA_ID <> 0 Then
            sorgu = sorgu & SQL_METIN.HAREKET_FATURA_ID_ALANI & CStr(FATURA_ID) & SQL_METIN.DEGER_SONU
        End If

        If FATURA_NO <> Nothing Then
            sorgu = sorgu & SQL_METIN.HAREKET_FATURA_NO_ALANI & islemlerkayit.SQL_METIN(FATURA_NO) & SQL_METIN.DEGER_SONU
        End If

        If HAREKET_TARIH <> Nothing Then
            sorgu = sorgu & SQL_METIN.HAREKET_TARIH_ALANI & HAREKET_TARIH & SQL_METIN.DEGER_SONU
        End If


        If STOK_ID <> 0 Then
            sorgu = sorgu & SQL_METIN.STOK_ID_ALANI & CStr(STOK_ID) & SQL_METIN.DEGER_SONU
        End If

        If STOK_KODU <> Nothing Then
            sorgu = sorgu & SQL_METIN.STOK_KODU_ALANI & islemlerkayit.SQL_METIN(STOK_KODU) & SQL_METIN.DEGER_SONU
        End If

        If STOK_BARKODU <> Nothing Then
            sorgu = sorgu & SQL_METIN.STOK_BARKODU_ALANI & islemlerkayit.SQL_METIN(STOK_BARKODU) & SQL_METIN.DEGER_SONU
        End If

        If STOK_ADI <> Nothing Then
            sorgu = sorgu & SQL_METIN.STOK_ADI_ALANI & islemlerkayit.SQL_METIN(STOK_ADI) & SQL_METIN.DEGER_SONU
        End If

        If MIKTAR <> Nothing Then
            sorgu = sorgu & SQL_METIN.MIKTAR_ALANI & islemlerkayit.AracKutusuNoktalariHesaplayici(MIKTAR) & SQL_METIN.DEGER_SONU
        End If

        If STOK_BIRIM <> Nothing Then
            sorgu = sorgu & SQL_METIN.STOK_BIRIM_ALANI & islemlerkayit.SQL_METIN(STOK_BIRIM) & SQL_METIN.DEGER_SONU
        End If

        If STOK_FIYAT <> Nothing Then
            sorgu = sorgu & SQL_METIN.STOK_FIYAT_ALANI & islemlerkayit.AracKutusuNoktalariHesaplayici(STOK_FIYAT) & SQL_METIN.DEGER_SONU
        End If

        If STOK_ISB_FIYAT <> Nothing Then
            sorgu = sorgu & SQL_METIN.STOK_ISB_FIYAT_ALANI & islemlerkayit.AracKutusuNoktalariHesaplayici(STOK_ISB_FIYAT) & SQL_METIN.DEGER_SONU
        End If

        If STOK_IS_TUTAR <> Nothing Then
            sorgu = sorgu & SQL_METIN.STOK_IS_TUTAR_ALANI & islemlerkayit.AracKutusuNoktalariHesaplayici(STOK_IS_TUTAR) & SQL_METIN.DEGER_SONU
        End If

        If STOK_KDV <> Nothing Then
            sorgu = sorgu & SQL_METIN.STOK_KDV_ALANI & STOK_KDV & SQL_METIN.DEGER_SONU
        End If

        If STOK_KDV_YUZDESI <> 0 Then
            sorgu = sorgu & SQL_METIN.STOK_KDV_YUZDESI_ALANI & CStr(STOK_KDV_YUZDESI) & SQL_METIN.DEGER_SONU
        End If

        If STOK_KDV_TUTAR <> Nothing Then
            sorgu = sorgu & SQL_METIN.STOK_KDV_TUTAR_ALANI & islemlerkayit.AracKutusuNoktalariHesaplayici(STOK_KDV_TUTAR) & SQL_METIN.DEGER_SONU
        End If

        If STOK_ISK_TURU <> Nothing Then
            sorgu = sorgu & SQL_METIN.STOK_ISK_TURU_ALANI & STOK_ISK_TURU & SQL_METIN.DEGER_SONU
        End If

        If STOK_ISKONTO_YUZDE <> Nothing Then
            sorgu = sorgu & SQL_METIN.STOK_ISKONTO_YUZDE_ALANI & islemlerkayit.AracKutusuNoktalariHesaplayici(STOK_ISKONTO_YUZDE) & SQL_METIN.DEGER_SONU
        End If

        If STOK_ISKONTO_TUTAR <> Nothing Then
            sorgu = sorgu & SQL_METIN.STOK_ISKONTO_TUTAR_ALANI & islemlerkayit.AracKutusuNoktalariHesaplayici(STOK_ISKONTO_TUTAR) & SQL_METIN.DEGER_SONU
        End If

        If STOK_TOPLAM_TUTAR <> Nothing Then
            sorgu = sorgu & SQL_METIN.STOK_TOPLAM_TUTAR_ALANI & islemlerkayit.AracKutusuNoktalariHesaplayici(STOK_TOPLAM_TUTAR) & SQL_METIN.DEGER_SONU
        End If


        sorgu = sorgu & SQL_METIN.DEGISTIREN_ALANI & islemlerkayit.SQL_METIN(KULLANICI_ADI_SOYADI) & SQL_METIN.DEGER_SONU
        sorgu = sorgu & SQL_METIN.DEGISTIREN_BILGISAYAR_ALANI & BILGISAYAR_ADI & SQL_METIN.DEGER_SONU
        sorgu = sorgu & SQL_METIN.DEGISTIRME_ON
        sorgu = sorgu & SQL_METIN.DEGISTIRME_TARIHI_ALANI & CStr(Now.Date) & SQL_METIN.TARIH_SAAT_AYRAC & Now.ToLongTimeString & SQL_METIN.DEGER_SONU

        sorgu = sorgu & SQL_METIN.SUBE_ALANI & SUBE_KODU & SQL_METIN.DEGER_SONU
        sorgu = sorgu & SQL_METIN.FIRMA_ALANI & FIRMA_ID & SQL_METIN.TIRNAK


        sorgu = sorgu & SQL_METIN.KOSUL_BASI & SORGUKOLON & SQL_METIN.KOSUL_ESIT & CStr(SORGU_ID) & SQL_METIN.TIRNAK

        SQL_KOMUT(sorgu, True)

    End Sub

    Sub FATURA_DEVIRDEN_SIL(DEVREDILECEK_YIL As String)
        SQL_KOMUT(SQL_METIN.FATURA_DEVIRDEN_SIL & DEVREDILECEK_YIL & SQL_METIN.DEVIR_KOSUL_SONU, True)
    End Sub

    Public Enum FATURA_DURUMU
        ACIK_FATURA
        KAPALI_FATURA
    End Enum
    Sub FATURA_DURUM_GUNCELLE(FATURA_ID As Long)

        Dim FATURADURUM As FATURA_DURUMU
        Dim ds As DataSet = New DataSet
        ds = SQL_SORGU(SQL_METIN.BORC_TOPLAM_SORGU & CStr(FATURA_ID) & SQL_METIN.BORC_TOPLAM_SORGU_SONU)

        Dim ds1 As DataSet = New DataSet
        ds1 = SQL_SORGU(SQL_METIN.ALACAK_TOPLAM_SORGU & CStr(FATURA_ID))

        Dim SATIRBORCMIK As Decimal, SATIRALACAKMIK As Decimal

        If IsDBNull(ds.Tables(0).Rows(0).Item(0)) = False Then
            Try
                SATIRBORCMIK = Val(ds.Tables(0).Rows(0).Item(0))
            Catch ex As Exception
                SATIRBORCMIK = 0
            End Try
        End If


        If IsDBNull(ds1.Tables(0).Rows(0).Item(0)) = False Then
            Try
                SATIRALACAKMIK = Val(ds1.Tables(0).Rows(0).Item(0))
            Catch ex As Exception
                SATIRALACAKMIK = 0
            End Try
        End If

        If SATIRBORCMIK = SATIRALACAKMIK Then
            FATURADURUM = FATURA_DURUMU.KAPALI_FATURA
        ElseIf SATIRBORCMIK < SATIRALACAKMIK Then
            FATURADURUM = FATURA_DURUMU.ACIK_FATURA
        End If

        Select Case FATURADURUM
            Case FATURA_DURUMU.ACIK_FATURA
                SQL_DATABASE_SOURCE_X(SQL_METIN.ACIK_FATURA_GUNCELLE & FIRMA_ID & SQL_METIN.FATURA_ID_KOSUL & CStr(FATURA_ID))
            Case FATURA_DURUMU.KAPALI_FATURA
                SQL_DATABASE_SOURCE_X(SQL_METIN.KAPALI_FATURA_GUNCELLE & FIRMA_ID & SQL_METIN.FATURA_ID_KOSUL & CStr(FATURA_ID))

        End Select

    End Sub

    Sub FATURA_HAREKET_IPTALET(SORGU_ID As Long, SORGUKOLON As String)
        SQL_KOMUT(SQL_METIN.FATURA_HAREKET_IPTAL & SORGUKOLON & SQL_METIN.KOSUL_ESIT & CStr(SORGU_ID) & SQL_METIN.TIRNAK, True)

    End Sub

    Sub FATURA___IPTAL_ET(SORGU_ID As Long, SORGUKOLON As String)
        SQL_KOMUT(SQL_METIN.FATURA_IPTAL & SORGUKOLON & SQL_METIN.KOSUL_ESIT & CStr(SORGU_ID) & SQL_METIN.TIRNAK, True)

    End Sub

    Sub FATURA_IRSALIYE_BILGI_GUNCELLE(FATURA_ID As Long, IRSALIYE_ID As Long, IRSALIYE_NO As String, IRSALIYE_TARIH As String)

        SQL_KOMUT(SQL_METIN.IRSALIYE_BILGI_GUNCELLE & CStr(IRSALIYE_ID) & _
            SQL_METIN.IRSALIYE_NO_AYAR & islemlerkayit.SQL_METIN(IRSALIYE_NO) & _
            SQL_METIN.IRSALIYE_TARIH_AYAR & IRSALIYE_TARIH & _
            SQL_METIN.IRSALIYE_FIRMA_KOSUL & FIRMA_ID & _
            SQL_METIN.FATURA_ID_KOSUL & CStr(FATURA_ID), True)

    End Sub

    ''' <summary>
    ''' Runs one write command through SQL_DATABASE_SOURCE_X, as the sibling Class_SQL_ classes do.
    ''' The flag the callers pass selects nothing that the code shows.
    ''' </summary>
    Sub SQL_KOMUT(ByVal KOMUT As String, ByVal BAYRAK As Boolean)
        SQL_DATABASE_SOURCE_X(KOMUT)
    End Sub

    Function SQL_SORGU(ByVal SORGU As String) As DataSet
        SQL_DATABASE_SOURCE_X(SORGU)
        Return ds
    End Function

    ''' <summary>
    ''' The last invoice that the user KULLANICI saved, 0 when there is none.
    ''' </summary>
    Function SON_ISLEM_ID_AL(ByVal KULLANICI As String) As Long
        Using KOMUT As New FbCommand("SELECT MAX(FATURA_ID) FROM FATURA WHERE KULLANICI_ADI = @KULLANICI", SQL_CONNECTX)
            KOMUT.Parameters.AddWithValue("@KULLANICI", KULLANICI)
            SQL_CONNECTX.Open()
            Try
                Dim SONUC As Object = KOMUT.ExecuteScalar()
                Return If(IsDBNull(SONUC), 0, CLng(SONUC))
            Finally
                SQL_CONNECTX.Close()
            End Try
        End Using
    End Function

    ''' <summary>
    ''' The number after the last invoice number saved. As with the delivery notes, all kinds of
    ''' invoice share one number series.
    ''' </summary>
    Private Function BELGE_NO_URET(ByVal ISLEM As Class_KayitGoster.ISLEM_BILGI_ID) As String
        SQL_DATABASE_SOURCE_X("SELECT FIRST 1 FATURA_NO FROM FATURA ORDER BY FATURA_ID DESC")
        If ds.Tables(0).Rows.Count = 0 Then Return islemlerkayit.SONRAKI_BELGE_NO(0, 1)
        Return islemlerkayit.SONRAKI_BELGE_NO(CStr(ds.Tables(0).Rows(0).Item(0)), 1)
    End Function

    Public Sub New()
    End Sub

    ''' <summary>
    ''' The invoice a split payment window works on (Cls_Fatura_OdemeTahsilat): its id and number, and
    ''' whether it buys goods, which its kind tells. FATURA_IADE_MI is set by the window.
    ''' </summary>
    Public Sub New(ByVal FORM As Form, ByVal FATURA_ID As Long, ByVal FATURA_TIPI As Object, ByVal FATURA_NO As String, ByVal SABLON_YOLU As String, Optional ByVal _FaturaBelgeNoIle As Boolean = True, Optional ByVal _TeklifAktar As Boolean = False)
        Me.FATURA_ID = FATURA_ID
        Me.FATURA_NO = FATURA_NO
        Select Case CType(Val(CStr(If(FATURA_TIPI, ""))), Cls_Fatura.Fatura_Hareket_Tipi)
            Case Cls_Fatura.Fatura_Hareket_Tipi.ALIS_FATURASI, Cls_Fatura.Fatura_Hareket_Tipi.SATINALMA_SIPARIS_FORMU, Cls_Fatura.Fatura_Hareket_Tipi.ALINAN_PROFORMA_FATURA
                MAL_ALIMI_YAPILACAK_MI = True
        End Select
    End Sub

    Public FATURA_ID As Long
    Public FATURA_NO As String
    Public FATURA_IADE_MI As Boolean
    Public MAL_ALIMI_YAPILACAK_MI As Boolean

    ''' <summary>
    ''' Saves an invoice header as Cls_Fatura.FATURA_KAYDET passes it, in this order: database, 0, account
    ''' series, account id (3), account kind, currency flag, series, sequence, number (8), date (9), kind
    ''' (10), "", delivery note series, sequence, number (14) and date (15), "", the currency and its six
    ''' rates twice, database, 2, 2, 1, project, cash account, two empty, user, empty, False, discounted
    ''' amount (42), amount (43), VAT (44), discount (45), 0, withholding (47), withheld VAT (48),
    ''' deductible VAT (49), VAT without withholding (50), depot and five special codes. Returns the id.
    ''' </summary>
    Public Function FATURA_KAYDET(ByVal ParamArray D() As Object) As Long
        Dim TUTAR As Decimal = islemlerkayit.AGAGA(D(43))
        Dim KDV As Decimal = islemlerkayit.AGAGA(D(44))
        FATURA_KAYIT_EKLE(CStr(D(8)), D(10).ToString(), "", "", CStr(D(9)), CStr(TUTAR), "", CStr(KDV), CStr(islemlerkayit.AGAGA(D(45))), "", "0", CStr(islemlerkayit.AGAGA(D(42))), CStr(TUTAR + KDV), CLng(D(3)), "", FATURA_ISLEM_NO_OLUSTUR(CStr(D(8))), 0, CStr(D(14)), CStr(D(15)), "0", "0", islemlerkayit.AGAGA(D(47)) <> 0, CStr(islemlerkayit.AGAGA(D(48))), CStr(islemlerkayit.AGAGA(D(49))))
        Return FATURA_ID_AL
    End Function

    ''' <summary>
    ''' Saves one invoice line as Cls_Fatura.FATURA_KAYDET passes it: number (8), date (12), line number
    ''' (20), stock id (45), quantity (46) and the portal price (57), to the invoice saved last. Returns
    ''' the line's id.
    ''' </summary>
    Public Function FATURA_HAREKET_KAYDET(ByVal ParamArray D() As Object) As Long
        Dim FIYAT As Decimal = islemlerkayit.AGAGA(D(57))
        Dim MIKTAR As Decimal = islemlerkayit.AGAGA(D(46))
        FATURA_HAREKET_KAYIT_EKLE(FATURA_ID_AL, CStr(D(8)), CStr(D(12)), CLng(D(45)), "", "", "", CStr(MIKTAR), "", CStr(FIYAT), CStr(FIYAT), CStr(FIYAT * MIKTAR), "", 0, "0", "", "0", "0", CStr(FIYAT * MIKTAR))
        SQL_DATABASE_SOURCE_X("SELECT FIRST 1 FATURA_HAREKET_ID FROM FATURA_HAREKET ORDER BY FATURA_HAREKET_ID DESC")
        Return If(ds.Tables(0).Rows.Count = 0, 0, CLng(ds.Tables(0).Rows(0).Item(0)))
    End Function
End Class
End Namespace
