Namespace TorvoRio
''' <summary>
''' What FATURA_KAYDET (Cls_Fatura.FaturaKaydet) saves from: the open invoice screen, its account, numbers,
''' rates and totals, and the writers of the invoice, its delivery note, its lines and the account
''' postings.
''' </summary>
Partial Public Class Cls_Fatura

    Private ReadOnly Property dol As Class_SQL_Fatura
        Get
            Return ElleFen.SelectionLoader.dol
        End Get
    End Property

    Private ReadOnly Property dom As Class_SQL_Irsaliye
        Get
            Return ElleFen.SelectionLoader.dom
        End Get
    End Property

    ''' <summary>
    ''' The invoice screen: its date, its description box and its line grid.
    ''' </summary>
    Private ReadOnly Property Description_ As Fatura_Ekle
        Get
            Return My.Forms.Fatura_Ekle
        End Get
    End Property

    Private ReadOnly Property Date_Fatura_Tarihi As DateTimePicker
        Get
            Return My.Forms.Fatura_Ekle.DT_TARIH
        End Get
    End Property

    Private ReadOnly Property DB_ARA_TABLO As String
        Get
            Return Class1.DB_ARA_TABLO
        End Get
    End Property

    ''' <summary>
    ''' The buyer and the seller side of an account.
    ''' </summary>
    Private Const TUR_ALICI As Integer = 1
    Private Const TUR_SATICI As Integer = 2

    Private Enum Secim
        NormalAlici = TUR_ALICI
        NormalSatici = TUR_SATICI
    End Enum

    ''' <summary>
    ''' The series and sequence of the invoice whose delivery note and postings are written.
    ''' </summary>
    Private FATURA_SERI As String = ""
    Private FATURA_SIRA As String = ""

    ''' <summary>
    ''' The columns of the line grid that the save reads.
    ''' </summary>
    Private Const COL_StokKodu As String = "C_KODU"
    Private Const COL_Miktar As String = "C_MIKTAR"
    Private Const COL_Seri As String = "C_SIRA"
    Private Const COL_Sira As String = "C_SIRA"
    Private Const COL_Lot As String = "C_BIRIM"

    ''' <summary>
    ''' The account of the invoice as its screen shows it, for the sender fields.
    ''' </summary>
    Private NotInheritable Class FTR_GON
        Private Shared ReadOnly Property EKRAN As Fatura_Ekle
            Get
                Return My.Forms.Fatura_Ekle
            End Get
        End Property

        Friend Shared Function Cari_UNVANI(ByVal TUR As Integer) As String
            Return EKRAN.Text_Unvani.Text
        End Function

        Friend Shared Function Cari_ADRESI(ByVal TUR As Integer) As String
            Return EKRAN.Text_Adres.Text
        End Function

        Friend Shared Function Cari_IL(ByVal TUR As Integer) As String
            Return EKRAN.ACILAN_FATURA_CARI_SEHIR
        End Function

        Friend Shared Function Cari_ILCE(ByVal TUR As Integer) As String
            Return ""
        End Function

        Friend Shared Function Cari_POSTA_KODU(ByVal TUR As Integer) As String
            Return ""
        End Function

        Friend Shared Function Cari_ULKE(ByVal TUR As Integer) As String
            Return ""
        End Function

        Friend Shared Function Cari_YETKILI(ByVal TUR As Integer) As String
            Return EKRAN.Text_Yetkili.Text
        End Function

        Friend Shared Function Cari_TEL(ByVal TUR As Integer) As String
            Return EKRAN.ACILAN_FATURA_CARI_TEL
        End Function
    End Class

    ''' <summary>
    ''' The numbers of the documents of each kind (the next ones) and the rates of the invoice date,
    ''' which are 1 while documents carry no exchange rate.
    ''' </summary>
    Private NotInheritable Class CLS_FIS_NO
        Friend Enum FATURA
            Fatura_Alis
            Fatura_Satis
        End Enum

        Friend Const FATURA_ALIS As Integer = FATURA.Fatura_Alis
        Friend Const FATURA_SATIS As Integer = FATURA.Fatura_Satis

        Private Shared Function NO(ByVal TIPI As Fatura_Tipi) As String
            Return Class1.FATURA_SERI_OKU(TIPI) & Class1.FATURA_SIRA_OKU(TIPI)
        End Function

        Friend Shared ReadOnly Property FATURA_MAL_ALIS_FATURA_NO As String
            Get
                Return NO(Fatura_Tipi.Mal_Alis_Faturasi)
            End Get
        End Property

        Friend Shared ReadOnly Property FATURA_ALIS_IRSALIYE_NO As String
            Get
                Return NO(Fatura_Tipi.Mal_Alis_Irsaliyesi)
            End Get
        End Property

        Friend Shared ReadOnly Property FATURA_PR_SATIS_FATURA_NO As String
            Get
                Return NO(Fatura_Tipi.Perakende_satis_Faturasi)
            End Get
        End Property

        Friend Shared ReadOnly Property FATURA_PR_SATIS_IRSALIYE_NO As String
            Get
                Return NO(Fatura_Tipi.Perakende_satis_Irsaliyesi)
            End Get
        End Property

        Friend Shared ReadOnly Property FATURA_TOPTAN_SATIS_FATURA_NO As String
            Get
                Return NO(Fatura_Tipi.Toptan_Satis_Faturasi)
            End Get
        End Property

        Friend Shared ReadOnly Property FATURA_TOPTAN_SATIS_IRSALIYE_NO As String
            Get
                Return NO(Fatura_Tipi.Toptan_Satis_Irsaliyesi)
            End Get
        End Property

        Friend Shared ReadOnly Property FATURA_MAL_ALIS_IADE_FATURA_NO As String
            Get
                Return NO(Fatura_Tipi.Mal_Alis_Iade_Faturasi)
            End Get
        End Property

        Friend Shared ReadOnly Property FATURA_ALIS_IADE_IRSALIYE_NO As String
            Get
                Return NO(Fatura_Tipi.Mal_Alis_Iade_Irsaliyesi)
            End Get
        End Property

        Friend Shared ReadOnly Property FATURA_PR_SATIS_IADE_FATURA_NO As String
            Get
                Return NO(Fatura_Tipi.Perakende_Satis_Iade_Faturasi)
            End Get
        End Property

        Friend Shared ReadOnly Property FATURA_PR_SATIS_IADE_IRSALIYE_NO As String
            Get
                Return NO(Fatura_Tipi.Perakende_Satis_Iade_Irsaliyesi)
            End Get
        End Property

        Friend Shared ReadOnly Property FATURA_TOPTAN_SATIS_IADE_FATURA_NO As String
            Get
                Return NO(Fatura_Tipi.Toptan_Satis_Iade_Faturasi)
            End Get
        End Property

        Friend Shared ReadOnly Property FATURA_TOPTAN_SATIS_IADE_IRSALIYE_NO As String
            Get
                Return NO(Fatura_Tipi.Toptan_Satis_Iade_Irsaliyesi)
            End Get
        End Property

        Friend Shared ReadOnly FATURA_TARIHINDEKI_TKUR As New KURLAR

        Friend Class KURLAR
            Friend MALIYET_PB_KUR As Decimal = 1, OZEL_PB_KUR As Decimal = 1, RASYONEL_PB_KUR As Decimal = 1
            Friend MALIYET_USD_KUR As Decimal = 1, OZEL_USD_KUR As Decimal = 1, RASYONEL_USD_KUR As Decimal = 1
            Friend MALIYET_PB_KUR_2 As Decimal = 1, OZEL_PB_KUR_2 As Decimal = 1, RASYONEL_PB_KUR_2 As Decimal = 1
            Friend MALIYET_USD_KUR_2 As Decimal = 1, OZEL_USD_KUR_2 As Decimal = 1, RASYONEL_USD_KUR_2 As Decimal = 1
        End Class
    End Class

    ''' <summary>
    ''' The currency of the documents: TL is the only one, number 1.
    ''' </summary>
    Private NotInheritable Class cls_Pb_kur
        Friend Const MevcutPBId As Integer = 1
    End Class

    ''' <summary>
    ''' The cash account chosen for the invoice; none is chosen on this screen.
    ''' </summary>
    Private ReadOnly DC_Kasa As New KASA_SECIMI

    Private Class KASA_SECIMI
        Friend EditValue As Object
    End Class

    ''' <summary>
    ''' The totals of the invoice as its screen shows them.
    ''' </summary>
    Private Class FATURA_TOPLAMLARI
        Friend ISKONTOLU_FIYAT, TUTAR, TOPKDV, ISKONTO_TOPLAMI, TEVKIFAT_TOPLAMI, TEVKIFAT_KDV_TOPLAMI, INDIRILECEK_KDV, TEVKIFATSIZ_KDV_TOPLAMI As Decimal
    End Class

    Private Function FATURA_TOPLAM_TUTAR_HESAPLA(ByVal DB As String, ByVal TIPI As Fatura_Tipi, ByVal ACIKLAMA As String) As FATURA_TOPLAMLARI
        Dim EKRAN As Fatura_Ekle = My.Forms.Fatura_Ekle
        Dim T As New FATURA_TOPLAMLARI
        T.ISKONTOLU_FIYAT = FONK.AGAGA(EKRAN.Label_ToplamTutar.Text)
        T.TUTAR = FONK.AGAGA(EKRAN.Label_AraTutar.Text)
        T.TOPKDV = FONK.AGAGA(EKRAN.Label_KdvTutari.Text)
        T.ISKONTO_TOPLAMI = FONK.AGAGA(EKRAN.Label_IskontoTutari.Text)
        T.TEVKIFAT_KDV_TOPLAMI = FONK.AGAGA(EKRAN.Label_TevkifEdilenKDV.Text)
        T.TEVKIFAT_TOPLAMI = T.TEVKIFAT_KDV_TOPLAMI
        T.INDIRILECEK_KDV = FONK.AGAGA(EKRAN.Label_TahsilEdilenKDV.Text)
        T.TEVKIFATSIZ_KDV_TOPLAMI = T.TOPKDV - T.TEVKIFAT_KDV_TOPLAMI
        Return T
    End Function

    ''' <summary>
    ''' The invoice total in TL, and in USD at the invoice date's rate.
    ''' </summary>
    Private ReadOnly Property TL_ALIS_TUTAR As Decimal
        Get
            Return FONK.AGAGA(My.Forms.Fatura_Ekle.Label_GenelToplamTutar.Text)
        End Get
    End Property

    Private ReadOnly Property USD_ALIS_TUTAR As Decimal
        Get
            Return TL_ALIS_TUTAR / CLS_FIS_NO.FATURA_TARIHINDEKI_TKUR.MALIYET_USD_KUR
        End Get
    End Property

    Private ReadOnly Property SUBE_ID As Long
        Get
            Return ElleFen.OturumBilgileri.SubeID
        End Get
    End Property

    ''' <summary>
    ''' The ledger account of the code: the program keeps no chart of accounts, so it is the code.
    ''' </summary>
    Private Function HESAP_PLANI_BUL(ByVal KOD As String) As String
        Return KOD
    End Function

    ''' <summary>
    ''' Posts the invoice to the account: BORCLU_KAYDET on its debit side, ALACAKLI_KAYDET on its
    ''' credit side. The values come as FATURA_KAYDET passes them: the account id (1), the date (3), the
    ''' invoice number (7) and the TL amount (9).
    ''' </summary>
    Private Sub BORCLU_KAYDET(ByVal ParamArray D() As Object)
        ElleFen.SelectionLoader.doj.CARI_HAREKET_KAYIT_BORC_EKLE(CStr(D(3)), CStr(D(7)), "FATURA", "", CStr(D(9)), CLng(D(1)), "", "")
    End Sub

    Private Sub ALACAKLI_KAYDET(ByVal ParamArray D() As Object)
        ElleFen.SelectionLoader.doj.CARI_HAREKET_KAYIT_ALACAK_EKLE(CStr(D(3)), CStr(D(7)), "FATURA", "", CStr(D(9)), CLng(D(1)), "", "")
    End Sub

    ''' <summary>
    ''' The stock of the code on a line.
    ''' </summary>
    Private Function SECILI_STOK_ID_BUL(ByVal DB As String, ByVal STOK_KODU As String, ByVal SERI As String, ByVal SIRA As String) As Long
        Dim DS As DataSet = ElleFen.SelectionLoader.don.SORGU("SELECT FIRST 1 ID FROM TIGER3STOK WHERE KODU = @P0", STOK_KODU)
        Return If(DS.Tables(0).Rows.Count = 0, 0, CLng(DS.Tables(0).Rows(0)(0)))
    End Function

    ''' <summary>
    ''' The program keeps no inventory revaluation, lots or web portal: a line changes no inventory
    ''' value, has no lot, and is not offered on a portal.
    ''' </summary>
    Private Function CLS_H_ENVANTER_DEGISIMI_YAP() As Boolean
        Return False
    End Function

    Private Sub H_ENVANTER_DEGISIMI(ByVal TUR As CLS_FIS_NO.FATURA, ByVal HAREKET_ID As Long, ByVal DB As String, ByVal MIKTAR As Double, ByVal STOK_ID As Long)
    End Sub

    Private Sub PARTI_KODU_OKU(ByVal PARTI_KODU As String, ByVal STOK_ID As Long, ByRef SON_KULLANMA As Date, ByRef URETIM_TARIHI As Date, ByRef PARTI_KODU_ID As Long, ByVal DEPO As Long, ByVal DB As String, ByVal A As Integer, ByVal B As Integer)
        PARTI_KODU_ID = 0
    End Sub

    Private Sub PARTI_HAREKET_KAYDET(ByVal DB As String, ByVal TUR As Integer, ByVal HAREKET_ID As Long, ByVal PARTI_KODU_ID As Long)
    End Sub

    Private Function PORTAL_KONTROL(ByVal STOK_KODU As Object) As Boolean
        Return False
    End Function

    Private Const PORTAL_FIYAT As Decimal = 0
    Private Const PORTAL_KDV_DAHIL As Boolean = False
    Private Const PORTAL_PB_CINSI_KISA As String = "TL"
    Private Const Paket_Tipi As Integer = 0
    Private Const GunlukKullanimSayisi6 As Integer = 6

    ''' <summary>
    ''' The order NO the invoice is made from: whether an invoice was made from it, the marking of
    ''' its line SIPARIS_ID as invoiced, and the saving of the invoice of kind TIPI from it.
    ''' </summary>
    Friend Function Siparis_Faturalandi(ByVal NO As Long) As Boolean
        Return CInt(SQL_ExecuteDataset(PARAMETRELI("SELECT COUNT(*) FROM SIPARIS_DTL WHERE SIP_NO = @NO AND FATURALANDI = 1", "NO", NO)).Tables(0).Rows(0)(0)) > 0
    End Function

    Friend Sub Siparis_Satir_Guncelle(ByVal NO As Long, ByVal SIPARIS_ID As Integer)
        SQL_ExecuteDataset(PARAMETRELI("UPDATE SIPARIS_DTL SET FATURALANDI = 1 WHERE SIP_NO = @NO AND SIPARIS_ID = @SIPARIS_ID", "NO", NO, "SIPARIS_ID", SIPARIS_ID))
    End Sub

    Friend Sub Siparis_Faturaya_Aktar(ByVal TIPI As Fatura_Tipi, ByVal NO As Long, ByVal YAZDIR As Boolean)
        FATURA_KAYDET(TIPI)
    End Sub

    ''' <summary>
    ''' The kind of the payment being posted.
    ''' </summary>
    Private ReadOnly Property Fatura_Hareket_Turu As Fatura_Hareket_Tipi
        Get
            Return ElleFen.ToolboxToken.Hareket_Tipi
        End Get
    End Property
End Class
End Namespace
