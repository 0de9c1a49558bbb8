Namespace TorvoRio
Partial Public Class RAPOR_FATURA_HAREKETLER

    ''' <summary>
    ''' The view of RAPOR_FATURA_HAREKETLER: every declared control created, named from its field, placed and
    ''' joined to its handlers.
    ''' </summary>
    Private Sub InitializeComponent()
        Me.ClientSize = New Size(1000, 600)
        Me.Button_Yazdir = New Button()
        Me.Button_Ara = New Button()
        Me.DT_TARIH1 = New DateTimePicker()
        Me.Label1 = New Label()
        Me.DT_TARIH2 = New DateTimePicker()
        Me.Label2 = New Label()
        Me.DGV_FATURA = New DataGridView()
        Me.Label7 = New Label()
        Me.Combo_Cari = New DC_COMBO()
        Me.Combo_Kdv = New DC_COMBO()
        Me.Label5 = New Label()
        Me.Label6 = New Label()
        Me.Combo_FaturaTuru = New DC_COMBO()
        Me.Combo_Durum = New DC_COMBO()
        Me.Label3 = New Label()
        Me.Label8 = New Label()
        Me.Text_FaturaNo = New DC_TEXT()
        Me.Label9 = New Label()
        Me.Text_Aciklama = New DC_TEXT()
        Me.Label10 = New Label()
        Me.Label11 = New Label()
        Me.TextTutar1 = New DCF_TEXT()
        Me.Text_Tutar2 = New DCF_TEXT()
        Me.Label12 = New Label()
        Me.DT_VADE = New DateTimePicker()
        Me.Panel2 = New Panel()
        Me.TabControl1 = New TabControl()
        Me.TabPage1 = New TabPage()
        Me.TabPage2 = New TabPage()
        Me.Panel3 = New Panel()
        Me.Panel4 = New Panel()
        Me.LBL_SATISIADE_FATURA_TUTARI = New Label()
        Me.Label34 = New Label()
        Me.Label35 = New Label()
        Me.LBL_SATISTANIADE_FATURA_SAYISI = New Label()
        Me.Label37 = New Label()
        Me.Label38 = New Label()
        Me.Panel7 = New Panel()
        Me.LBL_ALISIADE_FATURA_TUTARI = New Label()
        Me.Label40 = New Label()
        Me.Label41 = New Label()
        Me.LBL_ALISTANIADE_FATURA_SAYISI = New Label()
        Me.Label43 = New Label()
        Me.Label44 = New Label()
        Me.Panel11 = New Panel()
        Me.LBL_SATIS_FATURA_TUTARI = New Label()
        Me.Label46 = New Label()
        Me.Label47 = New Label()
        Me.LBL_SATIS_FATURA_SAYISI = New Label()
        Me.Label49 = New Label()
        Me.Label50 = New Label()
        Me.Panel12 = New Panel()
        Me.LBL_ALIS_FATURA_TUTARI = New Label()
        Me.Label52 = New Label()
        Me.Label53 = New Label()
        Me.LBL_ALIS_FATURA_SAYISI = New Label()
        Me.Label55 = New Label()
        Me.Label56 = New Label()
        Me.TabPage3 = New TabPage()
        Me.Panel18 = New Panel()
        Me.Panel19 = New Panel()
        Me.LBL_SATISTANIADE_ISKONTO_TUTARI = New Label()
        Me.Label82 = New Label()
        Me.Label83 = New Label()
        Me.Panel20 = New Panel()
        Me.LBL_ALISTANIADE_ISKONTO_TUTARI = New Label()
        Me.Label88 = New Label()
        Me.Label89 = New Label()
        Me.Panel21 = New Panel()
        Me.LBL_SATIS_ISKONTO_TUTARI = New Label()
        Me.Label94 = New Label()
        Me.Label95 = New Label()
        Me.Panel22 = New Panel()
        Me.LBL_ALIS_ISKONTO_TUTARI = New Label()
        Me.Label100 = New Label()
        Me.Label101 = New Label()
        Me.DataGridView1 = New DataGridView()
        Me.Button_CariSec = New Button()
        Me.C_FATURA_ID = New DataGridViewTextBoxColumn()
        Me.C_TARIH = New DataGridViewTextBoxColumn()
        Me.C_NUMARASI = New DataGridViewTextBoxColumn()
        Me.C_TURU = New DataGridViewTextBoxColumn()
        Me.C_CARI = New DataGridViewTextBoxColumn()
        Me.C_FATURATOPLAMI = New DataGridViewTextBoxColumn()
        Me.C_ISKONTOTUTAR = New DataGridViewTextBoxColumn()
        Me.C_AraTutar = New DataGridViewTextBoxColumn()
        Me.C_KDVTUTARI = New DataGridViewTextBoxColumn()
        Me.C_GENELTOPLAMTUTAR = New DataGridViewTextBoxColumn()
        Me.C_VADE = New DataGridViewTextBoxColumn()
        Me.C_DURUMU = New DataGridViewTextBoxColumn()
        Me.Button_KaydiAc = New Button()
        Me.Button_Temizle = New Button()
        Me.Panel1 = New Panel()
        Me.Check_TarihEkle = New CheckBox()
        Me.Check_Vade = New CheckBox()
        Me.C1_KdvOran = New DataGridViewTextBoxColumn()
        Me.C1_AlisKdvTutar = New DataGridViewTextBoxColumn()
        Me.C1_SatisKdvTutar = New DataGridViewTextBoxColumn()
        Me.C1_AlistanIadeKdvTutar = New DataGridViewTextBoxColumn()
        Me.C1_SatistanIadeKdvTutar = New DataGridViewTextBoxColumn()
        Me.Btn_Dizayn = New Button()
        Me.BTN_SIL = New Button()
        Me.DGV_FATURA.Columns.AddRange(New DataGridViewColumn() {Me.C_FATURA_ID, Me.C_TARIH, Me.C_NUMARASI, Me.C_TURU, Me.C_CARI, Me.C_FATURATOPLAMI, Me.C_ISKONTOTUTAR, Me.C_AraTutar, Me.C_KDVTUTARI, Me.C_GENELTOPLAMTUTAR, Me.C_VADE, Me.C_DURUMU})
        Me.DataGridView1.Columns.AddRange(New DataGridViewColumn() {Me.C1_KdvOran, Me.C1_AlisKdvTutar, Me.C1_SatisKdvTutar, Me.C1_AlistanIadeKdvTutar, Me.C1_SatistanIadeKdvTutar})
        Me.TabControl1.TabPages.AddRange(New TabPage() {Me.TabPage1, Me.TabPage2, Me.TabPage3})
        Me.Button_Yazdir.Name = "Button_Yazdir"
        Me.Button_Yazdir.Text = "Yazdir"
        Me.Button_Ara.Name = "Button_Ara"
        Me.Button_Ara.Text = "Ara"
        Me.DT_TARIH1.Name = "DT_TARIH1"
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Label1"
        Me.Label1.AutoSize = True
        Me.DT_TARIH2.Name = "DT_TARIH2"
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Label2"
        Me.Label2.AutoSize = True
        Me.DGV_FATURA.Name = "DGV_FATURA"
        Me.DGV_FATURA.AllowUserToAddRows = False
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Label7"
        Me.Label7.AutoSize = True
        Me.Combo_Cari.Name = "Combo_Cari"
        Me.Combo_Kdv.Name = "Combo_Kdv"
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Label5"
        Me.Label5.AutoSize = True
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Label6"
        Me.Label6.AutoSize = True
        Me.Combo_FaturaTuru.Name = "Combo_FaturaTuru"
        Me.Combo_Durum.Name = "Combo_Durum"
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Label3"
        Me.Label3.AutoSize = True
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Label8"
        Me.Label8.AutoSize = True
        Me.Text_FaturaNo.Name = "Text_FaturaNo"
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Label9"
        Me.Label9.AutoSize = True
        Me.Text_Aciklama.Name = "Text_Aciklama"
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "Label10"
        Me.Label10.AutoSize = True
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "Label11"
        Me.Label11.AutoSize = True
        Me.TextTutar1.Name = "TextTutar1"
        Me.Text_Tutar2.Name = "Text_Tutar2"
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "Label12"
        Me.Label12.AutoSize = True
        Me.DT_VADE.Name = "DT_VADE"
        Me.Panel2.Name = "Panel2"
        Me.TabControl1.Name = "TabControl1"
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Text = "Tab Page1"
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Text = "Tab Page2"
        Me.Panel3.Name = "Panel3"
        Me.Panel4.Name = "Panel4"
        Me.LBL_SATISIADE_FATURA_TUTARI.Name = "LBL_SATISIADE_FATURA_TUTARI"
        Me.LBL_SATISIADE_FATURA_TUTARI.Text = "SATISIADE FATURA TUTARI"
        Me.LBL_SATISIADE_FATURA_TUTARI.AutoSize = True
        Me.Label34.Name = "Label34"
        Me.Label34.Text = "Label34"
        Me.Label34.AutoSize = True
        Me.Label35.Name = "Label35"
        Me.Label35.Text = "Label35"
        Me.Label35.AutoSize = True
        Me.LBL_SATISTANIADE_FATURA_SAYISI.Name = "LBL_SATISTANIADE_FATURA_SAYISI"
        Me.LBL_SATISTANIADE_FATURA_SAYISI.Text = "SATISTANIADE FATURA SAYISI"
        Me.LBL_SATISTANIADE_FATURA_SAYISI.AutoSize = True
        Me.Label37.Name = "Label37"
        Me.Label37.Text = "Label37"
        Me.Label37.AutoSize = True
        Me.Label38.Name = "Label38"
        Me.Label38.Text = "Label38"
        Me.Label38.AutoSize = True
        Me.Panel7.Name = "Panel7"
        Me.LBL_ALISIADE_FATURA_TUTARI.Name = "LBL_ALISIADE_FATURA_TUTARI"
        Me.LBL_ALISIADE_FATURA_TUTARI.Text = "ALISIADE FATURA TUTARI"
        Me.LBL_ALISIADE_FATURA_TUTARI.AutoSize = True
        Me.Label40.Name = "Label40"
        Me.Label40.Text = "Label40"
        Me.Label40.AutoSize = True
        Me.Label41.Name = "Label41"
        Me.Label41.Text = "Label41"
        Me.Label41.AutoSize = True
        Me.LBL_ALISTANIADE_FATURA_SAYISI.Name = "LBL_ALISTANIADE_FATURA_SAYISI"
        Me.LBL_ALISTANIADE_FATURA_SAYISI.Text = "ALISTANIADE FATURA SAYISI"
        Me.LBL_ALISTANIADE_FATURA_SAYISI.AutoSize = True
        Me.Label43.Name = "Label43"
        Me.Label43.Text = "Label43"
        Me.Label43.AutoSize = True
        Me.Label44.Name = "Label44"
        Me.Label44.Text = "Label44"
        Me.Label44.AutoSize = True
        Me.Panel11.Name = "Panel11"
        Me.LBL_SATIS_FATURA_TUTARI.Name = "LBL_SATIS_FATURA_TUTARI"
        Me.LBL_SATIS_FATURA_TUTARI.Text = "SATIS FATURA TUTARI"
        Me.LBL_SATIS_FATURA_TUTARI.AutoSize = True
        Me.Label46.Name = "Label46"
        Me.Label46.Text = "Label46"
        Me.Label46.AutoSize = True
        Me.Label47.Name = "Label47"
        Me.Label47.Text = "Label47"
        Me.Label47.AutoSize = True
        Me.LBL_SATIS_FATURA_SAYISI.Name = "LBL_SATIS_FATURA_SAYISI"
        Me.LBL_SATIS_FATURA_SAYISI.Text = "SATIS FATURA SAYISI"
        Me.LBL_SATIS_FATURA_SAYISI.AutoSize = True
        Me.Label49.Name = "Label49"
        Me.Label49.Text = "Label49"
        Me.Label49.AutoSize = True
        Me.Label50.Name = "Label50"
        Me.Label50.Text = "Label50"
        Me.Label50.AutoSize = True
        Me.Panel12.Name = "Panel12"
        Me.LBL_ALIS_FATURA_TUTARI.Name = "LBL_ALIS_FATURA_TUTARI"
        Me.LBL_ALIS_FATURA_TUTARI.Text = "ALIS FATURA TUTARI"
        Me.LBL_ALIS_FATURA_TUTARI.AutoSize = True
        Me.Label52.Name = "Label52"
        Me.Label52.Text = "Label52"
        Me.Label52.AutoSize = True
        Me.Label53.Name = "Label53"
        Me.Label53.Text = "Label53"
        Me.Label53.AutoSize = True
        Me.LBL_ALIS_FATURA_SAYISI.Name = "LBL_ALIS_FATURA_SAYISI"
        Me.LBL_ALIS_FATURA_SAYISI.Text = "ALIS FATURA SAYISI"
        Me.LBL_ALIS_FATURA_SAYISI.AutoSize = True
        Me.Label55.Name = "Label55"
        Me.Label55.Text = "Label55"
        Me.Label55.AutoSize = True
        Me.Label56.Name = "Label56"
        Me.Label56.Text = "Label56"
        Me.Label56.AutoSize = True
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Text = "Tab Page3"
        Me.Panel18.Name = "Panel18"
        Me.Panel19.Name = "Panel19"
        Me.LBL_SATISTANIADE_ISKONTO_TUTARI.Name = "LBL_SATISTANIADE_ISKONTO_TUTARI"
        Me.LBL_SATISTANIADE_ISKONTO_TUTARI.Text = "SATISTANIADE ISKONTO TUTARI"
        Me.LBL_SATISTANIADE_ISKONTO_TUTARI.AutoSize = True
        Me.Label82.Name = "Label82"
        Me.Label82.Text = "Label82"
        Me.Label82.AutoSize = True
        Me.Label83.Name = "Label83"
        Me.Label83.Text = "Label83"
        Me.Label83.AutoSize = True
        Me.Panel20.Name = "Panel20"
        Me.LBL_ALISTANIADE_ISKONTO_TUTARI.Name = "LBL_ALISTANIADE_ISKONTO_TUTARI"
        Me.LBL_ALISTANIADE_ISKONTO_TUTARI.Text = "ALISTANIADE ISKONTO TUTARI"
        Me.LBL_ALISTANIADE_ISKONTO_TUTARI.AutoSize = True
        Me.Label88.Name = "Label88"
        Me.Label88.Text = "Label88"
        Me.Label88.AutoSize = True
        Me.Label89.Name = "Label89"
        Me.Label89.Text = "Label89"
        Me.Label89.AutoSize = True
        Me.Panel21.Name = "Panel21"
        Me.LBL_SATIS_ISKONTO_TUTARI.Name = "LBL_SATIS_ISKONTO_TUTARI"
        Me.LBL_SATIS_ISKONTO_TUTARI.Text = "SATIS ISKONTO TUTARI"
        Me.LBL_SATIS_ISKONTO_TUTARI.AutoSize = True
        Me.Label94.Name = "Label94"
        Me.Label94.Text = "Label94"
        Me.Label94.AutoSize = True
        Me.Label95.Name = "Label95"
        Me.Label95.Text = "Label95"
        Me.Label95.AutoSize = True
        Me.Panel22.Name = "Panel22"
        Me.LBL_ALIS_ISKONTO_TUTARI.Name = "LBL_ALIS_ISKONTO_TUTARI"
        Me.LBL_ALIS_ISKONTO_TUTARI.Text = "ALIS ISKONTO TUTARI"
        Me.LBL_ALIS_ISKONTO_TUTARI.AutoSize = True
        Me.Label100.Name = "Label100"
        Me.Label100.Text = "Label100"
        Me.Label100.AutoSize = True
        Me.Label101.Name = "Label101"
        Me.Label101.Text = "Label101"
        Me.Label101.AutoSize = True
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.AllowUserToAddRows = False
        Me.Button_CariSec.Name = "Button_CariSec"
        Me.Button_CariSec.Text = "Cari Sec"
        Me.C_FATURA_ID.Name = "C_FATURA_ID"
        Me.C_FATURA_ID.HeaderText = "FATURA ID"
        Me.C_TARIH.Name = "C_TARIH"
        Me.C_TARIH.HeaderText = "TARIH"
        Me.C_NUMARASI.Name = "C_NUMARASI"
        Me.C_NUMARASI.HeaderText = "NUMARASI"
        Me.C_TURU.Name = "C_TURU"
        Me.C_TURU.HeaderText = "TURU"
        Me.C_CARI.Name = "C_CARI"
        Me.C_CARI.HeaderText = "CARI"
        Me.C_FATURATOPLAMI.Name = "C_FATURATOPLAMI"
        Me.C_FATURATOPLAMI.HeaderText = "FATURATOPLAMI"
        Me.C_ISKONTOTUTAR.Name = "C_ISKONTOTUTAR"
        Me.C_ISKONTOTUTAR.HeaderText = "ISKONTOTUTAR"
        Me.C_AraTutar.Name = "C_AraTutar"
        Me.C_AraTutar.HeaderText = "Ara Tutar"
        Me.C_KDVTUTARI.Name = "C_KDVTUTARI"
        Me.C_KDVTUTARI.HeaderText = "KDVTUTARI"
        Me.C_GENELTOPLAMTUTAR.Name = "C_GENELTOPLAMTUTAR"
        Me.C_GENELTOPLAMTUTAR.HeaderText = "GENELTOPLAMTUTAR"
        Me.C_VADE.Name = "C_VADE"
        Me.C_VADE.HeaderText = "VADE"
        Me.C_DURUMU.Name = "C_DURUMU"
        Me.C_DURUMU.HeaderText = "DURUMU"
        Me.Button_KaydiAc.Name = "Button_KaydiAc"
        Me.Button_KaydiAc.Text = "Kaydi Ac"
        Me.Button_Temizle.Name = "Button_Temizle"
        Me.Button_Temizle.Text = "Temizle"
        Me.Panel1.Name = "Panel1"
        Me.Check_TarihEkle.Name = "Check_TarihEkle"
        Me.Check_TarihEkle.Text = "Tarih Ekle"
        Me.Check_Vade.Name = "Check_Vade"
        Me.Check_Vade.Text = "Vade"
        Me.C1_KdvOran.Name = "C1_KdvOran"
        Me.C1_KdvOran.HeaderText = "C1 Kdv Oran"
        Me.C1_AlisKdvTutar.Name = "C1_AlisKdvTutar"
        Me.C1_AlisKdvTutar.HeaderText = "C1 Alis Kdv Tutar"
        Me.C1_SatisKdvTutar.Name = "C1_SatisKdvTutar"
        Me.C1_SatisKdvTutar.HeaderText = "C1 Satis Kdv Tutar"
        Me.C1_AlistanIadeKdvTutar.Name = "C1_AlistanIadeKdvTutar"
        Me.C1_AlistanIadeKdvTutar.HeaderText = "C1 Alistan Iade Kdv Tutar"
        Me.C1_SatistanIadeKdvTutar.Name = "C1_SatistanIadeKdvTutar"
        Me.C1_SatistanIadeKdvTutar.HeaderText = "C1 Satistan Iade Kdv Tutar"
        Me.Btn_Dizayn.Name = "Btn_Dizayn"
        Me.Btn_Dizayn.Text = "Btn Dizayn"
        Me.BTN_SIL.Name = "BTN_SIL"
        Me.BTN_SIL.Text = "SIL"
        Me.Panel2.Size = New Size(1000, 40)
        Me.Panel2.Dock = DockStyle.Bottom
        Me.TabControl1.Size = New Size(1000, 110)
        Me.TabControl1.Dock = DockStyle.Bottom
        Me.Panel1.Size = New Size(1000, 150)
        Me.Panel1.Dock = DockStyle.Top
        Me.DGV_FATURA.Dock = DockStyle.Fill
        Me.Controls.Add(Me.DGV_FATURA)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Button_Yazdir.Location = New Point(8, 8)
        Me.Button_Yazdir.Size = New Size(110, 28)
        Me.Button_Ara.Location = New Point(124, 8)
        Me.Button_Ara.Size = New Size(110, 28)
        Me.DT_TARIH1.Location = New Point(240, 8)
        Me.DT_TARIH1.Size = New Size(160, 22)
        Me.Label1.Location = New Point(406, 8)
        Me.Label1.Size = New Size(110, 20)
        Me.DT_TARIH2.Location = New Point(522, 8)
        Me.DT_TARIH2.Size = New Size(160, 22)
        Me.Label2.Location = New Point(688, 8)
        Me.Label2.Size = New Size(110, 20)
        Me.Label7.Location = New Point(804, 8)
        Me.Label7.Size = New Size(110, 20)
        Me.Combo_Cari.Location = New Point(8, 42)
        Me.Combo_Cari.Size = New Size(160, 22)
        Me.Combo_Kdv.Location = New Point(174, 42)
        Me.Combo_Kdv.Size = New Size(160, 22)
        Me.Label5.Location = New Point(340, 42)
        Me.Label5.Size = New Size(110, 20)
        Me.Label6.Location = New Point(456, 42)
        Me.Label6.Size = New Size(110, 20)
        Me.Combo_FaturaTuru.Location = New Point(572, 42)
        Me.Combo_FaturaTuru.Size = New Size(160, 22)
        Me.Combo_Durum.Location = New Point(738, 42)
        Me.Combo_Durum.Size = New Size(160, 22)
        Me.Label3.Location = New Point(8, 70)
        Me.Label3.Size = New Size(110, 20)
        Me.Label8.Location = New Point(124, 70)
        Me.Label8.Size = New Size(110, 20)
        Me.Text_FaturaNo.Location = New Point(240, 70)
        Me.Text_FaturaNo.Size = New Size(160, 22)
        Me.Label9.Location = New Point(406, 70)
        Me.Label9.Size = New Size(110, 20)
        Me.Text_Aciklama.Location = New Point(522, 70)
        Me.Text_Aciklama.Size = New Size(160, 22)
        Me.Label10.Location = New Point(688, 70)
        Me.Label10.Size = New Size(110, 20)
        Me.Label11.Location = New Point(804, 70)
        Me.Label11.Size = New Size(110, 20)
        Me.TextTutar1.Location = New Point(8, 98)
        Me.TextTutar1.Size = New Size(160, 22)
        Me.Text_Tutar2.Location = New Point(174, 98)
        Me.Text_Tutar2.Size = New Size(160, 22)
        Me.Label12.Location = New Point(340, 98)
        Me.Label12.Size = New Size(110, 20)
        Me.DT_VADE.Location = New Point(456, 98)
        Me.DT_VADE.Size = New Size(160, 22)
        Me.Button_CariSec.Location = New Point(622, 98)
        Me.Button_CariSec.Size = New Size(110, 28)
        Me.Button_KaydiAc.Location = New Point(738, 98)
        Me.Button_KaydiAc.Size = New Size(110, 28)
        Me.Button_Temizle.Location = New Point(854, 98)
        Me.Button_Temizle.Size = New Size(110, 28)
        Me.Check_TarihEkle.Location = New Point(8, 132)
        Me.Check_TarihEkle.Size = New Size(150, 22)
        Me.Check_Vade.Location = New Point(164, 132)
        Me.Check_Vade.Size = New Size(150, 22)
        Me.Btn_Dizayn.Location = New Point(320, 132)
        Me.Btn_Dizayn.Size = New Size(110, 28)
        Me.BTN_SIL.Location = New Point(436, 132)
        Me.BTN_SIL.Size = New Size(110, 28)
        Me.Panel1.Controls.Add(Me.Button_Yazdir)
        Me.Panel1.Controls.Add(Me.Button_Ara)
        Me.Panel1.Controls.Add(Me.DT_TARIH1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.DT_TARIH2)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Combo_Cari)
        Me.Panel1.Controls.Add(Me.Combo_Kdv)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Combo_FaturaTuru)
        Me.Panel1.Controls.Add(Me.Combo_Durum)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Text_FaturaNo)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Text_Aciklama)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.TextTutar1)
        Me.Panel1.Controls.Add(Me.Text_Tutar2)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.DT_VADE)
        Me.Panel1.Controls.Add(Me.Button_CariSec)
        Me.Panel1.Controls.Add(Me.Button_KaydiAc)
        Me.Panel1.Controls.Add(Me.Button_Temizle)
        Me.Panel1.Controls.Add(Me.Check_TarihEkle)
        Me.Panel1.Controls.Add(Me.Check_Vade)
        Me.Panel1.Controls.Add(Me.Btn_Dizayn)
        Me.Panel1.Controls.Add(Me.BTN_SIL)
        Me.LBL_SATISIADE_FATURA_TUTARI.Location = New Point(8, 8)
        Me.LBL_SATISIADE_FATURA_TUTARI.Size = New Size(110, 20)
        Me.Label34.Location = New Point(124, 8)
        Me.Label34.Size = New Size(110, 20)
        Me.Label35.Location = New Point(240, 8)
        Me.Label35.Size = New Size(110, 20)
        Me.LBL_SATISTANIADE_FATURA_SAYISI.Location = New Point(356, 8)
        Me.LBL_SATISTANIADE_FATURA_SAYISI.Size = New Size(110, 20)
        Me.Label37.Location = New Point(472, 8)
        Me.Label37.Size = New Size(110, 20)
        Me.Label38.Location = New Point(588, 8)
        Me.Label38.Size = New Size(110, 20)
        Me.Panel4.Controls.Add(Me.LBL_SATISIADE_FATURA_TUTARI)
        Me.Panel4.Controls.Add(Me.Label34)
        Me.Panel4.Controls.Add(Me.Label35)
        Me.Panel4.Controls.Add(Me.LBL_SATISTANIADE_FATURA_SAYISI)
        Me.Panel4.Controls.Add(Me.Label37)
        Me.Panel4.Controls.Add(Me.Label38)
        Me.LBL_ALISIADE_FATURA_TUTARI.Location = New Point(8, 8)
        Me.LBL_ALISIADE_FATURA_TUTARI.Size = New Size(110, 20)
        Me.Label40.Location = New Point(124, 8)
        Me.Label40.Size = New Size(110, 20)
        Me.Label41.Location = New Point(240, 8)
        Me.Label41.Size = New Size(110, 20)
        Me.LBL_ALISTANIADE_FATURA_SAYISI.Location = New Point(356, 8)
        Me.LBL_ALISTANIADE_FATURA_SAYISI.Size = New Size(110, 20)
        Me.Label43.Location = New Point(472, 8)
        Me.Label43.Size = New Size(110, 20)
        Me.Label44.Location = New Point(588, 8)
        Me.Label44.Size = New Size(110, 20)
        Me.Panel7.Controls.Add(Me.LBL_ALISIADE_FATURA_TUTARI)
        Me.Panel7.Controls.Add(Me.Label40)
        Me.Panel7.Controls.Add(Me.Label41)
        Me.Panel7.Controls.Add(Me.LBL_ALISTANIADE_FATURA_SAYISI)
        Me.Panel7.Controls.Add(Me.Label43)
        Me.Panel7.Controls.Add(Me.Label44)
        Me.LBL_SATIS_FATURA_TUTARI.Location = New Point(8, 8)
        Me.LBL_SATIS_FATURA_TUTARI.Size = New Size(110, 20)
        Me.Label46.Location = New Point(124, 8)
        Me.Label46.Size = New Size(110, 20)
        Me.Label47.Location = New Point(240, 8)
        Me.Label47.Size = New Size(110, 20)
        Me.LBL_SATIS_FATURA_SAYISI.Location = New Point(356, 8)
        Me.LBL_SATIS_FATURA_SAYISI.Size = New Size(110, 20)
        Me.Label49.Location = New Point(472, 8)
        Me.Label49.Size = New Size(110, 20)
        Me.Label50.Location = New Point(588, 8)
        Me.Label50.Size = New Size(110, 20)
        Me.Panel11.Controls.Add(Me.LBL_SATIS_FATURA_TUTARI)
        Me.Panel11.Controls.Add(Me.Label46)
        Me.Panel11.Controls.Add(Me.Label47)
        Me.Panel11.Controls.Add(Me.LBL_SATIS_FATURA_SAYISI)
        Me.Panel11.Controls.Add(Me.Label49)
        Me.Panel11.Controls.Add(Me.Label50)
        Me.LBL_ALIS_FATURA_TUTARI.Location = New Point(8, 8)
        Me.LBL_ALIS_FATURA_TUTARI.Size = New Size(110, 20)
        Me.Label52.Location = New Point(124, 8)
        Me.Label52.Size = New Size(110, 20)
        Me.Label53.Location = New Point(240, 8)
        Me.Label53.Size = New Size(110, 20)
        Me.LBL_ALIS_FATURA_SAYISI.Location = New Point(356, 8)
        Me.LBL_ALIS_FATURA_SAYISI.Size = New Size(110, 20)
        Me.Label55.Location = New Point(472, 8)
        Me.Label55.Size = New Size(110, 20)
        Me.Label56.Location = New Point(588, 8)
        Me.Label56.Size = New Size(110, 20)
        Me.Panel12.Controls.Add(Me.LBL_ALIS_FATURA_TUTARI)
        Me.Panel12.Controls.Add(Me.Label52)
        Me.Panel12.Controls.Add(Me.Label53)
        Me.Panel12.Controls.Add(Me.LBL_ALIS_FATURA_SAYISI)
        Me.Panel12.Controls.Add(Me.Label55)
        Me.Panel12.Controls.Add(Me.Label56)
        Me.LBL_SATISTANIADE_ISKONTO_TUTARI.Location = New Point(8, 8)
        Me.LBL_SATISTANIADE_ISKONTO_TUTARI.Size = New Size(110, 20)
        Me.Label82.Location = New Point(124, 8)
        Me.Label82.Size = New Size(110, 20)
        Me.Label83.Location = New Point(240, 8)
        Me.Label83.Size = New Size(110, 20)
        Me.Panel19.Controls.Add(Me.LBL_SATISTANIADE_ISKONTO_TUTARI)
        Me.Panel19.Controls.Add(Me.Label82)
        Me.Panel19.Controls.Add(Me.Label83)
        Me.LBL_ALISTANIADE_ISKONTO_TUTARI.Location = New Point(8, 8)
        Me.LBL_ALISTANIADE_ISKONTO_TUTARI.Size = New Size(110, 20)
        Me.Label88.Location = New Point(124, 8)
        Me.Label88.Size = New Size(110, 20)
        Me.Label89.Location = New Point(240, 8)
        Me.Label89.Size = New Size(110, 20)
        Me.Panel20.Controls.Add(Me.LBL_ALISTANIADE_ISKONTO_TUTARI)
        Me.Panel20.Controls.Add(Me.Label88)
        Me.Panel20.Controls.Add(Me.Label89)
        Me.LBL_SATIS_ISKONTO_TUTARI.Location = New Point(8, 8)
        Me.LBL_SATIS_ISKONTO_TUTARI.Size = New Size(110, 20)
        Me.Label94.Location = New Point(124, 8)
        Me.Label94.Size = New Size(110, 20)
        Me.Label95.Location = New Point(240, 8)
        Me.Label95.Size = New Size(110, 20)
        Me.Panel21.Controls.Add(Me.LBL_SATIS_ISKONTO_TUTARI)
        Me.Panel21.Controls.Add(Me.Label94)
        Me.Panel21.Controls.Add(Me.Label95)
        Me.LBL_ALIS_ISKONTO_TUTARI.Location = New Point(8, 8)
        Me.LBL_ALIS_ISKONTO_TUTARI.Size = New Size(110, 20)
        Me.Label100.Location = New Point(124, 8)
        Me.Label100.Size = New Size(110, 20)
        Me.Label101.Location = New Point(240, 8)
        Me.Label101.Size = New Size(110, 20)
        Me.Panel22.Controls.Add(Me.LBL_ALIS_ISKONTO_TUTARI)
        Me.Panel22.Controls.Add(Me.Label100)
        Me.Panel22.Controls.Add(Me.Label101)
        Me.Panel3.Dock = DockStyle.Left
        Me.Panel4.Size = New Size(190, 60)
        Me.Panel4.Dock = DockStyle.Left
        Me.Panel7.Size = New Size(190, 60)
        Me.Panel7.Dock = DockStyle.Left
        Me.Panel11.Size = New Size(190, 60)
        Me.Panel11.Dock = DockStyle.Left
        Me.Panel12.Size = New Size(190, 60)
        Me.Panel12.Dock = DockStyle.Left
        Me.TabPage1.Controls.Add(Me.Panel3)
        Me.TabPage1.Controls.Add(Me.Panel4)
        Me.TabPage1.Controls.Add(Me.Panel7)
        Me.TabPage1.Controls.Add(Me.Panel11)
        Me.TabPage1.Controls.Add(Me.Panel12)
        Me.DataGridView1.Dock = DockStyle.Fill
        Me.TabPage2.Controls.Add(Me.DataGridView1)
        Me.Panel18.Dock = DockStyle.Left
        Me.Panel19.Size = New Size(190, 60)
        Me.Panel19.Dock = DockStyle.Left
        Me.Panel20.Size = New Size(190, 60)
        Me.Panel20.Dock = DockStyle.Left
        Me.Panel21.Size = New Size(190, 60)
        Me.Panel21.Dock = DockStyle.Left
        Me.Panel22.Size = New Size(190, 60)
        Me.Panel22.Dock = DockStyle.Left
        Me.TabPage3.Controls.Add(Me.Panel18)
        Me.TabPage3.Controls.Add(Me.Panel19)
        Me.TabPage3.Controls.Add(Me.Panel20)
        Me.TabPage3.Controls.Add(Me.Panel21)
        Me.TabPage3.Controls.Add(Me.Panel22)
        AddHandler Me.DGV_FATURA.ColumnWidthChanged, AddressOf DataGridView_KolonDegisti
        Me.Name = "RAPOR_FATURA_HAREKETLER"
        Me.Text = "Fatura Hareketleri Raporu"
    End Sub
End Class
End Namespace
