Namespace TorvoRio
Partial Public Class CARI_HAREKET_EKLE
    Inherits System.Windows.Forms.Form

    Private Const EvetHayir_Evet As Integer = 1
    Private Const Mesaj_500Px As Integer = 500
    Private Const Event_KayitEkranindanCikis As Integer = 1
    Private Const li_02 As ElleFen.SelectionLoader.ViewSerializer = ElleFen.SelectionLoader.ViewSerializer.designRef2
    ''' <summary>
    ''' Every save is logged; personnel cash tracking is off.
    ''' </summary>
    Private Const LOG_TUTUYORUM As Integer = EvetHayir_Evet
    Private Const PersonelTakibi As Integer = 0

    ''' <summary>
    ''' The names the saved menu settings use for the invoice button and the two settings rows.
    ''' </summary>
    Private GirisEkak As String
    Private GirisEkak_X As String
    Private GenellestirilmisHucreDegerleriniAktarma As String

    ''' <summary>
    ''' The back/forward bar of the stock card, whose caption a saved setting gives.
    ''' </summary>
    Friend NotInheritable Class GeriIleriCubugu
        Friend ReadOnly FetchButton1ToRet_Images1 As New ToolStripMenuItem
    End Class
    Friend ReadOnly BackForward1 As New GeriIleriCubugu

    ''' <summary>
    ''' Raised with the event number of a special step, leaving the entry screen among them.
    ''' </summary>
    Public Event OzelOlay(ByVal OLAY As Integer)

    ''' <summary>
    ''' Repeat mode: the form stays open for the next entry while the clear box is ticked.
    ''' </summary>
    Private ReadOnly Property IslemTekrari As Integer
        Get
            Return If(Check_Temizle.Checked, EvetHayir_Evet, 0)
        End Get
    End Property

    Private Function UYARIMESAJ(ByVal NO As Integer) As String
        Select Case NO
            Case 9 : Return "Cari hesap seçiniz."
            Case 31 : Return "Cari hareket eklendi."
            Case 35 : Return "Aynı cari hesap iki tarafta seçilemez."
            Case 52 : Return "Hareket kaydedilsin mi?"
            Case 148 : Return "Kayıt tamamlandı."
            Case 219 : Return "Stok satırları güncel stoktan az, devam edilsin mi?"
            Case 237 : Return "Kasa seçiniz."
            Case 307 : Return "Satırlar ihtiyaç miktarını aşıyor, devam edilsin mi?"
            Case 318 : Return "Yeni kayıt için form temizlendi."
        End Select
        Return ""
    End Function

    Private Function CariID(ByVal COMBO As ComboBox) As Long
        Return CLng(Val(Convert.ToString(COMBO.SelectedValue)))
    End Function

    ''' <summary>
    ''' Adds the entry on the chosen account and bank; the entry's own follow-up books the rest.
    ''' </summary>
    Private Sub CARI_HAREKET_EKLEME()
        ClsHareket.Carihareketei(CariID(Combo_Cari1), CariID(Combo_Banka))
    End Sub

    Private Sub CARI_HAREKET_EKLEME(ByVal MUSTERI As Long)
        ClsHareket.Carihareketei(MUSTERI, CariID(Combo_Banka))
    End Sub

    Private Function OTOMATIK_MUSTERI_ISLEMI() As Long
        Return CariID(Combo_Cari1)
    End Function

    ''' <summary>
    ''' The stock lines the entry carries, the need they must cover, and the check between the two.
    ''' </summary>
    Private Function ENGUNCEL_STOK() As Integer
        Return GRIDVIEW.RowCount - 1
    End Function

    Private Function GridIhtiyac() As DataTable
        Return If(TryCast(GRIDVIEW.DataSource, DataTable), New DataTable)
    End Function

    Private Function IhtiyacMiktarKontrol(ByVal SATIR As Integer, ByVal IHTIYAC As Integer) As Boolean
        Return SATIR < IHTIYAC
    End Function

    ''' <summary>
    ''' The receipt of the movement being edited, when printing is ticked.
    ''' </summary>
    Private Sub YAZDIR()
        If CheckBox_Yazdir.Checked Then ClsHareket.MAKBUZ_YAZDIR(ElleFen.StoreFactory.firstCaption, ElleFen.StoreFactory.SeciliCariHareketTipi)
    End Sub

    ''' <summary>
    ''' The next document number, UZUNLUK digits long.
    ''' </summary>
    Private Sub KodVer(ByVal UZUNLUK As Integer, ByVal TIP As Cls_CariHareket.Cari_Hareket_Tipi)
        Text_EvrakNo.Text = MyFunc.KARAKTER_DONDUR(CLng(Val(Text_EvrakNo.Text)) + 1, UZUNLUK)
    End Sub

    ' Each entry type's follow-up: the account routine of Cls_CariHareket that books its side.
    Private Sub BORC_EKLE()
        ClsHareket.SplitMenu(CariID(Combo_Cari1))
    End Sub

    Private Sub ALACAK_EKLE()
        ClsHareket.ClearContext(CariID(Combo_Cari1))
    End Sub

    Private Sub KASAYA_NAKIT_TAHSILAT()
        ClsHareket.AddToolbar(CariID(Combo_Cari1), CariID(Combo_Kasa))
    End Sub

    Private Sub KASADAN_NAKIT_ODEME()
        ClsHareket.SaveSymbol(CariID(Combo_Cari1), CariID(Combo_Kasa))
    End Sub

    Private Sub BANKAYA_GELEN_PARA()
        ClsHareket.ResolveMenu()
    End Sub

    Private Sub BANKADAN_GONDERILEN_PARA()
        ClsHareket.AddPage()
    End Sub

    Private Sub GIRILEN_HESAPTAN_BORC_DÜSME_DIGER_HESABIN_ALACAK_KAYDI_ACMA()
        ClsHareket.SplitMemory()
    End Sub

    Private Sub GIRILEN_HESAPTAN_ALACAK_KAYDI_ACMA_DIGER_HESABIN_BORC_DÜSME()
        ClsHareket.DisposeOptions()
    End Sub

    ' The professional edition runs the same follow-ups.
    Private Sub OTOMATIK_BORC_EKLE()
        BORC_EKLE()
    End Sub

    Private Sub OTOMATIK_ALACAK_EKLE()
        ALACAK_EKLE()
    End Sub

    Private Sub OTOMATIK_KASAYA_NAKIT_TAHSILAT()
        KASAYA_NAKIT_TAHSILAT()
    End Sub

    Private Sub OTOMATIK_KASADAN_NAKIT_ODEME()
        KASADAN_NAKIT_ODEME()
    End Sub

    Private Sub OTOMATIK_BANKAYA_GELEN_PARA()
        BANKAYA_GELEN_PARA()
    End Sub

    Private Sub OTOMATIK_BANKADAN_GONDERILEN_PARA()
        BANKADAN_GONDERILEN_PARA()
    End Sub

    Private Sub OTOMATIK_ALACAK_EKLEMESI_YAPACAK_BORC_DÜSECEK()
        GIRILEN_HESAPTAN_ALACAK_KAYDI_ACMA_DIGER_HESABIN_BORC_DÜSME()
    End Sub

    Private Sub OTOMATIK_BORC_DUSECEK_ALACAK_KAYDI_ACILACAK()
        GIRILEN_HESAPTAN_BORC_DÜSME_DIGER_HESABIN_ALACAK_KAYDI_ACMA()
    End Sub

    Private Sub OzelEventKontrol(ByVal OLAY As Integer)
        RaiseEvent OzelOlay(OLAY)
    End Sub

    ''' <summary>
    ''' A message that closes itself after SANIYE seconds.
    ''' </summary>
    Private Sub MsgBoxTimer(ByVal MESAJ As String, ByVal GENISLIK As Integer, ByVal SANIYE As Integer)
        Using PENCERE As New Form, YAZI As New Label, SAYAC As New Timer
            YAZI.Text = MESAJ
            YAZI.Dock = DockStyle.Fill
            YAZI.TextAlign = ContentAlignment.MiddleCenter
            PENCERE.Controls.Add(YAZI)
            PENCERE.Text = UYARI
            PENCERE.ClientSize = New Size(GENISLIK, 80)
            PENCERE.StartPosition = FormStartPosition.CenterParent
            SAYAC.Interval = SANIYE * 1000
            AddHandler SAYAC.Tick, Sub() PENCERE.Close()
            SAYAC.Start()
            PENCERE.ShowDialog(Me)
        End Using
    End Sub

    Private Sub Temizle()
        Text_Tutar.Text = ""
        Text_Aciklama.Text = ""
        Text_EvrakNo.Text = ""
    End Sub

    ''' <summary>
    ''' Shows the chosen account's balance on its picker.
    ''' </summary>
    Private Sub CariAdi_SelectedValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim DS As DataSet = ElleFen.SelectionLoader.doj.SORGU("SELECT BAKIYE FROM CARI WHERE ID = @P0", CariID(Combo_Cari1))
        Dim BAKIYE As String = If(DS.Tables(0).Rows.Count = 0, "", Convert.ToString(DS.Tables(0).Rows(0)(0)))
        ToolTip1.SetToolTip(Combo_Cari1, BAKIYE)
    End Sub

    Private Function FrmAlt(ByVal NO As Integer) As Control
        Return New Control() {LABEL_FORMBILGI, Text_Aciklama}(NO)
    End Function

    ''' <summary>
    ''' Logs the save under the entry type's operation code (CARI___Borc_Ekle and the seven after it).
    ''' </summary>
    Private Sub ISLEM_LOGU_EKLE(ByVal MESAJ As String, ByVal GORUNUM As ElleFen.SelectionLoader.ViewSerializer, ByVal BASLIK As String)
        ElleFen.SelectionLoader.IslemKaydet(MESAJ & " " & BASLIK, KULLANICI_ADI_SOYADI, CType(Class_KayitGoster.ISLEM_BILGI_ID.CARI___Borc_Ekle + ElleFen.StoreFactory.SeciliCariHareketTipi, Class_KayitGoster.ISLEM_BILGI_ID), GORUNUM, ElleFen.StoreFactory.firstCaption)
    End Sub

    Private Sub PARAKASA_HAREKET(ByVal ISLEM As Cls_PersonelIslemleri.PerKasaIslem)
        ISLEM_LOGU_EKLE(UYARIMESAJ(31), li_02, ISLEM.ToString())
    End Sub
End Class
End Namespace
