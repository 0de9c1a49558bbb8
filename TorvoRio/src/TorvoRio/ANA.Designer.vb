Namespace TorvoRio
Partial Class ANA
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnFaturaIslemleri As Button
    Friend WithEvents btnIrsaliyeIslemleri As Button
    Friend WithEvents btnCekSenetIslemleri As Button
    Friend WithEvents btnKiraIslemleri As Button
    Friend WithEvents pnlFaturaIslemleri As Panel
    Friend WithEvents pnlIrsaliyeIslemleri As Panel
    Friend WithEvents pnlCekSenetIslemleri As Panel
    Friend WithEvents pnlKiraIslemleri As Panel
    Friend WithEvents dgfaturalar As DataGridView
    Friend WithEvents dgirsaliye As DataGridView
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents ContextMenuStrip3 As ContextMenuStrip
    Friend WithEvents HareketGoruntuleToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HareketDuzenleToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HareketKopyalaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents YeniHareketToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CekSenetHareketiDuzenleToolStripMenuItem As ToolStripMenuItem

    ''' <summary>
    ''' The main window: menu, tool bar, module buttons, the information tiles on the right, the
    ''' task bar and the timers, each joined to the handler its body belongs to.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.SuspendLayout()

        ' Menu
        Me.MenuStrip1 = New MenuStrip()
        Me.FİRMAToolStripMenuItem = Oge("FİRMA")
        Me.FİRMAİŞLEMLERİToolStripMenuItem = Oge("FİRMA İŞLEMLERİ", AddressOf SaveWindow)
        Me.KULLANICIİŞLEMLERİToolStripMenuItem = Oge("KULLANICI İŞLEMLERİ", AddressOf ListRegistry)
        Me.FİRMAToolStripMenuItem.DropDownItems.AddRange({Me.FİRMAİŞLEMLERİToolStripMenuItem, Me.KULLANICIİŞLEMLERİToolStripMenuItem})
        Me.İŞLEMLERToolStripMenuItem = Oge("İŞLEMLER")
        Me.STOKToolStripMenuItem = Oge("STOK", AddressOf DisableCommand)
        Me.KASAToolStripMenuItem = Oge("KASA", AddressOf JoinMenu)
        Me.CARİToolStripMenuItem = Oge("CARİ", AddressOf BuildWindow)
        Me.BANKAToolStripMenuItem = Oge("BANKA", AddressOf ViewIcon)
        Me.ÇEKSENETToolStripMenuItem = Oge("ÇEK SENET", AddressOf InsertMenu)
        Me.FATURAToolStripMenuItem = Oge("FATURA", AddressOf EnableProcess)
        Me.GENELGİDERLERToolStripMenuItem = Oge("GENEL GİDERLER", AddressOf DeletePane)
        Me.RAPORİSTATİSTİKToolStripMenuItem = Oge("RAPOR İSTATİSTİK", AddressOf OrderDirectory)
        Me.İŞLEMLERToolStripMenuItem.DropDownItems.AddRange({Me.STOKToolStripMenuItem, Me.KASAToolStripMenuItem, Me.CARİToolStripMenuItem, Me.BANKAToolStripMenuItem, Me.ÇEKSENETToolStripMenuItem, Me.FATURAToolStripMenuItem, Me.GENELGİDERLERToolStripMenuItem, Me.RAPORİSTATİSTİKToolStripMenuItem})
        Me.ARAÇLARToolStripMenuItem = Oge("ARAÇLAR")
        Me.AYARLARToolStripMenuItem = Oge("AYARLAR", AddressOf DisposeOptions)
        Me.DÖVİZKURLARIToolStripMenuItem = Oge("DÖVİZ KURLARI", AddressOf AddToolbar)
        Me.HESAPMAKİNESİToolStripMenuItem = Oge("HESAP MAKİNESİ", AddressOf AddPage)
        Me.KİLİTLEToolStripMenuItem = Oge("KİLİTLE", AddressOf ResolveMenu)
        Me.YILSONUDEVİRİŞLEMİToolStripMenuItem = Oge("YIL SONU DEVİR İŞLEMİ", AddressOf ShowDialog)
        Me.UZAKTANDESTEKToolStripMenuItem = Oge("UZAKTAN DESTEK", AddressOf UncheckMenuItem)
        Me.RAPORDOSYALARINIİNDİRToolStripMenuItem = Oge("RAPOR DOSYALARINI İNDİR")
        Me.ARAÇLARToolStripMenuItem.DropDownItems.AddRange({Me.AYARLARToolStripMenuItem, Me.DÖVİZKURLARIToolStripMenuItem, Me.HESAPMAKİNESİToolStripMenuItem, Me.KİLİTLEToolStripMenuItem, Me.YILSONUDEVİRİŞLEMİToolStripMenuItem, Me.UZAKTANDESTEKToolStripMenuItem, Me.RAPORDOSYALARINIİNDİRToolStripMenuItem})
        Me.YARDIMToolStripMenuItem = Oge("YARDIM")
        Me.HAKKINDAToolStripMenuItem = Oge("HAKKINDA", AddressOf JoinToolbox)
        Me.GÜNCELLEToolStripMenuItem = Oge("GÜNCELLE", AddressOf TestPackage)
        Me.LİSANSLAMAToolStripMenuItem = Oge("LİSANSLAMA", AddressOf BuildActivator)
        Me.YARDIMToolStripMenuItem.DropDownItems.AddRange({Me.HAKKINDAToolStripMenuItem, Me.GÜNCELLEToolStripMenuItem, Me.LİSANSLAMAToolStripMenuItem})
        Me.ÇIKToolStripMenuItem = Oge("ÇIK", AddressOf ClearActivator)
        Me.MenuStrip1.Items.AddRange({Me.FİRMAToolStripMenuItem, Me.İŞLEMLERToolStripMenuItem, Me.ARAÇLARToolStripMenuItem, Me.YARDIMToolStripMenuItem, Me.ÇIKToolStripMenuItem})

        ' Tool bar
        Me.Panel1 = New Panel() With {.Dock = DockStyle.Top, .Height = 40}
        Me.BTN_FIRMA = Dugme("FİRMA", AddressOf IncreaseEmulator)
        Me.BTN_KULLANICILAR = Dugme("KULLANICILAR", AddressOf ListRegistry)
        Me.BTN_AKTIFKULLANICI = Dugme("KULLANICI")
        Me.BTN_AYARLAR = Dugme("AYARLAR", AddressOf SaveSymbol)
        Me.BTN_HESAPMAKINE = Dugme("HESAP MAKİNESİ", AddressOf RemoveXmlFile)
        Me.BTN_KILITLE = Dugme("KİLİTLE", AddressOf OpenStream)
        Me.BTN_BILDIRIM = Dugme("BİLDİRİM", AddressOf EnableFile)
        Me.BTN_MESAJ = Dugme("MESAJ", AddressOf NavigatePage)
        Me.VSeperator1 = New ElleFen.ContextManager() : Me.VSeperator2 = New ElleFen.ContextManager()
        Me.VSeperator3 = New ElleFen.ContextManager() : Me.VSeperator4 = New ElleFen.ContextManager()
        Me.VSeperator5 = New ElleFen.ContextManager() : Me.VSeperator6 = New ElleFen.ContextManager()
        Me.VSeperator7 = New ElleFen.ContextManager() : Me.VSeperator8 = New ElleFen.ContextManager()
        Me.VSeperator9 = New ElleFen.ContextManager() : Me.VSeperator11 = New ElleFen.ContextManager()
        Me.VSeperator12 = New ElleFen.ContextManager() : Me.VSeperator14 = New ElleFen.ContextManager()
        Me.VSeperator15 = New ElleFen.ContextManager() : Me.VSeperator16 = New ElleFen.ContextManager()
        For Each C As Control In New Control() {Me.BTN_FIRMA, Me.VSeperator1, Me.BTN_KULLANICILAR, Me.VSeperator2, Me.BTN_AKTIFKULLANICI, Me.VSeperator3, Me.BTN_AYARLAR, Me.VSeperator4, Me.BTN_HESAPMAKINE, Me.VSeperator5, Me.BTN_KILITLE, Me.VSeperator6, Me.BTN_BILDIRIM, Me.VSeperator7, Me.BTN_MESAJ, Me.VSeperator8, Me.VSeperator9, Me.VSeperator11, Me.VSeperator12, Me.VSeperator14, Me.VSeperator15, Me.VSeperator16}
            If TypeOf C Is ElleFen.ContextManager Then C.Width = 2
            C.Dock = DockStyle.Left
            Me.Panel1.Controls.Add(C)
            C.BringToFront()
        Next

        ' Task bar
        Me.Panel_GorevCubugu = New Panel() With {.Dock = DockStyle.Bottom, .Height = 30}
        Me.SaysaTab1 = New SaysaTab() With {.Dock = DockStyle.Left}
        Me.SaysaTab2 = New SaysaTab() With {.Dock = DockStyle.Left}
        Me.Panel_GorevCubugu.Controls.AddRange({Me.SaysaTab2, Me.SaysaTab1})

        ' Information tiles
        Me.Panel_Bilgi = New Panel() With {.Dock = DockStyle.Right, .Width = 330}
        Me.Panel_Bilgi1 = New Panel() With {.Dock = DockStyle.Top, .Height = 260}
        Me.Panel_Bilgi2 = New Panel() With {.Dock = DockStyle.Fill}
        Me.P_ANA_KRITIKSTOKBILGI = Kutu(Me.Panel_Bilgi1)
        Me.BUTTON_KRITIKSTOKBILGI = Baslik(Me.P_ANA_KRITIKSTOKBILGI, "KRİTİK STOK", AddressOf ReplaceDeployment)
        Me.LABEL_ANA_KRITIKSTOKBILGI = Yazi(Me.P_ANA_KRITIKSTOKBILGI, "KRİTİK STOK BİLGİ")
        Me.LABEL_ANA_KRITIKSTOKSAYISI = Yazi(Me.P_ANA_KRITIKSTOKBILGI, "0")
        Me.C_ID = Kolon("ID") : Me.C_STOKADI = Kolon("STOK ADI") : Me.Column2 = Kolon("MİKTAR")
        Me.DGV_KRITIKSTOK = Izgara(Me.P_ANA_KRITIKSTOKBILGI, Me.C_ID, Me.C_STOKADI, Me.Column2)
        Me.P_ANA_FATURADURUMBILGI = Kutu(Me.Panel_Bilgi1)
        Me.BUTTON_FATURADURUMBILGI = Baslik(Me.P_ANA_FATURADURUMBILGI, "FATURA DURUM", AddressOf RemoveSolution)
        Me.LABEL_ANA_FATURADURUMBILGI = Yazi(Me.P_ANA_FATURADURUMBILGI, "FATURA DURUM BİLGİ")
        Me.LABEL_ANA_FATURADURUMSAYISI = Yazi(Me.P_ANA_FATURADURUMBILGI, "0")
        Me.DataGridViewTextBoxColumn1 = Kolon("ID") : Me.DataGridViewTextBoxColumn2 = Kolon("FATURA") : Me.Column1 = Kolon("TUTAR")
        Me.DGV_FATURADURUM = Izgara(Me.P_ANA_FATURADURUMBILGI, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.Column1)
        Me.P_ANACEKSENETBILGI = Kutu(Me.Panel_Bilgi2)
        Me.BUTTON_CEKSENETBILGI = Baslik(Me.P_ANACEKSENETBILGI, "ÇEK SENET", AddressOf CopySolution)
        Me.LABEL_ANA_CEKSENETBILGI = Yazi(Me.P_ANACEKSENETBILGI, "ÇEK SENET BİLGİ")
        Me.LABEL_ANA_CEKSENETSAYISI = Yazi(Me.P_ANACEKSENETBILGI, "0")
        Me.DataGridViewTextBoxColumn6 = Kolon("ID") : Me.DataGridViewTextBoxColumn7 = Kolon("NO") : Me.DataGridViewTextBoxColumn8 = Kolon("VADE") : Me.Column3 = Kolon("TUTAR")
        Me.DGV_CEKSENETBILGI = Izgara(Me.P_ANACEKSENETBILGI, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.Column3)
        Me.P_ANAGIDERLERBILGI = Kutu(Me.Panel_Bilgi2)
        Me.BUTTON_GIDERLERBILGI = Baslik(Me.P_ANAGIDERLERBILGI, "GİDERLER", AddressOf ListPage)
        Me.LABEL_ANA_GIDERLERBILGI = Yazi(Me.P_ANAGIDERLERBILGI, "GİDERLER BİLGİ")
        Me.LABEL_ANA_GIDERLERSAYISI = Yazi(Me.P_ANAGIDERLERBILGI, "0")
        Me.DataGridViewTextBoxColumn3 = Kolon("ID") : Me.Column4 = Kolon("GİDER") : Me.Column5 = Kolon("TARİH") : Me.Column6 = Kolon("TUTAR")
        Me.DGV_GIDERLERBILGI = Izgara(Me.P_ANAGIDERLERBILGI, Me.DataGridViewTextBoxColumn3, Me.Column4, Me.Column5, Me.Column6)
        AddHandler Me.DGV_GIDERLERBILGI.CellMouseClick, AddressOf DisableSolution
        Me.P_ANA_YEDEKLEMEBILGI = Kutu(Me.Panel_Bilgi2)
        Me.BUTTON_YEDEKLEMEBILGI = Baslik(Me.P_ANA_YEDEKLEMEBILGI, "YEDEKLEME")
        Me.LABEL_ANA_YEDEKLEMEBILGI = Yazi(Me.P_ANA_YEDEKLEMEBILGI, "YEDEKLEME BİLGİ")
        Me.VSeperator13 = New ElleFen.ContextManager() With {.Dock = DockStyle.Top, .Height = 2}
        Me.BUTTON_YEDEKLEMEBILGI_YEDEKLE = Dugme("YEDEKLE", AddressOf ExtractStore)
        Me.BUTTON_YEDEKLEMEBILGI_YEDEKLE.Dock = DockStyle.Top
        Me.P_ANA_YEDEKLEMEBILGI.Controls.AddRange({Me.BUTTON_YEDEKLEMEBILGI_YEDEKLE, Me.VSeperator13})
        Me.Panel_Bilgi.Controls.AddRange({Me.Panel_Bilgi2, Me.Panel_Bilgi1})

        ' Tile menus
        Me.ContextMenuStrip_FaturaDurum = New ContextMenuStrip(Me.components)
        Me.MenuButton_Kasa_Tahsilat_Odeme = Oge("Kasa Tahsilat / Ödeme")
        Me.ToolStripSeparator15 = New ToolStripSeparator()
        Me.MenuButton_Banka_Tahsilat_Odeme = Oge("Banka Tahsilat / Ödeme")
        Me.ToolStripSeparator16 = New ToolStripSeparator()
        Me.MenuButton_Cek_Tahsilat_Odeme = Oge("Çek Tahsilat / Ödeme")
        Me.MenuButton_Senet_Tahsilat_Odeme = Oge("Senet Tahsilat / Ödeme")
        Me.ContextMenuStrip_FaturaDurum.Items.AddRange({Me.MenuButton_Kasa_Tahsilat_Odeme, Me.ToolStripSeparator15, Me.MenuButton_Banka_Tahsilat_Odeme, Me.ToolStripSeparator16, Me.MenuButton_Cek_Tahsilat_Odeme, Me.MenuButton_Senet_Tahsilat_Odeme})
        Me.DGV_FATURADURUM.ContextMenuStrip = Me.ContextMenuStrip_FaturaDurum
        Me.ContextMenuStrip_CekSenetBilgi = New ContextMenuStrip(Me.components)
        Me.MenuButton_KasadanIslemYap = Oge("Kasadan İşlem Yap", AddressOf SelectGroup)
        Me.ToolStripSeparator1 = New ToolStripSeparator()
        Me.MenuButton_BankadanIslemYap = Oge("Bankadan İşlem Yap", AddressOf NavigateConfig)
        Me.ToolStripSeparator2 = New ToolStripSeparator()
        Me.MenuButton_CaridenIslemYap = Oge("Cariden İşlem Yap")
        Me.ContextMenuStrip_CekSenetBilgi.Items.AddRange({Me.MenuButton_KasadanIslemYap, Me.ToolStripSeparator1, Me.MenuButton_BankadanIslemYap, Me.ToolStripSeparator2, Me.MenuButton_CaridenIslemYap})
        Me.DGV_CEKSENETBILGI.ContextMenuStrip = Me.ContextMenuStrip_CekSenetBilgi
        Me.ContextMenuStrip_GiderlerBilgi = New ContextMenuStrip(Me.components)
        Me.MenuButton_GiderKasadanOdeme = Oge("Gider Kasadan Ödeme", AddressOf CloneActivator)
        Me.ToolStripSeparator3 = New ToolStripSeparator()
        Me.MenuButton_GiderBankadanOdeme = Oge("Gider Bankadan Ödeme", AddressOf UnregisterBookmark)
        Me.ContextMenuStrip_GiderlerBilgi.Items.AddRange({Me.MenuButton_GiderKasadanOdeme, Me.ToolStripSeparator3, Me.MenuButton_GiderBankadanOdeme})

        ' Module buttons
        Me.Panel_Ana = New Panel() With {.Dock = DockStyle.Fill}
        Me.Button_Stok = Dugme("STOK", AddressOf DisposeConnection)
        Me.Button_Cari = Dugme("CARİ", AddressOf EnableToolbar)
        Me.Button_Kasa = Dugme("KASA", AddressOf UnregisterMethod)
        Me.Button_Banka = Dugme("BANKA", AddressOf RebuildMethod)
        Me.Button_CekSenet = Dugme("ÇEK SENET", AddressOf ListPackage)
        Me.Button_Fatura = Dugme("FATURA", AddressOf IncreaseSelection)
        Me.Button_Irsaliye = Dugme("İRSALİYE", AddressOf CheckDatabase)
        Me.Button_Raporlar = Dugme("RAPORLAR", AddressOf UncheckImage)
        Me.Button_Giderler = Dugme("GİDERLER", AddressOf CleanClient)
        Me.Button_Islemler = Dugme("İŞLEMLER", AddressOf AllocateView)
        Me.Button2 = Dugme("DESTEK", AddressOf SelectRegistry)
        Me.Button4 = Dugme("Button4")
        Me.btnFaturaIslemleri = Dugme("FATURA İŞLEMLERİ", AddressOf btnFaturaIslemleri_Click)
        Me.btnIrsaliyeIslemleri = Dugme("İRSALİYE İŞLEMLERİ")
        Me.btnCekSenetIslemleri = Dugme("ÇEK SENET İŞLEMLERİ")
        Me.btnKiraIslemleri = Dugme("KİRA İŞLEMLERİ")
        Dim MODULLER() As Button = {Me.Button_Stok, Me.Button_Cari, Me.Button_Kasa, Me.Button_Banka, Me.Button_CekSenet, Me.Button_Fatura, Me.Button_Irsaliye, Me.Button_Giderler, Me.Button_Raporlar, Me.Button_Islemler, Me.Button2, Me.Button4, Me.btnFaturaIslemleri, Me.btnIrsaliyeIslemleri, Me.btnCekSenetIslemleri, Me.btnKiraIslemleri}
        For I As Integer = 0 To MODULLER.Length - 1
            MODULLER(I).Size = New Size(150, 80)
            MODULLER(I).Location = New Point(20 + (I Mod 4) * 160, 40 + (I \ 4) * 90)
            Me.Panel_Ana.Controls.Add(MODULLER(I))
        Next
        Me.Label_AktifYilUyari = New Label() With {.Text = "Label_AktifYilUyari", .AutoSize = True, .Location = New Point(20, 10)}
        Me.Label2 = New Label() With {.Text = "Label2", .AutoSize = True, .Location = New Point(20, 420)}
        Me.Label3 = New Label() With {.Text = "Label3", .AutoSize = True, .Location = New Point(220, 420)}
        Me.Label4 = New Label() With {.Text = "Label4", .AutoSize = True, .Location = New Point(420, 420)}
        Me.Panel_Ana.Controls.AddRange({Me.Label_AktifYilUyari, Me.Label2, Me.Label3, Me.Label4})

        ' Invoice and delivery note panels with their menus
        Me.ContextMenuStrip1 = New ContextMenuStrip(Me.components)
        Me.HareketGoruntuleToolStripMenuItem = Oge("Hareket Görüntüle", AddressOf HareketGoruntuleToolStripMenuItem_Click)
        Me.HareketDuzenleToolStripMenuItem = Oge("Hareket Düzenle", AddressOf HareketDuzenleToolStripMenuItem_Click)
        Me.HareketKopyalaToolStripMenuItem = Oge("Hareket Kopyala", AddressOf HareketKopyalaToolStripMenuItem_Click)
        Me.YeniHareketToolStripMenuItem = Oge("Yeni Hareket", AddressOf YeniHareketToolStripMenuItem_Click)
        Me.ContextMenuStrip1.Items.AddRange({Me.HareketGoruntuleToolStripMenuItem, Me.HareketDuzenleToolStripMenuItem, Me.HareketKopyalaToolStripMenuItem, Me.YeniHareketToolStripMenuItem})
        Me.ContextMenuStrip3 = New ContextMenuStrip(Me.components)
        Me.CekSenetHareketiDuzenleToolStripMenuItem = Oge("Çek Senet Hareketi Düzenle", AddressOf CekSenetHareketiDuzenleToolStripMenuItem_Click)
        Me.ContextMenuStrip3.Items.Add(Me.CekSenetHareketiDuzenleToolStripMenuItem)
        Me.pnlFaturaIslemleri = Kutu(Me.Panel_Ana)
        Me.dgfaturalar = Izgara(Me.pnlFaturaIslemleri)
        AddHandler Me.dgfaturalar.CellMouseDown, AddressOf dgfaturalar_CellMouseDown
        AddHandler Me.dgfaturalar.CellMouseClick, AddressOf dgfaturalar_CellMouseClick
        Me.pnlIrsaliyeIslemleri = Kutu(Me.Panel_Ana)
        Me.dgirsaliye = Izgara(Me.pnlIrsaliyeIslemleri)
        AddHandler Me.dgirsaliye.CellMouseClick, AddressOf dgirsaliye_CellMouseClick
        Me.pnlCekSenetIslemleri = Kutu(Me.Panel_Ana)
        Me.pnlKiraIslemleri = Kutu(Me.Panel_Ana)
        Me.Panel2 = Kutu(Me.Panel_Ana)
        Me.DataGridViewTextBoxColumn9 = Kolon("ID") : Me.DataGridViewTextBoxColumn10 = Kolon("AÇIKLAMA") : Me.DataGridViewTextBoxColumn11 = Kolon("TUTAR")
        Me.DataGridView2 = Izgara(Me.Panel2, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11)
        For Each P As Panel In New Panel() {Me.pnlFaturaIslemleri, Me.pnlIrsaliyeIslemleri, Me.pnlCekSenetIslemleri, Me.pnlKiraIslemleri, Me.Panel2}
            P.Dock = DockStyle.None
            P.Bounds = New Rectangle(20, 440, 620, 150)
            P.Visible = False
        Next

        ' Backup progress
        Me.PANEL_YEDEKLE = New Panel() With {.Bounds = New Rectangle(120, 200, 400, 90), .BorderStyle = BorderStyle.FixedSingle, .Visible = False}
        Me.LBL_YEDEKBILGI = New Label() With {.Text = "LBL_YEDEKBILGI", .Dock = DockStyle.Top}
        Me.Panel3 = New Panel() With {.Dock = DockStyle.Fill}
        Me.Label1 = New Label() With {.Text = "Label1", .Dock = DockStyle.Top}
        Me.ProgressBar1 = New ProgressBar() With {.Dock = DockStyle.Bottom}
        Me.Panel3.Controls.AddRange({Me.Label1, Me.ProgressBar1})
        Me.PANEL_YEDEKLE.Controls.AddRange({Me.Panel3, Me.LBL_YEDEKBILGI})
        Me.Panel_Ana.Controls.Add(Me.PANEL_YEDEKLE)

        ' Timers
        Me.TMR_YILSONU = Zamanlayici(500, False, AddressOf AttachSolution)
        Me.TMR_SAAT = Zamanlayici(1000, False, AddressOf ExtractCommand)
        Me.TMR_YEDEK = Zamanlayici(60000, True, AddressOf AddDeployment)
        Me.TMR_GUNCELLEMEDENETLE = Zamanlayici(60000, False, AddressOf ReducePciture)
        Me.TMR_BILGIBACKCOLOR = Zamanlayici(100, False, AddressOf UpdateEmulator)
        Me.TMR_BILGIBALONKONTROL = Zamanlayici(1000, False, AddressOf ConnectFile)
        Me.TMR_SERVIS = Zamanlayici(60000, False, AddressOf DisableToolbox)
        Me.TMR_DUYURU_MESAJ = Zamanlayici(60000, False, AddressOf UncheckNode)
        Me.TMR_FIRMA_MAIL_DOGRULAMA = New Timer(Me.components)
        Me.TMR_PRO = New Timer(Me.components)
        Me.ToolTip1 = New ToolTip(Me.components)

        Me.Controls.AddRange({Me.Panel_Ana, Me.Panel_Bilgi, Me.Panel_GorevCubugu, Me.Panel1, Me.MenuStrip1})
        Me.MainMenuStrip = Me.MenuStrip1
        Me.ClientSize = New Size(1000, 650)
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = "ANA"
        AddHandler Me.Load, AddressOf ANA_Load
        AddHandler Me.FormClosing, AddressOf ANA_FormClosing
        AddHandler Me.Paint, AddressOf ANA_Paint
        AddHandler Me.Shown, AddressOf GenerateReference
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Private Function Oge(ByVal YAZI As String, Optional ByVal ISLEM As EventHandler = Nothing) As ToolStripMenuItem
        Oge = New ToolStripMenuItem(YAZI)
        If ISLEM IsNot Nothing Then AddHandler Oge.Click, ISLEM
    End Function

    Private Function Dugme(ByVal YAZI As String, Optional ByVal ISLEM As EventHandler = Nothing) As Button
        Dugme = New Button() With {.Text = YAZI, .Width = 110}
        If ISLEM IsNot Nothing Then AddHandler Dugme.Click, ISLEM
    End Function

    Private Function Kutu(ByVal KAP As Control) As Panel
        Kutu = New Panel() With {.Dock = DockStyle.Top, .Height = 130, .BorderStyle = BorderStyle.FixedSingle}
        KAP.Controls.Add(Kutu)
        Kutu.BringToFront()
    End Function

    Private Function Baslik(ByVal PANEL As Panel, ByVal YAZI As String, Optional ByVal ISLEM As EventHandler = Nothing) As Button
        Baslik = Dugme(YAZI, ISLEM)
        Baslik.Dock = DockStyle.Top
        PANEL.Controls.Add(Baslik)
    End Function

    Private Function Yazi(ByVal PANEL As Panel, ByVal METIN As String) As Label
        Yazi = New Label() With {.Text = METIN, .Dock = DockStyle.Top, .Height = 18}
        PANEL.Controls.Add(Yazi)
        Yazi.BringToFront()
    End Function

    Private Function Kolon(ByVal BASLIK As String) As DataGridViewTextBoxColumn
        Return New DataGridViewTextBoxColumn() With {.HeaderText = BASLIK, .Name = BASLIK}
    End Function

    Private Function Izgara(ByVal PANEL As Panel, ByVal ParamArray KOLONLAR() As DataGridViewColumn) As DataGridView
        Izgara = New DataGridView() With {.Dock = DockStyle.Fill, .AllowUserToAddRows = False, .ReadOnly = True}
        Izgara.Columns.AddRange(KOLONLAR)
        PANEL.Controls.Add(Izgara)
        Izgara.BringToFront()
    End Function

    Private Function Zamanlayici(ByVal ARALIK As Integer, ByVal ACIK As Boolean, ByVal ISLEM As EventHandler) As Timer
        Zamanlayici = New Timer(Me.components) With {.Interval = ARALIK}
        AddHandler Zamanlayici.Tick, ISLEM
        Zamanlayici.Enabled = ACIK
    End Function

    Friend WithEvents TMR_YILSONU As Timer
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FİRMAToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FİRMAİŞLEMLERİToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents KULLANICIİŞLEMLERİToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents İŞLEMLERToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents STOKToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents KASAToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CARİToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BANKAToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ÇEKSENETToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FATURAToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GENELGİDERLERToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RAPORİSTATİSTİKToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ARAÇLARToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AYARLARToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DÖVİZKURLARIToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HESAPMAKİNESİToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents KİLİTLEToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents YARDIMToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HAKKINDAToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GÜNCELLEToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LİSANSLAMAToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ÇIKToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TMR_SAAT As Timer
    Friend WithEvents PANEL_YEDEKLE As Panel
    Friend WithEvents LBL_YEDEKBILGI As Label
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents TMR_YEDEK As Timer
    Friend WithEvents YILSONUDEVİRİŞLEMİToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TMR_GUNCELLEMEDENETLE As Timer
    Friend WithEvents UZAKTANDESTEKToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Panel1 As Panel
    Friend WithEvents BTN_AYARLAR As Button
    Friend WithEvents BTN_KILITLE As Button
    Friend WithEvents BTN_HESAPMAKINE As Button
    Friend WithEvents BTN_KULLANICILAR As Button
    Friend WithEvents BTN_AKTIFKULLANICI As Button
    Friend WithEvents BTN_FIRMA As Button
    Friend WithEvents VSeperator4 As ElleFen.ContextManager
    Friend WithEvents VSeperator3 As ElleFen.ContextManager
    Friend WithEvents VSeperator1 As ElleFen.ContextManager
    Friend WithEvents VSeperator2 As ElleFen.ContextManager
    Friend WithEvents VSeperator5 As ElleFen.ContextManager
    Friend WithEvents VSeperator6 As ElleFen.ContextManager
    Friend WithEvents VSeperator7 As ElleFen.ContextManager
    Friend WithEvents VSeperator8 As ElleFen.ContextManager
    Friend WithEvents VSeperator12 As ElleFen.ContextManager
    Friend WithEvents VSeperator11 As ElleFen.ContextManager
    Friend WithEvents VSeperator9 As ElleFen.ContextManager
    Friend WithEvents Button_Giderler As Button
End Class
End Namespace
