Namespace TorvoRio
Partial Class YILSONU_DEVIR
    Inherits System.Windows.Forms.Form

    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents LABEL_FORMBILGI As System.Windows.Forms.Label
    Friend WithEvents BTN_DEVRET As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents LBL_DURUM As System.Windows.Forms.Label
    Friend WithEvents LBL_AKTIF_YIL As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents PRG_DURUM As System.Windows.Forms.ProgressBar
    Friend WithEvents LBL_YIL As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GRP_STOKKARTLARI As System.Windows.Forms.Panel
    Friend WithEvents CHK_STOK_PASIF_OLANLAR_SIL As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_STOK_MIKTAR_SIFIR_OLAN_SIL As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_STOK_TUM_KARTLARI_SIL As System.Windows.Forms.RadioButton
    Friend WithEvents CHK_TUMSTOKLAR As System.Windows.Forms.RadioButton
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents LBL_STOK_YENI As System.Windows.Forms.TabPage
    Friend WithEvents LBL_STOK_DEVIR As System.Windows.Forms.TabPage
    Friend WithEvents TAB_KODU As System.Windows.Forms.TabControl
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents CHK_STOK_KALAN_MIKTARLARI_AKTAR As System.Windows.Forms.CheckBox
    Friend WithEvents DGV_STOK_YENI As System.Windows.Forms.DataGridView
    Friend WithEvents DGV_STOK_DEVIR As System.Windows.Forms.DataGridView
    Friend WithEvents Button_Kontrol As System.Windows.Forms.Button
    Friend WithEvents TabControl3 As System.Windows.Forms.TabControl
    Friend WithEvents LBL_CARI_YENI As System.Windows.Forms.TabPage
    Friend WithEvents DGV_CARI_YENI As System.Windows.Forms.DataGridView
    Friend WithEvents LBL_CARI_DEVIR As System.Windows.Forms.TabPage
    Friend WithEvents DGV_CARI_DEVIR As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GRP_CARIKARTLARI As System.Windows.Forms.Panel
    Friend WithEvents CHK_PASIF_OLANLAR_SIL As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_BAKIYE_SIF_OLANLAR_SIL As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_BAKIYE_BORC_ALACAK As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_TUMCARI_HESAPLAR As System.Windows.Forms.RadioButton
    Friend WithEvents CARI_CHK1 As System.Windows.Forms.RadioButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents TabControl4 As System.Windows.Forms.TabControl
    Friend WithEvents LBL_KASA_YENI As System.Windows.Forms.TabPage
    Friend WithEvents DGV_KASA_YENI As System.Windows.Forms.DataGridView
    Friend WithEvents LBL_KASA_DEVIR As System.Windows.Forms.TabPage
    Friend WithEvents DGV_KASA_DEVIR As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents KASA___BEKLEMEDE_OLAN_ISLE As System.Windows.Forms.Panel
    Friend WithEvents KASA_CHK2 As System.Windows.Forms.CheckBox
    Friend WithEvents KASA_CHK3 As System.Windows.Forms.CheckBox
    Friend WithEvents KASA_CHK4 As System.Windows.Forms.CheckBox
    Friend WithEvents KASA_CHK1 As System.Windows.Forms.RadioButton
    Friend WithEvents KASA_CHK5 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents BANKA___BEKLEMEDE_OLAN_ISLE As System.Windows.Forms.Panel
    Friend WithEvents BANKA_CHK1 As System.Windows.Forms.CheckBox
    Friend WithEvents BANKA_CHK2 As System.Windows.Forms.CheckBox
    Friend WithEvents BANKA_CHK3 As System.Windows.Forms.CheckBox
    Friend WithEvents BANKA_CHK5 As System.Windows.Forms.RadioButton
    Friend WithEvents BANKA_CHK4 As System.Windows.Forms.RadioButton
    Friend WithEvents TabControl5 As System.Windows.Forms.TabControl
    Friend WithEvents LBL_BANKA_YENI As System.Windows.Forms.TabPage
    Friend WithEvents DGV_BANKA_YENI As System.Windows.Forms.DataGridView
    Friend WithEvents TXT_DURUM As System.Windows.Forms.TextBox

    ''' <summary>
    ''' The year-end window: the years on top, one tab a module (its options on the left, the cards of
    ''' the new year and those to carry on two tabs), the status, the progress and the buttons.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub SplitMenu()
        Me.components = New System.ComponentModel.Container()
        Me.SuspendLayout()
        Me.Text = "YIL SONU DEVİR"
        Me.ClientSize = New Size(900, 600)
        Me.StartPosition = FormStartPosition.CenterParent
        Me.AND_VUAR = Me.bvh
        Me.ToolTip1 = New ToolTip(Me.components)
        Me.PANEL_TANIMLAR_BAR = New Panel : Me.LABEL_FORMBILGI = New Label
        Me.Label12 = New Label With {.Text = "Devredilecek Yıl", .AutoSize = True} : Me.Label_DevredilecekYili = New Label With {.AutoSize = True}
        Me.Label13 = New Label With {.Text = "Yeni Dönem Yılı", .AutoSize = True} : Me.LBL_AKTIF_YIL = New Label With {.AutoSize = True}
        Me.Label16 = New Label With {.Text = "Tarih", .AutoSize = True} : Me.LBL_YIL = New Label With {.AutoSize = True}
        Me.LBL_DURUM = New Label With {.AutoSize = True}
        Dim YILLAR As New Panel With {.Dock = DockStyle.Top, .Height = 60}
        Tablo(YILLAR, Me.Label12, Me.Label_DevredilecekYili, Me.Label13, Me.LBL_AKTIF_YIL, Me.Label16, Me.LBL_YIL).ColumnCount = 6

        Me.TAB_KODU = New TabControl With {.Dock = DockStyle.Fill}
        Me.TabPage3 = New TabPage("Stok") : Me.TabPage4 = New TabPage("Cari") : Me.TabPage5 = New TabPage("Kasa")
        Me.TabPage6 = New TabPage("Banka") : Me.TabPage7 = New TabPage("Gider") : Me.TabPage9 = New TabPage("Çek Senet") : Me.TabPage19 = New TabPage("Fatura")
        Me.TAB_KODU.TabPages.AddRange({Me.TabPage3, Me.TabPage4, Me.TabPage5, Me.TabPage6, Me.TabPage7, Me.TabPage9, Me.TabPage19})

        Me.GroupBox1 = New GroupBox With {.Text = "Stok Kartları"} : Me.GRP_STOKKARTLARI = New Panel
        Me.CHK_TUMSTOKLAR = New RadioButton With {.Text = "Tüm Kartları Aktar", .AutoSize = True}
        Me.CHK_STOK_TUM_KARTLARI_SIL = New RadioButton With {.Text = "Tüm Kartları Sil", .AutoSize = True}
        Me.CHK_STOK_PASIF_OLANLAR_SIL = New CheckBox With {.Text = "Pasif Olanları Sil", .AutoSize = True}
        Me.CHK_STOK_MIKTAR_SIFIR_OLAN_SIL = New CheckBox With {.Text = "Miktarı Sıfır Olanları Sil", .AutoSize = True}
        Me.CHK_STOK_KALAN_MIKTARLARI_AKTAR = New CheckBox With {.Text = "Kalan Miktarları Aktar", .AutoSize = True}
        Me.TabControl1 = New TabControl : Me.LBL_STOK_YENI = New TabPage : Me.LBL_STOK_DEVIR = New TabPage
        Me.DGV_STOK_YENI = New DataGridView : Me.DGV_STOK_DEVIR = New DataGridView
        DEVIR_SAYFASI(Me.TabPage3, Me.GroupBox1, Me.GRP_STOKKARTLARI, {Me.CHK_TUMSTOKLAR, Me.CHK_STOK_TUM_KARTLARI_SIL},
                      {Me.CHK_STOK_PASIF_OLANLAR_SIL, Me.CHK_STOK_MIKTAR_SIFIR_OLAN_SIL, Me.CHK_STOK_KALAN_MIKTARLARI_AKTAR},
                      Me.TabControl1, Me.LBL_STOK_YENI, Me.DGV_STOK_YENI, Me.LBL_STOK_DEVIR, Me.DGV_STOK_DEVIR)

        Me.GroupBox2 = New GroupBox With {.Text = "Cari Hesaplar"} : Me.GRP_CARIKARTLARI = New Panel
        Me.CHK_TUMCARI_HESAPLAR = New RadioButton With {.Text = "Tüm Kartları Aktar", .AutoSize = True}
        Me.CARI_CHK1 = New RadioButton With {.Text = "Tüm Kartları Sil", .AutoSize = True}
        Me.CHK_PASIF_OLANLAR_SIL = New CheckBox With {.Text = "Pasif Olanları Sil", .AutoSize = True}
        Me.CHK_BAKIYE_SIF_OLANLAR_SIL = New CheckBox With {.Text = "Bakiyesi Sıfır Olanları Sil", .AutoSize = True}
        Me.Chk_BAKIYE_BORC_ALACAK = New CheckBox With {.Text = "Borç / Alacak Tutarlarını Aktar", .AutoSize = True}
        Me.TabControl3 = New TabControl : Me.LBL_CARI_YENI = New TabPage : Me.LBL_CARI_DEVIR = New TabPage
        Me.DGV_CARI_YENI = New DataGridView : Me.DGV_CARI_DEVIR = New DataGridView
        DEVIR_SAYFASI(Me.TabPage4, Me.GroupBox2, Me.GRP_CARIKARTLARI, {Me.CHK_TUMCARI_HESAPLAR, Me.CARI_CHK1},
                      {Me.CHK_PASIF_OLANLAR_SIL, Me.CHK_BAKIYE_SIF_OLANLAR_SIL, Me.Chk_BAKIYE_BORC_ALACAK},
                      Me.TabControl3, Me.LBL_CARI_YENI, Me.DGV_CARI_YENI, Me.LBL_CARI_DEVIR, Me.DGV_CARI_DEVIR)

        Me.GroupBox3 = New GroupBox With {.Text = "Kasalar"} : Me.KASA___BEKLEMEDE_OLAN_ISLE = New Panel
        Me.KASA_CHK1 = New RadioButton With {.Text = "Tüm Kartları Aktar", .AutoSize = True}
        Me.KASA_CHK5 = New RadioButton With {.Text = "Tüm Kartları Sil", .AutoSize = True}
        Me.KASA_CHK2 = New CheckBox With {.Text = "Pasif Olanları Sil", .AutoSize = True}
        Me.KASA_CHK3 = New CheckBox With {.Text = "Toplamı Sıfır Olanları Sil", .AutoSize = True}
        Me.KASA_CHK4 = New CheckBox With {.Text = "Giriş / Çıkış Tutarlarını Aktar", .AutoSize = True}
        Me.TabControl4 = New TabControl : Me.LBL_KASA_YENI = New TabPage : Me.LBL_KASA_DEVIR = New TabPage
        Me.DGV_KASA_YENI = New DataGridView : Me.DGV_KASA_DEVIR = New DataGridView
        DEVIR_SAYFASI(Me.TabPage5, Me.GroupBox3, Me.KASA___BEKLEMEDE_OLAN_ISLE, {Me.KASA_CHK1, Me.KASA_CHK5}, {Me.KASA_CHK2, Me.KASA_CHK3, Me.KASA_CHK4},
                      Me.TabControl4, Me.LBL_KASA_YENI, Me.DGV_KASA_YENI, Me.LBL_KASA_DEVIR, Me.DGV_KASA_DEVIR)

        Me.GroupBox4 = New GroupBox With {.Text = "Bankalar"} : Me.BANKA___BEKLEMEDE_OLAN_ISLE = New Panel
        Me.BANKA_CHK5 = New RadioButton With {.Text = "Tüm Kartları Aktar", .AutoSize = True}
        Me.BANKA_CHK4 = New RadioButton With {.Text = "Tüm Kartları Sil", .AutoSize = True}
        Me.BANKA_CHK1 = New CheckBox With {.Text = "Pasif Olanları Sil", .AutoSize = True}
        Me.BANKA_CHK2 = New CheckBox With {.Text = "Toplamı Sıfır Olanları Sil", .AutoSize = True}
        Me.BANKA_CHK3 = New CheckBox With {.Text = "Giriş / Çıkış Tutarlarını Aktar", .AutoSize = True}
        Me.TabControl5 = New TabControl : Me.LBL_BANKA_YENI = New TabPage : Me.LBL_BANKA_DEVIR = New TabPage
        Me.DGV_BANKA_YENI = New DataGridView : Me.DGV_BANKA_DEVIR = New DataGridView
        DEVIR_SAYFASI(Me.TabPage6, Me.GroupBox4, Me.BANKA___BEKLEMEDE_OLAN_ISLE, {Me.BANKA_CHK5, Me.BANKA_CHK4}, {Me.BANKA_CHK1, Me.BANKA_CHK2, Me.BANKA_CHK3},
                      Me.TabControl5, Me.LBL_BANKA_YENI, Me.DGV_BANKA_YENI, Me.LBL_BANKA_DEVIR, Me.DGV_BANKA_DEVIR)

        Me.GroupBox5 = New GroupBox With {.Text = "Giderler"} : Me.GIDER___BEKLEMEDE_OLAN_ISLE = New Panel
        Me.GIDER_CHK1 = New RadioButton With {.Text = "Tüm Kartları Aktar", .AutoSize = True}
        Me.GIDER_CHK4 = New RadioButton With {.Text = "Tüm Kartları Sil", .AutoSize = True}
        Me.GIDER_CHK2 = New CheckBox With {.Text = "Pasif Olanları Sil", .AutoSize = True}
        Me.GIDER_CHK3 = New CheckBox With {.Text = "Tutarları Aktar", .AutoSize = True}
        Me.TabControl6 = New TabControl : Me.LBL_GIDER_YENI = New TabPage : Me.LBL_GIDER_DEVIR = New TabPage
        Me.DGV_GIDER_YENI = New DataGridView : Me.DGV_GIDER_DEVIR = New DataGridView
        DEVIR_SAYFASI(Me.TabPage7, Me.GroupBox5, Me.GIDER___BEKLEMEDE_OLAN_ISLE, {Me.GIDER_CHK1, Me.GIDER_CHK4}, {Me.GIDER_CHK2, Me.GIDER_CHK3},
                      Me.TabControl6, Me.LBL_GIDER_YENI, Me.DGV_GIDER_YENI, Me.LBL_GIDER_DEVIR, Me.DGV_GIDER_DEVIR)

        Me.GroupBox6 = New GroupBox With {.Text = "Çek / Senet"} : Me.CEKSENET___BEKLEMEDE_OLAN_ISLE = New Panel
        Me.CEKSEN_CHK3 = New RadioButton With {.Text = "Tümünü Aktar", .AutoSize = True}
        Me.CEKSEN_CHK1 = New RadioButton With {.Text = "Tümünü Sil", .AutoSize = True}
        Me.CEKSEN_CHK2 = New CheckBox With {.Text = "Beklemede Olanları Sil", .AutoSize = True}
        Me.TabControl7 = New TabControl : Me.LBL_CEKSENET_YENI = New TabPage : Me.LBL_CEKSENET_DEVIR = New TabPage
        Me.DGV_CEKSENET_YENI = New DataGridView : Me.DGV_CEKSENET_DEVIR = New DataGridView
        DEVIR_SAYFASI(Me.TabPage9, Me.GroupBox6, Me.CEKSENET___BEKLEMEDE_OLAN_ISLE, {Me.CEKSEN_CHK3, Me.CEKSEN_CHK1}, {Me.CEKSEN_CHK2},
                      Me.TabControl7, Me.LBL_CEKSENET_YENI, Me.DGV_CEKSENET_YENI, Me.LBL_CEKSENET_DEVIR, Me.DGV_CEKSENET_DEVIR)

        Me.GroupBox8 = New GroupBox With {.Text = "Faturalar"} : Me.FATURA___BEKLEMEDE_OLAN_ISLE = New Panel
        Me.FATURA_CHK3 = New RadioButton With {.Text = "Tümünü Aktar", .AutoSize = True}
        Me.FATURA_CHK1 = New RadioButton With {.Text = "Tümünü Sil", .AutoSize = True}
        Me.FATURA_CHK2 = New CheckBox With {.Text = "Beklemede Olanları Sil", .AutoSize = True}
        Me.TabControl8 = New TabControl : Me.LBL_FATURA_YENI = New TabPage : Me.LBL_FATURA_DEVIR = New TabPage
        Me.DGV_FATURA_YENI = New DataGridView : Me.DGV_FATURA_DEVIR = New DataGridView
        DEVIR_SAYFASI(Me.TabPage19, Me.GroupBox8, Me.FATURA___BEKLEMEDE_OLAN_ISLE, {Me.FATURA_CHK3, Me.FATURA_CHK1}, {Me.FATURA_CHK2},
                      Me.TabControl8, Me.LBL_FATURA_YENI, Me.DGV_FATURA_YENI, Me.LBL_FATURA_DEVIR, Me.DGV_FATURA_DEVIR)

        Me.TXT_DURUM = New TextBox With {.Dock = DockStyle.Bottom, .Height = 60, .Multiline = True, .ScrollBars = ScrollBars.Vertical}
        Me.PRG_DURUM = New ProgressBar With {.Dock = DockStyle.Bottom}
        Me.Button_Kontrol = New Button With {.Text = "Kontrol"} : Me.BTN_DEVRET = New Button With {.Text = "Devret"}
        Me.Controls.Add(Me.TAB_KODU)
        Me.Controls.Add(YILLAR)
        Cubuk(Me, Me.PANEL_TANIMLAR_BAR, Me.LABEL_FORMBILGI)
        Me.Controls.AddRange({Me.TXT_DURUM, Me.PRG_DURUM})
        Dugmeler(Me, Me.BTN_DEVRET, Me.Button_Kontrol, Me.LBL_DURUM)

        AddHandler Me.Load, AddressOf YILSONU_DEVIR_Load
        AddHandler Me.FormClosing, AddressOf YILLIK_DEVIR_AKTARIMI
        AddHandler Me.TXT_DURUM.KeyPress, AddressOf Engelle_KeyPress
        AddHandler Me.BTN_DEVRET.Click, AddressOf DevirBaslat
        AddHandler Me.Button_Kontrol.Click, AddressOf DevirTemizle
        AddHandler Me.CHK_TUMSTOKLAR.CheckedChanged, AddressOf STOK___TUMKARTLARI_AKTAR
        AddHandler Me.CHK_STOK_TUM_KARTLARI_SIL.CheckedChanged, AddressOf STOK___TUM_KARTLARI_SIL
        AddHandler Me.CHK_STOK_PASIF_OLANLAR_SIL.CheckedChanged, AddressOf STOK___PASIF_OLANLAR_SIL
        AddHandler Me.CHK_STOK_MIKTAR_SIFIR_OLAN_SIL.CheckedChanged, AddressOf STOK___MIKTAR_SIFIR_OLAN_SIL
        AddHandler Me.CHK_STOK_KALAN_MIKTARLARI_AKTAR.CheckedChanged, AddressOf TUM_STOKARI_AKTAR
        AddHandler Me.CHK_TUMCARI_HESAPLAR.CheckedChanged, AddressOf CARI___TUMKARTLARI_AKTAR
        AddHandler Me.CARI_CHK1.CheckedChanged, AddressOf CARI_CHK1_CheckedChanged
        AddHandler Me.CHK_PASIF_OLANLAR_SIL.CheckedChanged, AddressOf CARI___PASIF_OLANLAR_SIL
        AddHandler Me.CHK_BAKIYE_SIF_OLANLAR_SIL.CheckedChanged, AddressOf CARI___BAKIYESI_OLMAYANLARI_SIL
        AddHandler Me.Chk_BAKIYE_BORC_ALACAK.CheckedChanged, AddressOf CARI___BORC_ALACAK_TUTARLARI_AKTAR
        AddHandler Me.KASA_CHK1.CheckedChanged, AddressOf KASA_CHK1_CheckedChanged
        AddHandler Me.KASA_CHK2.CheckedChanged, AddressOf KASA_CHK2_CheckedChanged
        AddHandler Me.KASA_CHK3.CheckedChanged, AddressOf KASA_CHK3_CheckedChanged
        AddHandler Me.KASA_CHK4.CheckedChanged, AddressOf KASA_CHK4_CheckedChanged
        AddHandler Me.KASA_CHK5.CheckedChanged, AddressOf KASA_CHK5_CheckedChanged
        AddHandler Me.BANKA_CHK1.CheckedChanged, AddressOf BANKA_CHK1_CheckedChanged
        AddHandler Me.BANKA_CHK2.CheckedChanged, AddressOf BANKA_CHK2_CheckedChanged
        AddHandler Me.BANKA_CHK3.CheckedChanged, AddressOf BANKA_CHK3_CheckedChanged
        AddHandler Me.BANKA_CHK4.CheckedChanged, AddressOf BANKA_CHK4_CheckedChanged
        AddHandler Me.BANKA_CHK5.CheckedChanged, AddressOf BANKA_CHK5_CheckedChanged
        AddHandler Me.GIDER_CHK1.CheckedChanged, AddressOf GIDER_CHK1_CheckedChanged
        AddHandler Me.GIDER_CHK2.CheckedChanged, AddressOf GIDER_CHK2_CheckedChanged
        AddHandler Me.GIDER_CHK3.CheckedChanged, AddressOf GIDER_CHK3_CheckedChanged
        AddHandler Me.GIDER_CHK4.CheckedChanged, AddressOf GIDER_CHK4_CheckedChanged
        AddHandler Me.CEKSEN_CHK1.CheckedChanged, AddressOf CEKSEN_CHK1_CheckedChanged
        AddHandler Me.CEKSEN_CHK2.CheckedChanged, AddressOf CEKSEN_CHK2_CheckedChanged
        AddHandler Me.CEKSEN_CHK3.CheckedChanged, AddressOf CEKSEN_CHK3_CheckedChanged
        AddHandler Me.FATURA_CHK1.CheckedChanged, AddressOf FATURA_CHK1_CheckedChanged
        AddHandler Me.FATURA_CHK2.CheckedChanged, AddressOf FATURA_CHK2_CheckedChanged
        AddHandler Me.FATURA_CHK3.CheckedChanged, AddressOf FATURA_CHK3_CheckedChanged
        Me.ResumeLayout(False)
    End Sub

    ''' <summary>
    ''' One module's tab: its options on the left (the carry / delete choice above, the narrower options
    ''' in the panel), the cards of the new year and those to carry on two tabs.
    ''' </summary>
    Private Sub DEVIR_SAYFASI(ByVal SAYFA As TabPage, ByVal GRUP As GroupBox, ByVal PANEL As Panel, ByVal SECIMLER() As RadioButton,
                              ByVal SECENEKLER() As CheckBox, ByVal SEKMELER As TabControl, ByVal YENI As TabPage, ByVal YENI_LISTE As DataGridView,
                              ByVal DEVIR As TabPage, ByVal DEVIR_LISTE As DataGridView)
        GRUP.Dock = DockStyle.Left
        GRUP.Width = 260
        PANEL.Dock = DockStyle.Fill
        PANEL.Controls.Add(New FlowLayoutPanel With {.Dock = DockStyle.Fill, .FlowDirection = FlowDirection.TopDown})
        PANEL.Controls(0).Controls.AddRange(SECENEKLER)
        Dim UST As New FlowLayoutPanel With {.Dock = DockStyle.Top, .Height = 56, .FlowDirection = FlowDirection.TopDown}
        UST.Controls.AddRange(SECIMLER)
        GRUP.Controls.AddRange({PANEL, UST})
        For Each LISTE As DataGridView In {YENI_LISTE, DEVIR_LISTE}
            LISTE.Dock = DockStyle.Fill
            LISTE.ReadOnly = True
            LISTE.AllowUserToAddRows = False
        Next
        YENI.Controls.Add(YENI_LISTE)
        DEVIR.Controls.Add(DEVIR_LISTE)
        SEKMELER.Dock = DockStyle.Fill
        SEKMELER.TabPages.AddRange({YENI, DEVIR})
        SAYFA.Controls.AddRange({SEKMELER, GRUP})
    End Sub
End Class
End Namespace
