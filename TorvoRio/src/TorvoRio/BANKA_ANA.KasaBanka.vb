Namespace TorvoRio
Partial Class BANKA_ANA

    ''' <summary>
    ''' The bank account list: a tool bar with the search box and its buttons, the account grid,
    ''' the buttons for one account below it, the list menu with its sort orders, and the menu of
    ''' bank movements.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.PANEL_TANIMLAR_BAR = New System.Windows.Forms.Panel()
        Me.LABEL_FORMBILGI = New System.Windows.Forms.Label()
        Me.TEXT1 = New DC_TEXT()
        Me.BTN_SORGULA = New System.Windows.Forms.Button()
        Me.VSeperator1 = New ElleFen.ContextManager()
        Me.Button_DetayliAra = New System.Windows.Forms.Button()
        Me.VSeperator2 = New ElleFen.ContextManager()
        Me.BTN_YAZDIR = New System.Windows.Forms.Button()
        Me.VSeperator4 = New ElleFen.ContextManager()
        Me.BTN_MENU = New System.Windows.Forms.Button()
        Me.DGV_BANKA = New System.Windows.Forms.DataGridView()
        Me.C_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_KODU = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_ADI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_HESAPADI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_HESAPNO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_HESAPTURU = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_BAKIYE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BTN_EKLE = New System.Windows.Forms.Button()
        Me.BTN_GOSTER = New System.Windows.Forms.Button()
        Me.BTN_SIL = New System.Windows.Forms.Button()
        Me.Button_IslemYap = New System.Windows.Forms.Button()
        Me.BTN_RAPOR = New System.Windows.Forms.Button()
        Me.LBL_TOPLAMBANKA = New System.Windows.Forms.Label()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.MenuButton_Yenile = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuButton_HizliAra = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuButton_DetayliAra = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuButton_Yazdir = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuButton_BankaEkle = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuButton_Goster = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuButton_Sil = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuButton_IslemYap = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuButton_Rapor = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuButton_Sirala = New System.Windows.Forms.ToolStripMenuItem()
        Me.BankaAdıAlfabetikAZToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BankaAdıAlfabetikZAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.HesapAdıAlfabetikAZToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HesapAdıAlfabetikZAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.HesapTürüAlfabetikAZToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HesapTürüAlfabetikZAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ÖnceEnYüksekBakiyeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÖnceEnDüşükBakiyeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ÖnceEskiKaydedilenlerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÖnceYeniKaydedilenlerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.SıfırlaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListeDizaynToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip3 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.MenuButton_GenelGelirEkle = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuButton_GenelGiderEkle = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuButton_KasaBankayaYatirilan = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuButton_KasaBankadanCekilen = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuButton_CariGelenHavale = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuButton_CariGonderilenHavale = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuButton_VirmanGiris = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuButton_VirmanCikis = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.DGV_BANKA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PANEL_TANIMLAR_BAR.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.ContextMenuStrip3.SuspendLayout()
        Me.SuspendLayout()
        '
        'PANEL_TANIMLAR_BAR: search box, query, detailed search, print and menu
        '
        Me.PANEL_TANIMLAR_BAR.Controls.AddRange(New System.Windows.Forms.Control() {Me.LABEL_FORMBILGI, Me.VSeperator4, Me.BTN_MENU, Me.VSeperator2, Me.BTN_YAZDIR, Me.Button_DetayliAra, Me.VSeperator1, Me.BTN_SORGULA, Me.TEXT1})
        Me.PANEL_TANIMLAR_BAR.Dock = System.Windows.Forms.DockStyle.Top
        Me.PANEL_TANIMLAR_BAR.Name = "PANEL_TANIMLAR_BAR"
        Me.PANEL_TANIMLAR_BAR.Size = New System.Drawing.Size(640, 32)
        Me.TEXT1.Dock = System.Windows.Forms.DockStyle.Left
        Me.TEXT1.Name = "TEXT1"
        Me.TEXT1.Size = New System.Drawing.Size(200, 21)
        For Each Buton As System.Windows.Forms.Button In {Me.BTN_SORGULA, Me.Button_DetayliAra, Me.BTN_YAZDIR, Me.BTN_MENU}
            Buton.Dock = System.Windows.Forms.DockStyle.Left
            Buton.Size = New System.Drawing.Size(80, 32)
        Next
        For Each Ayrac As ElleFen.ContextManager In {Me.VSeperator1, Me.VSeperator2, Me.VSeperator4}
            Ayrac.Dock = System.Windows.Forms.DockStyle.Left
            Ayrac.Size = New System.Drawing.Size(6, 32)
        Next
        Me.BTN_SORGULA.Name = "BTN_SORGULA"
        Me.BTN_SORGULA.Text = "Sorgula"
        Me.Button_DetayliAra.Name = "Button_DetayliAra"
        Me.Button_DetayliAra.Text = "Detaylı Ara"
        Me.BTN_YAZDIR.Name = "BTN_YAZDIR"
        Me.BTN_YAZDIR.Text = "Yazdır"
        Me.BTN_MENU.Name = "BTN_MENU"
        Me.BTN_MENU.Text = "Menü"
        Me.LABEL_FORMBILGI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LABEL_FORMBILGI.Name = "LABEL_FORMBILGI"
        Me.LABEL_FORMBILGI.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DGV_BANKA: ID, code, bank, account name, account number, account type, balance
        '
        Me.DGV_BANKA.AllowUserToAddRows = False
        Me.DGV_BANKA.AllowUserToDeleteRows = False
        Me.DGV_BANKA.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C_ID, Me.C_KODU, Me.C_ADI, Me.C_HESAPADI, Me.C_HESAPNO, Me.C_HESAPTURU, Me.C_BAKIYE})
        Me.DGV_BANKA.ContextMenuStrip = Me.ContextMenuStrip2
        Me.DGV_BANKA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGV_BANKA.Name = "DGV_BANKA"
        Me.DGV_BANKA.ReadOnly = True
        Me.DGV_BANKA.RowHeadersVisible = False
        Me.DGV_BANKA.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.C_ID.Name = "C_ID"
        Me.C_ID.Visible = False
        Me.C_KODU.Name = "C_KODU"
        Me.C_KODU.HeaderText = "Kodu"
        Me.C_ADI.Name = "C_ADI"
        Me.C_ADI.HeaderText = "Adı"
        Me.C_HESAPADI.Name = "C_HESAPADI"
        Me.C_HESAPADI.HeaderText = "Hesap Adı"
        Me.C_HESAPNO.Name = "C_HESAPNO"
        Me.C_HESAPNO.HeaderText = "Hesap No"
        Me.C_HESAPTURU.Name = "C_HESAPTURU"
        Me.C_HESAPTURU.HeaderText = "Hesap Türü"
        Me.C_BAKIYE.Name = "C_BAKIYE"
        Me.C_BAKIYE.HeaderText = "Bakiye"
        Me.C_BAKIYE.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'Panel1: the buttons for the chosen account and the total
        '
        Me.Panel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.LBL_TOPLAMBANKA, Me.BTN_RAPOR, Me.Button_IslemYap, Me.BTN_SIL, Me.BTN_GOSTER, Me.BTN_EKLE})
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(640, 34)
        For Each Buton As System.Windows.Forms.Button In {Me.BTN_EKLE, Me.BTN_GOSTER, Me.BTN_SIL, Me.Button_IslemYap, Me.BTN_RAPOR}
            Buton.Dock = System.Windows.Forms.DockStyle.Left
            Buton.Size = New System.Drawing.Size(90, 34)
        Next
        Me.BTN_EKLE.Name = "BTN_EKLE"
        Me.BTN_EKLE.Text = "Ekle"
        Me.BTN_GOSTER.Name = "BTN_GOSTER"
        Me.BTN_GOSTER.Text = "Göster"
        Me.BTN_SIL.Name = "BTN_SIL"
        Me.BTN_SIL.Text = "Sil"
        Me.Button_IslemYap.Name = "Button_IslemYap"
        Me.Button_IslemYap.Text = "İşlem Yap"
        Me.BTN_RAPOR.Name = "BTN_RAPOR"
        Me.BTN_RAPOR.Text = "Rapor"
        Me.LBL_TOPLAMBANKA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBL_TOPLAMBANKA.Name = "LBL_TOPLAMBANKA"
        Me.LBL_TOPLAMBANKA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ContextMenuStrip2: the list menu
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuButton_Yenile, Me.MenuButton_HizliAra, Me.MenuButton_DetayliAra, Me.MenuButton_Yazdir, Me.ToolStripSeparator10, Me.MenuButton_BankaEkle, Me.MenuButton_Goster, Me.MenuButton_Sil, Me.MenuButton_IslemYap, Me.MenuButton_Rapor, Me.ToolStripSeparator1, Me.MenuButton_Sirala, Me.ListeDizaynToolStripMenuItem})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.MenuButton_Yenile.Text = "Yenile"
        Me.MenuButton_HizliAra.Text = "Hızlı Ara"
        Me.MenuButton_DetayliAra.Text = "Detaylı Ara"
        Me.MenuButton_Yazdir.Text = "Yazdır"
        Me.MenuButton_BankaEkle.Text = "Banka Ekle"
        Me.MenuButton_Goster.Text = "Göster"
        Me.MenuButton_Sil.Text = "Sil"
        Me.MenuButton_IslemYap.Text = "İşlem Yap"
        Me.MenuButton_Rapor.Text = "Rapor"
        Me.MenuButton_Sirala.Text = "Sırala"
        Me.ListeDizaynToolStripMenuItem.Text = "Liste Dizayn"
        Me.MenuButton_Sirala.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BankaAdıAlfabetikAZToolStripMenuItem, Me.BankaAdıAlfabetikZAToolStripMenuItem, Me.ToolStripSeparator2, Me.HesapAdıAlfabetikAZToolStripMenuItem, Me.HesapAdıAlfabetikZAToolStripMenuItem, Me.ToolStripSeparator3, Me.HesapTürüAlfabetikAZToolStripMenuItem, Me.HesapTürüAlfabetikZAToolStripMenuItem, Me.ToolStripSeparator4, Me.ÖnceEnYüksekBakiyeToolStripMenuItem, Me.ÖnceEnDüşükBakiyeToolStripMenuItem, Me.ToolStripSeparator6, Me.ÖnceEskiKaydedilenlerToolStripMenuItem, Me.ÖnceYeniKaydedilenlerToolStripMenuItem, Me.ToolStripSeparator7, Me.SıfırlaToolStripMenuItem})
        Me.BankaAdıAlfabetikAZToolStripMenuItem.Text = "Banka Adı (A-Z)"
        Me.BankaAdıAlfabetikZAToolStripMenuItem.Text = "Banka Adı (Z-A)"
        Me.HesapAdıAlfabetikAZToolStripMenuItem.Text = "Hesap Adı (A-Z)"
        Me.HesapAdıAlfabetikZAToolStripMenuItem.Text = "Hesap Adı (Z-A)"
        Me.HesapTürüAlfabetikAZToolStripMenuItem.Text = "Hesap Türü (A-Z)"
        Me.HesapTürüAlfabetikZAToolStripMenuItem.Text = "Hesap Türü (Z-A)"
        Me.ÖnceEnYüksekBakiyeToolStripMenuItem.Text = "Önce En Yüksek Bakiye"
        Me.ÖnceEnDüşükBakiyeToolStripMenuItem.Text = "Önce En Düşük Bakiye"
        Me.ÖnceEskiKaydedilenlerToolStripMenuItem.Text = "Önce Eski Kaydedilenler"
        Me.ÖnceYeniKaydedilenlerToolStripMenuItem.Text = "Önce Yeni Kaydedilenler"
        Me.SıfırlaToolStripMenuItem.Text = "Sıfırla"
        '
        'ContextMenuStrip3: the bank movements of the chosen account
        '
        Me.ContextMenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuButton_GenelGelirEkle, Me.MenuButton_GenelGiderEkle, Me.ToolStripSeparator5, Me.MenuButton_KasaBankayaYatirilan, Me.MenuButton_KasaBankadanCekilen, Me.ToolStripSeparator15, Me.MenuButton_CariGelenHavale, Me.MenuButton_CariGonderilenHavale, Me.ToolStripSeparator16, Me.MenuButton_VirmanGiris, Me.MenuButton_VirmanCikis})
        Me.ContextMenuStrip3.Name = "ContextMenuStrip3"
        Me.MenuButton_GenelGelirEkle.Text = "Genel Gelir Ekle"
        Me.MenuButton_GenelGiderEkle.Text = "Genel Gider Ekle"
        Me.MenuButton_KasaBankayaYatirilan.Text = "Kasadan Bankaya Yatırılan"
        Me.MenuButton_KasaBankadanCekilen.Text = "Bankadan Kasaya Çekilen"
        Me.MenuButton_CariGelenHavale.Text = "Cariden Gelen Havale"
        Me.MenuButton_CariGonderilenHavale.Text = "Cariye Gönderilen Havale"
        Me.MenuButton_VirmanGiris.Text = "Virman Giriş"
        Me.MenuButton_VirmanCikis.Text = "Virman Çıkış"
        '
        'BANKA_ANA
        '
        Me.AcceptButton = Me.BTN_SORGULA
        Me.ClientSize = New System.Drawing.Size(640, 420)
        Me.Controls.Add(Me.DGV_BANKA)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PANEL_TANIMLAR_BAR)
        Me.KeyPreview = True
        Me.Name = "BANKA_ANA"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Banka"
        CType(Me.DGV_BANKA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PANEL_TANIMLAR_BAR.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ContextMenuStrip3.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

    ''' <summary>
    ''' The add button opens the bank card window for a new card, as the bank picker does.
    ''' </summary>
    Private Sub BTN_EKLE_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BTN_EKLE.Click
        KART_ACILIS_TIPI = KART_ACILIS_TURU.YENI_KAYIT
        BANKA_GOSTER.ShowDialog()
    End Sub

    ''' <summary>
    ''' The detailed search, whose result the search window lists here; as the bank picker opens it.
    ''' </summary>
    Private Sub Button_DetayliAra_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_DetayliAra.Click
        MODULEBANKA.DETAYLI_ARA_TIPI = DETAYLI_ARA_TURU.BANKA
        My.Forms.BANKA_DETAYLI_ARA.ShowDialog()
    End Sub

    ''' <summary>
    ''' The report button lists the movements of the chosen account.
    ''' </summary>
    Private Sub BTN_RAPOR_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BTN_RAPOR.Click
        If DGV_BANKA.CurrentRow Is Nothing Then Exit Sub
        Banka.HAREKETLERI_AC(CLng(DGV_BANKA.CurrentRow.Cells(0).Value), True, False)
    End Sub

    ''' <summary>
    ''' Shows the accounts of DS in the grid in the sort order chosen from the Sort menu, and their
    ''' total balance below it.
    ''' </summary>
    Private Sub BANKALAR_LISTESI_ARAMA_SIRALAMA_PERFORMANCE(ByVal DS As DataSet)
        Dim Gorunum As New DataView(DS.Tables(0))
        Gorunum.Sort = BANKA_SIRALAMA_IFADESI(ElleFen.SelectionLoader.dpb.BANKA___BANKA_KARTI_SECILEN_SIRALAMA)
        DGV_BANKA.Rows.Clear()
        Dim Toplam As Decimal = 0
        For Each Satir As DataRowView In Gorunum
            DGV_BANKA.Rows.Add(Satir("ID"), Satir("KODU"), Satir("BANKA_ADI"), Satir("HESAP_ADI"), Satir("HESAP_NO"), Satir("HESAP_TURU"), Satir("BAKIYE"))
            If Not IsDBNull(Satir("BAKIYE")) Then Toplam += CDec(Satir("BAKIYE"))
        Next
        LBL_TOPLAMBANKA.Text = FormatNumber(Toplam, 2)
    End Sub

    Friend Shared Function BANKA_SIRALAMA_IFADESI(ByVal SIRALAMA As Class_Query.BANKA_KARTI_SIRALAMA) As String
        Select Case SIRALAMA
            Case Class_Query.BANKA_KARTI_SIRALAMA.BANKA_ADI_ALFABETIK_A_Z : Return "BANKA_ADI ASC"
            Case Class_Query.BANKA_KARTI_SIRALAMA.BANKA_ADI_ALFABETIK_Z_A : Return "BANKA_ADI DESC"
            Case Class_Query.BANKA_KARTI_SIRALAMA.HESAP_ADI_ALFABETIK_A_Z : Return "HESAP_ADI ASC"
            Case Class_Query.BANKA_KARTI_SIRALAMA.HESAP_ADI_ALFABETIK_Z_A : Return "HESAP_ADI DESC"
            Case Class_Query.BANKA_KARTI_SIRALAMA.HESAP_TURU_ALFABETIK_A_Z : Return "HESAP_TURU ASC"
            Case Class_Query.BANKA_KARTI_SIRALAMA.HESAP_TURU_ALFABETIK_Z_A : Return "HESAP_TURU DESC"
            Case Class_Query.BANKA_KARTI_SIRALAMA.ONCE_YUKSEK_BAKIYE, Class_Query.BANKA_KARTI_SIRALAMA.EN_YUKSEK_BAKIYE : Return "BAKIYE DESC"
            Case Class_Query.BANKA_KARTI_SIRALAMA.ONCE_DUSUK_BAKIYE, Class_Query.BANKA_KARTI_SIRALAMA.EN_DUSUK_BAKIYE : Return "BAKIYE ASC"
            Case Class_Query.BANKA_KARTI_SIRALAMA.ONCE_ESKI_KAYDEDILENLER, Class_Query.BANKA_KARTI_SIRALAMA.EN_ESKI_KAYDEDILEN : Return "ID ASC"
            Case Class_Query.BANKA_KARTI_SIRALAMA.ONCE_YENI_KAYDEDILENLER, Class_Query.BANKA_KARTI_SIRALAMA.EN_YENI_KAYDEDILEN : Return "ID DESC"
            Case Class_Query.BANKA_KARTI_SIRALAMA.ALFABETIK_A_Z : Return "KODU ASC"
            Case Class_Query.BANKA_KARTI_SIRALAMA.ALFABETIK_Z_A : Return "KODU DESC"
            Case Else : Return ""
        End Select
    End Function

End Class
End Namespace
