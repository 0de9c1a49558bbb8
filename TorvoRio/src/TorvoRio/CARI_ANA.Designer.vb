Namespace TorvoRio
Partial Class CARI_ANA
    Inherits System.Windows.Forms.Form

    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents BTN_SORGULA As System.Windows.Forms.Button
    Friend WithEvents LABEL_FORMBILGI As System.Windows.Forms.Label
    Friend WithEvents BTN_YAZDIR As System.Windows.Forms.Button
    Friend WithEvents VSeperator1 As ElleFen.ContextManager
    Friend WithEvents VSeperator2 As ElleFen.ContextManager
    Friend WithEvents BTN_MENU As System.Windows.Forms.Button
    Friend WithEvents DGV_CARI As System.Windows.Forms.DataGridView
    Friend WithEvents LBL_TOPLAMALACAKLICARI As System.Windows.Forms.Label
    Friend WithEvents LBL_TOPLAMBORCLUCARI As System.Windows.Forms.Label
    Friend WithEvents LBL_TOPLAMCARI As System.Windows.Forms.Label
    Friend WithEvents BTN_RAPOR As System.Windows.Forms.Button
    Friend WithEvents BTN_EKLE As System.Windows.Forms.Button
    Friend WithEvents BTN_GOSTER As System.Windows.Forms.Button
    Friend WithEvents BTN_SIL As System.Windows.Forms.Button
    Friend WithEvents Button_IslemYap As System.Windows.Forms.Button
    Friend WithEvents TEXT1 As DC_TEXT
    Friend WithEvents ContextMenuStrip3 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MenuButton_BorcEkle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_AlacakEkle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuButton_NakitTahsilat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_NakitOdeme As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuButton_BankayaGelen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_BankadanGonderilen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuButton_VirmanGiris As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_VirmanCikis As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VSeperator4 As ElleFen.ContextManager
    Friend WithEvents Button_DetayliAra As System.Windows.Forms.Button
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MenuButton_Yenile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_HizliAra As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_DetayliAra As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_Yazdir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuButton_Sirala As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÖnceEskiKaydedilenlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÖnceYeniKaydedilenlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AlfabetikAZToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlfabetikZAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_CariEkle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_Goster As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton__Sil As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_IslemYap As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_Rapor As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' The form came without its InitializeComponent: this is its plainest working view. The search bar sits on
    ''' top, the account list fills the form and the card buttons and totals sit below it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.PANEL_TANIMLAR_BAR = New System.Windows.Forms.Panel()
        Me.TEXT1 = New DC_TEXT()
        Me.BTN_SORGULA = New System.Windows.Forms.Button()
        Me.VSeperator4 = New ElleFen.ContextManager()
        Me.Button_DetayliAra = New System.Windows.Forms.Button()
        Me.VSeperator1 = New ElleFen.ContextManager()
        Me.BTN_YAZDIR = New System.Windows.Forms.Button()
        Me.VSeperator2 = New ElleFen.ContextManager()
        Me.BTN_MENU = New System.Windows.Forms.Button()
        Me.LABEL_FORMBILGI = New System.Windows.Forms.Label()
        Me.DGV_CARI = New System.Windows.Forms.DataGridView()
        Me.C_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_KODU = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_UNVANI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_YETKILI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_GRUP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_TELEFON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_BAKIYEDURUM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BTN_EKLE = New System.Windows.Forms.Button()
        Me.BTN_GOSTER = New System.Windows.Forms.Button()
        Me.BTN_SIL = New System.Windows.Forms.Button()
        Me.Button_IslemYap = New System.Windows.Forms.Button()
        Me.BTN_RAPOR = New System.Windows.Forms.Button()
        Me.LBL_TOPLAMCARI = New System.Windows.Forms.Label()
        Me.LBL_TOPLAMBORCLUCARI = New System.Windows.Forms.Label()
        Me.LBL_TOPLAMALACAKLICARI = New System.Windows.Forms.Label()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.MenuButton_Yenile = New System.Windows.Forms.ToolStripMenuItem("Yenile")
        Me.MenuButton_HizliAra = New System.Windows.Forms.ToolStripMenuItem("Hızlı Ara")
        Me.MenuButton_DetayliAra = New System.Windows.Forms.ToolStripMenuItem("Detaylı Ara")
        Me.MenuButton_Yazdir = New System.Windows.Forms.ToolStripMenuItem("Yazdır")
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuButton_Sirala = New System.Windows.Forms.ToolStripMenuItem("Sırala")
        Me.ÖnceEskiKaydedilenlerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem("Önce Eski Kaydedilenler")
        Me.ÖnceYeniKaydedilenlerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem("Önce Yeni Kaydedilenler")
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.AlfabetikAZToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem("Alfabetik A-Z")
        Me.AlfabetikZAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem("Alfabetik Z-A")
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ÖnceBorcluKartlarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem("Önce Borçlu Kartlar")
        Me.ÖnceAlacaklıKartlarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem("Önce Alacaklı Kartlar")
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.SıralaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem("Sırala")
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuButton_CariEkle = New System.Windows.Forms.ToolStripMenuItem("Cari Ekle")
        Me.MenuButton_Goster = New System.Windows.Forms.ToolStripMenuItem("Göster")
        Me.MenuButton__Sil = New System.Windows.Forms.ToolStripMenuItem("Sil")
        Me.MenuButton_IslemYap = New System.Windows.Forms.ToolStripMenuItem("İşlem Yap")
        Me.MenuButton_Rapor = New System.Windows.Forms.ToolStripMenuItem("Rapor")
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ListeDizaynToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem("Liste Dizayn")
        Me.TanımlarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem("Tanımlar")
        Me.ContextMenuStrip3 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.MenuButton_BorcEkle = New System.Windows.Forms.ToolStripMenuItem("Borç Ekle")
        Me.MenuButton_AlacakEkle = New System.Windows.Forms.ToolStripMenuItem("Alacak Ekle")
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuButton_NakitTahsilat = New System.Windows.Forms.ToolStripMenuItem("Nakit Tahsilat")
        Me.MenuButton_NakitOdeme = New System.Windows.Forms.ToolStripMenuItem("Nakit Ödeme")
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuButton_BankayaGelen = New System.Windows.Forms.ToolStripMenuItem("Bankaya Gelen")
        Me.MenuButton_BankadanGonderilen = New System.Windows.Forms.ToolStripMenuItem("Bankadan Gönderilen")
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuButton_VirmanGiris = New System.Windows.Forms.ToolStripMenuItem("Virman Giriş")
        Me.MenuButton_VirmanCikis = New System.Windows.Forms.ToolStripMenuItem("Virman Çıkış")
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.DGV_CARI, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PANEL_TANIMLAR_BAR.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()

        Me.TEXT1.Width = 200
        Me.BTN_SORGULA.Text = "Sorgula"
        Me.Button_DetayliAra.Text = "Detaylı Ara"
        Me.BTN_YAZDIR.Text = "Yazdır"
        Me.BTN_MENU.Text = "Menü"
        Me.LABEL_FORMBILGI.Text = "CARİ KARTLAR"
        Me.LABEL_FORMBILGI.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        For Each c As Control In New Control() {Me.TEXT1, Me.BTN_SORGULA, Me.VSeperator4, Me.Button_DetayliAra, Me.VSeperator1, Me.BTN_YAZDIR, Me.VSeperator2, Me.BTN_MENU}
            c.Dock = DockStyle.Left
        Next
        Me.LABEL_FORMBILGI.Dock = DockStyle.Fill
        Me.PANEL_TANIMLAR_BAR.Controls.AddRange(New Control() {Me.LABEL_FORMBILGI, Me.BTN_MENU, Me.VSeperator2, Me.BTN_YAZDIR, Me.VSeperator1, Me.Button_DetayliAra, Me.VSeperator4, Me.BTN_SORGULA, Me.TEXT1})
        Me.PANEL_TANIMLAR_BAR.Dock = DockStyle.Top
        Me.PANEL_TANIMLAR_BAR.Height = 30

        Me.C_ID.Name = "C_ID"
        Me.C_ID.Visible = False
        Me.C_KODU.Name = "C_KODU"
        Me.C_KODU.HeaderText = "Kodu"
        Me.C_UNVANI.Name = "C_UNVANI"
        Me.C_UNVANI.HeaderText = "Ünvanı"
        Me.C_YETKILI.Name = "C_YETKILI"
        Me.C_YETKILI.HeaderText = "Yetkili"
        Me.C_GRUP.Name = "C_GRUP"
        Me.C_GRUP.HeaderText = "Grup"
        Me.C_TELEFON.Name = "C_TELEFON"
        Me.C_TELEFON.HeaderText = "Telefon"
        ' The list loader reads this column by the name C_EPOSTA.
        Me.Column1.Name = "C_EPOSTA"
        Me.Column1.HeaderText = "E-Posta"
        Me.C_BAKIYEDURUM.Name = "C_BAKIYEDURUM"
        Me.C_BAKIYEDURUM.HeaderText = "Bakiye Durumu"
        Me.DGV_CARI.Columns.AddRange(New DataGridViewColumn() {Me.C_ID, Me.C_KODU, Me.C_UNVANI, Me.C_YETKILI, Me.C_GRUP, Me.C_TELEFON, Me.Column1, Me.C_BAKIYEDURUM})
        Me.DGV_CARI.AllowUserToAddRows = False
        Me.DGV_CARI.ReadOnly = True
        Me.DGV_CARI.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        Me.DGV_CARI.MultiSelect = False
        Me.DGV_CARI.Dock = DockStyle.Fill

        Me.BTN_EKLE.Text = "Ekle"
        Me.BTN_GOSTER.Text = "Göster"
        Me.BTN_SIL.Text = "Sil"
        Me.Button_IslemYap.Text = "İşlem Yap"
        Me.BTN_RAPOR.Text = "Rapor"
        For Each c As Control In New Control() {Me.BTN_EKLE, Me.BTN_GOSTER, Me.BTN_SIL, Me.Button_IslemYap, Me.BTN_RAPOR, Me.LBL_TOPLAMCARI, Me.LBL_TOPLAMBORCLUCARI, Me.LBL_TOPLAMALACAKLICARI}
            c.Dock = DockStyle.Left
        Next
        For Each l As Label In New Label() {Me.LBL_TOPLAMCARI, Me.LBL_TOPLAMBORCLUCARI, Me.LBL_TOPLAMALACAKLICARI}
            l.AutoSize = False
            l.Width = 140
            l.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Next
        Me.Panel1.Controls.AddRange(New Control() {Me.LBL_TOPLAMALACAKLICARI, Me.LBL_TOPLAMBORCLUCARI, Me.LBL_TOPLAMCARI, Me.BTN_RAPOR, Me.Button_IslemYap, Me.BTN_SIL, Me.BTN_GOSTER, Me.BTN_EKLE})
        Me.Panel1.Dock = DockStyle.Bottom
        Me.Panel1.Height = 30

        Me.MenuButton_Sirala.DropDownItems.AddRange(New ToolStripItem() {Me.ÖnceEskiKaydedilenlerToolStripMenuItem, Me.ÖnceYeniKaydedilenlerToolStripMenuItem, Me.ToolStripSeparator7, Me.AlfabetikAZToolStripMenuItem, Me.AlfabetikZAToolStripMenuItem, Me.ToolStripSeparator1, Me.ÖnceBorcluKartlarToolStripMenuItem, Me.ÖnceAlacaklıKartlarToolStripMenuItem, Me.ToolStripSeparator3, Me.SıralaToolStripMenuItem})
        Me.ContextMenuStrip2.Items.AddRange(New ToolStripItem() {Me.MenuButton_Yenile, Me.MenuButton_HizliAra, Me.MenuButton_DetayliAra, Me.MenuButton_Yazdir, Me.ToolStripSeparator10, Me.MenuButton_Sirala, Me.ToolStripSeparator2, Me.MenuButton_CariEkle, Me.MenuButton_Goster, Me.MenuButton__Sil, Me.MenuButton_IslemYap, Me.MenuButton_Rapor, Me.ToolStripSeparator4, Me.ListeDizaynToolStripMenuItem, Me.TanımlarToolStripMenuItem})
        Me.ContextMenuStrip3.Items.AddRange(New ToolStripItem() {Me.MenuButton_BorcEkle, Me.MenuButton_AlacakEkle, Me.ToolStripSeparator5, Me.MenuButton_NakitTahsilat, Me.MenuButton_NakitOdeme, Me.ToolStripSeparator15, Me.MenuButton_BankayaGelen, Me.MenuButton_BankadanGonderilen, Me.ToolStripSeparator16, Me.MenuButton_VirmanGiris, Me.MenuButton_VirmanCikis})

        Me.Controls.Add(Me.DGV_CARI)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PANEL_TANIMLAR_BAR)
        Me.ClientSize = New System.Drawing.Size(900, 500)
        Me.KeyPreview = True
        Me.Name = "CARI_ANA"
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = "CARİ"

        AddHandler Me.Load, AddressOf CARI_ANA_Load
        AddHandler Me.Shown, AddressOf AllocateView
        AddHandler Me.FormClosing, AddressOf CARI_ANA_Closing
        AddHandler Me.KeyDown, AddressOf CARI_BASE_KeyDown
        AddHandler Me.Timer1.Tick, AddressOf EnableToolbar
        AddHandler Me.TEXT1.Enter, AddressOf DESENAYARLARI
        AddHandler Me.TEXT1.TextChanged, AddressOf ConnectGroup
        AddHandler Me.LABEL_FORMBILGI.DoubleClick, AddressOf UnregisterMethod
        AddHandler Me.BTN_SORGULA.Click, AddressOf CARI_ARA
        AddHandler Me.Button_DetayliAra.Click, AddressOf CloneView
        AddHandler Me.BTN_YAZDIR.Click, AddressOf YAZDIR
        AddHandler Me.BTN_MENU.Click, AddressOf DeployDialog
        AddHandler Me.BTN_EKLE.Click, AddressOf LISTELE
        AddHandler Me.BTN_GOSTER.Click, AddressOf CARI_KART_ARA
        AddHandler Me.BTN_SIL.Click, AddressOf SATIRLAR
        AddHandler Me.Button_IslemYap.Click, AddressOf KAYDETILERI
        AddHandler Me.BTN_RAPOR.Click, AddressOf ListPackage
        AddHandler Me.LBL_TOPLAMCARI.DoubleClick, AddressOf CARI_KART_ADI_SOYADI
        AddHandler Me.DGV_CARI.CellDoubleClick, AddressOf KAYDETGERI
        AddHandler Me.DGV_CARI.CellEnter, AddressOf SplitMenu
        AddHandler Me.DGV_CARI.MouseClick, AddressOf SplitMenu
        AddHandler Me.DGV_CARI.MouseUp, AddressOf ClearContext
        AddHandler Me.DGV_CARI.ColumnWidthChanged, AddressOf SplitMenu
        AddHandler Me.DGV_CARI.SelectionChanged, AddressOf RebuildMethod
        AddHandler Me.MenuButton_BorcEkle.Click, AddressOf ShowDialog
        AddHandler Me.MenuButton_AlacakEkle.Click, AddressOf ExtractCommand
        AddHandler Me.MenuButton_NakitTahsilat.Click, AddressOf SaveSymbol
        AddHandler Me.MenuButton_NakitOdeme.Click, AddressOf AddToolbar
        AddHandler Me.MenuButton_BankayaGelen.Click, AddressOf TestPackage
        AddHandler Me.MenuButton_BankadanGonderilen.Click, AddressOf AttachSolution
        AddHandler Me.MenuButton_VirmanGiris.Click, AddressOf AddDeployment
        AddHandler Me.MenuButton_VirmanCikis.Click, AddressOf AddDeployment
        AddHandler Me.MenuButton_Yenile.Click, AddressOf OpenToolbar
        AddHandler Me.MenuButton_HizliAra.Click, AddressOf OpenStream
        AddHandler Me.MenuButton_DetayliAra.Click, AddressOf BuildWindow
        AddHandler Me.MenuButton_Yazdir.Click, AddressOf ViewIcon
        AddHandler Me.MenuButton_CariEkle.Click, AddressOf IncreaseEmulator
        AddHandler Me.MenuButton_Goster.Click, AddressOf DisableCommand
        AddHandler Me.MenuButton__Sil.Click, AddressOf ClearActivator
        AddHandler Me.MenuButton_IslemYap.Click, AddressOf JoinMenu
        AddHandler Me.MenuButton_Rapor.Click, AddressOf ListRegistry
        AddHandler Me.ListeDizaynToolStripMenuItem.Click, AddressOf IncreaseSelection
        AddHandler Me.TanımlarToolStripMenuItem.Click, AddressOf RemoveXmlFile
        AddHandler Me.ÖnceEskiKaydedilenlerToolStripMenuItem.Click, AddressOf InsertMenu
        AddHandler Me.ÖnceYeniKaydedilenlerToolStripMenuItem.Click, AddressOf RegisterTextFile
        AddHandler Me.AlfabetikAZToolStripMenuItem.Click, AddressOf EnableProcess
        AddHandler Me.AlfabetikZAToolStripMenuItem.Click, AddressOf DeletePane
        AddHandler Me.ÖnceBorcluKartlarToolStripMenuItem.Click, AddressOf ReducePciture
        AddHandler Me.ÖnceAlacaklıKartlarToolStripMenuItem.Click, AddressOf OrderBuilder
        AddHandler Me.SıralaToolStripMenuItem.Click, AddressOf DisposeConnection

        CType(Me.DGV_CARI, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PANEL_TANIMLAR_BAR.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub
End Class
End Namespace
