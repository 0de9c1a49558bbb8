Imports System.Windows.Forms
Imports TorvoRio

''' <summary>
''' Invoices and delivery notes: each job through the classes its window calls, on the test database.
''' </summary>
Public Class FaturaTests

    Public Sub New()
        UseTestDatabase()
    End Sub

    ''' <summary>An invoice header as Class_SQL_Fatura writes it; gives its id.</summary>
    Private Shared Function FaturaEkle(ByVal NO As String, ByVal DURUM As String, ByVal ACIKLAMA As String, ByVal TARIH As String, ByVal TOPLAM As String) As Long
        ElleFen.SelectionLoader.dol.FATURA_KAYIT_EKLE(NO, "Mal_Alis_Faturasi", DURUM, ACIKLAMA, TARIH, TOPLAM, "", "0", "0", "", "0", TOPLAM, TOPLAM, 0, "ACME", NO & "-1")
        Return CLng(Query("SELECT FATURA_ID FROM FATURA WHERE FATURA_NO = @p0", NO).Rows(0)(0))
    End Function

    <Fact>
    Public Sub FaturaListesi_DonemDurumVeSiralama()
        Dim ETIKET As String = NewKey("L")
        FaturaEkle(NewKey("A"), "ACIK", ETIKET, "10.01.2025 09:00:00", "50")
        FaturaEkle(NewKey("B"), "ACIK", ETIKET, "20.01.2025 09:00:00", "300")
        FaturaEkle(NewKey("C"), "KAPALI", ETIKET, "21.01.2025 09:00:00", "200")
        FaturaEkle(NewKey("D"), "ACIK", ETIKET, "05.02.2025 09:00:00", "900")
        Dim SORGU As Class_Query = ElleFen.SelectionLoader.dpb
        SORGU.FATURA___FATURA_HAREKET_SECILEN_SIRALAMA = Class_Query.FATURA_HAREKETLER_SIRALAMA.EN_YUKSEK_TUTAR
        Dim ACIKLAR As DataTable = SORGU.FATURA_LISTESI_DETAYLI_QUERY("01.01.2025", "31.01.2025", "", "", "ACIK", "", "", ETIKET).Tables(0)
        Assert.Equal({300D, 50D}, ACIKLAR.Rows.Cast(Of DataRow).Select(Function(R) CDec(R("GENEL_TOPLAM"))).ToArray())
        SORGU.FATURA___FATURA_HAREKET_SECILEN_SIRALAMA = Class_Query.FATURA_HAREKETLER_SIRALAMA.EN_ESKI_KAYDEDILEN
        Dim HEPSI As DataTable = SORGU.FATURA_LISTESI_DETAYLI_QUERY("", "", "", "", "", "", "", ETIKET).Tables(0)
        Assert.Equal({50D, 300D, 200D, 900D}, HEPSI.Rows.Cast(Of DataRow).Select(Function(R) CDec(R("GENEL_TOPLAM"))).ToArray())
    End Sub

    <Fact>
    Public Sub YeniFatura_BaslikSatirIrsaliyeVeSiradakiNumara()
        Dim KOD As String = NewKey("S")
        Query("INSERT INTO TIGER3STOK (KODU, ADI) VALUES (@p0, 'Vida')", KOD)
        Dim STOK_ID As Long = CLng(Query("SELECT ID FROM TIGER3STOK WHERE KODU = @p0", KOD).Rows(0)(0))
        Dim EKRAN As Fatura_Ekle = Global.My.MyProject.Forms.Fatura_Ekle
        EKRAN.DGV_FATURA.Rows.Clear()
        EKRAN.DGV_FATURA.Rows.Add(2)
        EKRAN.DGV_FATURA.Rows(0).Cells("C_KODU").Value = KOD
        EKRAN.DGV_FATURA.Rows(0).Cells("C_MIKTAR").Value = 3
        EKRAN.DGV_FATURA.Rows(0).Cells("C_SIRA").Value = 1
        EKRAN.DGV_FATURA.Rows(0).Cells("C_BIRIM").Value = ""
        EKRAN.Label_AraTutar.Text = "100"
        EKRAN.Label_KdvTutari.Text = "18"
        Dim FATURA As New Cls_Fatura
        FATURA.FATURA_KAYDET(Cls_Fatura.Fatura_Tipi.Perakende_Satis_Iade_Faturasi)
        Dim ILK As DataRow = Query("SELECT FIRST 1 * FROM FATURA ORDER BY FATURA_ID DESC").Rows(0)
        FATURA.FATURA_KAYDET(Cls_Fatura.Fatura_Tipi.Perakende_Satis_Iade_Faturasi)
        Dim IKINCI As DataRow = Query("SELECT FIRST 1 * FROM FATURA ORDER BY FATURA_ID DESC").Rows(0)

        Assert.Equal("Perakende_Satis_Iade_Faturasi", ILK("FATURA_TURU"))
        Assert.Equal(118D, CDec(ILK("GENEL_TOPLAM_TUTAR")))
        Assert.Equal(CLng(ILK("FATURA_NO")) + 1, CLng(IKINCI("FATURA_NO")))
        Dim SATIR As DataRow = Query("SELECT * FROM FATURA_HAREKET WHERE FATURA_ID = @p0", ILK("FATURA_ID")).Rows(0)
        Assert.Equal(STOK_ID, CLng(SATIR("STOK_ID")))
        Assert.Equal(3D, CDec(SATIR("MIKTAR")))
        Assert.Equal(1, Query("SELECT COUNT(*) FROM IRSALIYE WHERE FATURA_ID = @p0", ILK("FATURA_ID")).Rows(0)(0))
    End Sub

    <Fact>
    Public Sub IkiSatirliFatura_CariyeBirKezIslenir()
        Dim EKRAN As Fatura_Ekle = Global.My.MyProject.Forms.Fatura_Ekle
        EKRAN.DGV_FATURA.Rows.Clear()
        EKRAN.DGV_FATURA.Rows.Add(3)
        For Each SATIR As DataGridViewRow In {EKRAN.DGV_FATURA.Rows(0), EKRAN.DGV_FATURA.Rows(1)}
            SATIR.Cells("C_KODU").Value = NewKey("S")
            SATIR.Cells("C_MIKTAR").Value = 1
            SATIR.Cells("C_SIRA").Value = 1
            SATIR.Cells("C_BIRIM").Value = ""
        Next
        EKRAN.Label_GenelToplamTutar.Text = "118"
        Call New Cls_Fatura().FATURA_KAYDET(Cls_Fatura.Fatura_Tipi.Perakende_Satis_Iade_Faturasi)
        Dim NO As Object = Query("SELECT FIRST 1 FATURA_NO FROM FATURA ORDER BY FATURA_ID DESC").Rows(0)(0)
        Dim CARI As DataRow = Query("SELECT SUM(BORC_TUTAR), SUM(ALACAK_TUTAR) FROM CARI_HAREKET WHERE ISLEMNO = @p0 AND ISLEM_TURU = 'FATURA'", NO).Rows(0)
        Assert.Equal({118D, 118D}, {CDec(CARI(0)), CDec(CARI(1))})
    End Sub

    <Fact>
    Public Sub Fatura_SecilenCariyleKaydedilir()
        Dim KOD As String = NewKey("C")
        Dim CARI_ID As Integer
        For Each UNVAN As String In {"Ilk", "Secilen"}
            CARI_ID = CInt(Query("INSERT INTO CARI (KODU, UNVANI, VERGI_DAIRESI, ADRES, TELEFON) VALUES (@p0, @p1, '', '', '') RETURNING ID", KOD, UNVAN).Rows(0)(0))
        Next
        Dim EKRAN As Fatura_Ekle = Global.My.MyProject.Forms.Fatura_Ekle
        EKRAN.COMBO_CARIKARTI.ValueMember = "ID"
        EKRAN.COMBO_CARIKARTI.DataSource = Query("SELECT ID, KODU FROM CARI WHERE KODU = @p0 ORDER BY ID", KOD)
        EKRAN.COMBO_CARIKARTI.SelectedValue = CARI_ID
        EKRAN.DGV_FATURA.Rows.Clear()
        EKRAN.DGV_FATURA.Rows.Add(2)
        With EKRAN.DGV_FATURA.Rows(0)
            .Cells("C_KODU").Value = NewKey("S") : .Cells("C_MIKTAR").Value = 1 : .Cells("C_SIRA").Value = 1 : .Cells("C_BIRIM").Value = ""
        End With
        EKRAN.Label_GenelToplamTutar.Text = "50"
        Call New Cls_Fatura().FATURA_KAYDET(Cls_Fatura.Fatura_Tipi.Toptan_Satis_Faturasi)
        Dim FATURA As DataRow = Query("SELECT FIRST 1 FATURA_ID, FATURA_NO, CARI_ID FROM FATURA ORDER BY FATURA_ID DESC").Rows(0)
        Assert.Equal(CARI_ID, CInt(FATURA("CARI_ID")))
        Assert.Equal(CARI_ID, CInt(Query("SELECT CARI_ID FROM IRSALIYE WHERE FATURA_ID = @p0", FATURA("FATURA_ID")).Rows(0)(0)))
        Assert.Equal(2, CInt(Query("SELECT COUNT(*) FROM CARI_HAREKET WHERE ISLEMNO = @p0 AND CARI_ID = @p1", FATURA("FATURA_NO"), CARI_ID).Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub TirnakliMetinler_YazildigiGibiKaydedilir()
        Dim NO As String = NewKey("Q")
        Dim SQL As Class_SQL_Fatura = ElleFen.SelectionLoader.dol
        SQL.FATURA_KAYIT_EKLE(NO, "Mal_Alis_Faturasi", "ACIK", "Ali'nin siparişi", "10.01.2025 09:00:00", "100", "", "0", "0", "", "0", "100", "100", 0, "O'Brien Ltd.", NO & "-1")
        Dim FATURA As DataRow = Query("SELECT FATURA_ID, ACIKLAMA, CARI_UNVAN FROM FATURA WHERE FATURA_NO = @p0", NO).Rows(0)
        SQL.FATURA_HAREKET_KAYIT_EKLE(CLng(FATURA("FATURA_ID")), NO, "10.01.2025", 7, "K7", "", "3'lü Vida", "3", "AD", "10", "10", "30", "", 18, "5,4", "", "0", "0", "35,4")
        Assert.Equal({"Ali'nin siparişi", "O'Brien Ltd."}, {CStr(FATURA("ACIKLAMA")), CStr(FATURA("CARI_UNVAN"))})
        Assert.Equal("3'lü Vida", Query("SELECT STOK_ADI FROM FATURA_HAREKET WHERE FATURA_ID = @p0", FATURA("FATURA_ID")).Rows(0)(0))
    End Sub

    <Fact>
    Public Sub FaturaDurumu_OdemelerToplamaUlasincaKapanir()
        Dim ID As Long = FaturaEkle(NewKey("O"), "", "", "10.01.2025 09:00:00", "100")
        Dim SQL As Class_SQL_Fatura = ElleFen.SelectionLoader.dol
        Dim DURUM As Func(Of String) = Function() CStr(Query("SELECT FATURA_DURUMU FROM FATURA WHERE FATURA_ID = @p0", ID).Rows(0)(0))
        SQL.FATURA_ISLEM_HAREKET_EKLE(ID, "O-1", "10.01.2025 10:00:00", "KASA", 1, "Kasa", "40", True, True, "")
        SQL.FATURA_DURUM_GUNCELLE(ID)
        Assert.Equal("ACIK", DURUM())
        SQL.FATURA_ISLEM_HAREKET_EKLE(ID, "O-1", "11.01.2025 10:00:00", "BANKA", 1, "Banka", "60", True, True, "")
        SQL.FATURA_DURUM_GUNCELLE(ID)
        Assert.Equal("KAPALI", DURUM())
    End Sub

    <Fact>
    Public Sub FaturaGuncelleme_YalnizVerilenAlanlariYazar()
        Dim NO As String = NewKey("T")
        Dim SQL As Class_SQL_Fatura = ElleFen.SelectionLoader.dol
        SQL.FATURA_KAYIT_EKLE(NO, "Mal_Alis_Faturasi", "ACIK", "", "10.01.2025 09:00:00", "100", "", "0", "0", "", "0", "100", "100", 0, "ACME", NO & "-1", TEVKIFAT_VAR:=True)
        Dim ID As Long = CLng(Query("SELECT FATURA_ID FROM FATURA WHERE FATURA_NO = @p0", NO).Rows(0)(0))
        ' Only the status is changed; the withholding flag, not passed, keeps its value.
        SQL.FATURA_KAYIT_GUNCELLE(ID, "FATURA_ID", FATURA_DURUMU:="KAPALI")
        Dim FATURA As DataRow = Query("SELECT FATURA_DURUMU, TEVKIFAT_VAR FROM FATURA WHERE FATURA_ID = @p0", ID).Rows(0)
        Assert.Equal({"KAPALI", "1"}, {CStr(FATURA("FATURA_DURUMU")), CStr(FATURA("TEVKIFAT_VAR"))})
        SQL.FATURA_KAYIT_GUNCELLE(ID, "FATURA_ID", TEVKIFAT_VAR:=False)
        Assert.Equal(0, CInt(Query("SELECT TEVKIFAT_VAR FROM FATURA WHERE FATURA_ID = @p0", ID).Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub FaturaHareketleri_FaturaBilgisiyleAcilir()
        Dim NO As String = NewKey("G")
        Dim ID As Long = FaturaEkle(NO, "ACIK", "", "10.01.2025 09:00:00", "250")
        Dim PENCERE As FATURA_HAREKET = Global.My.MyProject.Forms.FATURA_HAREKET
        ' The window's load stops at a query of the hidden table; the program reports it and goes on.
        Dim HATA As Threading.ThreadExceptionEventHandler = Sub(o, a) Return
        AddHandler Application.ThreadException, HATA
        Try
            DialogsShown(Sub() Call New Cls_Fatura().FATURA_HAREKET_GORUNTULE(ID, Cls_Fatura.FATURA_HAREKET_ISLEM_TIPI.FATURA_HAREKET_DETAY, 0))
        Finally
            RemoveHandler Application.ThreadException, HATA
        End Try
        Assert.Equal(NO, PENCERE.txtFATURA_KODU.Text)
        Assert.Equal("ACME", PENCERE.txtCARI_ADI.Text)
        Assert.Equal(NO & "_HAREKET", PENCERE.lblTABLO_ADI.Text)
        Assert.True(PENCERE.GUNCELLE_MODU)
        Assert.Equal(ID, FATURA_GENEL.SECILI_FATURA_ID)
    End Sub

    <Fact>
    Public Sub FaturaIptalVeSilme()
        Dim SQL As Class_SQL_Fatura = ElleFen.SelectionLoader.dol
        Dim IPTAL As Long = FaturaEkle(NewKey("I"), "ACIK", "", "10.01.2025 09:00:00", "10")
        Dim SIL As Long = FaturaEkle(NewKey("K"), "ACIK", "", "10.01.2025 09:00:00", "10")
        SQL.FATURA___IPTAL_ET(IPTAL, "FATURA_ID")
        SQL.FATURA_SIL(SIL, "FATURA_ID")
        Assert.Equal(0, CInt(Query("SELECT KAYIT_AKTIF FROM FATURA WHERE FATURA_ID = @p0", IPTAL).Rows(0)(0)))
        Assert.Equal(0, Query("SELECT FATURA_ID FROM FATURA WHERE FATURA_ID = @p0", SIL).Rows.Count)
    End Sub

    <Fact>
    Public Sub FaturaOdemeSatiri_TuruFaturaVeOdemeSekliyleBelirlenir()
        Dim EKRAN As Fatura_Ekle = Global.My.MyProject.Forms.Fatura_Ekle
        EKRAN.DGV_ISLEMLER.Rows.Clear()
        Dim FATURA As New Cls_Fatura
        FATURA.FATURA_ISLEM_EKLE(Cls_Fatura.Fatura_Tipi.Mal_Alis_Faturasi, Cls_Fatura.FATURA_ISLEM_EKLE_ISLEM_TIPI.KASA, "KS-12")
        FATURA.FATURA_ISLEM_EKLE(Cls_Fatura.Fatura_Tipi.Toptan_Satis_Faturasi, Cls_Fatura.FATURA_ISLEM_EKLE_ISLEM_TIPI.SENET, "SN-7")
        Dim KASA As DataGridViewRow = EKRAN.DGV_ISLEMLER.Rows(0)
        Dim SENET As DataGridViewRow = EKRAN.DGV_ISLEMLER.Rows(1)
        Assert.Equal({"1", "Kasa ( Fat. Ödeme )", "18", CStr(Cls_Fatura.Fatura_Hareket_Tipi.Kasa_Mal_Alis_Faturasi_Odeme)}, {CStr(KASA.Cells(0).Value), CStr(KASA.Cells(4).Value), CStr(KASA.Cells(11).Value), CStr(KASA.Cells(13).Value)})
        Assert.Equal({"2", "Senet ( Senet Fatura Ödeme )", "5", CStr(Cls_Fatura.Fatura_Hareket_Tipi.Senet_Toptan_Satis_Faturasi_Tahsilat)}, {CStr(SENET.Cells(0).Value), CStr(SENET.Cells(4).Value), CStr(SENET.Cells(11).Value), CStr(SENET.Cells(13).Value)})
        Assert.Equal({"SN-", "7"}, {CStr(SENET.Cells(10).Value), CStr(SENET.Cells(9).Value)})
    End Sub

    <Fact>
    Public Sub Irsaliye_KaydedilirFaturalanirVeIptalEdilir()
        Dim NO As String = NewKey("R")
        Dim SQL As Class_SQL_Irsaliye = ElleFen.SelectionLoader.dom
        SQL.IRSALIYE_KAYIT_EKLE(NO, "Mal_Alis_Irsaliyesi", "", "", "10.01.2025", "100", "", "18", "0", "", "0", "118", "118", 0, "ACME", NO & "-1")
        Dim ID As Long = CLng(Query("SELECT IRSALIYE_ID FROM IRSALIYE WHERE DOCUMENT_NO = @p0", NO).Rows(0)(0))
        SQL.IRSALIYE_HAREKET_KAYIT_EKLE(ID, NO, "10.01.2025", 7, "K7", "", "Vida", "3", "AD", "10", "10", "30", "", 18, "5,4", "", "0", "0", "35,4")
        SQL.IRSALIYE_FATURA_BILGI_GUNCELLE(ID, 42, "F42", "11.01.2025")
        SQL.IRSALIYE_IPTALET(ID, "IRSALIYE_ID")
        SQL.IRSALIYE_SIL(ID, "IRSALIYE_ID")
        Dim IRS As DataRow = Query("SELECT * FROM IRSALIYE WHERE IRSALIYE_ID = @p0", ID).Rows(0)
        Assert.Equal(42, CInt(IRS("FATURA_ID")))
        Assert.Equal("F42", IRS("FATURA_NO"))
        Assert.Equal(-1, CInt(IRS("DMS")))
        Assert.Equal(35.4D, CDec(Query("SELECT STOK_TOPLAM_TUTAR FROM IRSALIYE_HAREKET WHERE IRSALIYE_ID = @p0", ID).Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub Irsaliye_TirnakliAciklamaUnvanVeStokAdiylaKaydedilirVeGuncellenir()
        Dim NO As String = NewKey("RT")
        Dim SQL As Class_SQL_Irsaliye = ElleFen.SelectionLoader.dom
        SQL.IRSALIYE_KAYIT_EKLE(NO, "Mal_Alis_Irsaliyesi", "", "Ali'nin siparişi", "10.01.2025", "0", "", "0", "0", "", "0", "0", "0", 0, "O'Brien Ltd", NO & "-1")
        Dim ID As Long = CLng(Query("SELECT IRSALIYE_ID FROM IRSALIYE WHERE DOCUMENT_NO = @p0", NO).Rows(0)(0))
        SQL.IRSALIYE_HAREKET_KAYIT_EKLE(ID, NO, "10.01.2025", 7, "K'7", "", "12'lik vida", "3", "AD", "10", "10", "30", "", 18, "5,4", "", "0", "0", "35,4")
        Dim SATIR As Long = CLng(Query("SELECT IRSALIYE_HAREKET_ID FROM IRSALIYE_HAREKET WHERE IRSALIYE_ID = @p0", ID).Rows(0)(0))
        SQL.IRSALIYE_KAYIT_GUNCELLE(ID, "IRSALIYE_ID", ACIKLAMA:="Veli'nin siparişi", CARI_UNVAN:="O'Neil AŞ")
        SQL.IRSALIYE_HAREKET_GUNCELLE(SATIR, "IRSALIYE_HAREKET_ID", STOK_ADI:="8'lik vida")
        Dim IRS As DataRow = Query("SELECT ACIKLAMA, CARI_UNVAN FROM IRSALIYE WHERE IRSALIYE_ID = @p0", ID).Rows(0)
        Assert.Equal({"Veli'nin siparişi", "O'Neil AŞ"}, {CStr(IRS(0)), CStr(IRS(1))})
        Dim KALEM As DataRow = Query("SELECT STOK_KODU, STOK_ADI FROM IRSALIYE_HAREKET WHERE IRSALIYE_ID = @p0", ID).Rows(0)
        Assert.Equal({"K'7", "8'lik vida"}, {CStr(KALEM(0)), CStr(KALEM(1))})
    End Sub

    <Fact>
    Public Sub Irsaliye_TirnakliEkBilgiVeIslemAciklamasiylaKaydedilirVeGuncellenir()
        Dim SQL As Class_SQL_Irsaliye = ElleFen.SelectionLoader.dom
        Dim ID As Integer = NewId()
        SQL.IRSALIYE_KAYIT_EKBILGI_EKLE(ID, "10.01.2025", 0, "O'Brien Ltd", "D'Souza", "Ata'nın Sk. 3", "Kadıköy", "1'23")
        SQL.IRSALIYE_KAYIT_EKBILGI_GUNCELLE(ID, "IRSALIYE_ID", Nothing, 0, Nothing, "O'Neil", "Veli'nin Sk. 5", Nothing, Nothing)
        Dim EK As DataRow = Query("SELECT CARI_UNVANI, CARI_YETKILI, CARI_ADRESI, VERGI_NO FROM IRSALIYE_EKBILGI WHERE IRSALIYE_ID = @p0", ID).Rows(0)
        Assert.Equal({"O'Brien Ltd", "O'Neil", "Veli'nin Sk. 5", "1'23"}, {CStr(EK(0)), CStr(EK(1)), CStr(EK(2)), CStr(EK(3))})
        SQL.IRSALIYE_ISLEM_HAREKET_EKLE(ID, "I1", "10.01.2025", "Nakit", 0, "Ali'nin kasası", "10", True, True, "Ali'ye ödeme")
        Dim ISLEM As DataRow = Query("SELECT IRSALIYE_ISLEM_HAREKET_ID, ACIKLAMA FROM IRSALIYE_ISLEM_HAREKET WHERE IRSALIYE_ID = @p0", ID).Rows(0)
        SQL.IRSALIYE_ISLEM_HAREKET_GUNCELLE(CLng(ISLEM(0)), "IRSALIYE_ISLEM_HAREKET_ID", 0, Nothing, Nothing, Nothing, 0, "Veli'nin kasası", Nothing, True, True)
        Assert.Equal("Ali'ye ödeme", ISLEM(1))
        Assert.Equal("Veli'nin kasası", Query("SELECT ISLEM_HAREKET_ADI FROM IRSALIYE_ISLEM_HAREKET WHERE IRSALIYE_ID = @p0", ID).Rows(0)(0))
    End Sub

End Class
