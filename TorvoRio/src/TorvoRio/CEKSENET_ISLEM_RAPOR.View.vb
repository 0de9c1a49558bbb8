Namespace TorvoRio
Partial Public Class CEKSENET_ISLEM_RAPOR

    ''' <summary>
    ''' The view of CEKSENET_ISLEM_RAPOR: every declared control created, named from its field, placed and
    ''' joined to its handlers.
    ''' </summary>
    Private Sub InitializeComponent()
        Me.ClientSize = New Size(1000, 600)
        Me.Label9 = New Label()
        Me.Text_Aciklama = New DC_TEXT()
        Me.Combo_Durum = New DC_COMBO()
        Me.Label8 = New Label()
        Me.Text_Numarasi = New DC_TEXT()
        Me.Label11 = New Label()
        Me.Label12 = New Label()
        Me.Combo_IslemTuru = New DC_COMBO()
        Me.Button_Yazdir = New Button()
        Me.Button_Ara = New Button()
        Me.DT_TARIH1 = New DateTimePicker()
        Me.Label4 = New Label()
        Me.DT_TARIH2 = New DateTimePicker()
        Me.Label5 = New Label()
        Me.Text_EvrakNo = New DC_TEXT()
        Me.Label14 = New Label()
        Me.Label10 = New Label()
        Me.Button_BankaSec = New Button()
        Me.Combo_Cari = New DC_COMBO()
        Me.Combo_Banka = New DC_COMBO()
        Me.Button_CariSec1 = New Button()
        Me.Label2 = New Label()
        Me.Label13 = New Label()
        Me.Combo_Kasa = New DC_COMBO()
        Me.Button_KasaSec = New Button()
        Me.DGV_CEKSENET = New DataGridView()
        Me.Panel2 = New Panel()
        Me.Panel1 = New Panel()
        Me.Panel6 = New Panel()
        Me.LBL_VERILENSENET_TUTAR = New Label()
        Me.Label22 = New Label()
        Me.Label1 = New Label()
        Me.LBL_VERILENSENET = New Label()
        Me.Label3 = New Label()
        Me.Label17 = New Label()
        Me.Panel5 = New Panel()
        Me.LBL_ALINANSENET_TUTAR = New Label()
        Me.Label21 = New Label()
        Me.Label20 = New Label()
        Me.LBL_ALINANSENET = New Label()
        Me.Label23 = New Label()
        Me.Label24 = New Label()
        Me.Panel8 = New Panel()
        Me.LBL_VERILENCEK_TUTAR = New Label()
        Me.Label25 = New Label()
        Me.Label26 = New Label()
        Me.LBL_VERILENCEK = New Label()
        Me.Label27 = New Label()
        Me.Label28 = New Label()
        Me.Panel9 = New Panel()
        Me.LBL_ALINANCEK_TUTAR = New Label()
        Me.Label29 = New Label()
        Me.Label30 = New Label()
        Me.LBL_ALINANCEK = New Label()
        Me.Label31 = New Label()
        Me.Label32 = New Label()
        Me.Panel10 = New Panel()
        Me.LBL_LISTELENENKAYITSAYISI = New Label()
        Me.Label6 = New Label()
        Me.Label15 = New Label()
        Me.Column1 = New DataGridViewTextBoxColumn()
        Me.C_CEKSENETID = New DataGridViewTextBoxColumn()
        Me.C_ISLEMTARIH = New DataGridViewTextBoxColumn()
        Me.C_Turu = New DataGridViewTextBoxColumn()
        Me.C_ISLEM = New DataGridViewTextBoxColumn()
        Me.C_ISLEMNO = New DataGridViewTextBoxColumn()
        Me.C_Numarasi = New DataGridViewTextBoxColumn()
        Me.C_HAREKETID = New DataGridViewTextBoxColumn()
        Me.C_ISLEMHAREKETADI = New DataGridViewTextBoxColumn()
        Me.C_VADE = New DataGridViewTextBoxColumn()
        Me.C_Keside = New DataGridViewTextBoxColumn()
        Me.C_Tutar = New DataGridViewTextBoxColumn()
        Me.C_Durum = New DataGridViewTextBoxColumn()
        Me.Button_KaydiAc = New Button()
        Me.Button_Temizle = New Button()
        Me.Panel3 = New Panel()
        Me.Check_TarihEkle = New CheckBox()
        Me.Btn_Dizayn = New Button()
        Me.BTN_SIL = New Button()
        Me.DGV_CEKSENET.Columns.AddRange(New DataGridViewColumn() {Me.Column1, Me.C_CEKSENETID, Me.C_ISLEMTARIH, Me.C_Turu, Me.C_ISLEM, Me.C_ISLEMNO, Me.C_Numarasi, Me.C_HAREKETID, Me.C_ISLEMHAREKETADI, Me.C_VADE, Me.C_Keside, Me.C_Tutar, Me.C_Durum})
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Label9"
        Me.Label9.AutoSize = True
        Me.Text_Aciklama.Name = "Text_Aciklama"
        Me.Combo_Durum.Name = "Combo_Durum"
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Label8"
        Me.Label8.AutoSize = True
        Me.Text_Numarasi.Name = "Text_Numarasi"
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "Label11"
        Me.Label11.AutoSize = True
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "Label12"
        Me.Label12.AutoSize = True
        Me.Combo_IslemTuru.Name = "Combo_IslemTuru"
        Me.Button_Yazdir.Name = "Button_Yazdir"
        Me.Button_Yazdir.Text = "Yazdir"
        Me.Button_Ara.Name = "Button_Ara"
        Me.Button_Ara.Text = "Ara"
        Me.DT_TARIH1.Name = "DT_TARIH1"
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Label4"
        Me.Label4.AutoSize = True
        Me.DT_TARIH2.Name = "DT_TARIH2"
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Label5"
        Me.Label5.AutoSize = True
        Me.Text_EvrakNo.Name = "Text_EvrakNo"
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "Label14"
        Me.Label14.AutoSize = True
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "Label10"
        Me.Label10.AutoSize = True
        Me.Button_BankaSec.Name = "Button_BankaSec"
        Me.Button_BankaSec.Text = "Banka Sec"
        Me.Combo_Cari.Name = "Combo_Cari"
        Me.Combo_Banka.Name = "Combo_Banka"
        Me.Button_CariSec1.Name = "Button_CariSec1"
        Me.Button_CariSec1.Text = "Cari Sec1"
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Label2"
        Me.Label2.AutoSize = True
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "Label13"
        Me.Label13.AutoSize = True
        Me.Combo_Kasa.Name = "Combo_Kasa"
        Me.Button_KasaSec.Name = "Button_KasaSec"
        Me.Button_KasaSec.Text = "Kasa Sec"
        Me.DGV_CEKSENET.Name = "DGV_CEKSENET"
        Me.DGV_CEKSENET.AllowUserToAddRows = False
        Me.Panel2.Name = "Panel2"
        Me.Panel1.Name = "Panel1"
        Me.Panel6.Name = "Panel6"
        Me.LBL_VERILENSENET_TUTAR.Name = "LBL_VERILENSENET_TUTAR"
        Me.LBL_VERILENSENET_TUTAR.Text = "VERILENSENET TUTAR"
        Me.LBL_VERILENSENET_TUTAR.AutoSize = True
        Me.Label22.Name = "Label22"
        Me.Label22.Text = "Label22"
        Me.Label22.AutoSize = True
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Label1"
        Me.Label1.AutoSize = True
        Me.LBL_VERILENSENET.Name = "LBL_VERILENSENET"
        Me.LBL_VERILENSENET.Text = "VERILENSENET"
        Me.LBL_VERILENSENET.AutoSize = True
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Label3"
        Me.Label3.AutoSize = True
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "Label17"
        Me.Label17.AutoSize = True
        Me.Panel5.Name = "Panel5"
        Me.LBL_ALINANSENET_TUTAR.Name = "LBL_ALINANSENET_TUTAR"
        Me.LBL_ALINANSENET_TUTAR.Text = "ALINANSENET TUTAR"
        Me.LBL_ALINANSENET_TUTAR.AutoSize = True
        Me.Label21.Name = "Label21"
        Me.Label21.Text = "Label21"
        Me.Label21.AutoSize = True
        Me.Label20.Name = "Label20"
        Me.Label20.Text = "Label20"
        Me.Label20.AutoSize = True
        Me.LBL_ALINANSENET.Name = "LBL_ALINANSENET"
        Me.LBL_ALINANSENET.Text = "ALINANSENET"
        Me.LBL_ALINANSENET.AutoSize = True
        Me.Label23.Name = "Label23"
        Me.Label23.Text = "Label23"
        Me.Label23.AutoSize = True
        Me.Label24.Name = "Label24"
        Me.Label24.Text = "Label24"
        Me.Label24.AutoSize = True
        Me.Panel8.Name = "Panel8"
        Me.LBL_VERILENCEK_TUTAR.Name = "LBL_VERILENCEK_TUTAR"
        Me.LBL_VERILENCEK_TUTAR.Text = "VERILENCEK TUTAR"
        Me.LBL_VERILENCEK_TUTAR.AutoSize = True
        Me.Label25.Name = "Label25"
        Me.Label25.Text = "Label25"
        Me.Label25.AutoSize = True
        Me.Label26.Name = "Label26"
        Me.Label26.Text = "Label26"
        Me.Label26.AutoSize = True
        Me.LBL_VERILENCEK.Name = "LBL_VERILENCEK"
        Me.LBL_VERILENCEK.Text = "VERILENCEK"
        Me.LBL_VERILENCEK.AutoSize = True
        Me.Label27.Name = "Label27"
        Me.Label27.Text = "Label27"
        Me.Label27.AutoSize = True
        Me.Label28.Name = "Label28"
        Me.Label28.Text = "Label28"
        Me.Label28.AutoSize = True
        Me.Panel9.Name = "Panel9"
        Me.LBL_ALINANCEK_TUTAR.Name = "LBL_ALINANCEK_TUTAR"
        Me.LBL_ALINANCEK_TUTAR.Text = "ALINANCEK TUTAR"
        Me.LBL_ALINANCEK_TUTAR.AutoSize = True
        Me.Label29.Name = "Label29"
        Me.Label29.Text = "Label29"
        Me.Label29.AutoSize = True
        Me.Label30.Name = "Label30"
        Me.Label30.Text = "Label30"
        Me.Label30.AutoSize = True
        Me.LBL_ALINANCEK.Name = "LBL_ALINANCEK"
        Me.LBL_ALINANCEK.Text = "ALINANCEK"
        Me.LBL_ALINANCEK.AutoSize = True
        Me.Label31.Name = "Label31"
        Me.Label31.Text = "Label31"
        Me.Label31.AutoSize = True
        Me.Label32.Name = "Label32"
        Me.Label32.Text = "Label32"
        Me.Label32.AutoSize = True
        Me.Panel10.Name = "Panel10"
        Me.LBL_LISTELENENKAYITSAYISI.Name = "LBL_LISTELENENKAYITSAYISI"
        Me.LBL_LISTELENENKAYITSAYISI.Text = "LISTELENENKAYITSAYISI"
        Me.LBL_LISTELENENKAYITSAYISI.AutoSize = True
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Label6"
        Me.Label6.AutoSize = True
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "Label15"
        Me.Label15.AutoSize = True
        Me.Column1.Name = "Column1"
        Me.Column1.HeaderText = "Column1"
        Me.C_CEKSENETID.Name = "C_CEKSENETID"
        Me.C_CEKSENETID.HeaderText = "CEKSENETID"
        Me.C_ISLEMTARIH.Name = "C_ISLEMTARIH"
        Me.C_ISLEMTARIH.HeaderText = "ISLEMTARIH"
        Me.C_Turu.Name = "C_Turu"
        Me.C_Turu.HeaderText = "Turu"
        Me.C_ISLEM.Name = "C_ISLEM"
        Me.C_ISLEM.HeaderText = "ISLEM"
        Me.C_ISLEMNO.Name = "C_ISLEMNO"
        Me.C_ISLEMNO.HeaderText = "ISLEMNO"
        Me.C_Numarasi.Name = "C_Numarasi"
        Me.C_Numarasi.HeaderText = "Numarasi"
        Me.C_HAREKETID.Name = "C_HAREKETID"
        Me.C_HAREKETID.HeaderText = "HAREKETID"
        Me.C_ISLEMHAREKETADI.Name = "C_ISLEMHAREKETADI"
        Me.C_ISLEMHAREKETADI.HeaderText = "ISLEMHAREKETADI"
        Me.C_VADE.Name = "C_VADE"
        Me.C_VADE.HeaderText = "VADE"
        Me.C_Keside.Name = "C_Keside"
        Me.C_Keside.HeaderText = "Keside"
        Me.C_Tutar.Name = "C_Tutar"
        Me.C_Tutar.HeaderText = "Tutar"
        Me.C_Durum.Name = "C_Durum"
        Me.C_Durum.HeaderText = "Durum"
        Me.Button_KaydiAc.Name = "Button_KaydiAc"
        Me.Button_KaydiAc.Text = "Kaydi Ac"
        Me.Button_Temizle.Name = "Button_Temizle"
        Me.Button_Temizle.Text = "Temizle"
        Me.Panel3.Name = "Panel3"
        Me.Check_TarihEkle.Name = "Check_TarihEkle"
        Me.Check_TarihEkle.Text = "Tarih Ekle"
        Me.Btn_Dizayn.Name = "Btn_Dizayn"
        Me.Btn_Dizayn.Text = "Btn Dizayn"
        Me.BTN_SIL.Name = "BTN_SIL"
        Me.BTN_SIL.Text = "SIL"
        Me.Panel2.Size = New Size(1000, 64)
        Me.Panel2.Dock = DockStyle.Bottom
        Me.Panel1.Size = New Size(1000, 150)
        Me.Panel1.Dock = DockStyle.Top
        Me.DGV_CEKSENET.Dock = DockStyle.Fill
        Me.Controls.Add(Me.DGV_CEKSENET)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Panel6.Size = New Size(190, 60)
        Me.Panel6.Dock = DockStyle.Left
        Me.Panel5.Size = New Size(190, 60)
        Me.Panel5.Dock = DockStyle.Left
        Me.Panel8.Size = New Size(190, 60)
        Me.Panel8.Dock = DockStyle.Left
        Me.Panel9.Size = New Size(190, 60)
        Me.Panel9.Dock = DockStyle.Left
        Me.Panel10.Size = New Size(190, 60)
        Me.Panel10.Dock = DockStyle.Left
        Me.Panel2.Controls.Add(Me.Panel6)
        Me.Panel2.Controls.Add(Me.Panel5)
        Me.Panel2.Controls.Add(Me.Panel8)
        Me.Panel2.Controls.Add(Me.Panel9)
        Me.Panel2.Controls.Add(Me.Panel10)
        Me.Label9.Location = New Point(8, 8)
        Me.Label9.Size = New Size(110, 20)
        Me.Text_Aciklama.Location = New Point(124, 8)
        Me.Text_Aciklama.Size = New Size(160, 22)
        Me.Combo_Durum.Location = New Point(290, 8)
        Me.Combo_Durum.Size = New Size(160, 22)
        Me.Label8.Location = New Point(456, 8)
        Me.Label8.Size = New Size(110, 20)
        Me.Text_Numarasi.Location = New Point(572, 8)
        Me.Text_Numarasi.Size = New Size(160, 22)
        Me.Label11.Location = New Point(738, 8)
        Me.Label11.Size = New Size(110, 20)
        Me.Label12.Location = New Point(854, 8)
        Me.Label12.Size = New Size(110, 20)
        Me.Combo_IslemTuru.Location = New Point(8, 36)
        Me.Combo_IslemTuru.Size = New Size(160, 22)
        Me.Button_Yazdir.Location = New Point(174, 36)
        Me.Button_Yazdir.Size = New Size(110, 28)
        Me.Button_Ara.Location = New Point(290, 36)
        Me.Button_Ara.Size = New Size(110, 28)
        Me.DT_TARIH1.Location = New Point(406, 36)
        Me.DT_TARIH1.Size = New Size(160, 22)
        Me.Label4.Location = New Point(572, 36)
        Me.Label4.Size = New Size(110, 20)
        Me.DT_TARIH2.Location = New Point(688, 36)
        Me.DT_TARIH2.Size = New Size(160, 22)
        Me.Label5.Location = New Point(854, 36)
        Me.Label5.Size = New Size(110, 20)
        Me.Text_EvrakNo.Location = New Point(8, 70)
        Me.Text_EvrakNo.Size = New Size(160, 22)
        Me.Label14.Location = New Point(174, 70)
        Me.Label14.Size = New Size(110, 20)
        Me.Label10.Location = New Point(290, 70)
        Me.Label10.Size = New Size(110, 20)
        Me.Button_BankaSec.Location = New Point(406, 70)
        Me.Button_BankaSec.Size = New Size(110, 28)
        Me.Combo_Cari.Location = New Point(522, 70)
        Me.Combo_Cari.Size = New Size(160, 22)
        Me.Combo_Banka.Location = New Point(688, 70)
        Me.Combo_Banka.Size = New Size(160, 22)
        Me.Button_CariSec1.Location = New Point(854, 70)
        Me.Button_CariSec1.Size = New Size(110, 28)
        Me.Label2.Location = New Point(8, 104)
        Me.Label2.Size = New Size(110, 20)
        Me.Label13.Location = New Point(124, 104)
        Me.Label13.Size = New Size(110, 20)
        Me.Combo_Kasa.Location = New Point(240, 104)
        Me.Combo_Kasa.Size = New Size(160, 22)
        Me.Button_KasaSec.Location = New Point(406, 104)
        Me.Button_KasaSec.Size = New Size(110, 28)
        Me.Button_KaydiAc.Location = New Point(522, 104)
        Me.Button_KaydiAc.Size = New Size(110, 28)
        Me.Button_Temizle.Location = New Point(638, 104)
        Me.Button_Temizle.Size = New Size(110, 28)
        Me.Panel3.Location = New Point(8, 138)
        Me.Panel3.Size = New Size(380, 160)
        Me.Check_TarihEkle.Location = New Point(394, 138)
        Me.Check_TarihEkle.Size = New Size(150, 22)
        Me.Btn_Dizayn.Location = New Point(550, 138)
        Me.Btn_Dizayn.Size = New Size(110, 28)
        Me.BTN_SIL.Location = New Point(666, 138)
        Me.BTN_SIL.Size = New Size(110, 28)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Text_Aciklama)
        Me.Panel1.Controls.Add(Me.Combo_Durum)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Text_Numarasi)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Combo_IslemTuru)
        Me.Panel1.Controls.Add(Me.Button_Yazdir)
        Me.Panel1.Controls.Add(Me.Button_Ara)
        Me.Panel1.Controls.Add(Me.DT_TARIH1)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.DT_TARIH2)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Text_EvrakNo)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Button_BankaSec)
        Me.Panel1.Controls.Add(Me.Combo_Cari)
        Me.Panel1.Controls.Add(Me.Combo_Banka)
        Me.Panel1.Controls.Add(Me.Button_CariSec1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Combo_Kasa)
        Me.Panel1.Controls.Add(Me.Button_KasaSec)
        Me.Panel1.Controls.Add(Me.Button_KaydiAc)
        Me.Panel1.Controls.Add(Me.Button_Temizle)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Check_TarihEkle)
        Me.Panel1.Controls.Add(Me.Btn_Dizayn)
        Me.Panel1.Controls.Add(Me.BTN_SIL)
        Me.LBL_VERILENSENET_TUTAR.Location = New Point(8, 8)
        Me.LBL_VERILENSENET_TUTAR.Size = New Size(110, 20)
        Me.Label22.Location = New Point(124, 8)
        Me.Label22.Size = New Size(110, 20)
        Me.Label1.Location = New Point(240, 8)
        Me.Label1.Size = New Size(110, 20)
        Me.LBL_VERILENSENET.Location = New Point(356, 8)
        Me.LBL_VERILENSENET.Size = New Size(110, 20)
        Me.Label3.Location = New Point(472, 8)
        Me.Label3.Size = New Size(110, 20)
        Me.Label17.Location = New Point(588, 8)
        Me.Label17.Size = New Size(110, 20)
        Me.Panel6.Controls.Add(Me.LBL_VERILENSENET_TUTAR)
        Me.Panel6.Controls.Add(Me.Label22)
        Me.Panel6.Controls.Add(Me.Label1)
        Me.Panel6.Controls.Add(Me.LBL_VERILENSENET)
        Me.Panel6.Controls.Add(Me.Label3)
        Me.Panel6.Controls.Add(Me.Label17)
        Me.LBL_ALINANSENET_TUTAR.Location = New Point(8, 8)
        Me.LBL_ALINANSENET_TUTAR.Size = New Size(110, 20)
        Me.Label21.Location = New Point(124, 8)
        Me.Label21.Size = New Size(110, 20)
        Me.Label20.Location = New Point(240, 8)
        Me.Label20.Size = New Size(110, 20)
        Me.LBL_ALINANSENET.Location = New Point(356, 8)
        Me.LBL_ALINANSENET.Size = New Size(110, 20)
        Me.Label23.Location = New Point(472, 8)
        Me.Label23.Size = New Size(110, 20)
        Me.Label24.Location = New Point(588, 8)
        Me.Label24.Size = New Size(110, 20)
        Me.Panel5.Controls.Add(Me.LBL_ALINANSENET_TUTAR)
        Me.Panel5.Controls.Add(Me.Label21)
        Me.Panel5.Controls.Add(Me.Label20)
        Me.Panel5.Controls.Add(Me.LBL_ALINANSENET)
        Me.Panel5.Controls.Add(Me.Label23)
        Me.Panel5.Controls.Add(Me.Label24)
        Me.LBL_VERILENCEK_TUTAR.Location = New Point(8, 8)
        Me.LBL_VERILENCEK_TUTAR.Size = New Size(110, 20)
        Me.Label25.Location = New Point(124, 8)
        Me.Label25.Size = New Size(110, 20)
        Me.Label26.Location = New Point(240, 8)
        Me.Label26.Size = New Size(110, 20)
        Me.LBL_VERILENCEK.Location = New Point(356, 8)
        Me.LBL_VERILENCEK.Size = New Size(110, 20)
        Me.Label27.Location = New Point(472, 8)
        Me.Label27.Size = New Size(110, 20)
        Me.Label28.Location = New Point(588, 8)
        Me.Label28.Size = New Size(110, 20)
        Me.Panel8.Controls.Add(Me.LBL_VERILENCEK_TUTAR)
        Me.Panel8.Controls.Add(Me.Label25)
        Me.Panel8.Controls.Add(Me.Label26)
        Me.Panel8.Controls.Add(Me.LBL_VERILENCEK)
        Me.Panel8.Controls.Add(Me.Label27)
        Me.Panel8.Controls.Add(Me.Label28)
        Me.LBL_ALINANCEK_TUTAR.Location = New Point(8, 8)
        Me.LBL_ALINANCEK_TUTAR.Size = New Size(110, 20)
        Me.Label29.Location = New Point(124, 8)
        Me.Label29.Size = New Size(110, 20)
        Me.Label30.Location = New Point(240, 8)
        Me.Label30.Size = New Size(110, 20)
        Me.LBL_ALINANCEK.Location = New Point(356, 8)
        Me.LBL_ALINANCEK.Size = New Size(110, 20)
        Me.Label31.Location = New Point(472, 8)
        Me.Label31.Size = New Size(110, 20)
        Me.Label32.Location = New Point(588, 8)
        Me.Label32.Size = New Size(110, 20)
        Me.Panel9.Controls.Add(Me.LBL_ALINANCEK_TUTAR)
        Me.Panel9.Controls.Add(Me.Label29)
        Me.Panel9.Controls.Add(Me.Label30)
        Me.Panel9.Controls.Add(Me.LBL_ALINANCEK)
        Me.Panel9.Controls.Add(Me.Label31)
        Me.Panel9.Controls.Add(Me.Label32)
        Me.LBL_LISTELENENKAYITSAYISI.Location = New Point(8, 8)
        Me.LBL_LISTELENENKAYITSAYISI.Size = New Size(110, 20)
        Me.Label6.Location = New Point(124, 8)
        Me.Label6.Size = New Size(110, 20)
        Me.Label15.Location = New Point(240, 8)
        Me.Label15.Size = New Size(110, 20)
        Me.Panel10.Controls.Add(Me.LBL_LISTELENENKAYITSAYISI)
        Me.Panel10.Controls.Add(Me.Label6)
        Me.Panel10.Controls.Add(Me.Label15)
        AddHandler Me.Load, AddressOf CEKSENET_ISLEM_RAPOR_Load
        AddHandler Me.DGV_CEKSENET.ColumnWidthChanged, AddressOf GRID_KOLON_DEGISTI
        AddHandler Me.Button_Ara.Click, AddressOf ClearContext
        AddHandler Me.Button_CariSec1.Click, AddressOf BuildActivator
        AddHandler Me.Button_KasaSec.Click, AddressOf DisableSolution
        AddHandler Me.Button_BankaSec.Click, AddressOf AddPage
        AddHandler Me.Button_KaydiAc.Click, AddressOf ResolveMenu
        AddHandler Me.Button_Temizle.Click, AddressOf SplitMemory
        AddHandler Me.Button_Yazdir.Click, AddressOf DisposeOptions
        AddHandler Me.FormClosing, AddressOf SplitMenu
        AddHandler Me.DGV_CEKSENET.MouseClick, AddressOf SplitMenu
        AddHandler Me.Btn_Dizayn.Click, AddressOf CleanClient
        AddHandler Me.BTN_SIL.Click, AddressOf ShowDialog
        Me.Name = "CEKSENET_ISLEM_RAPOR"
        Me.Text = "Çek Senet İşlem Raporu"
    End Sub
End Class
End Namespace
