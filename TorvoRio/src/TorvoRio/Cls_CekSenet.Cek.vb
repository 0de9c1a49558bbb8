Namespace TorvoRio
Partial Public Class Cls_CekSenet

    Private Const SIFIR As Integer = 0
    Private Const BIR As Integer = 1
    Private Const NULL As Long = 0
    Private Const HATALI As Boolean = False
    Private Const DOGRU As Boolean = True

    Enum CEK_SENET_TABLO
        CekSenetleri
    End Enum

    Enum CEK_SENET_ISLEMLERI
        Alinan_Cek
        Verilen_Cek
        Alinan_Senet
        Verilen_Senet
    End Enum

    Class ArrayBuilder
        Enum CEK_SENET_DURUMLARI
            ALINDI
            SENET
            KARSILIKSIZ
            KARSILIKSIZIPTAL
        End Enum
    End Class

    Private Son_ID As Long
    Private M_kasa_banka_transfer_id As Long
    Private ID_CEK_SENET_HAREKETLERI As Long
    Private GUNCELLENDI As Boolean
    Friend bp As Boolean

    ''' <summary>
    ''' The reader over the rows of the last Select_Islemleri call.
    ''' </summary>
    Private SR_SQL As IDataReader

    Private Function Select_Islemleri(ByVal SORGU As String) As DataSet
        Dim DS As DataSet = ElleFen.BuilderSettings.SplitMenu(SORGU)
        SR_SQL = DS.CreateDataReader()
        Return DS
    End Function

    ''' <summary>
    ''' Whether a stored value is filled in; HATALI counts as not filled.
    ''' </summary>
    Private Shared Function Kontrol(ByVal DEGER As String) As Boolean
        Return Trim(DEGER) <> "" AndAlso DEGER <> "HATALI"
    End Function

    Private Shared Function Secim_Formu_Getir_Sayi(ByVal LISTE As String, ByVal DEGER As Object, ByVal SECIM As Integer) As Integer
        Return If(CStr(DEGER & "") = "", SIFIR, BIR)
    End Function

    ''' <summary>
    ''' The next free number of a key column: one more than the largest stored, 1 in an empty table.
    ''' </summary>
    Private Shared Function IDGetir(ByVal E As Long, ByVal TABLO As String, ByVal KOLON As String) As Long
        Dim DS As DataSet = ElleFen.BuilderSettings.SplitMenu("SELECT MAX(" & KOLON & ") FROM " & TABLO)
        If DS.Tables(0).Rows.Count = 0 OrElse IsDBNull(DS.Tables(0).Rows(0)(0)) Then Return 1
        Return CLng(DS.Tables(0).Rows(0)(0)) + 1
    End Function

    Private Shared Function DsGetir(ByVal SORGU As String) As DataSet
        Return ElleFen.BuilderSettings.SplitMenu(SORGU)
    End Function

    ''' <summary>
    ''' A date written as the list shows it, dd.MM.yyyy, whatever culture typed it.
    ''' </summary>
    Private Shared Function TarihCevir(ByVal TARIH As String) As String
        Return Format(CDate(TARIH), "dd.MM.yyyy")
    End Function

    Private Shared Sub LogKaydet(ByVal TABLO As String, ByVal KOLON As String, ByVal ISLEM As Class_KayitGoster.ISLEM_BILGI_ID, ByVal TABLO_TURU As CEK_SENET_TABLO, ByVal ISLEM_ID As Long, ByVal YIL As String, ByVal AY As String)
        ElleFen.SelectionLoader.IslemKaydet(TABLO & " " & KOLON, KULLANICI_ADI_SOYADI, ISLEM, ElleFen.SelectionLoader.ViewSerializer.designRef2, ISLEM_ID, AY, YIL)
    End Sub

    ''' <summary>
    ''' Marks a returned note as returned, so it no longer counts among those in the portfolio.
    ''' </summary>
    Friend Sub AddPage(ByVal CekSenetID As Long)
        ElleFen.SelectionLoader.doo.CEK_SENET_DURUM_GUNCELLE(CekSenetID, "CEK_SENET_ID", Class_SQL_CekSenet.CEK_SENET_DURUMU.IPTAL_IADE_EDILDI)
    End Sub

    Friend Sub TahsilEt(ByVal CekSenetID As Long, ByVal HesapID As Long, ByVal IslemTipi As Long)
        ElleFen.SelectionLoader.doo.CEK_SENET_DURUM_GUNCELLE(CekSenetID, "CEK_SENET_ID", Class_SQL_CekSenet.CEK_SENET_DURUMU.TAHSIL_EDILDI)
    End Sub

    Friend Sub CiroEt(ByVal CekSenetID As Long, ByVal HesapID As Long, ByVal IslemTipi As Long)
        ElleFen.SelectionLoader.doo.CEK_SENET_DURUM_GUNCELLE(CekSenetID, "CEK_SENET_ID", Class_SQL_CekSenet.CEK_SENET_DURUMU.CIRO_EDILDI)
    End Sub

    ' ---- the payroll row that CEK_SENET_ANA hands over ----

    ''' <summary>
    ''' {code, 2 for a note, movement type}: the movement type is kept for the movement form and
    ''' the code returned.
    ''' </summary>
    Friend Function CEK_SENET_YENI_TUR_SECILDI(ByVal SECIM As Integer()) As Integer
        ElleFen.SymbolService.bzb = CType(SECIM(2), Cek_Senet_Hareket_Tipi)
        Return SECIM(0)
    End Function

    ''' <summary>
    ''' The rows of the list grid as a table, one column per grid column.
    ''' </summary>
    Friend Function CEK_SENET_COMBO_LOAD(ByVal GRID As DataGridView) As DataSet
        Dim DS As New DataSet
        Dim TABLO As DataTable = DS.Tables.Add()
        For Each SUTUN As DataGridViewColumn In GRID.Columns
            TABLO.Columns.Add(If(SUTUN.Name = "", "C" & SUTUN.Index, SUTUN.Name))
        Next
        For Each SATIR As DataGridViewRow In GRID.Rows
            Dim DEGERLER(GRID.Columns.Count - 1) As Object
            For I As Integer = 0 To GRID.Columns.Count - 1
                DEGERLER(I) = SATIR.Cells(I).Value
            Next
            TABLO.Rows.Add(DEGERLER)
        Next
        Return DS
    End Function

    ''' <summary>
    ''' The movements recorded for one cheque or note, which the collection or payment repeats.
    ''' </summary>
    Friend Function TAHSILAT_ODEME_JENERATOR(ByVal TUR As Integer, ByVal CEK_SENET_ID As Object) As DataSet
        Return ElleFen.SelectionLoader.doo.SORGU("SELECT * FROM CEK_SENET_ISLEM_HAREKET WHERE CEK_SENET_ID = @P0", CEK_SENET_ID)
    End Function


    ' ---- the postings of the movement dialog CEK_SENET_HAREKET_EKLE ----

    Private Enum HareketYeri
        Kasa
        Banka
        Cari
    End Enum

    ''' <summary>
    ''' Posts one movement of the cheque or note SymbolService.bzd as the movement dialog holds it:
    ''' the entry on the cash box, bank or account chosen, then the movement line and the new status.
    ''' A collection enters the cash box or bank, a payment leaves it, an endorsement goes to the
    ''' account's debit.
    ''' </summary>
    Private Sub HareketKaydet(ByVal YER As HareketYeri, ByVal GIRIS As Boolean, ByVal DURUM As Class_SQL_CekSenet.CEK_SENET_DURUMU)
        Dim FRM As CEK_SENET_HAREKET_EKLE = My.Forms.CEK_SENET_HAREKET_EKLE
        Dim ID As Long = ElleFen.SymbolService.bzd
        Dim KAYIT As DataRow = ElleFen.SelectionLoader.doo.CEK_SENET_BILGISI(ID).Tables(0).Rows(0)
        Dim TUTAR As String = nextVersion.SifreCoz(KAYIT("TUTAR"))
        Dim TARIH As String = Format(FRM.DT_TARIH.Value, "dd.MM.yyyy") & " " & FRM.DT_SAAT.Value.ToLongTimeString()
        Dim ISLEM_NO As String = CEK_SENET_HAREKET_EKLE.CEK_EVRAK_NO
        Dim ISLEM_TURU As String = FRM.LABEL_FORMBILGI.Text
        Dim KUTU As ComboBox = FRM.Combo_Cari
        If YER = HareketYeri.Kasa Then KUTU = FRM.Combo_Kasa1
        If YER = HareketYeri.Banka Then KUTU = FRM.Combo_Banka
        Dim KOD As String = CStr(KUTU.SelectedValue & "")
        ' The id of the chosen card where its row holds one, else its code where that is a number.
        Dim HESAP_ID As Long
        Long.TryParse(KOD, HESAP_ID)
        Dim KART As DataRowView = TryCast(KUTU.SelectedItem, DataRowView)
        For Each AD As String In {"CARI_ID", "ID"}
            If KART IsNot Nothing AndAlso KART.Row.Table.Columns.Contains(AD) AndAlso Not IsDBNull(KART(AD)) Then HESAP_ID = CLng(KART(AD)) : Exit For
        Next
        Select Case YER
            Case HareketYeri.Kasa
                If GIRIS Then
                    ElleFen.SelectionLoader.doi.KASA_HAREKET_KAYIT_GIRIS_EKLE(TARIH, ISLEM_NO, ISLEM_TURU, FRM.Text_Aciklama.Text, TUTAR, HESAP_ID, KOD, KUTU.Text)
                Else
                    ElleFen.SelectionLoader.doi.KASA_HAREKET_KAYIT_CIKIS_EKLE(TARIH, ISLEM_NO, ISLEM_TURU, FRM.Text_Aciklama.Text, TUTAR, HESAP_ID, KOD, KUTU.Text)
                End If
            Case HareketYeri.Banka
                If GIRIS Then
                    ElleFen.SelectionLoader.dok.BANKA_HAREKET_KAYIT_GIRIS_EKLE(TARIH, ISLEM_NO, ISLEM_TURU, FRM.Text_Aciklama.Text, TUTAR, HESAP_ID, KOD, KUTU.Text)
                Else
                    ElleFen.SelectionLoader.dok.BANKA_HAREKET_KAYIT_CIKIS_EKLE(TARIH, ISLEM_NO, ISLEM_TURU, FRM.Text_Aciklama.Text, TUTAR, HESAP_ID, KOD, KUTU.Text)
                End If
            Case HareketYeri.Cari
                ElleFen.SelectionLoader.doj.CARI_HAREKET_KAYIT_BORC_EKLE(TARIH, ISLEM_NO, ISLEM_TURU, FRM.Text_Aciklama.Text, TUTAR, HESAP_ID, KOD, KUTU.Text)
        End Select
        ElleFen.SelectionLoader.doo.CEK_SENET_ISLEM_HAREKET_EKLE(ID, TARIH, ISLEM_TURU, HESAP_ID, KUTU.Text, TUTAR)
        ElleFen.SelectionLoader.doo.CEK_SENET_DURUM_GUNCELLE(ID, "CEK_SENET_ID", DURUM)
    End Sub

    Friend Sub KasadanTahsilat()
        HareketKaydet(HareketYeri.Kasa, True, Class_SQL_CekSenet.CEK_SENET_DURUMU.TAHSIL_EDILDI)
    End Sub

    Friend Sub CekKasadanOdeme()
        HareketKaydet(HareketYeri.Kasa, False, Class_SQL_CekSenet.CEK_SENET_DURUMU.ODENDI)
    End Sub

    Friend Sub CekBankaTahsilat()
        HareketKaydet(HareketYeri.Banka, True, Class_SQL_CekSenet.CEK_SENET_DURUMU.TAHSIL_EDILDI)
    End Sub

    Friend Sub CekBankaOdeme()
        HareketKaydet(HareketYeri.Banka, False, Class_SQL_CekSenet.CEK_SENET_DURUMU.ODENDI)
    End Sub

    Friend Sub CekCariCiro()
        HareketKaydet(HareketYeri.Cari, False, Class_SQL_CekSenet.CEK_SENET_DURUMU.CIRO_EDILDI)
    End Sub

    Friend Sub SenetKasadanTahsilat()
        HareketKaydet(HareketYeri.Kasa, True, Class_SQL_CekSenet.CEK_SENET_DURUMU.TAHSIL_EDILDI)
    End Sub

    Friend Sub SenetKasadanOdeme()
        HareketKaydet(HareketYeri.Kasa, False, Class_SQL_CekSenet.CEK_SENET_DURUMU.ODENDI)
    End Sub

    Friend Sub SenetBankaTahsilat()
        HareketKaydet(HareketYeri.Banka, True, Class_SQL_CekSenet.CEK_SENET_DURUMU.TAHSIL_EDILDI)
    End Sub

    Friend Sub SenetBankaOdeme()
        HareketKaydet(HareketYeri.Banka, False, Class_SQL_CekSenet.CEK_SENET_DURUMU.ODENDI)
    End Sub

    Friend Sub SenetCariCiro()
        HareketKaydet(HareketYeri.Cari, False, Class_SQL_CekSenet.CEK_SENET_DURUMU.CIRO_EDILDI)
    End Sub

    ''' <summary>
    ''' Opens the record of the cheque or note with this number.
    ''' </summary>
    Friend Sub CekGetir(ByVal FIRMA As Integer, ByVal NUMARA As String)
        Dim KAYIT As DataTable = ElleFen.SelectionLoader.doo.SORGU("SELECT CEK_SENET_ID FROM CEK_SENET WHERE NUMARASI = @P0", NUMARA).Tables(0)
        If KAYIT.Rows.Count = 0 Then Exit Sub
        CEK_SENET_GORUNTULE(CLng(KAYIT.Rows(0)(0)), ElleFen.SymbolService.nextVersion)
    End Sub

End Class
End Namespace
