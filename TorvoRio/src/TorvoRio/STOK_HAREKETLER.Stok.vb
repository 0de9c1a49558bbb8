Namespace TorvoRio
Partial Public Class STOK_HAREKETLER

    ' Controls that the second layout (SplitMenu in STOK_HAREKETLER.DetayTasarim.vb) builds.
    Friend WithEvents LabelServis1, LabelServis, LabelOzel29, LabelKayitTarihi16, LabelServis30, LabelServis31, LabelServis32, LabelServis33 As vbs_Label
    Friend WithEvents FromToDate29, FromToDate30 As FromToDate
    Friend WithEvents CompStokAraToplam30 As CompStokAraToplam
    Friend WithEvents GridBirimOzellikleri, GridHareketDetay As CalismaModuLisans
    Friend WithEvents CMBHARGRUBU_GIDIS_DEPO_ADI, CMBHARGRUBU_ADI, CMBHARGRUBU_KODU, CMBTIPI, CMBHAR_ALT_GRUBU, CMBHAR_ALT_GRUBU_KODU,
        CMBKAYNAK_GIDIS_DEPO_ADI, CMBKAYNAK_ADI, CMBKAYNAK_ADI_ADRES, CMBHAR_KASA_KODU, CmbHarGrubu_Gidis_Depo_Kodu,
        CMBHAR_ALT_GRUBU_GIDIS_DEPO_KODU, CMBKAYNAK_GIDIS_DEPO_KODU, CMBKAYNAK_KODU_ADRES, CMBKAYNAK_KODU, CMBFIS_NO, CmbISTIHSAT_KODU_ADI,
        CmbISTIHSAT_KODU, CmbCariKodu_Adres, CMBHAR_ARACI_PLAKA, CMBGUMRUK_ADI, CMBGUMRUK_KODU, CMBHAR_KASA_ADI As VbsDropDownList

    ''' <summary>
    ''' The plain view of the stock movement list: the search bar with its buttons, the grid, and the total
    ''' labels that the list and its printout read. The menu holds the period filters and sort orders, the add
    ''' button's menu the four kinds of movement.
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
        Me.MenuButton_Yenile = New ToolStripMenuItem("MenuButton_Yenile")
        Me.MenuButton_DetayliAra = New ToolStripMenuItem("MenuButton_DetayliAra")
        Me.ContextMenuStrip2.Items.AddRange(New ToolStripItem() {MenuButton_Yenile, MenuButton_DetayliAra, MenuButton_Yazdir, ListeleToolStripMenuItem, MenuButton_Sirala})
        Me.MenuButton_StokAlis = New ToolStripMenuItem("MenuButton_StokAlis")
        Me.MenuButton_StokSatis = New ToolStripMenuItem("MenuButton_StokSatis")
        Me.MenuButton_SayimFazlasi = New ToolStripMenuItem("MenuButton_SayimFazlasi")
        Me.MenuButton_SayimEksigi = New ToolStripMenuItem("MenuButton_SayimEksigi")
        Me.ContextMenuStrip3 = New ContextMenuStrip(Me.nextVersion)
        Me.ContextMenuStrip3.Items.AddRange(New ToolStripItem() {MenuButton_StokAlis, MenuButton_StokSatis, MenuButton_SayimFazlasi, MenuButton_SayimEksigi})

        Me.LABEL_FORMBILGI = New Label With {.Name = "LABEL_FORMBILGI", .Dock = DockStyle.Left, .AutoSize = True}
        Me.TEXT1 = New DC_TEXT With {.Name = "TEXT1", .Dock = DockStyle.Fill}
        Me.BTN_MENU = New Button With {.Name = "BTN_MENU", .Text = "MENU", .Dock = DockStyle.Right}
        Me.BTN_SORGULA = New Button With {.Name = "BTN_SORGULA", .Text = "SORGULA", .Dock = DockStyle.Right}
        Me.Button_DetayliAra = New Button With {.Name = "Button_DetayliAra", .Text = "DetayliAra", .Dock = DockStyle.Right}
        Me.BTN_EKLE = New Button With {.Name = "BTN_EKLE", .Text = "EKLE", .Dock = DockStyle.Right}
        Me.BTN_SIL = New Button With {.Name = "BTN_SIL", .Text = "SIL", .Dock = DockStyle.Right}
        Me.PANEL_TANIMLAR_BAR = New Panel With {.Name = "PANEL_TANIMLAR_BAR", .Dock = DockStyle.Top, .Height = 30}
        Me.PANEL_TANIMLAR_BAR.Controls.AddRange(New Control() {TEXT1, BTN_SORGULA, Button_DetayliAra, BTN_EKLE, BTN_SIL, BTN_MENU, LABEL_FORMBILGI})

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

    Private Sub BTN_SORGULA_Click(sender As Object, e As EventArgs) Handles BTN_SORGULA.Click, MenuButton_Yenile.Click
        Temizle()
    End Sub

    Private Sub DETAYLI_ARA(sender As Object, e As EventArgs) Handles Button_DetayliAra.Click, MenuButton_DetayliAra.Click
        My.Forms.STOK_HAREKET_DETAYLI_ARA.ShowDialog()
    End Sub

    Private Sub ISLEM_MENUSU_AC(sender As Object, e As EventArgs) Handles BTN_EKLE.Click
        ContextMenuStrip3.Show(BTN_EKLE, 0, BTN_EKLE.Height)
    End Sub

    Private Sub STOK_ISLEMI_YAP(sender As Object, e As EventArgs) Handles MenuButton_StokAlis.Click, MenuButton_StokSatis.Click, MenuButton_SayimFazlasi.Click, MenuButton_SayimEksigi.Click
        STOK_ISLEMI_AC(ElleFen.SelectionLoader.dpi.STOK_HAREKET_SECILEN_STOK_ID, Array.IndexOf(New Object() {MenuButton_StokAlis, MenuButton_StokSatis, MenuButton_SayimFazlasi, MenuButton_SayimEksigi}, sender))
        Temizle()
    End Sub

    ''' <summary>
    ''' Deletes the chosen movement and takes its quantity back off the card.
    ''' </summary>
    Private Sub HAREKET_SIL(sender As Object, e As EventArgs) Handles BTN_SIL.Click
        If DGV_STOK.CurrentRow Is Nothing Then Exit Sub
        Dim ID As Long = CLng(CType(DGV_STOK.CurrentRow.DataBoundItem, DataRowView)("ID"))
        If MsgBox("Seçili stok hareketi silinsin mi?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.No Then Exit Sub
        Dim HAREKET As DataRow = ElleFen.SelectionLoader.don.SORGU("SELECT STOK_ID, GIRENMIKTAR, CIKANMIKTAR FROM TIGER3STOKHAREKET WHERE ID = @P0", ID).Tables(0).Rows(0)
        ElleFen.SelectionLoader.don.STOK_HAREKET_SIL(ID, "ID")
        ElleFen.SelectionLoader.don.STOK_KARTI_GIREN_MIKTAR_GUNCELLE(CLng(HAREKET("STOK_ID")), "ID", HAREKET("GIRENMIKTAR").ToString, False)
        ElleFen.SelectionLoader.don.STOK_KARTI_CIKAN_MIKTAR_GUNCELLE(CLng(HAREKET("STOK_ID")), "ID", HAREKET("CIKANMIKTAR").ToString, False)
        Temizle()
    End Sub

End Class
End Namespace
