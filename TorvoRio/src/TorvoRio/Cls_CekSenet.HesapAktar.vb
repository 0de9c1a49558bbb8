' Moves a cheque or promissory note between accounts and settles its cash side, using fields
' shared across the partial class. SplitMenu records a movement for the cheque, copies its data
' into the counter account's table, and builds the FILTRELEME_CEK_SENET_SONUC filter string before
' posting the sale. JoinToolbox and CleanClient work on the class-level CEK_SENET_ID. Each sets a
' new status, deletes the cheque's "Havale" cash entries, removes its amount from the cash box and
' posts a commission payment, then refreshes the text control and shows a completion message.
' Their messages use whatever filter string SplitMenu last left behind.
Namespace TorvoRio
Partial Public Class Cls_CekSenet

    Friend Sub SplitMenu(ByVal Cek_Senet_ID As Long, ByVal PLS_Karsi_Hesap_ID As Long, ByVal PLS_Hesap_ID As Long _
                  , ByVal Cek_Senet_Ekleme_Tipi As Cek_Senet_Ekleme_Tipi, ByVal Cek_Senet_Hareket_Tipi As Cek_Senet_Hareket_Tipi)


        Dim CEK_SENET_BILGISI As New DataSet
        Dim PLS_KARSI_HESAP_BILGISI As New DataSet
        Dim PLS_KAYNAK_HESAP_BILGISI As New DataSet

        ' The two parameters are stored in shared ElleFen.SymbolService fields, where they stay
        ' after this method returns.
        ElleFen.SymbolService.nextVersion = Cek_Senet_Ekleme_Tipi
        ElleFen.SymbolService.bzb = Cek_Senet_Hareket_Tipi

        Dim UPDATE_ID As Long = BackUp_Class.OZEL_KOD_ZIMMET_GUNCELLE(KULLANICI_ADI_SOYADI, Cek_Senet_ID)

        Dim Yeni_Cek_Senet_Ekle As New CEK_SENET_HAREKET_EKLE
        CEK_SENET_BILGISI_TYPE = Class_SQL_CekSenet.CEK_SENET_DURUMU.Kasa
        ' Cheque data is loaded once here and reused twice below: for the merge into the counter
        ' account's table and for the sale posting.
        CEK_SENET_BILGISI = ElleFen.SelectionLoader.doo.CEK_SENET_BILGISI(Cek_Senet_ID)

        '###############################################################################################################

        'Karşı Hesap Bilgisini Alıyoruz. --> Karşı hesap giriş olan hesaptır.
        PLS_KARSI_HESAP_BILGISI = SQL_PersonelLisans.PLS_KARSI_HESAP_BILGISI(PLS_Karsi_Hesap_ID)
        ' Rows(0) is read without a check, so each account ID must match at least one row or the
        ' indexing throws.
        CALISILAN_TABLO_ADI = PLS_KARSI_HESAP_BILGISI.Tables(0).Rows(0)("PLS_TABLO_ADI").ToString

        Dim Tablo_Adi = PLS_KARSI_HESAP_BILGISI.Tables(0).Rows(0)("PLS_TABLO_ADI").ToString

        'Kaynak Hesap Bilgisini Alıyoruz. --> Kaynak hesap çıkış olan hesaptır.
        PLS_KAYNAK_HESAP_BILGISI = SQL_PersonelLisans.PLS_KARSI_HESAP_BILGISI(PLS_Hesap_ID)
        ' This overwrites the value set from the counter account. CALISILAN_TABLO_ADI therefore
        ' ends up holding the source account's table name, while Tablo_Adi keeps the counter
        ' account's.
        CALISILAN_TABLO_ADI = PLS_KAYNAK_HESAP_BILGISI.Tables(0).Rows(0)("PLS_TABLO_ADI").ToString

        '###############################################################################################################

        '1) Çek Senet Hareket İşlemini Yapıyoruz.
        Yeni_Cek_Senet_Ekle.CEK_SENET_HAREKET_EKLE(BackUp_Class.OZEL_KOD_ZIMMET_GUNCELLE(KULLANICI_ADI_SOYADI, Cek_Senet_ID), Cek_Senet_ID)


        '###############################################################################################################

        '3) Yeni Hesap Hesabına Ekleme Yap
        Dim PLS_KARSI_HESAP_GIRIS_YAP As DataSet = VERI_AKTAR_TUM_KOLONLAR_BIRLESTIR(CEK_SENET_BILGISI, Tablo_Adi)

        '----------------------------- Filtreleri Hesaba göre düzenleme --------------------------------------
        FILTRELEME_CEK_SENET_KASA = PLS_KARSI_HESAP_BILGISI.Tables(0).Rows(0)("PLS_ISIM").ToString & "; " & PLS_KARSI_HESAP_BILGISI.Tables(0).Rows(0)("PLS_HESAP_ADI").ToString
        ' Joins eleven filter parts with "; " in a fixed order. Only the KASA part is rebuilt just
        ' above; the rest keep their current class-level values. Example: with PLS_ISIM "Main" and
        ' PLS_HESAP_ADI "Cash", the KASA part is "Main; Cash".
        FILTRELEME_CEK_SENET_SONUC = FILTRELEME_CEK_SENET_NETICE & "; " & FILTRELEME_CEK_SENET_KASA & "; " & FILTRELEME_CEK_SENET_VADE & "; " & FILTRELEME_CEK_SENET_ISLEM & "; " & FILTRELEME_CEK_SENET_MODUL & "; " & FILTRELEME_CEK_SENET_DURUM & "; " & FILTRELEME_CEK_SENET_MUSTERI_SIRKET & "; " & FILTRELEME_CEK_SENET_CARI_ADI & "; " & FILTRELEME_CEK_SENET_PERSONEL & "; " & FILTRELEME_CEK_SENET_SONUC_AY & "; " & FILTRELEME_CEK_SENET_SONUC_YIL
        Dim Zimmet_ID = BackUp_Class.OZEL_KOD_ZIMMET_GUNCELLE(KULLANICI_ADI_SOYADI, NULL_DEGER_VEREN)


        'CARI HESAP VE KASAYA PARA GİRİŞİNİ yapıyoruz. (PLS_ISLEM_SALES i arttırıyor)
        PLS_ISLEM_SATIS_YAP(FILTRELEME_CEK_SENET_SONUC, BackUp_Class.OZEL_KOD_ZIMMET_GUNCELLE(KULLANICI_ADI_SOYADI, NULL_DEGER_VEREN), Tablo_Adi, CEK_SENET_BILGISI)

    End Sub

    Friend Sub JoinToolbox()

        Dim Yeni_Cek_Senet_Ekle As New CEK_SENET_HAREKET_EKLE

        '-----------------------Başka Hesaba Ödeme yap Kısmı 
        If SQL_PersonelLisans.KOMISYON_DURUMU = False Then
            KayitGoster(Me, FILTRELEME_CEK_SENET_SONUC, MultiLanguage(292297), ISLEM_GORMEDI_HATASI, MESAJ_VOCAL_FLAG_TYPE_ONLY_INFORMATION, BackUp_Class.OZEL_KOD_ZIMMET_GUNCELLE(KULLANICI_ADI_SOYADI, NULL_DEGER_VEREN), MultiLanguage(svr(253802)), "")
        Else
            ' The status is set to Odendi before the cheque's cash rows are deleted and its amount
            ' is removed.
            ElleFen.SelectionLoader.doo.CEK_SENET_DURUM_GUNCELLE(CEK_SENET_ID, "CEK_SENET_ID", Class_SQL_CekSenet.CEK_SENET_DURUMU.Odendi)
            SQL_Kasa.KASA_ISLEMLERI_SIL(KASA_TYPE, CEK_SENET_ID, "Havale", FIFO_EKLENDI_DEGER_VEREN)
            ' The amount is re-read from the database by CEK_SENET_ID and passed on as a string.
            SQL_Kasa.KASA_KALDIR(ElleFen.SelectionLoader.doo.CEK_SENET_BILGISI(CEK_SENET_ID).Tables(0).Rows(0)("CEK_SENET_TUTAR").ToString _
                                 , BackUp_Class.OZEL_KOD_ZIMMET_GUNCELLE(KULLANICI_ADI_SOYADI, KOMISYON_CK_SNT_MUSTERI_VERIRSE), Class_SQL_Kasa.KOMISYON_ISLEM_DURUMU.Genel_Takip_Tum_Komisyon_Durum, CEK_SENET_ID)

            PLS_ISLEM_ODEME_YAP(MultiLanguage(svr(256833)), CEK_SENET_ID, PLS_ODEME_TYPE_COMISSION, CARI_HESAP_ODEME_TYPE_EMPTY)
        End If

        TEXTBOX_DUZENLE(SystemTextControl, KASA_TYPE, MultiLanguage(svr(256449)), MultiLanguage(253802), "Cek_Senet")
        '----------------------Aktarma Kısmı
        KayitGoster(Me, FILTRELEME_CEK_SENET_SONUC, MultiLanguage(292296), ISLEM_TAMAMLANDI_UYARISI, MESAJ_VOCAL_FLAG_TYPE_TOTAL,
                    BackUp_Class.OZEL_KOD_ZIMMET_GUNCELLE(KULLANICI_ADI_SOYADI, NULL_DEGER_VEREN), MultiLanguage(253816), "")


    End Sub

    Friend Sub CleanClient()

        Dim Yeni_Cek_Senet_Ekle As New CEK_SENET_HAREKET_EKLE

        '-----------------------Çek senet Hareketğlerini zimmet Heasaba Aktar
        KayitGoster(Me, FILTRELEME_CEK_SENET_SONUC, MultiLanguage(292298), SORULAR_ADICI_BOLEN_CEVAP_HATASI, MESAJ_VOCAL_FLAG_TYPE_CONFIRMATION, BackUp_Class.OZEL_KOD_ZIMMET_GUNCELLE(KULLANICI_ADI_SOYADI, NULL_DEGER_VEREN), MultiLanguage(svr(256401)), "")

        ' Follows the same sequence as JoinToolbox's commission branch, except that the status
        ' becomes Kasa_Girisi_Yapldi instead of Odendi.
        ElleFen.SelectionLoader.doo.CEK_SENET_DURUM_GUNCELLE(CEK_SENET_ID, "CEK_SENET_ID", Class_SQL_CekSenet.CEK_SENET_DURUMU.Kasa_Girisi_Yapldi)
        SQL_Kasa.KASA_ISLEMLERI_SIL(KASA_TYPE, CEK_SENET_ID, "Havale", FIFO_EKLENDI_DEGER_VEREN)
        SQL_Kasa.KASA_KALDIR(ElleFen.SelectionLoader.doo.CEK_SENET_BILGISI(CEK_SENET_ID).Tables(0).Rows(0)("CEK_SENET_TUTAR").ToString, BackUp_Class.OZEL_KOD_ZIMMET_GUNCELLE(KULLANICI_ADI_SOYADI, KOMISYON_CK_SNT_MUSTERI_VERIRSE), Class_SQL_Kasa.KOMISYON_ISLEM_DURUMU.Genel_Takip_Tum_Komisyon_Durum, CEK_SENET_ID)
        'AZALTMA YAP -- > Cari Hesapdaki Tutarı Azalt ve Kasadaki tutarı Arttır
        PLS_ISLEM_ODEME_YAP(MultiLanguage(svr(256833)), CEK_SENET_ID, PLS_ODEME_TYPE_COMISSION, CARI_HESAP_ODEME_TYPE_EMPTY)

        TEXTBOX_DUZENLE(SystemTextControl, KASA_TYPE, MultiLanguage(svr(256449)), MultiLanguage(253802), "Cek_Senet")
        '----------------------Aktarma Kısmı
        KayitGoster(Me, FILTRELEME_CEK_SENET_SONUC, MultiLanguage(292296), ISLEM_TAMAMLANDI_UYARISI, MESAJ_VOCAL_FLAG_TYPE_TOTAL, BackUp_Class.OZEL_KOD_ZIMMET_GUNCELLE(KULLANICI_ADI_SOYADI, NULL_DEGER_VEREN), MultiLanguage(svr(256452)), "")


    End Sub

End Class
End Namespace
