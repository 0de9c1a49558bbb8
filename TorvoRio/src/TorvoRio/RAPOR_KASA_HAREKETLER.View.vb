Namespace TorvoRio
Partial Public Class RAPOR_KASA_HAREKETLER

    ''' <summary>
    ''' The view of RAPOR_KASA_HAREKETLER: every declared control created, named from its field, placed and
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
        Me.Text_IslemNo = New TorvoRio.DC_TEXT()
        Me.Label4 = New Label()
        Me.Label6 = New Label()
        Me.Combo_Filtre = New TorvoRio.DC_COMBO()
        Me.Button_KasaSec = New Button()
        Me.Combo_Kasa = New TorvoRio.DC_COMBO()
        Me.Label8 = New Label()
        Me.Label5 = New Label()
        Me.Combo_IslemTuru = New TorvoRio.DC_COMBO()
        Me.Combo_Cari = New TorvoRio.DC_COMBO()
        Me.Button_CariSec = New Button()
        Me.Label7 = New Label()
        Me.Button_BankaSec = New Button()
        Me.Combo_Banka = New TorvoRio.DC_COMBO()
        Me.Label10 = New Label()
        Me.Label9 = New Label()
        Me.Text_Aciklama = New TorvoRio.DC_TEXT()
        Me.DGV_KASA = New DataGridView()
        Me.Panel2 = New Panel()
        Me.Panel1 = New Panel()
        Me.Panel8 = New Panel()
        Me.LBL_TOPLAMCIKISTUTARI = New Label()
        Me.Label25 = New Label()
        Me.Label26 = New Label()
        Me.LBL_CIKISSAYISI = New Label()
        Me.Label27 = New Label()
        Me.Label28 = New Label()
        Me.Panel9 = New Panel()
        Me.LBL_TOPLAMGIRISTUTARI = New Label()
        Me.Label29 = New Label()
        Me.Label30 = New Label()
        Me.LBL_GIRISSAYISI = New Label()
        Me.Label31 = New Label()
        Me.Label32 = New Label()
        Me.Panel10 = New Panel()
        Me.LBL_LISTELENENKAYITSAYISI = New Label()
        Me.Label13 = New Label()
        Me.Label15 = New Label()
        Me.C_ID = New DataGridViewTextBoxColumn()
        Me.C_KASAKODU = New DataGridViewTextBoxColumn()
        Me.C_KASAADI = New DataGridViewTextBoxColumn()
        Me.C_TARIH = New DataGridViewTextBoxColumn()
        Me.C_ISLEM_NO = New DataGridViewTextBoxColumn()
        Me.C_ISLEM_TURU = New DataGridViewTextBoxColumn()
        Me.C_ACIKLAMA = New DataGridViewTextBoxColumn()
        Me.C_CARI = New DataGridViewTextBoxColumn()
        Me.C_BANKAADI = New DataGridViewTextBoxColumn()
        Me.C_GIREN = New DataGridViewTextBoxColumn()
        Me.C_CIKAN = New DataGridViewTextBoxColumn()
        Me.Button_KaydiAc = New Button()
        Me.Button_Temizle = New Button()
        Me.Panel3 = New Panel()
        Me.Check_TarihEkle = New CheckBox()
        Me.Btn_Dizayn = New Button()
        Me.BTN_SIL = New Button()
        Me.DGV_KASA.Columns.AddRange(New DataGridViewColumn() {Me.C_ID, Me.C_KASAKODU, Me.C_KASAADI, Me.C_TARIH, Me.C_ISLEM_NO, Me.C_ISLEM_TURU, Me.C_ACIKLAMA, Me.C_CARI, Me.C_BANKAADI, Me.C_GIREN, Me.C_CIKAN})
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
        Me.Text_IslemNo.Name = "Text_IslemNo"
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Label4"
        Me.Label4.AutoSize = True
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Label6"
        Me.Label6.AutoSize = True
        Me.Combo_Filtre.Name = "Combo_Filtre"
        Me.Button_KasaSec.Name = "Button_KasaSec"
        Me.Button_KasaSec.Text = "Kasa Sec"
        Me.Combo_Kasa.Name = "Combo_Kasa"
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Label8"
        Me.Label8.AutoSize = True
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Label5"
        Me.Label5.AutoSize = True
        Me.Combo_IslemTuru.Name = "Combo_IslemTuru"
        Me.Combo_Cari.Name = "Combo_Cari"
        Me.Button_CariSec.Name = "Button_CariSec"
        Me.Button_CariSec.Text = "Cari Sec"
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Label7"
        Me.Label7.AutoSize = True
        Me.Button_BankaSec.Name = "Button_BankaSec"
        Me.Button_BankaSec.Text = "Banka Sec"
        Me.Combo_Banka.Name = "Combo_Banka"
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "Label10"
        Me.Label10.AutoSize = True
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Label9"
        Me.Label9.AutoSize = True
        Me.Text_Aciklama.Name = "Text_Aciklama"
        Me.DGV_KASA.Name = "DGV_KASA"
        Me.DGV_KASA.AllowUserToAddRows = False
        Me.Panel2.Name = "Panel2"
        Me.Panel1.Name = "Panel1"
        Me.Panel8.Name = "Panel8"
        Me.LBL_TOPLAMCIKISTUTARI.Name = "LBL_TOPLAMCIKISTUTARI"
        Me.LBL_TOPLAMCIKISTUTARI.Text = "TOPLAMCIKISTUTARI"
        Me.LBL_TOPLAMCIKISTUTARI.AutoSize = True
        Me.Label25.Name = "Label25"
        Me.Label25.Text = "Label25"
        Me.Label25.AutoSize = True
        Me.Label26.Name = "Label26"
        Me.Label26.Text = "Label26"
        Me.Label26.AutoSize = True
        Me.LBL_CIKISSAYISI.Name = "LBL_CIKISSAYISI"
        Me.LBL_CIKISSAYISI.Text = "CIKISSAYISI"
        Me.LBL_CIKISSAYISI.AutoSize = True
        Me.Label27.Name = "Label27"
        Me.Label27.Text = "Label27"
        Me.Label27.AutoSize = True
        Me.Label28.Name = "Label28"
        Me.Label28.Text = "Label28"
        Me.Label28.AutoSize = True
        Me.Panel9.Name = "Panel9"
        Me.LBL_TOPLAMGIRISTUTARI.Name = "LBL_TOPLAMGIRISTUTARI"
        Me.LBL_TOPLAMGIRISTUTARI.Text = "TOPLAMGIRISTUTARI"
        Me.LBL_TOPLAMGIRISTUTARI.AutoSize = True
        Me.Label29.Name = "Label29"
        Me.Label29.Text = "Label29"
        Me.Label29.AutoSize = True
        Me.Label30.Name = "Label30"
        Me.Label30.Text = "Label30"
        Me.Label30.AutoSize = True
        Me.LBL_GIRISSAYISI.Name = "LBL_GIRISSAYISI"
        Me.LBL_GIRISSAYISI.Text = "GIRISSAYISI"
        Me.LBL_GIRISSAYISI.AutoSize = True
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
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "Label13"
        Me.Label13.AutoSize = True
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "Label15"
        Me.Label15.AutoSize = True
        Me.C_ID.Name = "C_ID"
        Me.C_ID.HeaderText = "ID"
        Me.C_KASAKODU.Name = "C_KASAKODU"
        Me.C_KASAKODU.HeaderText = "KASAKODU"
        Me.C_KASAADI.Name = "C_KASAADI"
        Me.C_KASAADI.HeaderText = "KASAADI"
        Me.C_TARIH.Name = "C_TARIH"
        Me.C_TARIH.HeaderText = "TARIH"
        Me.C_ISLEM_NO.Name = "C_ISLEM_NO"
        Me.C_ISLEM_NO.HeaderText = "ISLEM NO"
        Me.C_ISLEM_TURU.Name = "C_ISLEM_TURU"
        Me.C_ISLEM_TURU.HeaderText = "ISLEM TURU"
        Me.C_ACIKLAMA.Name = "C_ACIKLAMA"
        Me.C_ACIKLAMA.HeaderText = "ACIKLAMA"
        Me.C_CARI.Name = "C_CARI"
        Me.C_CARI.HeaderText = "CARI"
        Me.C_BANKAADI.Name = "C_BANKAADI"
        Me.C_BANKAADI.HeaderText = "BANKAADI"
        Me.C_GIREN.Name = "C_GIREN"
        Me.C_GIREN.HeaderText = "GIREN"
        Me.C_CIKAN.Name = "C_CIKAN"
        Me.C_CIKAN.HeaderText = "CIKAN"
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
        Me.DGV_KASA.Dock = DockStyle.Fill
        Me.Controls.Add(Me.DGV_KASA)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Panel8.Size = New Size(190, 60)
        Me.Panel8.Dock = DockStyle.Left
        Me.Panel9.Size = New Size(190, 60)
        Me.Panel9.Dock = DockStyle.Left
        Me.Panel10.Size = New Size(190, 60)
        Me.Panel10.Dock = DockStyle.Left
        Me.Panel2.Controls.Add(Me.Panel8)
        Me.Panel2.Controls.Add(Me.Panel9)
        Me.Panel2.Controls.Add(Me.Panel10)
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
        Me.Text_IslemNo.Location = New Point(804, 8)
        Me.Text_IslemNo.Size = New Size(160, 22)
        Me.Label4.Location = New Point(8, 42)
        Me.Label4.Size = New Size(110, 20)
        Me.Label6.Location = New Point(124, 42)
        Me.Label6.Size = New Size(110, 20)
        Me.Combo_Filtre.Location = New Point(240, 42)
        Me.Combo_Filtre.Size = New Size(160, 22)
        Me.Button_KasaSec.Location = New Point(406, 42)
        Me.Button_KasaSec.Size = New Size(110, 28)
        Me.Combo_Kasa.Location = New Point(522, 42)
        Me.Combo_Kasa.Size = New Size(160, 22)
        Me.Label8.Location = New Point(688, 42)
        Me.Label8.Size = New Size(110, 20)
        Me.Label5.Location = New Point(804, 42)
        Me.Label5.Size = New Size(110, 20)
        Me.Combo_IslemTuru.Location = New Point(8, 76)
        Me.Combo_IslemTuru.Size = New Size(160, 22)
        Me.Combo_Cari.Location = New Point(174, 76)
        Me.Combo_Cari.Size = New Size(160, 22)
        Me.Button_CariSec.Location = New Point(340, 76)
        Me.Button_CariSec.Size = New Size(110, 28)
        Me.Label7.Location = New Point(456, 76)
        Me.Label7.Size = New Size(110, 20)
        Me.Button_BankaSec.Location = New Point(572, 76)
        Me.Button_BankaSec.Size = New Size(110, 28)
        Me.Combo_Banka.Location = New Point(688, 76)
        Me.Combo_Banka.Size = New Size(160, 22)
        Me.Label10.Location = New Point(854, 76)
        Me.Label10.Size = New Size(110, 20)
        Me.Label9.Location = New Point(8, 110)
        Me.Label9.Size = New Size(110, 20)
        Me.Text_Aciklama.Location = New Point(124, 110)
        Me.Text_Aciklama.Size = New Size(160, 22)
        Me.Button_KaydiAc.Location = New Point(290, 110)
        Me.Button_KaydiAc.Size = New Size(110, 28)
        Me.Button_Temizle.Location = New Point(406, 110)
        Me.Button_Temizle.Size = New Size(110, 28)
        Me.Panel3.Location = New Point(522, 110)
        Me.Panel3.Size = New Size(380, 160)
        Me.Check_TarihEkle.Location = New Point(8, 276)
        Me.Check_TarihEkle.Size = New Size(150, 22)
        Me.Btn_Dizayn.Location = New Point(164, 276)
        Me.Btn_Dizayn.Size = New Size(110, 28)
        Me.BTN_SIL.Location = New Point(280, 276)
        Me.BTN_SIL.Size = New Size(110, 28)
        Me.Panel1.Controls.Add(Me.Button_Yazdir)
        Me.Panel1.Controls.Add(Me.Button_Ara)
        Me.Panel1.Controls.Add(Me.DT_TARIH1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.DT_TARIH2)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Text_IslemNo)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Combo_Filtre)
        Me.Panel1.Controls.Add(Me.Button_KasaSec)
        Me.Panel1.Controls.Add(Me.Combo_Kasa)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Combo_IslemTuru)
        Me.Panel1.Controls.Add(Me.Combo_Cari)
        Me.Panel1.Controls.Add(Me.Button_CariSec)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Button_BankaSec)
        Me.Panel1.Controls.Add(Me.Combo_Banka)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Text_Aciklama)
        Me.Panel1.Controls.Add(Me.Button_KaydiAc)
        Me.Panel1.Controls.Add(Me.Button_Temizle)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Check_TarihEkle)
        Me.Panel1.Controls.Add(Me.Btn_Dizayn)
        Me.Panel1.Controls.Add(Me.BTN_SIL)
        Me.LBL_TOPLAMCIKISTUTARI.Location = New Point(8, 8)
        Me.LBL_TOPLAMCIKISTUTARI.Size = New Size(110, 20)
        Me.Label25.Location = New Point(124, 8)
        Me.Label25.Size = New Size(110, 20)
        Me.Label26.Location = New Point(240, 8)
        Me.Label26.Size = New Size(110, 20)
        Me.LBL_CIKISSAYISI.Location = New Point(356, 8)
        Me.LBL_CIKISSAYISI.Size = New Size(110, 20)
        Me.Label27.Location = New Point(472, 8)
        Me.Label27.Size = New Size(110, 20)
        Me.Label28.Location = New Point(588, 8)
        Me.Label28.Size = New Size(110, 20)
        Me.Panel8.Controls.Add(Me.LBL_TOPLAMCIKISTUTARI)
        Me.Panel8.Controls.Add(Me.Label25)
        Me.Panel8.Controls.Add(Me.Label26)
        Me.Panel8.Controls.Add(Me.LBL_CIKISSAYISI)
        Me.Panel8.Controls.Add(Me.Label27)
        Me.Panel8.Controls.Add(Me.Label28)
        Me.LBL_TOPLAMGIRISTUTARI.Location = New Point(8, 8)
        Me.LBL_TOPLAMGIRISTUTARI.Size = New Size(110, 20)
        Me.Label29.Location = New Point(124, 8)
        Me.Label29.Size = New Size(110, 20)
        Me.Label30.Location = New Point(240, 8)
        Me.Label30.Size = New Size(110, 20)
        Me.LBL_GIRISSAYISI.Location = New Point(356, 8)
        Me.LBL_GIRISSAYISI.Size = New Size(110, 20)
        Me.Label31.Location = New Point(472, 8)
        Me.Label31.Size = New Size(110, 20)
        Me.Label32.Location = New Point(588, 8)
        Me.Label32.Size = New Size(110, 20)
        Me.Panel9.Controls.Add(Me.LBL_TOPLAMGIRISTUTARI)
        Me.Panel9.Controls.Add(Me.Label29)
        Me.Panel9.Controls.Add(Me.Label30)
        Me.Panel9.Controls.Add(Me.LBL_GIRISSAYISI)
        Me.Panel9.Controls.Add(Me.Label31)
        Me.Panel9.Controls.Add(Me.Label32)
        Me.LBL_LISTELENENKAYITSAYISI.Location = New Point(8, 8)
        Me.LBL_LISTELENENKAYITSAYISI.Size = New Size(110, 20)
        Me.Label13.Location = New Point(124, 8)
        Me.Label13.Size = New Size(110, 20)
        Me.Label15.Location = New Point(240, 8)
        Me.Label15.Size = New Size(110, 20)
        Me.Panel10.Controls.Add(Me.LBL_LISTELENENKAYITSAYISI)
        Me.Panel10.Controls.Add(Me.Label13)
        Me.Panel10.Controls.Add(Me.Label15)
        AddHandler Me.Button_KaydiAc.Click, AddressOf ResolveMenu
        AddHandler Me.Button_Temizle.Click, AddressOf SplitMemory
        AddHandler Me.Button_Yazdir.Click, AddressOf DisposeOptions
        AddHandler Me.FormClosing, AddressOf SplitMenu
        AddHandler Me.Paint, AddressOf SplitMenu
        AddHandler Me.DGV_KASA.CellContentClick, AddressOf SplitMenu
        AddHandler Me.DGV_KASA.MouseClick, AddressOf SplitMenu
        AddHandler Me.DGV_KASA.ColumnWidthChanged, AddressOf SplitMenu
        AddHandler Me.Btn_Dizayn.Click, AddressOf CleanClient
        AddHandler Me.BTN_SIL.Click, AddressOf ShowDialog
        Me.Name = "RAPOR_KASA_HAREKETLER"
        Me.Text = "Kasa Hareketleri Raporu"
    End Sub
End Class
End Namespace
