Namespace TorvoRio
''' <summary>
''' The names under which FATURA_ANA.ListeYukle and FATURA_ANA.Menu reach this window's controls, the helpers they
''' call, and the joining of their handlers to the controls.
''' </summary>
Partial Public Class FATURA_ANA

    Private ReadOnly Property Grid_FATURA_ANA As DataGridView
        Get
            Return DGV_FATURA
        End Get
    End Property

    Friend ReadOnly Property dtg As DataGridView
        Get
            Return DGV_FATURA
        End Get
    End Property

    Private ReadOnly Property dgvsatıslar As DataGridView
        Get
            Return DGV_FATURA
        End Get
    End Property

    Private ReadOnly Property ToolStripStatusLabel_Durum As Label
        Get
            Return LBL_TOPLAMFATURA
        End Get
    End Property

    Private ReadOnly Property Button_YeniFatura As Button
        Get
            Return Button_FaturaEkle
        End Get
    End Property

    Private ReadOnly Property Button_Islemler As Button
        Get
            Return BTN_MENU
        End Get
    End Property

    Private ReadOnly Property Button_Yazdir As Button
        Get
            Return BTN_YAZDIR
        End Get
    End Property

    Private ReadOnly Property Button_Ara As Button
        Get
            Return BTN_SORGULA
        End Get
    End Property

    Private ReadOnly Property ContextMenu_Islemler As ContextMenuStrip
        Get
            Return ContextMenuStrip2
        End Get
    End Property

    Private ReadOnly Property ContextMenu_YeniFatura As ContextMenuStrip
        Get
            Return ContextMenuStrip1
        End Get
    End Property

    Private ReadOnly Property MenuButton_FaturaGuncelle As ToolStripMenuItem
        Get
            Return MenuButton_Goruntule
        End Get
    End Property

    Private ReadOnly Property MenuButton_FaturaSil As ToolStripMenuItem
        Get
            Return MenuButton_IptalSil
        End Get
    End Property

    Private ReadOnly Property txtArama As DC_TEXT
        Get
            Return TEXT1
        End Get
    End Property

    ''' <summary>
    ''' The list's currency and the menus of movements and payment kinds, which the window keeps
    ''' without showing them, and the lists, buttons and menus of FATURA_ANA.Menu that it has no place
    ''' for.
    ''' </summary>
    Friend ToolStripMenu_DOVIZ_ISLEMLERI As New ToolStripMenuItem("TL")
    Friend ToolStripMenu_FATURA_HAREKETLERI As New ToolStripMenuItem
    Friend ToolStripMenu_FATURA_GUNCELLE_ODEME_SEKILLERI As New ToolStripMenuItem
    Private Button_Rapor As New Button
    Private Button_Kapat As New Button
    Private dgvsiparisler As New DataGridView
    Private dgvhareketler As New DataGridView
    Private dgvdetaylar As New DataGridView
    Private lblSiparisler As New Label
    Private lblHareketler As New Label
    Private CariKartlar1 As New ToolStripMenuItem
    Private StokKarti1 As New ToolStripMenuItem
    Private YazilimAyarlari As New ToolStripMenuItem
    Private AğAyarlariToolStripMenuItem1 As New ToolStripMenuItem
    Private PARAKASATUTARLARTOOLSTRIP As New ToolStripMenuItem

    ''' <summary>
    ''' The invoice search and sort of the program (SelectionLoader.dpb) and the list state it
    ''' remembers (SelectionLoader.dpi).
    ''' </summary>
    Private ReadOnly Property dPB As Class_Query
        Get
            Return ElleFen.SelectionLoader.dpb
        End Get
    End Property

    Private ReadOnly Property Hareket_Sorgu As Class_Query
        Get
            Return ElleFen.SelectionLoader.dpb
        End Get
    End Property

    Private ReadOnly Property FATURA_AYAR As Class_Hafiza
        Get
            Return ElleFen.SelectionLoader.dpi
        End Get
    End Property

    Private ReadOnly Property Fatura_Sorgu As Class_Hafiza
        Get
            Return ElleFen.SelectionLoader.dpi
        End Get
    End Property

    Private ReadOnly Property FATURA_EKLE_FORM As Fatura_Ekle
        Get
            Return My.Forms.Fatura_Ekle
        End Get
    End Property

    ''' <summary>
    ''' Whether the window may delete an account's invoices.
    ''' </summary>
    Private CARI_FATURA_SILME_IZNI As Boolean

    Private Sub IZIN_VER_CARI_FATURA_SILME(ByVal FORM As FATURA_ANA, ByVal IZIN As Boolean)
        FORM.CARI_FATURA_SILME_IZNI = IZIN
    End Sub

    ''' <summary>
    ''' The symbol of the currency named by the list's currency menu.
    ''' </summary>
    Private Function DOVIZ_SIMBOL(ByVal DOVIZ As String) As String
        Select Case Trim(DOVIZ)
            Case "TL" : Return "₺"
            Case "USD" : Return "$"
            Case "EUR" : Return "€"
            Case "GBP" : Return "£"
            Case Else : Return Trim(DOVIZ)
        End Select
    End Function

    ''' <summary>
    ''' Clears the count under the list; with TEMIZLE the list's rows too.
    ''' </summary>
    Private Sub SifirlaRapor(ByVal FORM As FATURA_ANA, ByVal TEMIZLE As Boolean)
        FORM.ToolStripStatusLabel_Durum.Text = ""
        If TEMIZLE Then FORM.Grid_FATURA_ANA.Rows.Clear()
    End Sub

    ''' <summary>
    ''' The invoices of the list's period whose account matches the search box.
    ''' </summary>
    Private Function FATURA_ARAMA_SORGU() As DataSet
        Return dPB.FATURA_LISTESI_DETAYLI_QUERY(TARIH_ALT, TARIH_UST, "", "", "", txtArama.Text, "", "")
    End Function

    ''' <summary>
    ''' Loads DS into every open invoice list.
    ''' </summary>
    Private Sub Formlari_Gez_Sorgu(ByVal FORM As FATURA_ANA, ByVal DS As DataSet)
        For Each ACIK As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If TypeOf ACIK Is FATURA_ANA Then DirectCast(ACIK, FATURA_ANA).FATURA_SORGU_LISTESI_YUKLE(DS)
        Next
        If Not FORM.Visible Then FORM.FATURA_SORGU_LISTESI_YUKLE(DS)
    End Sub

    ''' <summary>
    ''' Adds to the list a column with the currency of its amounts, once.
    ''' </summary>
    Private Sub DovizTuruKolonEkle(ByVal GRID As DataGridView)
        If Not GRID.Columns.Contains("DOVIZ_TURU") Then GRID.Columns.Add("DOVIZ_TURU", "Döviz")
        For Each SATIR As DataGridViewRow In GRID.Rows
            SATIR.Cells("DOVIZ_TURU").Value = ToolStripMenu_DOVIZ_ISLEMLERI.Text
        Next
    End Sub

    ''' <summary>
    ''' Gives the list its grid look again once the grid design has changed.
    ''' </summary>
    Private Sub IcerikForm_FATURA_ANA_EKLE_GUNCELLE(ByVal GRID As DataGridView, ByVal AYAR As Object)
        ElleFen.SelectionLoader.dor.GRID_AYARLA(GRID)
    End Sub

    ''' <summary>
    ''' The checked currency menu sets the currency of the documents; unchecked they are in TL.
    ''' </summary>
    Private Sub IcerikForm_SECILI_DOVIZ_BIRIMI_AYARLA(ByVal MENU As ToolStripMenuItem)
        Class1.PB_Cinsi = If(MENU.Checked, MENU.Text, "TL")
    End Sub

    ''' <summary>
    ''' The currency menu is offered only while documents carry an exchange rate.
    ''' </summary>
    Private Sub KUR_KULLANIM_ZORUNLU()
        ToolStripMenu_DOVIZ_ISLEMLERI.Enabled = Class1.KUR_VAR_MI
    End Sub

    ''' <summary>
    ''' Fills LISTE with the invoices of the list's period in the chosen order and titles it.
    ''' </summary>
    Private Sub Siparis_Listesi(ByVal ARAC As Class1, ByVal LISTE As DataGridView, ByVal BASLIK As String)
        LISTE.DataSource = dPB.FATURA_LISTESI_DETAYLI_QUERY(TARIH_ALT, TARIH_UST, "", "", "", "", "", "").Tables(0)
        LISTE.Tag = BASLIK
    End Sub

    ''' <summary>
    ''' Sizes every list of the window to its contents.
    ''' </summary>
    Private Sub Listeleri_Boyutlandır(ByVal FORM As FATURA_ANA)
        For Each LISTE As DataGridView In {FORM.DGV_FATURA, FORM.dgvsiparisler, FORM.dgvhareketler, FORM.dgvdetaylar}
            LISTE.AutoResizeColumns()
        Next
    End Sub

    Private Sub Arama_Baslat(ByVal KUTU As Control)
        FATURA_ARA()
    End Sub

    Private Sub Menu_Ac(ByVal MENU As ToolStripMenuItem)
        MENU.ShowDropDown()
    End Sub

    ''' <summary>
    ''' Printing the list is open to users who may use the invoice screen.
    ''' </summary>
    Private Function Yazdirma_Izni(ByVal YETKI As Class_KullaniciYetki) As Boolean
        Return YETKI.FATURA_EKRANI
    End Function

    ''' <summary>
    ''' Writes a note under the list.
    ''' </summary>
    Private Sub Durum_Yaz(ByVal METIN As String)
        ToolStripStatusLabel_Durum.Text = METIN
    End Sub

    ''' <summary>
    ''' Writes the list's rows, with its headers, to a semicolon separated file the user picks.
    ''' </summary>
    Private Sub Listeyi_Aktar(ByVal FORM As Form, ByVal LISTE As DataGridView)
        Using KAYDET As New SaveFileDialog With {.Filter = "CSV|*.csv", .FileName = FORM.Text & ".csv"}
            If KAYDET.ShowDialog(FORM) <> DialogResult.OK Then Exit Sub
            Dim SATIRLAR As New List(Of String) From {String.Join(";", LISTE.Columns.Cast(Of DataGridViewColumn)().Select(Function(K) K.HeaderText))}
            For Each SATIR As DataGridViewRow In LISTE.Rows
                SATIRLAR.Add(String.Join(";", SATIR.Cells.Cast(Of DataGridViewCell)().Select(Function(H) CStr(If(H.Value, "")))))
            Next
            IO.File.WriteAllLines(KAYDET.FileName, SATIRLAR)
        End Using
    End Sub

    ''' <summary>
    ''' The saved grid style, applied to the list when its design has changed.
    ''' </summary>
    Private Grid_Duzeni As New DataGridViewCellStyle

    Private Sub Grid_Stilleri(ByVal STIL As DataGridViewCellStyle, ByVal LISTE As DataGridView)
        LISTE.DefaultCellStyle.ApplyStyle(STIL)
    End Sub

    ''' <summary>
    ''' The handlers of FATURA_ANA.ListeYukle and FATURA_ANA.Menu, joined to this window's controls once its view
    ''' is built (Sub New).
    ''' </summary>
    Private Sub OLAYLARI_BAGLA()
        AddHandler Me.Load, AddressOf FATURA_ANA_Load
        AddHandler Me.KeyDown, AddressOf FATURA_ANA_KeyDown
        AddHandler Me.FormClosing, AddressOf FATURA_ANA_FormClosing
        AddHandler DGV_FATURA.SelectionChanged, AddressOf Grid_FATURA_ANA_SecimDegisti
        AddHandler DGV_FATURA.CellDoubleClick, AddressOf dgvsatıslar_CellDoubleClick
        AddHandler DGV_FATURA.MouseClick, AddressOf dgvsatıslar_MouseClick
        AddHandler DGV_FATURA.MouseDown, AddressOf FATURA_LISTESI_MouseDown
        AddHandler DGV_FATURA.ColumnAdded, AddressOf Grid_Stil
        AddHandler BTN_MENU.Click, AddressOf Button_Islemler_Click
        AddHandler Button_FaturaEkle.Click, AddressOf Button_YeniFatura_Click
        AddHandler MenuButton_MalAlimFaturasi.Click, AddressOf Menu_AlisFaturasi_Click
        AddHandler MenuButton_ToptanSatisFaturasi.Click, AddressOf Menu_SatisFaturasi_Click
        AddHandler MenuButton_MalAlimIadeFaturasi.Click, AddressOf Menu_AlisIadeFaturasi_Click
        AddHandler MenuButton_ToptanSatisIadeFaturasi.Click, AddressOf Menu_SatisIadeFaturasi_Click
        AddHandler BTN_SORGULA.Click, AddressOf ARAMA_Click
        AddHandler MenuButton_HizliAra.Click, AddressOf ARAMA_Click
        AddHandler SıfırlaToolStripMenuItem.Click, AddressOf ARAMA_TEMIZLE_Click
        AddHandler BTN_YAZDIR.Click, AddressOf FATURA_YAZDIR_Click
        AddHandler MenuButton_Yazdir.Click, AddressOf FATURA_YAZDIR_Click
        AddHandler ToolStripMenu_DOVIZ_ISLEMLERI.CheckedChanged, AddressOf DovizMenusuAyarla
        AddHandler MenuButton_PerakendeSatisFaturasi.Click, AddressOf Menu_PerakendeSatisFaturasi_Click
        AddHandler MenuButton_PerakendeSatisIadeFaturasi.Click, AddressOf Menu_PerakendeSatisIadeFaturasi_Click
        AddHandler MenuButton_Yenile.Click, AddressOf ARAMA_Click
        AddHandler Button_DetayliAra.Click, AddressOf DETAYLI_ARA_Click
        AddHandler MenuButton_DetayliAra.Click, AddressOf DETAYLI_ARA_Click
        AddHandler Button_TahsilatOdeme.Click, AddressOf HAREKET_EKLE_Click
        AddHandler Button_Goster.Click, AddressOf HAREKET_GORUNTULE_Click
        AddHandler MenuButton_Goruntule.Click, AddressOf HAREKET_GORUNTULE_Click
        For Each SIRA As KeyValuePair(Of ToolStripMenuItem, Class_Query.FATURA_HAREKETLER_SIRALAMA) In SIRALAMALAR()
            SIRA.Key.Tag = SIRA.Value
            AddHandler SIRA.Key.Click, AddressOf SIRALA_Click
        Next
        For Each DONEM As ToolStripMenuItem In {BugünküFaturalarToolStripMenuItem, SonBirHaftadakiFaturalarToolStripMenuItem, SonİkiHaftadakiFaturalarToolStripMenuItem, SonBirAydakiFaturalarToolStripMenuItem, SonÜçAydakiFaturalarToolStripMenuItem, SonAltıAydakiFaturalarToolStripMenuItem, SonBirYıldakiFaturalarToolStripMenuItem, TümFaturalarToolStripMenuItem}
            AddHandler DONEM.Click, AddressOf LISTELE_Click
        Next
    End Sub

    ''' <summary>
    ''' The sort entries of the list and the order of the invoice query each one chooses.
    ''' </summary>
    Private Function SIRALAMALAR() As Dictionary(Of ToolStripMenuItem, Class_Query.FATURA_HAREKETLER_SIRALAMA)
        Return New Dictionary(Of ToolStripMenuItem, Class_Query.FATURA_HAREKETLER_SIRALAMA) From {
            {FaturaTürüAlfabetikAZToolStripMenuItem, Class_Query.FATURA_HAREKETLER_SIRALAMA.FATURA_TURU_A_Z},
            {FaturaTürüAlfabetikZAToolStripMenuItem, Class_Query.FATURA_HAREKETLER_SIRALAMA.FATURA_TURU_Z_A},
            {CARİAlfabetikAZToolStripMenuItem, Class_Query.FATURA_HAREKETLER_SIRALAMA.CARI_UNVANI_A_Z},
            {CariAlfabetikZAToolStripMenuItem, Class_Query.FATURA_HAREKETLER_SIRALAMA.CARI_UNVANI_Z_A},
            {ÖnceEskiKaydedilenlerToolStripMenuItem, Class_Query.FATURA_HAREKETLER_SIRALAMA.EN_ESKI_KAYDEDILEN},
            {ÖnceYeniKaydedilenlerToolStripMenuItem, Class_Query.FATURA_HAREKETLER_SIRALAMA.EN_YENI_KAYDEDILEN},
            {FaturaDurumuAlfabetikAZToolStripMenuItem, Class_Query.FATURA_HAREKETLER_SIRALAMA.FATURA_DURUMU_A_Z},
            {FaturaDurumuAlfabetikZAToolStripMenuItem, Class_Query.FATURA_HAREKETLER_SIRALAMA.FATURA_DURUMU_Z_A},
            {ÖnceEnYüksekFaturaTutarıToolStripMenuItem, Class_Query.FATURA_HAREKETLER_SIRALAMA.EN_YUKSEK_TUTAR},
            {ÖnceEnDüşükFaturaTutarıToolStripMenuItem, Class_Query.FATURA_HAREKETLER_SIRALAMA.EN_DUSUK_TUTAR}}
    End Function

    Private Sub SIRALA_Click(sender As Object, e As EventArgs)
        dPB.FATURA___FATURA_HAREKET_SECILEN_SIRALAMA = CType(DirectCast(sender, ToolStripMenuItem).Tag, Class_Query.FATURA_HAREKETLER_SIRALAMA)
        FATURA_ARA()
    End Sub

    ''' <summary>
    ''' The period entries list the invoices from today back to the period's start; all invoices have no
    ''' bounds.
    ''' </summary>
    Private Sub LISTELE_Click(sender As Object, e As EventArgs)
        Dim BASLANGIC As Date
        Select Case True
            Case sender Is BugünküFaturalarToolStripMenuItem : BASLANGIC = Today
            Case sender Is SonBirHaftadakiFaturalarToolStripMenuItem : BASLANGIC = Today.AddDays(-7)
            Case sender Is SonİkiHaftadakiFaturalarToolStripMenuItem : BASLANGIC = Today.AddDays(-14)
            Case sender Is SonBirAydakiFaturalarToolStripMenuItem : BASLANGIC = Today.AddMonths(-1)
            Case sender Is SonÜçAydakiFaturalarToolStripMenuItem : BASLANGIC = Today.AddMonths(-3)
            Case sender Is SonAltıAydakiFaturalarToolStripMenuItem : BASLANGIC = Today.AddMonths(-6)
            Case sender Is SonBirYıldakiFaturalarToolStripMenuItem : BASLANGIC = Today.AddYears(-1)
        End Select
        TARIH_ALT = If(BASLANGIC = Nothing, "", CStr(BASLANGIC))
        TARIH_UST = If(BASLANGIC = Nothing, "", CStr(Today))
        FATURA_ARA()
    End Sub

    Private Sub Menu_PerakendeSatisFaturasi_Click(sender As Object, e As EventArgs)
        FATURA_EKLE.FATURA_TIPI = Cls_Fatura.Fatura_Tipi.Perakende_satis_Faturasi
        FATURA_EKLE.ShowDialog()
    End Sub

    Private Sub Menu_PerakendeSatisIadeFaturasi_Click(sender As Object, e As EventArgs)
        FATURA_EKLE.FATURA_TIPI = Cls_Fatura.Fatura_Tipi.Perakende_Satis_Iade_Faturasi
        FATURA_EKLE.ShowDialog()
    End Sub

    Private Sub DETAYLI_ARA_Click(sender As Object, e As EventArgs)
        My.Forms.FATURA_DETAYLI_ARA.ShowDialog()
    End Sub

    ''' <summary>
    ''' The payments of the chosen invoice: a new one, or the ones it has, as the main window's invoice
    ''' menu opens them.
    ''' </summary>
    Private Sub HAREKET_EKLE_Click(sender As Object, e As EventArgs)
        FATURA_ISLEMI.FaturaHareketiEkleGuncelle(FATURA_BILGI.FATURA_ID, Cls_Fatura.FATURA_HAREKET_ISLEM_TIPI.YENI_KAYIT_ISLEMI, False, 0)
    End Sub

    Private Sub HAREKET_GORUNTULE_Click(sender As Object, e As EventArgs)
        FATURA_ISLEMI.FaturaHareketiEkleGuncelle(FATURA_BILGI.FATURA_ID, Cls_Fatura.FATURA_HAREKET_ISLEM_TIPI.FATURA_YOK, False, 0)
    End Sub

    Private ReadOnly FATURA_ISLEMI As New Cls_Fatura
End Class

''' <summary>
''' The invoice chosen in a list.
''' </summary>
Friend NotInheritable Class FATURA_BILGI
    Friend Shared Property FATURA_ID As Long
        Get
            Return ElleFen.ToolboxToken.Fatura_ID
        End Get
        Set(ByVal value As Long)
            ElleFen.ToolboxToken.Fatura_ID = value
        End Set
    End Property
End Class
End Namespace
