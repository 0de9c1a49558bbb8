Namespace TorvoRio
''' <summary>
''' The names under which the save (Fatura_Ekle.Kaydet), the number and account helpers (Fatura_Ekle.TipBaglanti,
''' Fatura_Ekle.BaslikArama), the invoice computation (Cls_Fatura.FaturaHesapla) and the payment lines (Cls_Fatura.OdemeSatiri)
''' reach this screen, and the helpers they call.
''' </summary>
Partial Public Class Fatura_Ekle

    ' The lines, the payments, the date, the number and the totals.
    Friend ReadOnly Property GRD_FATURA As DataGridView
        Get
            Return DGV_FATURA
        End Get
    End Property

    Friend ReadOnly Property dtgeneral As DataGridView
        Get
            Return DGV_FATURA
        End Get
    End Property

    Friend ReadOnly Property Fatura_Hareketleri As DataGridView
        Get
            Return DGV_FATURA
        End Get
    End Property

    Friend ReadOnly Property txt_ack As DC_TEXT
        Get
            Return Text_Aciklama
        End Get
    End Property

    Friend ReadOnly Property dgv_hareketler As DataGridView
        Get
            Return DGV_ISLEMLER
        End Get
    End Property

    Friend ReadOnly Property dtp_tarih As DateTimePicker
        Get
            Return DT_TARIH
        End Get
    End Property

    Friend ReadOnly Property Tarih1 As DateTimePicker
        Get
            Return DT_TARIH
        End Get
    End Property

    Friend ReadOnly Property Tarih2 As DateTimePicker
        Get
            Return DT_SAAT
        End Get
    End Property

    Friend ReadOnly Property Tarih3 As DateTimePicker
        Get
            Return DateTimePicker1
        End Get
    End Property

    Friend ReadOnly Property tb_belge_No As DC_TEXT
        Get
            Return Text_FaturaNo
        End Get
    End Property

    Friend ReadOnly Property txtfatno As DC_TEXT
        Get
            Return Text_FaturaNo
        End Get
    End Property

    Friend ReadOnly Property SET_VALUE As DC_TEXT
        Get
            Return Text_FaturaNo
        End Get
    End Property

    Friend ReadOnly Property tb_FATURA_TOPLAM_TUTARI As Label
        Get
            Return Label_GenelToplamTutar
        End Get
    End Property

    Friend ReadOnly Property txttoplam As Label
        Get
            Return Label_GenelToplamTutar
        End Get
    End Property

    Friend ReadOnly Property LBL_A_TOPLAM_TUTAR As Label
        Get
            Return Label_GenelToplamTutar
        End Get
    End Property

    Friend ReadOnly Property TXT_TOPLAM_KDV As Label
        Get
            Return Label_KdvTutari
        End Get
    End Property

    Friend ReadOnly Property AraToplam As Label
        Get
            Return Label_AraTutar
        End Get
    End Property

    ' The account.
    Friend ReadOnly Property Cari_Secim As DC_COMBO
        Get
            Return COMBO_CARIKARTI
        End Get
    End Property

    Friend ReadOnly Property Cari_Acklm As DC_TEXT
        Get
            Return Text_Unvani
        End Get
    End Property

    Friend ReadOnly Property Cari_Vergi As DC_TEXT
        Get
            Return Text_VergiDairesi
        End Get
    End Property

    Friend ReadOnly Property Cari_Adres As DC_TEXT
        Get
            Return Text_Adres
        End Get
    End Property

    Friend ReadOnly Property Kalem_Sil As Button
        Get
            Return Button_Kaldir
        End Get
    End Property

    ''' <summary>
    ''' The kind of the invoice, as the save and the number helpers name it.
    ''' </summary>
    Friend Property Fatura_Turu As Cls_Fatura.Fatura_Tipi
        Get
            Return FATURA_TIPI
        End Get
        Set(ByVal value As Cls_Fatura.Fatura_Tipi)
            FATURA_TIPI = value
        End Set
    End Property

    Friend ReadOnly Property SECILI_FATURA_TIPI As Cls_Fatura.Fatura_Tipi
        Get
            Return FATURA_TIPI
        End Get
    End Property

    Friend ReadOnly Property SECILI_SERI_NO As String
        Get
            Return Text_FaturaNo.Text
        End Get
    End Property

    Friend ReadOnly Property GrupBaslik As String
        Get
            Return Text_Aciklama.Text
        End Get
    End Property

    ''' <summary>
    ''' What the screen keeps without showing it: the computed totals, the kind and representative,
    ''' the cargo amount, the phone, the branch (the session's), the due-date choice, the movement
    ''' lines, the order the invoice comes from, and the values of a stored invoice.
    ''' </summary>
    Friend K_TIP As Integer
    Friend G_PLASIYER As String = ""
    Friend TOPLAM_FATURA_TUTAR_BRUT As Decimal
    Friend TOPLAM_FATURA_TUTAR_KDV_HARIC As Decimal
    Friend TOPLAM_FATURA_TUTAR_KDV_DAHIL As Decimal
    Friend TOP_VERGI As Decimal
    Friend PF_TOPLAM As String = ""
    Friend TXT_K_F_TUTARI As New TextBox
    Friend Cari_Telefonu As New TextBox
    Friend txtsube As New TextBox With {.Text = ElleFen.OturumBilgileri.SubeID, .Tag = ElleFen.OturumBilgileri.SubeID}
    Friend chkvade As New CheckBox
    Friend cmbvade As New ComboBox
    Friend dtg As New DataGridView
    Friend Siparisten As Boolean
    Friend Siparis_No As Long
    Friend Aktif_Fatura_No As String = ""
    Friend Fatura_Tablo As String = ""
    Friend Fatura_Hareket_Tipi As Cls_Fatura.Fatura_Hareket_Tipi
    Friend islem As Integer
    Friend GORUNTULENEN As New Dictionary(Of String, Object)
    Friend CIKIS_UCRETI_ETIKETI As New Label
    Friend GIRIS_UCRETI_ETIKETI As New Label
    Friend PALET_UCRETI_ETIKETI As New Label

    ''' <summary>
    ''' The stock movements of the saved lines.
    ''' </summary>
    Private Stok_Hareket As New FATURA_STOK_HAREKETI

    Private NotInheritable Class Sistem
        Friend Shared Function RunSQL(ByVal SORGU As String) As DataSet
            Return ElleFen.SorguDataSet(SORGU)
        End Function
    End Class

    Private Sub Sifirla(ByRef DEGER As Decimal)
        DEGER = 0
    End Sub

    ''' <summary>
    ''' The number to save the invoice under, as typed.
    ''' </summary>
    Private Function Fatura_No_Kontrol(ByVal BAGLANTI As Object, ByVal FATURA_NO As String) As String
        Return Trim(FATURA_NO)
    End Function

    ''' <summary>
    ''' The id of the invoice saved last.
    ''' </summary>
    Private Function Fatura_Id_Getir(ByVal BAGLANTI As Object) As Long
        Return ElleFen.SelectionLoader.dol.FATURA_ID_AL
    End Function

    ''' <summary>
    ''' Closes the order NO once its lines are on the invoice.
    ''' </summary>
    Private Sub Siparis_Kapat(ByVal BAGLANTI As Object, ByVal NO As Long)
        Using BAG As New FirebirdSql.Data.FirebirdClient.FbConnection(ElleFen.SelectionLoader.userDataToken), KOMUT As New FirebirdSql.Data.FirebirdClient.FbCommand("UPDATE SIPARIS_DTL SET DURUM = 'KAPALI' WHERE SIP_NO = @NO", BAG)
            KOMUT.Parameters.AddWithValue("@NO", NO)
            BAG.Open()
            KOMUT.ExecuteNonQuery()
        End Using
    End Sub

    Private Sub Baglanti_Kapat()
        If ElleFen.Baglanti.SqlCon.State <> ConnectionState.Closed Then ElleFen.Baglanti.SqlCon.Close()
    End Sub

    ''' <summary>
    ''' After a save the list selects the invoice that was saved.
    ''' </summary>
    Private Sub secili_fatura_ayarla(ByVal FORM As Fatura_Ekle, ByVal KAYDEDILDI As Boolean)
        If KAYDEDILDI Then FATURA_BILGI.FATURA_ID = Fatura_Id_Getir(Nothing)
    End Sub

    ' Fatura_Ekle.TipBaglanti: the registered cash machines, the numbering of the lines and the next number.
    Private NotInheritable Class Sorgular
        Friend Const SerilenKasalar As String = "SELECT KASA_ADI AS MAKINA_ADI FROM KASA ORDER BY KASA_ADI"
    End Class

    Private Enum EvrakTipi
        Mal_Alis_Faturasi = Cls_Fatura.Fatura_Tipi.Mal_Alis_Faturasi
        Toptan_Satis_Faturasi = Cls_Fatura.Fatura_Tipi.Toptan_Satis_Faturasi
    End Enum

    ''' <summary>
    ''' The next invoice number of the kind: its series and the number after the last one.
    ''' </summary>
    Private Function EvraknoStringBul(ByVal TIPI As EvrakTipi) As String
        Return Numaralar.SONRAKI(CType(TIPI, Cls_Fatura.Fatura_Tipi))
    End Function

    Private Sub Hata_Olustu(ByVal HATA As Exception)
        MsgBox(HATA.Message, MsgBoxStyle.Critical)
    End Sub

    ''' <summary>
    ''' The line grid seen as a sheet of cells with row headers.
    ''' </summary>
    Private ReadOnly Property SpreadMalHizmetListesi As SATIR_TABLOSU
        Get
            Return New SATIR_TABLOSU(DGV_FATURA)
        End Get
    End Property

    ''' <summary>
    ''' A line counts when it has a stock.
    ''' </summary>
    Private Function MalKontrol(ByVal STOK As String, ByVal SATIR As Integer, ByVal UYAR As Boolean) As Boolean
        Return Trim(STOK) <> ""
    End Function

    ''' <summary>
    ''' Works the totals of the invoice out again.
    ''' </summary>
    Private Sub Fatura_Ozet()
        FTR.FATURA_HESAPLA()
    End Sub

    ''' <summary>
    ''' The payment of the invoice: the kinds menu opens under its button, and each kind opens the
    ''' payment entry window for it.
    ''' </summary>
    Private Sub ODEME_MENUSU_Click(sender As Object, e As EventArgs)
        ContextMenuStrip3.Show(Button_FaturaHareketEkle, New Point(0, Button_FaturaHareketEkle.Height))
    End Sub

    ''' <summary>
    ''' The account details of the invoice open in FATURA_CARIBILGI; the ones chosen there come back.
    ''' </summary>
    Private Sub CARI_BILGI_Click(sender As Object, e As EventArgs)
        Dim BILGI As FATURA_CARIBILGI = My.Forms.FATURA_CARIBILGI
        BILGI.CARI_BILGILERI = Nothing
        BILGI.Text_Unvani.Text = Text_Unvani.Text
        BILGI.Text_Adres.Text = Text_Adres.Text
        BILGI.Text_VergiDairesi.Text = Text_VergiDairesi.Text
        BILGI.Text_VergiNo.Text = Text_VergiNo.Text
        BILGI.ShowDialog(Me)
        If BILGI.CARI_BILGILERI Is Nothing Then Exit Sub
        Text_Unvani.Text = BILGI.CARI_BILGILERI.UNVANI
        Text_Adres.Text = BILGI.CARI_BILGILERI.ADRES
        Text_VergiDairesi.Text = BILGI.CARI_BILGILERI.VERGI_DAIRESI
        Text_VergiNo.Text = BILGI.CARI_BILGILERI.VERGI_NO
    End Sub

    Private Sub ODEME_Click(sender As Object, e As EventArgs)
        Select Case True
            Case sender Is MenuButton_Kasa_Tahsilat_Odeme : FTR.FATURA_ISLEM_EKLE_FORM_AC(Cls_Fatura.FATURA_ISLEM_EKLE_ISLEM_TIPI.KASA)
            Case sender Is MenuButton_Banka_Tahsilat_Odeme : FTR.FATURA_ISLEM_EKLE_FORM_AC(Cls_Fatura.FATURA_ISLEM_EKLE_ISLEM_TIPI.BANKA)
            Case sender Is MenuButton_Cek_Tahsilat_Odeme : FTR.FATURA_ISLEM_EKLE_FORM_AC(Cls_Fatura.FATURA_ISLEM_EKLE_ISLEM_TIPI.CEK)
            Case Else : FTR.FATURA_ISLEM_EKLE_FORM_AC(Cls_Fatura.FATURA_ISLEM_EKLE_ISLEM_TIPI.SENET)
        End Select
    End Sub
End Class

''' <summary>
''' A DataGridView read as a sheet: Sheets(0).Rows.Count, Cells(row, column).Text and
''' RowHeader.Cells(row, 0).Text.
''' </summary>
Friend Class SATIR_TABLOSU
    Private ReadOnly LISTE As DataGridView

    Friend Sub New(ByVal LISTE As DataGridView)
        Me.LISTE = LISTE
    End Sub

    Friend ReadOnly Property Sheets(ByVal NO As Integer) As SATIR_TABLOSU
        Get
            Return Me
        End Get
    End Property

    Friend ReadOnly Property Rows As DataGridViewRowCollection
        Get
            Return LISTE.Rows
        End Get
    End Property

    Friend ReadOnly Property Cells(ByVal SATIR As Integer, ByVal SUTUN As Integer) As HUCRE
        Get
            Return New HUCRE(LISTE.Rows(SATIR).Cells(SUTUN))
        End Get
    End Property

    Friend ReadOnly Property RowHeader As SATIR_TABLOSU
        Get
            Return New SATIR_TABLOSU(LISTE, True)
        End Get
    End Property

    Private ReadOnly BASLIK As Boolean

    Private Sub New(ByVal LISTE As DataGridView, ByVal BASLIK As Boolean)
        Me.LISTE = LISTE
        Me.BASLIK = BASLIK
    End Sub

    Friend Class HUCRE
        Private ReadOnly KAYNAK As DataGridViewCell

        Friend Sub New(ByVal KAYNAK As DataGridViewCell)
            Me.KAYNAK = KAYNAK
        End Sub

        Friend Property Text As String
            Get
                Return CStr(If(KAYNAK.Value, ""))
            End Get
            Set(ByVal value As String)
                KAYNAK.Value = value
            End Set
        End Property
    End Class
End Class

''' <summary>
''' A saved invoice line as a stock movement: purchases and sales returns bring the stock in, the
''' other kinds take it out, one unit at the line's amount.
''' </summary>
Friend Class FATURA_STOK_HAREKETI
    Private ReadOnly STOK As Class_SQL_Stok = ElleFen.SelectionLoader.don

    Friend Sub Hareket_Ekle(ByVal TIPI As Cls_Fatura.Fatura_Hareket_Tipi, ByVal FATURA_ID As Long, ByVal STOK_ID As Integer, ByVal STOK_KODU As String, ByVal STOK_ADI As String, ByVal BIRIM As String, ByVal TUTAR As String)
        Dim TARIH As String = Now.ToShortDateString()
        Dim ISLEM As String = CStr(FATURA_ID)
        Select Case TIPI
            Case Cls_Fatura.Fatura_Hareket_Tipi.Mal_Alim_Hareket, Cls_Fatura.Fatura_Hareket_Tipi.Alim_Fatura_Hareket, Cls_Fatura.Fatura_Hareket_Tipi.Satis_Iade_Hareket
                STOK.STOK_HAREKET_KAYIT_GIRIS_EKLE(TARIH, ISLEM, TIPI.ToString(), BIRIM, "1", TUTAR, "0", TUTAR, "0", "0", STOK_ID, STOK_KODU, STOK_ADI, "")
            Case Else
                STOK.STOK_HAREKET_KAYIT_CIKIS_EKLE(TARIH, ISLEM, TIPI.ToString(), BIRIM, "1", TUTAR, "0", TUTAR, "0", "0", STOK_ID, STOK_KODU, STOK_ADI, "")
        End Select
    End Sub
End Class
End Namespace
