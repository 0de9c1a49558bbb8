Namespace TorvoRio
Partial Public Class Fatura_Ekle

    ''' <summary>
    ''' The view of Fatura_Ekle: every declared control created, named from its field, placed and
    ''' joined to its handlers.
    ''' </summary>
    Private Sub InitializeComponent()
        Me.ClientSize = New Size(1000, 760)
        Me.components = New System.ComponentModel.Container()
        Me.PANEL_TANIMLAR_BAR = New Panel()
        Me.LABEL_FORMBILGI = New Label()
        Me.Label1 = New Label()
        Me.DT_SAAT = New DateTimePicker()
        Me.DT_TARIH = New DateTimePicker()
        Me.DGV_FATURA = New DataGridView()
        Me.Label11 = New Label()
        Me.Label12 = New Label()
        Me.Button_KodUret = New Button()
        Me.Label3 = New Label()
        Me.Button_Kaydet = New Button()
        Me.Button_Vazgec = New Button()
        Me.Label4 = New Label()
        Me.Label2 = New Label()
        Me.Label5 = New Label()
        Me.Label6 = New Label()
        Me.Option_1SatisFiyati = New RadioButton()
        Me.Button_KartiAc = New Button()
        Me.Label8 = New Label()
        Me.Button_Kaldir = New Button()
        Me.Button_Ekle = New Button()
        Me.Label7 = New Label()
        Me.Combo_Alt_Indirim = New DC_COMBO()
        Me.Combo_Kdv = New DC_COMBO()
        Me.Label9 = New Label()
        Me.Text_Aciklama = New DC_TEXT()
        Me.Text_FaturaNo = New DC_TEXT()
        Me.Label_IskontoTutari = New Label()
        Me.Label_AraTutar = New Label()
        Me.Label_KdvTutari = New Label()
        Me.Label_GenelToplamTutar = New Label()
        Me.Button_sorgula = New Button()
        Me.TEXT1 = New DC_TEXT()
        Me.Label_ToplamTutar = New Label()
        Me.Label10 = New Label()
        Me.Check_Temizle = New CheckBox()
        Me.Text_Indirim = New DCF_TEXT()
        Me.Button_CariSec = New Button()
        Me.Label13 = New Label()
        Me.DateTimePicker1 = New DateTimePicker()
        Me.Button_CariDüzenle = New Button()
        Me.Button_Degis = New Button()
        Me.Label14 = New Label()
        Me.ComboSatirIndirim = New DC_COMBO()
        Me.Label15 = New Label()
        Me.ToolTip1 = New ToolTip(Me.components)
        Me.DataGridView1 = New DataGridView()
        Me.ToolTip2 = New ToolTip(Me.components)
        Me.DataGridViewTextBoxColumn1 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New DataGridViewTextBoxColumn()
        Me.Column1 = New DataGridViewButtonColumn()
        Me.CheckBox_Yazdir = New CheckBox()
        Me.Check_StokHareketler = New CheckBox()
        Me.Check_CariHareketler = New CheckBox()
        Me.Label16 = New Label()
        Me.Label17 = New Label()
        Me.Label18 = New Label()
        Me.Label19 = New Label()
        Me.Label20 = New Label()
        Me.Text_VergiNo = New DC_TEXT()
        Me.Text_VergiDairesi = New DC_TEXT()
        Me.Text_Adres = New DC_TEXT()
        Me.Text_Unvani = New DC_TEXT()
        Me.Text_Yetkili = New DC_TEXT()
        Me.TabControl1 = New TabControl()
        Me.TabPage1 = New TabPage()
        Me.TabPage2 = New TabPage()
        Me.Button_TumunuKaldir = New Button()
        Me.Button_Iptal = New Button()
        Me.Panel1 = New Panel()
        Me.GroupBox2 = New GroupBox()
        Me.Button_FaturaHareketSil = New Button()
        Me.Button_FaturaHareketEkle = New Button()
        Me.GroupBox3 = New GroupBox()
        Me.Label_TevkifEdilenKDV = New Label()
        Me.Label22 = New Label()
        Me.LABEL_CARIBILGI = New Label()
        Me.DGV_ISLEMLER = New DataGridView()
        Me.ContextMenuStrip3 = New ContextMenuStrip(Me.components)
        Me.MenuButton_Kasa_Tahsilat_Odeme = New ToolStripMenuItem()
        Me.ToolStripSeparator15 = New ToolStripSeparator()
        Me.MenuButton_Banka_Tahsilat_Odeme = New ToolStripMenuItem()
        Me.ToolStripSeparator16 = New ToolStripSeparator()
        Me.MenuButton_Cek_Tahsilat_Odeme = New ToolStripMenuItem()
        Me.MenuButton_Senet_Tahsilat_Odeme = New ToolStripMenuItem()
        Me.Label23 = New Label()
        Me.Text_GenelKdv = New DC_TEXT()
        Me.Button_KdvAktar = New Button()
        Me.Combo_Tevkifat = New DC_COMBO()
        Me.Label25 = New Label()
        Me.Check_Tevkifat = New CheckBox()
        Me.COMBO_CARIKARTI = New DC_COMBO()
        Me.Panel2 = New Panel()
        Me.Panel4 = New Panel()
        Me.Label_TahsilEdilenKDV = New Label()
        Me.Label24 = New Label()
        Me.TabControl2 = New TabControl()
        Me.TabPage3 = New TabPage()
        Me.TabPage4 = New TabPage()
        Me.C_STOKID = New DataGridViewTextBoxColumn()
        Me.C_SIRA = New DataGridViewTextBoxColumn()
        Me.C_KODU = New DataGridViewTextBoxColumn()
        Me.C_STOKADI = New DataGridViewTextBoxColumn()
        Me.C_MIKTAR = New DataGridViewTextBoxColumn()
        Me.C_BIRIM = New DataGridViewComboBoxColumn()
        Me.C_BIRIMFIYAT = New DataGridViewTextBoxColumn()
        Me.C_INDIRIM = New DataGridViewTextBoxColumn()
        Me.C_ISKONTOSONRASIFIYAT = New DataGridViewTextBoxColumn()
        Me.C_ISKONTOSONRASITUTAR = New DataGridViewTextBoxColumn()
        Me.C_KDV = New DataGridViewTextBoxColumn()
        Me.C_KDVTUTAR = New DataGridViewTextBoxColumn()
        Me.C_TOPLAM = New DataGridViewTextBoxColumn()
        Me.GroupBox1 = New GroupBox()
        Me.C_ID = New DataGridViewTextBoxColumn()
        Me.C_BILGI = New DataGridViewTextBoxColumn()
        Me.C_TARIH = New DataGridViewTextBoxColumn()
        Me.C_TURU = New DataGridViewTextBoxColumn()
        Me.C_ISLEM_ID = New DataGridViewTextBoxColumn()
        Me.C_ISLEM = New DataGridViewTextBoxColumn()
        Me.C_ACIKLAMA = New DataGridViewTextBoxColumn()
        Me.C_TUTAR = New DataGridViewTextBoxColumn()
        Me.C_HAREKETTIPI = New DataGridViewTextBoxColumn()
        Me.Combobox1 = New ComboBox()
        Me.DGV_FATURA.Columns.AddRange(New DataGridViewColumn() {Me.C_STOKID, Me.C_SIRA, Me.C_KODU, Me.C_STOKADI, Me.C_MIKTAR, Me.C_BIRIM, Me.C_BIRIMFIYAT, Me.C_INDIRIM, Me.C_ISKONTOSONRASIFIYAT, Me.C_ISKONTOSONRASITUTAR, Me.C_KDV, Me.C_KDVTUTAR, Me.C_TOPLAM})
        Me.DGV_ISLEMLER.Columns.AddRange(New DataGridViewColumn() {Me.C_ID, Me.C_BILGI, Me.C_TARIH, Me.C_TURU, Me.C_ISLEM_ID, Me.C_ISLEM, Me.C_ACIKLAMA, Me.C_TUTAR, Me.C_HAREKETTIPI})
        Me.DataGridView1.Columns.AddRange(New DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.Column1})
        Me.ContextMenuStrip3.Items.AddRange(New ToolStripItem() {Me.MenuButton_Kasa_Tahsilat_Odeme, Me.ToolStripSeparator15, Me.MenuButton_Banka_Tahsilat_Odeme, Me.ToolStripSeparator16, Me.MenuButton_Cek_Tahsilat_Odeme, Me.MenuButton_Senet_Tahsilat_Odeme})
        Me.TabControl1.TabPages.AddRange(New TabPage() {Me.TabPage1, Me.TabPage2})
        Me.TabControl2.TabPages.AddRange(New TabPage() {Me.TabPage3, Me.TabPage4})
        Me.PANEL_TANIMLAR_BAR.Name = "PANEL_TANIMLAR_BAR"
        Me.LABEL_FORMBILGI.Name = "LABEL_FORMBILGI"
        Me.LABEL_FORMBILGI.Text = "FORMBILGI"
        Me.LABEL_FORMBILGI.AutoSize = True
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Label1"
        Me.Label1.AutoSize = True
        Me.DT_SAAT.Name = "DT_SAAT"
        Me.DT_TARIH.Name = "DT_TARIH"
        Me.DGV_FATURA.Name = "DGV_FATURA"
        Me.DGV_FATURA.AllowUserToAddRows = False
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "Label11"
        Me.Label11.AutoSize = True
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "Label12"
        Me.Label12.AutoSize = True
        Me.Button_KodUret.Name = "Button_KodUret"
        Me.Button_KodUret.Text = "Kod Uret"
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Label3"
        Me.Label3.AutoSize = True
        Me.Button_Kaydet.Name = "Button_Kaydet"
        Me.Button_Kaydet.Text = "Kaydet"
        Me.Button_Vazgec.Name = "Button_Vazgec"
        Me.Button_Vazgec.Text = "Vazgec"
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Label4"
        Me.Label4.AutoSize = True
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Label2"
        Me.Label2.AutoSize = True
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Label5"
        Me.Label5.AutoSize = True
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Label6"
        Me.Label6.AutoSize = True
        Me.Option_1SatisFiyati.Name = "Option_1SatisFiyati"
        Me.Option_1SatisFiyati.Text = "1Satis Fiyati"
        Me.Button_KartiAc.Name = "Button_KartiAc"
        Me.Button_KartiAc.Text = "Karti Ac"
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Label8"
        Me.Label8.AutoSize = True
        Me.Button_Kaldir.Name = "Button_Kaldir"
        Me.Button_Kaldir.Text = "Kaldir"
        Me.Button_Ekle.Name = "Button_Ekle"
        Me.Button_Ekle.Text = "Ekle"
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Label7"
        Me.Label7.AutoSize = True
        Me.Combo_Alt_Indirim.Name = "Combo_Alt_Indirim"
        Me.Combo_Kdv.Name = "Combo_Kdv"
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Label9"
        Me.Label9.AutoSize = True
        Me.Text_Aciklama.Name = "Text_Aciklama"
        Me.Text_FaturaNo.Name = "Text_FaturaNo"
        Me.Label_IskontoTutari.Name = "Label_IskontoTutari"
        Me.Label_IskontoTutari.Text = "Iskonto Tutari"
        Me.Label_IskontoTutari.AutoSize = True
        Me.Label_AraTutar.Name = "Label_AraTutar"
        Me.Label_AraTutar.Text = "Ara Tutar"
        Me.Label_AraTutar.AutoSize = True
        Me.Label_KdvTutari.Name = "Label_KdvTutari"
        Me.Label_KdvTutari.Text = "Kdv Tutari"
        Me.Label_KdvTutari.AutoSize = True
        Me.Label_GenelToplamTutar.Name = "Label_GenelToplamTutar"
        Me.Label_GenelToplamTutar.Text = "Genel Toplam Tutar"
        Me.Label_GenelToplamTutar.AutoSize = True
        Me.Button_sorgula.Name = "Button_sorgula"
        Me.Button_sorgula.Text = "sorgula"
        Me.TEXT1.Name = "TEXT1"
        Me.Label_ToplamTutar.Name = "Label_ToplamTutar"
        Me.Label_ToplamTutar.Text = "Toplam Tutar"
        Me.Label_ToplamTutar.AutoSize = True
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "Label10"
        Me.Label10.AutoSize = True
        Me.Check_Temizle.Name = "Check_Temizle"
        Me.Check_Temizle.Text = "Temizle"
        Me.Text_Indirim.Name = "Text_Indirim"
        Me.Button_CariSec.Name = "Button_CariSec"
        Me.Button_CariSec.Text = "Cari Sec"
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "Label13"
        Me.Label13.AutoSize = True
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.Button_CariDüzenle.Name = "Button_CariDüzenle"
        Me.Button_CariDüzenle.Text = "Cari Düzenle"
        Me.Button_Degis.Name = "Button_Degis"
        Me.Button_Degis.Text = "Degis"
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "Label14"
        Me.Label14.AutoSize = True
        Me.ComboSatirIndirim.Name = "ComboSatirIndirim"
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "Label15"
        Me.Label15.AutoSize = True
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Data Grid View Text Box Column1"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Data Grid View Text Box Column3"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Data Grid View Text Box Column4"
        Me.Column1.Name = "Column1"
        Me.Column1.HeaderText = "Column1"
        Me.CheckBox_Yazdir.Name = "CheckBox_Yazdir"
        Me.CheckBox_Yazdir.Text = "Yazdir"
        Me.Check_StokHareketler.Name = "Check_StokHareketler"
        Me.Check_StokHareketler.Text = "Stok Hareketler"
        Me.Check_CariHareketler.Name = "Check_CariHareketler"
        Me.Check_CariHareketler.Text = "Cari Hareketler"
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "Label16"
        Me.Label16.AutoSize = True
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "Label17"
        Me.Label17.AutoSize = True
        Me.Label18.Name = "Label18"
        Me.Label18.Text = "Label18"
        Me.Label18.AutoSize = True
        Me.Label19.Name = "Label19"
        Me.Label19.Text = "Label19"
        Me.Label19.AutoSize = True
        Me.Label20.Name = "Label20"
        Me.Label20.Text = "Label20"
        Me.Label20.AutoSize = True
        Me.Text_VergiNo.Name = "Text_VergiNo"
        Me.Text_VergiDairesi.Name = "Text_VergiDairesi"
        Me.Text_Adres.Name = "Text_Adres"
        Me.Text_Unvani.Name = "Text_Unvani"
        Me.Text_Yetkili.Name = "Text_Yetkili"
        Me.TabControl1.Name = "TabControl1"
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Text = "Tab Page1"
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Text = "Tab Page2"
        Me.Button_TumunuKaldir.Name = "Button_TumunuKaldir"
        Me.Button_TumunuKaldir.Text = "Tumunu Kaldir"
        Me.Button_Iptal.Name = "Button_Iptal"
        Me.Button_Iptal.Text = "Iptal"
        Me.Panel1.Name = "Panel1"
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Text = "Group Box2"
        Me.Button_FaturaHareketSil.Name = "Button_FaturaHareketSil"
        Me.Button_FaturaHareketSil.Text = "Fatura Hareket Sil"
        Me.Button_FaturaHareketEkle.Name = "Button_FaturaHareketEkle"
        Me.Button_FaturaHareketEkle.Text = "Fatura Hareket Ekle"
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Text = "Group Box3"
        Me.Label_TevkifEdilenKDV.Name = "Label_TevkifEdilenKDV"
        Me.Label_TevkifEdilenKDV.Text = "Tevkif Edilen KDV"
        Me.Label_TevkifEdilenKDV.AutoSize = True
        Me.Label22.Name = "Label22"
        Me.Label22.Text = "Label22"
        Me.Label22.AutoSize = True
        Me.LABEL_CARIBILGI.Name = "LABEL_CARIBILGI"
        Me.LABEL_CARIBILGI.Text = "CARIBILGI"
        Me.LABEL_CARIBILGI.AutoSize = True
        Me.DGV_ISLEMLER.Name = "DGV_ISLEMLER"
        Me.DGV_ISLEMLER.AllowUserToAddRows = False
        ' The payment line (Cls_Fatura.FATURA_ISLEM_EKLE) is twenty cells long; the cells past the
        ' declared columns are kept in hidden ones.
        For SUTUN As Integer = Me.DGV_ISLEMLER.Columns.Count To 19
            Me.DGV_ISLEMLER.Columns.Add(New DataGridViewTextBoxColumn() With {.Visible = False})
        Next
        Me.ContextMenuStrip3.Name = "ContextMenuStrip3"
        Me.MenuButton_Kasa_Tahsilat_Odeme.Name = "MenuButton_Kasa_Tahsilat_Odeme"
        Me.MenuButton_Kasa_Tahsilat_Odeme.Text = "Kasa Tahsilat Odeme"
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.MenuButton_Banka_Tahsilat_Odeme.Name = "MenuButton_Banka_Tahsilat_Odeme"
        Me.MenuButton_Banka_Tahsilat_Odeme.Text = "Banka Tahsilat Odeme"
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.MenuButton_Cek_Tahsilat_Odeme.Name = "MenuButton_Cek_Tahsilat_Odeme"
        Me.MenuButton_Cek_Tahsilat_Odeme.Text = "Cek Tahsilat Odeme"
        Me.MenuButton_Senet_Tahsilat_Odeme.Name = "MenuButton_Senet_Tahsilat_Odeme"
        Me.MenuButton_Senet_Tahsilat_Odeme.Text = "Senet Tahsilat Odeme"
        Me.Label23.Name = "Label23"
        Me.Label23.Text = "Label23"
        Me.Label23.AutoSize = True
        Me.Text_GenelKdv.Name = "Text_GenelKdv"
        Me.Button_KdvAktar.Name = "Button_KdvAktar"
        Me.Button_KdvAktar.Text = "Kdv Aktar"
        Me.Combo_Tevkifat.Name = "Combo_Tevkifat"
        Me.Label25.Name = "Label25"
        Me.Label25.Text = "Label25"
        Me.Label25.AutoSize = True
        Me.Check_Tevkifat.Name = "Check_Tevkifat"
        Me.Check_Tevkifat.Text = "Tevkifat"
        Me.COMBO_CARIKARTI.Name = "COMBO_CARIKARTI"
        Me.Panel2.Name = "Panel2"
        Me.Panel4.Name = "Panel4"
        Me.Label_TahsilEdilenKDV.Name = "Label_TahsilEdilenKDV"
        Me.Label_TahsilEdilenKDV.Text = "Tahsil Edilen KDV"
        Me.Label_TahsilEdilenKDV.AutoSize = True
        Me.Label24.Name = "Label24"
        Me.Label24.Text = "Label24"
        Me.Label24.AutoSize = True
        Me.TabControl2.Name = "TabControl2"
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Text = "Tab Page3"
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Text = "Tab Page4"
        Me.C_STOKID.Name = "C_STOKID"
        Me.C_STOKID.HeaderText = "STOKID"
        Me.C_SIRA.Name = "C_SIRA"
        Me.C_SIRA.HeaderText = "SIRA"
        Me.C_KODU.Name = "C_KODU"
        Me.C_KODU.HeaderText = "KODU"
        Me.C_STOKADI.Name = "C_STOKADI"
        Me.C_STOKADI.HeaderText = "STOKADI"
        Me.C_MIKTAR.Name = "C_MIKTAR"
        Me.C_MIKTAR.HeaderText = "MIKTAR"
        Me.C_BIRIM.Name = "C_BIRIM"
        Me.C_BIRIM.HeaderText = "BIRIM"
        Me.C_BIRIMFIYAT.Name = "C_BIRIMFIYAT"
        Me.C_BIRIMFIYAT.HeaderText = "BIRIMFIYAT"
        Me.C_INDIRIM.Name = "C_INDIRIM"
        Me.C_INDIRIM.HeaderText = "INDIRIM"
        Me.C_ISKONTOSONRASIFIYAT.Name = "C_ISKONTOSONRASIFIYAT"
        Me.C_ISKONTOSONRASIFIYAT.HeaderText = "ISKONTOSONRASIFIYAT"
        Me.C_ISKONTOSONRASITUTAR.Name = "C_ISKONTOSONRASITUTAR"
        Me.C_ISKONTOSONRASITUTAR.HeaderText = "ISKONTOSONRASITUTAR"
        Me.C_KDV.Name = "C_KDV"
        Me.C_KDV.HeaderText = "KDV"
        Me.C_KDVTUTAR.Name = "C_KDVTUTAR"
        Me.C_KDVTUTAR.HeaderText = "KDVTUTAR"
        Me.C_TOPLAM.Name = "C_TOPLAM"
        Me.C_TOPLAM.HeaderText = "TOPLAM"
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Text = "Group Box1"
        Me.C_ID.Name = "C_ID"
        Me.C_ID.HeaderText = "ID"
        Me.C_BILGI.Name = "C_BILGI"
        Me.C_BILGI.HeaderText = "BILGI"
        Me.C_TARIH.Name = "C_TARIH"
        Me.C_TARIH.HeaderText = "TARIH"
        Me.C_TURU.Name = "C_TURU"
        Me.C_TURU.HeaderText = "TURU"
        Me.C_ISLEM_ID.Name = "C_ISLEM_ID"
        Me.C_ISLEM_ID.HeaderText = "ISLEM ID"
        Me.C_ISLEM.Name = "C_ISLEM"
        Me.C_ISLEM.HeaderText = "ISLEM"
        Me.C_ACIKLAMA.Name = "C_ACIKLAMA"
        Me.C_ACIKLAMA.HeaderText = "ACIKLAMA"
        Me.C_TUTAR.Name = "C_TUTAR"
        Me.C_TUTAR.HeaderText = "TUTAR"
        Me.C_HAREKETTIPI.Name = "C_HAREKETTIPI"
        Me.C_HAREKETTIPI.HeaderText = "HAREKETTIPI"
        Me.Combobox1.Name = "Combobox1"
        Me.PANEL_TANIMLAR_BAR.Size = New Size(1000, 40)
        Me.PANEL_TANIMLAR_BAR.Dock = DockStyle.Top
        Me.Panel1.Size = New Size(1000, 120)
        Me.Panel1.Dock = DockStyle.Bottom
        Me.TabControl1.Dock = DockStyle.Fill
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.PANEL_TANIMLAR_BAR)
        Me.Controls.Add(Me.Panel1)
        Me.LABEL_FORMBILGI.Dock = DockStyle.Fill
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.LABEL_FORMBILGI)
        Me.Button_Kaydet.Location = New Point(8, 8)
        Me.Button_Kaydet.Size = New Size(110, 28)
        Me.Button_Vazgec.Location = New Point(124, 8)
        Me.Button_Vazgec.Size = New Size(110, 28)
        Me.Label_IskontoTutari.Location = New Point(240, 8)
        Me.Label_IskontoTutari.Size = New Size(110, 20)
        Me.Label_AraTutar.Location = New Point(356, 8)
        Me.Label_AraTutar.Size = New Size(110, 20)
        Me.Label_KdvTutari.Location = New Point(472, 8)
        Me.Label_KdvTutari.Size = New Size(110, 20)
        Me.Label_GenelToplamTutar.Location = New Point(588, 8)
        Me.Label_GenelToplamTutar.Size = New Size(110, 20)
        Me.Label_ToplamTutar.Location = New Point(704, 8)
        Me.Label_ToplamTutar.Size = New Size(110, 20)
        Me.Label10.Location = New Point(820, 8)
        Me.Label10.Size = New Size(110, 20)
        Me.CheckBox_Yazdir.Location = New Point(8, 42)
        Me.CheckBox_Yazdir.Size = New Size(150, 22)
        Me.Check_StokHareketler.Location = New Point(164, 42)
        Me.Check_StokHareketler.Size = New Size(150, 22)
        Me.Check_CariHareketler.Location = New Point(320, 42)
        Me.Check_CariHareketler.Size = New Size(150, 22)
        Me.Button_Iptal.Location = New Point(476, 42)
        Me.Button_Iptal.Size = New Size(110, 28)
        Me.Label_TevkifEdilenKDV.Location = New Point(592, 42)
        Me.Label_TevkifEdilenKDV.Size = New Size(110, 20)
        Me.Label22.Location = New Point(708, 42)
        Me.Label22.Size = New Size(110, 20)
        Me.Label_TahsilEdilenKDV.Location = New Point(824, 42)
        Me.Label_TahsilEdilenKDV.Size = New Size(110, 20)
        Me.Label24.Location = New Point(8, 76)
        Me.Label24.Size = New Size(110, 20)
        Me.Combobox1.Location = New Point(124, 76)
        Me.Combobox1.Size = New Size(160, 22)
        Me.Panel1.Controls.Add(Me.Button_Kaydet)
        Me.Panel1.Controls.Add(Me.Button_Vazgec)
        Me.Panel1.Controls.Add(Me.Label_IskontoTutari)
        Me.Panel1.Controls.Add(Me.Label_AraTutar)
        Me.Panel1.Controls.Add(Me.Label_KdvTutari)
        Me.Panel1.Controls.Add(Me.Label_GenelToplamTutar)
        Me.Panel1.Controls.Add(Me.Label_ToplamTutar)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.CheckBox_Yazdir)
        Me.Panel1.Controls.Add(Me.Check_StokHareketler)
        Me.Panel1.Controls.Add(Me.Check_CariHareketler)
        Me.Panel1.Controls.Add(Me.Button_Iptal)
        Me.Panel1.Controls.Add(Me.Label_TevkifEdilenKDV)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.Label_TahsilEdilenKDV)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.Combobox1)
        Me.Button_FaturaHareketSil.Location = New Point(8, 8)
        Me.Button_FaturaHareketSil.Size = New Size(110, 28)
        Me.Button_FaturaHareketEkle.Location = New Point(124, 8)
        Me.Button_FaturaHareketEkle.Size = New Size(110, 28)
        Me.LABEL_CARIBILGI.Location = New Point(240, 8)
        Me.LABEL_CARIBILGI.Size = New Size(110, 20)
        Me.GroupBox2.Controls.Add(Me.Button_FaturaHareketSil)
        Me.GroupBox2.Controls.Add(Me.Button_FaturaHareketEkle)
        Me.GroupBox2.Controls.Add(Me.LABEL_CARIBILGI)
        Me.Label1.Location = New Point(8, 8)
        Me.Label1.Size = New Size(110, 20)
        Me.DT_SAAT.Location = New Point(124, 8)
        Me.DT_SAAT.Size = New Size(160, 22)
        Me.DT_TARIH.Location = New Point(290, 8)
        Me.DT_TARIH.Size = New Size(160, 22)
        Me.Label11.Location = New Point(456, 8)
        Me.Label11.Size = New Size(110, 20)
        Me.Label12.Location = New Point(572, 8)
        Me.Label12.Size = New Size(110, 20)
        Me.Button_KodUret.Location = New Point(688, 8)
        Me.Button_KodUret.Size = New Size(110, 28)
        Me.Label3.Location = New Point(804, 8)
        Me.Label3.Size = New Size(110, 20)
        Me.Label4.Location = New Point(8, 42)
        Me.Label4.Size = New Size(110, 20)
        Me.Label2.Location = New Point(124, 42)
        Me.Label2.Size = New Size(110, 20)
        Me.Label5.Location = New Point(240, 42)
        Me.Label5.Size = New Size(110, 20)
        Me.Label6.Location = New Point(356, 42)
        Me.Label6.Size = New Size(110, 20)
        Me.Option_1SatisFiyati.Location = New Point(472, 42)
        Me.Option_1SatisFiyati.Size = New Size(150, 22)
        Me.Button_KartiAc.Location = New Point(628, 42)
        Me.Button_KartiAc.Size = New Size(110, 28)
        Me.Label8.Location = New Point(744, 42)
        Me.Label8.Size = New Size(110, 20)
        Me.Button_Kaldir.Location = New Point(860, 42)
        Me.Button_Kaldir.Size = New Size(110, 28)
        Me.Button_Ekle.Location = New Point(8, 76)
        Me.Button_Ekle.Size = New Size(110, 28)
        Me.Label7.Location = New Point(124, 76)
        Me.Label7.Size = New Size(110, 20)
        Me.Combo_Alt_Indirim.Location = New Point(240, 76)
        Me.Combo_Alt_Indirim.Size = New Size(160, 22)
        Me.Combo_Kdv.Location = New Point(406, 76)
        Me.Combo_Kdv.Size = New Size(160, 22)
        Me.Label9.Location = New Point(572, 76)
        Me.Label9.Size = New Size(110, 20)
        Me.Text_Aciklama.Location = New Point(8, 110)
        Me.Text_Aciklama.Size = New Size(300, 22)
        Me.Text_FaturaNo.Location = New Point(314, 110)
        Me.Text_FaturaNo.Size = New Size(160, 22)
        Me.Button_sorgula.Location = New Point(480, 110)
        Me.Button_sorgula.Size = New Size(110, 28)
        Me.TEXT1.Location = New Point(596, 110)
        Me.TEXT1.Size = New Size(160, 22)
        Me.Check_Temizle.Location = New Point(762, 110)
        Me.Check_Temizle.Size = New Size(150, 22)
        Me.Text_Indirim.Location = New Point(8, 144)
        Me.Text_Indirim.Size = New Size(160, 22)
        Me.Button_CariSec.Location = New Point(174, 144)
        Me.Button_CariSec.Size = New Size(110, 28)
        Me.Label13.Location = New Point(290, 144)
        Me.Label13.Size = New Size(110, 20)
        Me.DateTimePicker1.Location = New Point(406, 144)
        Me.DateTimePicker1.Size = New Size(160, 22)
        Me.Button_CariDüzenle.Location = New Point(572, 144)
        Me.Button_CariDüzenle.Size = New Size(110, 28)
        Me.Button_Degis.Location = New Point(688, 144)
        Me.Button_Degis.Size = New Size(110, 28)
        Me.Label14.Location = New Point(804, 144)
        Me.Label14.Size = New Size(110, 20)
        Me.ComboSatirIndirim.Location = New Point(8, 178)
        Me.ComboSatirIndirim.Size = New Size(160, 22)
        Me.Label15.Location = New Point(174, 178)
        Me.Label15.Size = New Size(110, 20)
        Me.Button_TumunuKaldir.Location = New Point(290, 178)
        Me.Button_TumunuKaldir.Size = New Size(110, 28)
        Me.GroupBox3.Location = New Point(406, 178)
        Me.GroupBox3.Size = New Size(120, 40)
        Me.Label23.Location = New Point(532, 178)
        Me.Label23.Size = New Size(110, 20)
        Me.Text_GenelKdv.Location = New Point(648, 178)
        Me.Text_GenelKdv.Size = New Size(160, 22)
        Me.Button_KdvAktar.Location = New Point(814, 178)
        Me.Button_KdvAktar.Size = New Size(110, 28)
        Me.Combo_Tevkifat.Location = New Point(8, 224)
        Me.Combo_Tevkifat.Size = New Size(160, 22)
        Me.Label25.Location = New Point(174, 224)
        Me.Label25.Size = New Size(110, 20)
        Me.Check_Tevkifat.Location = New Point(290, 224)
        Me.Check_Tevkifat.Size = New Size(150, 22)
        Me.COMBO_CARIKARTI.Location = New Point(446, 224)
        Me.COMBO_CARIKARTI.Size = New Size(160, 22)
        Me.Panel2.Location = New Point(612, 224)
        Me.Panel2.Size = New Size(60, 30)
        Me.Panel4.Location = New Point(678, 224)
        Me.Panel4.Size = New Size(60, 30)
        Me.TabControl2.Location = New Point(8, 260)
        Me.TabControl2.Size = New Size(640, 150)
        Me.GroupBox1.Location = New Point(654, 260)
        Me.GroupBox1.Size = New Size(120, 40)
        Me.DGV_FATURA.Size = New Size(980, 190)
        Me.DGV_FATURA.Dock = DockStyle.Bottom
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.DT_SAAT)
        Me.TabPage1.Controls.Add(Me.DT_TARIH)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.Button_KodUret)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Option_1SatisFiyati)
        Me.TabPage1.Controls.Add(Me.Button_KartiAc)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.Button_Kaldir)
        Me.TabPage1.Controls.Add(Me.Button_Ekle)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Combo_Alt_Indirim)
        Me.TabPage1.Controls.Add(Me.Combo_Kdv)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.Text_Aciklama)
        Me.TabPage1.Controls.Add(Me.Text_FaturaNo)
        Me.TabPage1.Controls.Add(Me.Button_sorgula)
        Me.TabPage1.Controls.Add(Me.TEXT1)
        Me.TabPage1.Controls.Add(Me.Check_Temizle)
        Me.TabPage1.Controls.Add(Me.Text_Indirim)
        Me.TabPage1.Controls.Add(Me.Button_CariSec)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.DateTimePicker1)
        Me.TabPage1.Controls.Add(Me.Button_CariDüzenle)
        Me.TabPage1.Controls.Add(Me.Button_Degis)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.ComboSatirIndirim)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.Button_TumunuKaldir)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.Label23)
        Me.TabPage1.Controls.Add(Me.Text_GenelKdv)
        Me.TabPage1.Controls.Add(Me.Button_KdvAktar)
        Me.TabPage1.Controls.Add(Me.Combo_Tevkifat)
        Me.TabPage1.Controls.Add(Me.Label25)
        Me.TabPage1.Controls.Add(Me.Check_Tevkifat)
        Me.TabPage1.Controls.Add(Me.COMBO_CARIKARTI)
        Me.TabPage1.Controls.Add(Me.Panel2)
        Me.TabPage1.Controls.Add(Me.Panel4)
        Me.TabPage1.Controls.Add(Me.TabControl2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.DGV_FATURA)
        Me.GroupBox2.Size = New Size(980, 60)
        Me.GroupBox2.Dock = DockStyle.Top
        Me.DGV_ISLEMLER.Dock = DockStyle.Fill
        Me.TabPage2.Controls.Add(Me.DGV_ISLEMLER)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.Label16.Location = New Point(8, 8)
        Me.Label16.Size = New Size(110, 20)
        Me.Label17.Location = New Point(124, 8)
        Me.Label17.Size = New Size(110, 20)
        Me.Label18.Location = New Point(240, 8)
        Me.Label18.Size = New Size(110, 20)
        Me.Label19.Location = New Point(356, 8)
        Me.Label19.Size = New Size(110, 20)
        Me.Label20.Location = New Point(472, 8)
        Me.Label20.Size = New Size(110, 20)
        Me.Text_VergiNo.Location = New Point(588, 8)
        Me.Text_VergiNo.Size = New Size(160, 22)
        Me.Text_VergiDairesi.Location = New Point(754, 8)
        Me.Text_VergiDairesi.Size = New Size(160, 22)
        Me.Text_Adres.Location = New Point(8, 36)
        Me.Text_Adres.Size = New Size(300, 22)
        Me.Text_Unvani.Location = New Point(314, 36)
        Me.Text_Unvani.Size = New Size(160, 22)
        Me.Text_Yetkili.Location = New Point(480, 36)
        Me.Text_Yetkili.Size = New Size(160, 22)
        Me.TabPage3.Controls.Add(Me.Label16)
        Me.TabPage3.Controls.Add(Me.Label17)
        Me.TabPage3.Controls.Add(Me.Label18)
        Me.TabPage3.Controls.Add(Me.Label19)
        Me.TabPage3.Controls.Add(Me.Label20)
        Me.TabPage3.Controls.Add(Me.Text_VergiNo)
        Me.TabPage3.Controls.Add(Me.Text_VergiDairesi)
        Me.TabPage3.Controls.Add(Me.Text_Adres)
        Me.TabPage3.Controls.Add(Me.Text_Unvani)
        Me.TabPage3.Controls.Add(Me.Text_Yetkili)
        Me.DataGridView1.Dock = DockStyle.Fill
        Me.TabPage4.Controls.Add(Me.DataGridView1)
        Me.DGV_ISLEMLER.ContextMenuStrip = Me.ContextMenuStrip3
        AddHandler Me.Load, AddressOf ShowDialog
        AddHandler Me.Load, AddressOf ClearContext
        AddHandler Me.FormClosing, AddressOf STK_HRK_FormClosing
        AddHandler Me.TEXT1.KeyDown, AddressOf STK_HRK_KeyDown
        AddHandler Me.Button_Vazgec.Click, AddressOf BuildActivator
        AddHandler Me.Button_Ekle.Click, AddressOf DisableSolution
        AddHandler Me.DGV_FATURA.CellClick, AddressOf SplitMenu
        AddHandler Me.Button_Degis.Click, AddressOf AddPage
        AddHandler Me.Button_Kaldir.Click, AddressOf ResolveMenu
        AddHandler Me.Button_TumunuKaldir.Click, AddressOf SplitMemory
        AddHandler Me.Button_KartiAc.Click, AddressOf DisposeOptions
        AddHandler Me.Text_Indirim.KeyPress, AddressOf SplitMenu
        AddHandler Me.Text_GenelKdv.KeyPress, AddressOf ClearContext
        AddHandler Me.Button_Kaydet.Click, AddressOf CleanClient
        AddHandler Me.COMBO_CARIKARTI.SelectedIndexChanged, AddressOf SaveSymbol
        AddHandler Me.TEXT1.KeyDown, AddressOf BuildActivator
        AddHandler Me.Button_CariSec.Click, AddressOf ExtractCommand
        AddHandler Me.Button_FaturaHareketEkle.Click, AddressOf ODEME_MENUSU_Click
        AddHandler Me.Button_CariDüzenle.Click, AddressOf CARI_BILGI_Click
        AddHandler Me.MenuButton_Kasa_Tahsilat_Odeme.Click, AddressOf ODEME_Click
        AddHandler Me.MenuButton_Banka_Tahsilat_Odeme.Click, AddressOf ODEME_Click
        AddHandler Me.MenuButton_Cek_Tahsilat_Odeme.Click, AddressOf ODEME_Click
        AddHandler Me.MenuButton_Senet_Tahsilat_Odeme.Click, AddressOf ODEME_Click
        Me.Name = "Fatura_Ekle"
        Me.Text = "Fatura"
    End Sub
End Class
End Namespace
