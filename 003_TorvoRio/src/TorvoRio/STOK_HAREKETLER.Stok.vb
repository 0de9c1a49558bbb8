Namespace TorvoRio
Partial Public Class STOK_HAREKETLER

    ' Controls that the second layout (SplitMenu in STOK_HAREKETLER.3.vb) builds.
    Friend WithEvents LabelServis1, LabelServis, LabelOzel29, LabelKayitTarihi16, LabelServis30, LabelServis31, LabelServis32, LabelServis33 As vbs_Label
    Friend WithEvents FromToDate29, FromToDate30 As FromToDate
    Friend WithEvents CompStokAraToplam30 As CompStokAraToplam
    Friend WithEvents GridBirimOzellikleri, GridHareketDetay As CalismaModuLisans
    Friend WithEvents CMBHARGRUBU_GIDIS_DEPO_ADI, CMBHARGRUBU_ADI, CMBHARGRUBU_KODU, CMBTIPI, CMBHAR_ALT_GRUBU, CMBHAR_ALT_GRUBU_KODU,
        CMBKAYNAK_GIDIS_DEPO_ADI, CMBKAYNAK_ADI, CMBKAYNAK_ADI_ADRES, CMBHAR_KASA_KODU, CmbHarGrubu_Gidis_Depo_Kodu,
        CMBHAR_ALT_GRUBU_GIDIS_DEPO_KODU, CMBKAYNAK_GIDIS_DEPO_KODU, CMBKAYNAK_KODU_ADRES, CMBKAYNAK_KODU, CMBFIS_NO, CmbISTIHSAT_KODU_ADI,
        CmbISTIHSAT_KODU, CmbCariKodu_Adres, CMBHAR_ARACI_PLAKA, CMBGUMRUK_ADI, CMBGUMRUK_KODU, CMBHAR_KASA_ADI As VbsDropDownList

    ''' <summary>
    ''' The plain view of the stock movement list: the search bar with its menu button, the grid, and the
    ''' total labels that the list and its printout read. The menu holds the period filters and sort orders.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.nextVersion = New System.ComponentModel.Container()
        Me.ContextMenuStrip2 = New ContextMenuStrip(Me.nextVersion)
        Me.MenuButton_Yazdir = New ToolStripMenuItem("MenuButton_Yazdir")
        Me.ListeleToolStripMenuItem = New ToolStripMenuItem("Listele")
        Me.MenuButton_Sirala = New ToolStripMenuItem("MenuButton_Sirala")
        Me.BugünküHareketlerToolStripMenuItem = New ToolStripMenuItem("BugünküHareketler")
        Me.SonBirHaftadakiHareketlerToolStripMenuItem = New ToolStripMenuItem("SonBirHaftadakiHareketler")
        Me.SonİkiHaftadakiHareketlerToolStripMenuItem = New ToolStripMenuItem("SonİkiHaftadakiHareketler")
        Me.SonBirAydakiHareketlerToolStripMenuItem = New ToolStripMenuItem("SonBirAydakiHareketler")
        Me.SonÜçAydakiHareketlerToolStripMenuItem = New ToolStripMenuItem("SonÜçAydakiHareketler")
        Me.SonAltıAydakiHareketlerToolStripMenuItem = New ToolStripMenuItem("SonAltıAydakiHareketler")
        Me.SonBirYıldakiHareketlerToolStripMenuItem = New ToolStripMenuItem("SonBirYıldakiHareketler")
        Me.TümHareketlerToolStripMenuItem = New ToolStripMenuItem("TümHareketler")
        Me.ÖnceEnEskiKaydedilenToolStripMenuItem = New ToolStripMenuItem("ÖnceEnEskiKaydedilen")
        Me.ÖnceEnYeniKaydedilenlerToolStripMenuItem = New ToolStripMenuItem("ÖnceEnYeniKaydedilenler")
        Me.İşlemTürüAlfabetikAZToolStripMenuItem = New ToolStripMenuItem("İşlemTürüAlfabetikAZ")
        Me.İşlemTürüAlfabetikZAToolStripMenuItem = New ToolStripMenuItem("İşlemTürüAlfabetikZA")
        Me.AçıklamaAlfabetikAZToolStripMenuItem = New ToolStripMenuItem("AçıklamaAlfabetikAZ")
        Me.AçıklamaAkfabetikZAToolStripMenuItem = New ToolStripMenuItem("AçıklamaAkfabetikZA")
        Me.ÖnceEnYüksekAlisTutarToolStripMenuItem = New ToolStripMenuItem("ÖnceEnYüksekAlisTutar")
        Me.ÖnceEnDüşükAlisTutarToolStripMenuItem = New ToolStripMenuItem("ÖnceEnDüşükAlisTutar")
        Me.ÖnceEnYüksekSatisTutarToolStripMenuItem = New ToolStripMenuItem("ÖnceEnYüksekSatisTutar")
        Me.ÖnceEnDüşükSatisTutarToolStripMenuItem = New ToolStripMenuItem("ÖnceEnDüşükSatisTutar")
        Me.SıfırlaToolStripMenuItem = New ToolStripMenuItem("Sıfırla")
        Me.ListeleToolStripMenuItem.DropDownItems.AddRange(New ToolStripItem() {BugünküHareketlerToolStripMenuItem,
            SonBirHaftadakiHareketlerToolStripMenuItem, SonİkiHaftadakiHareketlerToolStripMenuItem, SonBirAydakiHareketlerToolStripMenuItem,
            SonÜçAydakiHareketlerToolStripMenuItem, SonAltıAydakiHareketlerToolStripMenuItem, SonBirYıldakiHareketlerToolStripMenuItem,
            TümHareketlerToolStripMenuItem})
        Me.MenuButton_Sirala.DropDownItems.AddRange(New ToolStripItem() {ÖnceEnEskiKaydedilenToolStripMenuItem,
            ÖnceEnYeniKaydedilenlerToolStripMenuItem, İşlemTürüAlfabetikAZToolStripMenuItem, İşlemTürüAlfabetikZAToolStripMenuItem,
            AçıklamaAlfabetikAZToolStripMenuItem, AçıklamaAkfabetikZAToolStripMenuItem, ÖnceEnYüksekAlisTutarToolStripMenuItem,
            ÖnceEnDüşükAlisTutarToolStripMenuItem, ÖnceEnYüksekSatisTutarToolStripMenuItem, ÖnceEnDüşükSatisTutarToolStripMenuItem,
            SıfırlaToolStripMenuItem})
        Me.ContextMenuStrip2.Items.AddRange(New ToolStripItem() {MenuButton_Yazdir, ListeleToolStripMenuItem, MenuButton_Sirala})

        Me.LABEL_FORMBILGI = New Label With {.Name = "LABEL_FORMBILGI", .Dock = DockStyle.Left, .AutoSize = True}
        Me.TEXT1 = New DC_TEXT With {.Name = "TEXT1", .Dock = DockStyle.Fill}
        Me.BTN_MENU = New Button With {.Name = "BTN_MENU", .Text = "MENU", .Dock = DockStyle.Right}
        Me.PANEL_TANIMLAR_BAR = New Panel With {.Name = "PANEL_TANIMLAR_BAR", .Dock = DockStyle.Top, .Height = 30}
        Me.PANEL_TANIMLAR_BAR.Controls.AddRange(New Control() {TEXT1, BTN_MENU, LABEL_FORMBILGI})

        Me.LBL_GIRENMIKTAR = New Label With {.Name = "LBL_GIRENMIKTAR", .AutoSize = True}
        Me.LBL_CIKANMIKTAR = New Label With {.Name = "LBL_CIKANMIKTAR", .AutoSize = True}
        Me.LBL_ALISTUTARI = New Label With {.Name = "LBL_ALISTUTARI", .AutoSize = True}
        Me.LBL_SATISTUTARI = New Label With {.Name = "LBL_SATISTUTARI", .AutoSize = True}
        Me.Panel1 = New vbs_Panel(Me.nextVersion) With {.Name = "Panel1", .Dock = DockStyle.Bottom, .Height = 30}
        Dim toplamlar As New FlowLayoutPanel With {.Dock = DockStyle.Fill}
        toplamlar.Controls.AddRange(New Control() {LBL_GIRENMIKTAR, LBL_CIKANMIKTAR, LBL_ALISTUTARI, LBL_SATISTUTARI})
        Me.Panel1.Controls.Add(toplamlar)

        Me.DGV_STOK = New DataGridView With {.Name = "DGV_STOK", .Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False,
                                             .SelectionMode = DataGridViewSelectionMode.FullRowSelect}

        Me.Controls.Add(Me.DGV_STOK)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PANEL_TANIMLAR_BAR)
        Me.ClientSize = New Size(900, 500)
        Me.KeyPreview = True
        Me.Name = "STOK_HAREKETLER"
        Me.Text = "STOK_HAREKETLER"
    End Sub

    ''' <summary>
    ''' Shows a freshly loaded movement list and keeps it as IslemTamam, the set that the printout reads.
    ''' </summary>
    Private Sub MediaColor(ByVal DS As DataSet)
        IslemTamam = DS
        DGV_STOK.DataSource = DS.Tables(0)
    End Sub

End Class
End Namespace
