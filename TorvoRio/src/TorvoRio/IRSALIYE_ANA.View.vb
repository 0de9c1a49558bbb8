Namespace TorvoRio
Partial Public Class IRSALIYE_ANA

    ''' <summary>
    ''' The view of IRSALIYE_ANA: every declared control created, named from its field, placed and
    ''' joined to its handlers.
    ''' </summary>
    Private Sub InitializeComponent()
        Me.ClientSize = New Size(800, 560)
        Me.components = New System.ComponentModel.Container()
        Me.ToolStripSeparator14 = New ToolStripSeparator()
        Me.ToolStripSeparator12 = New ToolStripSeparator()
        Me.SonAltıAydakiFaturalarToolStripMenuItem = New ToolStripMenuItem()
        Me.SonÜçAydakiFaturalarToolStripMenuItem = New ToolStripMenuItem()
        Me.SonBirAydakiFaturalarToolStripMenuItem = New ToolStripMenuItem()
        Me.ToolStripSeparator11 = New ToolStripSeparator()
        Me.SonİkiHaftadakiFaturalarToolStripMenuItem = New ToolStripMenuItem()
        Me.SonBirHaftadakiFaturalarToolStripMenuItem = New ToolStripMenuItem()
        Me.ToolStripSeparator13 = New ToolStripSeparator()
        Me.BugünküFaturalarToolStripMenuItem = New ToolStripMenuItem()
        Me.ListeleToolStripMenuItem = New ToolStripMenuItem()
        Me.SonBirYıldakiFaturalarToolStripMenuItem = New ToolStripMenuItem()
        Me.TümFaturalarToolStripMenuItem = New ToolStripMenuItem()
        Me.ToolStripSeparator3 = New ToolStripSeparator()
        Me.MenuButton_IptalSil = New ToolStripMenuItem()
        Me.MenuButton_Goruntule = New ToolStripMenuItem()
        Me.PerakendeSatışİadeFaturasıToolStripMenuItem = New ToolStripMenuItem()
        Me.ToptanSatışİadeFaturasıToolStripMenuItem = New ToolStripMenuItem()
        Me.MalAlımİadeFaturasıToolStripMenuItem = New ToolStripMenuItem()
        Me.ToolStripSeparator9 = New ToolStripSeparator()
        Me.AlınanHizmetFaturasıToolStripMenuItem = New ToolStripMenuItem()
        Me.VSeperator3 = New ElleFen.ContextManager()
        Me.AlfabetikZAToolStripMenuItem = New ToolStripMenuItem()
        Me.AlfabetikAZToolStripMenuItem = New ToolStripMenuItem()
        Me.VerilenHizmetFaturasıToolStripMenuItem = New ToolStripMenuItem()
        Me.ToolStripSeparator7 = New ToolStripSeparator()
        Me.ÖnceEskiKaydedilenlerToolStripMenuItem = New ToolStripMenuItem()
        Me.ToolStripSeparator6 = New ToolStripSeparator()
        Me.EnDüşükMiktarToolStripMenuItem = New ToolStripMenuItem()
        Me.EnYüksekMiktarToolStripMenuItem = New ToolStripMenuItem()
        Me.ToolStripSeparator4 = New ToolStripSeparator()
        Me.EnAzSatılanlarToolStripMenuItem = New ToolStripMenuItem()
        Me.EnÇokSatılanlarToolStripMenuItem = New ToolStripMenuItem()
        Me.MenuButton_Sirala = New ToolStripMenuItem()
        Me.ÖnceYeniiKaydedilenlerToolStripMenuItem = New ToolStripMenuItem()
        Me.ToolStripSeparator10 = New ToolStripSeparator()
        Me.ToolStripSeparator8 = New ToolStripSeparator()
        Me.LBL_TOPLAMFATURA = New Label()
        Me.Button_Goster = New Button()
        Me.Button_Iptal_Sil = New Button()
        Me.Button_FaturaEkle = New Button()
        Me.BTN_SORGULA = New Button()
        Me.VSeperator1 = New ElleFen.ContextManager()
        Me.PANEL_TANIMLAR_BAR = New Panel()
        Me.Button_DetayliAra = New Button()
        Me.VSeperator4 = New ElleFen.ContextManager()
        Me.LABEL_FORMBILGI = New Label()
        Me.BTN_YAZDIR = New Button()
        Me.VSeperator2 = New ElleFen.ContextManager()
        Me.BTN_MENU = New Button()
        Me.TEXT1 = New DC_TEXT()
        Me.C_FATURATOPLAMI = New DataGridViewTextBoxColumn()
        Me.C_CARI = New DataGridViewTextBoxColumn()
        Me.C_TURU = New DataGridViewTextBoxColumn()
        Me.C_NUMARASI = New DataGridViewTextBoxColumn()
        Me.C_TARIH = New DataGridViewTextBoxColumn()
        Me.C_FATURA_ID = New DataGridViewTextBoxColumn()
        Me.C_DURUMU = New DataGridViewTextBoxColumn()
        Me.Button_TahsilatOdeme = New Button()
        Me.DGV_FATURA = New DataGridView()
        Me.PerakendeSatışFaturasıToolStripMenuItem = New ToolStripMenuItem()
        Me.ToptanToolStripMenuItem = New ToolStripMenuItem()
        Me.MalAlımFaturasıToolStripMenuItem = New ToolStripMenuItem()
        Me.MenuButton_FaturaEkle = New ToolStripMenuItem()
        Me.ToolStripSeparator2 = New ToolStripSeparator()
        Me.MenuButton_Yazdir = New ToolStripMenuItem()
        Me.MenuButton_DetayliAra = New ToolStripMenuItem()
        Me.MenuButton_HizliAra = New ToolStripMenuItem()
        Me.MenuButton_Yenile = New ToolStripMenuItem()
        Me.ContextMenuStrip2 = New ContextMenuStrip(Me.components)
        Me.Button1 = New Button()
        Me.MenuButton_MalAlisIrsaliyesi = New ToolStripMenuItem()
        Me.MenuButton_ToptanSatisIrsaliyesi = New ToolStripMenuItem()
        Me.MenuButton_PerakendeSatisIrsaliyesi = New ToolStripMenuItem()
        Me.ToolStripSeparator5 = New ToolStripSeparator()
        Me.MenuButton_MalAlisIadeIrsaliyesi = New ToolStripMenuItem()
        Me.MenuButton_ToptanSatisIadeIrsaliyesi = New ToolStripMenuItem()
        Me.MenuButton_PerakendeSatisIadeIrsaliyesi = New ToolStripMenuItem()
        Me.ContextMenuStrip3 = New ContextMenuStrip(Me.components)
        Me.DGV_FATURA.Columns.AddRange(New DataGridViewColumn() {Me.C_FATURA_ID, Me.C_TARIH, Me.C_NUMARASI, Me.C_TURU, Me.C_CARI, Me.C_FATURATOPLAMI, Me.C_DURUMU})
        Me.ContextMenuStrip3.Items.AddRange(New ToolStripItem() {Me.MenuButton_MalAlisIrsaliyesi, Me.MenuButton_ToptanSatisIrsaliyesi, Me.MenuButton_PerakendeSatisIrsaliyesi, Me.ToolStripSeparator5, Me.MenuButton_MalAlisIadeIrsaliyesi, Me.MenuButton_ToptanSatisIadeIrsaliyesi, Me.MenuButton_PerakendeSatisIadeIrsaliyesi})
        Me.ContextMenuStrip2.Items.AddRange(New ToolStripItem() {Me.MenuButton_Yenile, Me.MenuButton_HizliAra, Me.MenuButton_DetayliAra, Me.MenuButton_Yazdir, Me.ToolStripSeparator2, Me.MenuButton_FaturaEkle, Me.MenuButton_Goruntule, Me.MenuButton_IptalSil, Me.ToolStripSeparator3, Me.MenuButton_Sirala, Me.ListeleToolStripMenuItem, Me.ToolStripSeparator10})
        Me.MenuButton_FaturaEkle.DropDownItems.AddRange(New ToolStripItem() {Me.MalAlımFaturasıToolStripMenuItem, Me.ToptanToolStripMenuItem, Me.PerakendeSatışFaturasıToolStripMenuItem, Me.ToolStripSeparator9, Me.AlınanHizmetFaturasıToolStripMenuItem, Me.VerilenHizmetFaturasıToolStripMenuItem, Me.ToolStripSeparator8, Me.MalAlımİadeFaturasıToolStripMenuItem, Me.ToptanSatışİadeFaturasıToolStripMenuItem, Me.PerakendeSatışİadeFaturasıToolStripMenuItem})
        Me.MenuButton_Sirala.DropDownItems.AddRange(New ToolStripItem() {Me.AlfabetikAZToolStripMenuItem, Me.AlfabetikZAToolStripMenuItem, Me.ToolStripSeparator4, Me.EnÇokSatılanlarToolStripMenuItem, Me.EnAzSatılanlarToolStripMenuItem, Me.ToolStripSeparator6, Me.EnYüksekMiktarToolStripMenuItem, Me.EnDüşükMiktarToolStripMenuItem, Me.ToolStripSeparator7, Me.ÖnceEskiKaydedilenlerToolStripMenuItem, Me.ÖnceYeniiKaydedilenlerToolStripMenuItem})
        Me.ListeleToolStripMenuItem.DropDownItems.AddRange(New ToolStripItem() {Me.BugünküFaturalarToolStripMenuItem, Me.ToolStripSeparator13, Me.SonBirHaftadakiFaturalarToolStripMenuItem, Me.SonİkiHaftadakiFaturalarToolStripMenuItem, Me.ToolStripSeparator11, Me.SonBirAydakiFaturalarToolStripMenuItem, Me.SonÜçAydakiFaturalarToolStripMenuItem, Me.SonAltıAydakiFaturalarToolStripMenuItem, Me.ToolStripSeparator12, Me.SonBirYıldakiFaturalarToolStripMenuItem, Me.ToolStripSeparator14, Me.TümFaturalarToolStripMenuItem})
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.SonAltıAydakiFaturalarToolStripMenuItem.Name = "SonAltıAydakiFaturalarToolStripMenuItem"
        Me.SonAltıAydakiFaturalarToolStripMenuItem.Text = "Son Altı Aydaki Faturalar"
        Me.SonÜçAydakiFaturalarToolStripMenuItem.Name = "SonÜçAydakiFaturalarToolStripMenuItem"
        Me.SonÜçAydakiFaturalarToolStripMenuItem.Text = "Son Üç Aydaki Faturalar"
        Me.SonBirAydakiFaturalarToolStripMenuItem.Name = "SonBirAydakiFaturalarToolStripMenuItem"
        Me.SonBirAydakiFaturalarToolStripMenuItem.Text = "Son Bir Aydaki Faturalar"
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.SonİkiHaftadakiFaturalarToolStripMenuItem.Name = "SonİkiHaftadakiFaturalarToolStripMenuItem"
        Me.SonİkiHaftadakiFaturalarToolStripMenuItem.Text = "Son İki Haftadaki Faturalar"
        Me.SonBirHaftadakiFaturalarToolStripMenuItem.Name = "SonBirHaftadakiFaturalarToolStripMenuItem"
        Me.SonBirHaftadakiFaturalarToolStripMenuItem.Text = "Son Bir Haftadaki Faturalar"
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.BugünküFaturalarToolStripMenuItem.Name = "BugünküFaturalarToolStripMenuItem"
        Me.BugünküFaturalarToolStripMenuItem.Text = "Bugünkü Faturalar"
        Me.ListeleToolStripMenuItem.Name = "ListeleToolStripMenuItem"
        Me.ListeleToolStripMenuItem.Text = "Listele"
        Me.SonBirYıldakiFaturalarToolStripMenuItem.Name = "SonBirYıldakiFaturalarToolStripMenuItem"
        Me.SonBirYıldakiFaturalarToolStripMenuItem.Text = "Son Bir Yıldaki Faturalar"
        Me.TümFaturalarToolStripMenuItem.Name = "TümFaturalarToolStripMenuItem"
        Me.TümFaturalarToolStripMenuItem.Text = "Tüm Faturalar"
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.MenuButton_IptalSil.Name = "MenuButton_IptalSil"
        Me.MenuButton_IptalSil.Text = "Iptal Sil"
        Me.MenuButton_Goruntule.Name = "MenuButton_Goruntule"
        Me.MenuButton_Goruntule.Text = "Goruntule"
        Me.PerakendeSatışİadeFaturasıToolStripMenuItem.Name = "PerakendeSatışİadeFaturasıToolStripMenuItem"
        Me.PerakendeSatışİadeFaturasıToolStripMenuItem.Text = "Perakende Satış İade Faturası"
        Me.ToptanSatışİadeFaturasıToolStripMenuItem.Name = "ToptanSatışİadeFaturasıToolStripMenuItem"
        Me.ToptanSatışİadeFaturasıToolStripMenuItem.Text = "Toptan Satış İade Faturası"
        Me.MalAlımİadeFaturasıToolStripMenuItem.Name = "MalAlımİadeFaturasıToolStripMenuItem"
        Me.MalAlımİadeFaturasıToolStripMenuItem.Text = "Mal Alım İade Faturası"
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.AlınanHizmetFaturasıToolStripMenuItem.Name = "AlınanHizmetFaturasıToolStripMenuItem"
        Me.AlınanHizmetFaturasıToolStripMenuItem.Text = "Alınan Hizmet Faturası"
        Me.VSeperator3.Name = "VSeperator3"
        Me.AlfabetikZAToolStripMenuItem.Name = "AlfabetikZAToolStripMenuItem"
        Me.AlfabetikZAToolStripMenuItem.Text = "Alfabetik ZA"
        Me.AlfabetikAZToolStripMenuItem.Name = "AlfabetikAZToolStripMenuItem"
        Me.AlfabetikAZToolStripMenuItem.Text = "Alfabetik AZ"
        Me.VerilenHizmetFaturasıToolStripMenuItem.Name = "VerilenHizmetFaturasıToolStripMenuItem"
        Me.VerilenHizmetFaturasıToolStripMenuItem.Text = "Verilen Hizmet Faturası"
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ÖnceEskiKaydedilenlerToolStripMenuItem.Name = "ÖnceEskiKaydedilenlerToolStripMenuItem"
        Me.ÖnceEskiKaydedilenlerToolStripMenuItem.Text = "Önce Eski Kaydedilenler"
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.EnDüşükMiktarToolStripMenuItem.Name = "EnDüşükMiktarToolStripMenuItem"
        Me.EnDüşükMiktarToolStripMenuItem.Text = "En Düşük Miktar"
        Me.EnYüksekMiktarToolStripMenuItem.Name = "EnYüksekMiktarToolStripMenuItem"
        Me.EnYüksekMiktarToolStripMenuItem.Text = "En Yüksek Miktar"
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.EnAzSatılanlarToolStripMenuItem.Name = "EnAzSatılanlarToolStripMenuItem"
        Me.EnAzSatılanlarToolStripMenuItem.Text = "En Az Satılanlar"
        Me.EnÇokSatılanlarToolStripMenuItem.Name = "EnÇokSatılanlarToolStripMenuItem"
        Me.EnÇokSatılanlarToolStripMenuItem.Text = "En Çok Satılanlar"
        Me.MenuButton_Sirala.Name = "MenuButton_Sirala"
        Me.MenuButton_Sirala.Text = "Sirala"
        Me.ÖnceYeniiKaydedilenlerToolStripMenuItem.Name = "ÖnceYeniiKaydedilenlerToolStripMenuItem"
        Me.ÖnceYeniiKaydedilenlerToolStripMenuItem.Text = "Önce Yenii Kaydedilenler"
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.LBL_TOPLAMFATURA.Name = "LBL_TOPLAMFATURA"
        Me.LBL_TOPLAMFATURA.Text = "TOPLAMFATURA"
        Me.LBL_TOPLAMFATURA.AutoSize = True
        Me.Button_Goster.Name = "Button_Goster"
        Me.Button_Goster.Text = "Goster"
        Me.Button_Iptal_Sil.Name = "Button_Iptal_Sil"
        Me.Button_Iptal_Sil.Text = "Iptal Sil"
        Me.Button_FaturaEkle.Name = "Button_FaturaEkle"
        Me.Button_FaturaEkle.Text = "Fatura Ekle"
        Me.BTN_SORGULA.Name = "BTN_SORGULA"
        Me.BTN_SORGULA.Text = "SORGULA"
        Me.VSeperator1.Name = "VSeperator1"
        Me.PANEL_TANIMLAR_BAR.Name = "PANEL_TANIMLAR_BAR"
        Me.Button_DetayliAra.Name = "Button_DetayliAra"
        Me.Button_DetayliAra.Text = "Detayli Ara"
        Me.VSeperator4.Name = "VSeperator4"
        Me.LABEL_FORMBILGI.Name = "LABEL_FORMBILGI"
        Me.LABEL_FORMBILGI.Text = "FORMBILGI"
        Me.LABEL_FORMBILGI.AutoSize = True
        Me.BTN_YAZDIR.Name = "BTN_YAZDIR"
        Me.BTN_YAZDIR.Text = "YAZDIR"
        Me.VSeperator2.Name = "VSeperator2"
        Me.BTN_MENU.Name = "BTN_MENU"
        Me.BTN_MENU.Text = "MENU"
        Me.TEXT1.Name = "TEXT1"
        Me.C_FATURATOPLAMI.Name = "C_FATURATOPLAMI"
        Me.C_FATURATOPLAMI.HeaderText = "FATURATOPLAMI"
        Me.C_CARI.Name = "C_CARI"
        Me.C_CARI.HeaderText = "CARI"
        Me.C_TURU.Name = "C_TURU"
        Me.C_TURU.HeaderText = "TURU"
        Me.C_NUMARASI.Name = "C_NUMARASI"
        Me.C_NUMARASI.HeaderText = "NUMARASI"
        Me.C_TARIH.Name = "C_TARIH"
        Me.C_TARIH.HeaderText = "TARIH"
        Me.C_FATURA_ID.Name = "C_FATURA_ID"
        Me.C_FATURA_ID.HeaderText = "FATURA ID"
        Me.C_DURUMU.Name = "C_DURUMU"
        Me.C_DURUMU.HeaderText = "DURUMU"
        Me.Button_TahsilatOdeme.Name = "Button_TahsilatOdeme"
        Me.Button_TahsilatOdeme.Text = "Tahsilat Odeme"
        Me.DGV_FATURA.Name = "DGV_FATURA"
        Me.DGV_FATURA.AllowUserToAddRows = False
        Me.PerakendeSatışFaturasıToolStripMenuItem.Name = "PerakendeSatışFaturasıToolStripMenuItem"
        Me.PerakendeSatışFaturasıToolStripMenuItem.Text = "Perakende Satış Faturası"
        Me.ToptanToolStripMenuItem.Name = "ToptanToolStripMenuItem"
        Me.ToptanToolStripMenuItem.Text = "Toptan"
        Me.MalAlımFaturasıToolStripMenuItem.Name = "MalAlımFaturasıToolStripMenuItem"
        Me.MalAlımFaturasıToolStripMenuItem.Text = "Mal Alım Faturası"
        Me.MenuButton_FaturaEkle.Name = "MenuButton_FaturaEkle"
        Me.MenuButton_FaturaEkle.Text = "Fatura Ekle"
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.MenuButton_Yazdir.Name = "MenuButton_Yazdir"
        Me.MenuButton_Yazdir.Text = "Yazdir"
        Me.MenuButton_DetayliAra.Name = "MenuButton_DetayliAra"
        Me.MenuButton_DetayliAra.Text = "Detayli Ara"
        Me.MenuButton_HizliAra.Name = "MenuButton_HizliAra"
        Me.MenuButton_HizliAra.Text = "Hizli Ara"
        Me.MenuButton_Yenile.Name = "MenuButton_Yenile"
        Me.MenuButton_Yenile.Text = "Yenile"
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.Button1.Name = "Button1"
        Me.Button1.Text = "Button1"
        Me.MenuButton_MalAlisIrsaliyesi.Name = "MenuButton_MalAlisIrsaliyesi"
        Me.MenuButton_MalAlisIrsaliyesi.Text = "Mal Alis Irsaliyesi"
        Me.MenuButton_ToptanSatisIrsaliyesi.Name = "MenuButton_ToptanSatisIrsaliyesi"
        Me.MenuButton_ToptanSatisIrsaliyesi.Text = "Toptan Satis Irsaliyesi"
        Me.MenuButton_PerakendeSatisIrsaliyesi.Name = "MenuButton_PerakendeSatisIrsaliyesi"
        Me.MenuButton_PerakendeSatisIrsaliyesi.Text = "Perakende Satis Irsaliyesi"
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.MenuButton_MalAlisIadeIrsaliyesi.Name = "MenuButton_MalAlisIadeIrsaliyesi"
        Me.MenuButton_MalAlisIadeIrsaliyesi.Text = "Mal Alis Iade Irsaliyesi"
        Me.MenuButton_ToptanSatisIadeIrsaliyesi.Name = "MenuButton_ToptanSatisIadeIrsaliyesi"
        Me.MenuButton_ToptanSatisIadeIrsaliyesi.Text = "Toptan Satis Iade Irsaliyesi"
        Me.MenuButton_PerakendeSatisIadeIrsaliyesi.Name = "MenuButton_PerakendeSatisIadeIrsaliyesi"
        Me.MenuButton_PerakendeSatisIadeIrsaliyesi.Text = "Perakende Satis Iade Irsaliyesi"
        Me.ContextMenuStrip3.Name = "ContextMenuStrip3"
        Me.LBL_TOPLAMFATURA.Location = New Point(8, 524)
        Me.LBL_TOPLAMFATURA.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.LBL_TOPLAMFATURA.Size = New Size(110, 20)
        Me.Button_Goster.Location = New Point(124, 524)
        Me.Button_Goster.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.Button_Goster.Size = New Size(110, 28)
        Me.Button_Iptal_Sil.Location = New Point(240, 524)
        Me.Button_Iptal_Sil.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.Button_Iptal_Sil.Size = New Size(110, 28)
        Me.Button_FaturaEkle.Location = New Point(356, 524)
        Me.Button_FaturaEkle.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.Button_FaturaEkle.Size = New Size(110, 28)
        Me.Button_TahsilatOdeme.Location = New Point(472, 524)
        Me.Button_TahsilatOdeme.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.Button_TahsilatOdeme.Size = New Size(110, 28)
        Me.Button1.Location = New Point(588, 524)
        Me.Button1.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.Button1.Size = New Size(110, 28)
        Me.DGV_FATURA.Location = New Point(0, 44)
        Me.DGV_FATURA.Size = New Size(800, 472)
        Me.DGV_FATURA.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Me.PANEL_TANIMLAR_BAR.Size = New Size(800, 44)
        Me.PANEL_TANIMLAR_BAR.Dock = DockStyle.Top
        Me.Controls.Add(Me.DGV_FATURA)
        Me.Controls.Add(Me.LBL_TOPLAMFATURA)
        Me.Controls.Add(Me.Button_Goster)
        Me.Controls.Add(Me.Button_Iptal_Sil)
        Me.Controls.Add(Me.Button_FaturaEkle)
        Me.Controls.Add(Me.Button_TahsilatOdeme)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PANEL_TANIMLAR_BAR)
        Me.VSeperator3.Location = New Point(8, 8)
        Me.VSeperator3.Size = New Size(6, 28)
        Me.BTN_SORGULA.Location = New Point(20, 8)
        Me.BTN_SORGULA.Size = New Size(110, 28)
        Me.VSeperator1.Location = New Point(136, 8)
        Me.VSeperator1.Size = New Size(6, 28)
        Me.Button_DetayliAra.Location = New Point(148, 8)
        Me.Button_DetayliAra.Size = New Size(110, 28)
        Me.VSeperator4.Location = New Point(264, 8)
        Me.VSeperator4.Size = New Size(6, 28)
        Me.LABEL_FORMBILGI.Location = New Point(276, 8)
        Me.LABEL_FORMBILGI.Size = New Size(200, 20)
        Me.BTN_YAZDIR.Location = New Point(482, 8)
        Me.BTN_YAZDIR.Size = New Size(110, 28)
        Me.VSeperator2.Location = New Point(598, 8)
        Me.VSeperator2.Size = New Size(6, 28)
        Me.BTN_MENU.Location = New Point(610, 8)
        Me.BTN_MENU.Size = New Size(110, 28)
        Me.TEXT1.Location = New Point(8, 42)
        Me.TEXT1.Size = New Size(200, 22)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.VSeperator3)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.BTN_SORGULA)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.VSeperator1)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Button_DetayliAra)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.VSeperator4)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.LABEL_FORMBILGI)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.BTN_YAZDIR)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.VSeperator2)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.BTN_MENU)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.TEXT1)
        Me.DGV_FATURA.ContextMenuStrip = Me.ContextMenuStrip2
        Me.BTN_MENU.ContextMenuStrip = Me.ContextMenuStrip2
        AddHandler Me.Button_FaturaEkle.Click, AddressOf SetFormLayout
        AddHandler Me.MenuButton_MalAlisIrsaliyesi.Click, AddressOf IrsaliyeMenu1_Click
        AddHandler Me.MenuButton_ToptanSatisIrsaliyesi.Click, AddressOf IrsaliyeMenu2_Click
        AddHandler Me.MenuButton_PerakendeSatisIrsaliyesi.Click, AddressOf IrsaliyeMenu3_Click
        For Each FATURA As ToolStripItem In Me.MenuButton_FaturaEkle.DropDownItems
            If TypeOf FATURA Is ToolStripMenuItem Then AddHandler FATURA.Click, AddressOf FaturaMenu_Click
        Next
        Me.Name = "IRSALIYE_ANA"
        Me.Text = "İrsaliyeler"
    End Sub

    ''' <summary>
    ''' Each entry of the invoice menu opens the invoice screen for its kind.
    ''' </summary>
    Private Sub FaturaMenu_Click(sender As Object, e As System.EventArgs)
        Dim TIPI As Cls_Fatura.Fatura_Tipi
        Select Case True
            Case sender Is MalAlımFaturasıToolStripMenuItem : TIPI = Cls_Fatura.Fatura_Tipi.Mal_Alis_Faturasi
            Case sender Is ToptanToolStripMenuItem : TIPI = Cls_Fatura.Fatura_Tipi.Toptan_Satis_Faturasi
            Case sender Is PerakendeSatışFaturasıToolStripMenuItem : TIPI = Cls_Fatura.Fatura_Tipi.Perakende_satis_Faturasi
            Case sender Is AlınanHizmetFaturasıToolStripMenuItem : TIPI = Cls_Fatura.Fatura_Tipi.Alinan_Hizmet_Faturasi
            Case sender Is VerilenHizmetFaturasıToolStripMenuItem : TIPI = Cls_Fatura.Fatura_Tipi.Verilen_Hizmet_Faturasi
            Case sender Is MalAlımİadeFaturasıToolStripMenuItem : TIPI = Cls_Fatura.Fatura_Tipi.Mal_Alis_Iade_Faturasi
            Case sender Is ToptanSatışİadeFaturasıToolStripMenuItem : TIPI = Cls_Fatura.Fatura_Tipi.Toptan_Satis_Iade_Faturasi
            Case Else : TIPI = Cls_Fatura.Fatura_Tipi.Perakende_Satis_Iade_Faturasi
        End Select
        My.Forms.Fatura_Ekle.FATURA_TIPI = TIPI
        My.Forms.Fatura_Ekle.ShowDialog()
    End Sub
End Class
End Namespace
