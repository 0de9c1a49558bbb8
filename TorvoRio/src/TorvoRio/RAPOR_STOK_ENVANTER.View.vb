Namespace TorvoRio
Partial Public Class RAPOR_STOK_ENVANTER

    ''' <summary>
    ''' The view of RAPOR_STOK_ENVANTER: every declared control created, named from its field, placed and
    ''' joined to its handlers.
    ''' </summary>
    Private Sub SplitMenu()
        Me.ClientSize = New Size(1000, 600)
        Me.Combo_AltGrup = New DC_COMBO()
        Me.Label33 = New Label()
        Me.Combo_AraGrup = New DC_COMBO()
        Me.Label12 = New Label()
        Me.Combo_AltBirim = New DC_COMBO()
        Me.Label34 = New Label()
        Me.Panel3 = New Panel()
        Me.Btn_Dizayn = New Button()
        Me.BTN_SIL = New Button()
        Me.Label19 = New Label()
        Me.DC_COMBO1 = New DC_COMBO()
        Me.DGV_STOK = New DataGridView()
        Me.Button_Yazdir = New Button()
        Me.Button_Ara = New Button()
        Me.Label1 = New Label()
        Me.Combo_Filtre = New DC_COMBO()
        Me.Combo_Grup = New DC_COMBO()
        Me.Text_StokAdi = New DC_TEXT()
        Me.Text_Barkodu = New DC_TEXT()
        Me.Combo_Tur = New DC_COMBO()
        Me.Text_Kodu = New DC_TEXT()
        Me.Label9 = New Label()
        Me.Label22 = New Label()
        Me.Label24 = New Label()
        Me.Label25 = New Label()
        Me.Combo_Durum = New DC_COMBO()
        Me.Label5 = New Label()
        Me.Combo_Iade = New DC_COMBO()
        Me.Label4 = New Label()
        Me.Combo_Birim = New DC_COMBO()
        Me.Label2 = New Label()
        Me.Combo_KritikSeviye = New DC_COMBO()
        Me.Label3 = New Label()
        Me.Panel2 = New Panel()
        Me.Panel1 = New Panel()
        Me.Panel6 = New Panel()
        Me.LBL_IADEEDILENTUTAR = New Label()
        Me.Label6 = New Label()
        Me.Label7 = New Label()
        Me.LBL_SATISTUTARI = New Label()
        Me.Label14 = New Label()
        Me.Label17 = New Label()
        Me.Panel5 = New Panel()
        Me.LBL_IADEALINANTUTAR = New Label()
        Me.Label21 = New Label()
        Me.Label20 = New Label()
        Me.LBL_ALISTUTARI = New Label()
        Me.Label23 = New Label()
        Me.Label8 = New Label()
        Me.Panel8 = New Panel()
        Me.LBL_IADEEDILENMIKTAR = New Label()
        Me.Label11 = New Label()
        Me.Label26 = New Label()
        Me.LBL_CIKANMIKTAR = New Label()
        Me.Label27 = New Label()
        Me.Label28 = New Label()
        Me.Panel9 = New Panel()
        Me.LBL_IADEALINANMIKTAR = New Label()
        Me.Label29 = New Label()
        Me.Label30 = New Label()
        Me.LBL_GIRENMIKTAR = New Label()
        Me.Label31 = New Label()
        Me.Label32 = New Label()
        Me.Panel10 = New Panel()
        Me.LBL_KALANMIKTAR = New Label()
        Me.Label16 = New Label()
        Me.Label18 = New Label()
        Me.LBL_LISTELENENKAYITSAYISI = New Label()
        Me.Label13 = New Label()
        Me.Label15 = New Label()
        Me.C_ID = New DataGridViewTextBoxColumn()
        Me.Column13 = New DataGridViewTextBoxColumn()
        Me.Column14 = New DataGridViewTextBoxColumn()
        Me.Column1 = New DataGridViewTextBoxColumn()
        Me.Column2 = New DataGridViewTextBoxColumn()
        Me.Column3 = New DataGridViewTextBoxColumn()
        Me.Column12 = New DataGridViewTextBoxColumn()
        Me.Column4 = New DataGridViewTextBoxColumn()
        Me.Column5 = New DataGridViewTextBoxColumn()
        Me.Column6 = New DataGridViewTextBoxColumn()
        Me.Column7 = New DataGridViewTextBoxColumn()
        Me.Column8 = New DataGridViewTextBoxColumn()
        Me.Column9 = New DataGridViewTextBoxColumn()
        Me.Column10 = New DataGridViewTextBoxColumn()
        Me.Column11 = New DataGridViewTextBoxColumn()
        Me.Button_KaydiAc = New Button()
        Me.Button_Temizle = New Button()
        Me.Label10 = New Label()
        Me.DGV_STOK.Columns.AddRange(New DataGridViewColumn() {Me.C_ID, Me.Column13, Me.Column14, Me.Column1, Me.Column2, Me.Column3, Me.Column12, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column8, Me.Column9, Me.Column10, Me.Column11})
        Me.Combo_AltGrup.Name = "Combo_AltGrup"
        Me.Label33.Name = "Label33"
        Me.Label33.Text = "Label33"
        Me.Label33.AutoSize = True
        Me.Combo_AraGrup.Name = "Combo_AraGrup"
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "Label12"
        Me.Label12.AutoSize = True
        Me.Combo_AltBirim.Name = "Combo_AltBirim"
        Me.Label34.Name = "Label34"
        Me.Label34.Text = "Label34"
        Me.Label34.AutoSize = True
        Me.Panel3.Name = "Panel3"
        Me.Btn_Dizayn.Name = "Btn_Dizayn"
        Me.Btn_Dizayn.Text = "Btn Dizayn"
        Me.BTN_SIL.Name = "BTN_SIL"
        Me.BTN_SIL.Text = "SIL"
        Me.Label19.Name = "Label19"
        Me.Label19.Text = "Label19"
        Me.Label19.AutoSize = True
        Me.DC_COMBO1.Name = "DC_COMBO1"
        Me.DGV_STOK.Name = "DGV_STOK"
        Me.DGV_STOK.AllowUserToAddRows = False
        Me.Button_Yazdir.Name = "Button_Yazdir"
        Me.Button_Yazdir.Text = "Yazdir"
        Me.Button_Ara.Name = "Button_Ara"
        Me.Button_Ara.Text = "Ara"
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Label1"
        Me.Label1.AutoSize = True
        Me.Combo_Filtre.Name = "Combo_Filtre"
        Me.Combo_Grup.Name = "Combo_Grup"
        Me.Text_StokAdi.Name = "Text_StokAdi"
        Me.Text_Barkodu.Name = "Text_Barkodu"
        Me.Combo_Tur.Name = "Combo_Tur"
        Me.Text_Kodu.Name = "Text_Kodu"
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Label9"
        Me.Label9.AutoSize = True
        Me.Label22.Name = "Label22"
        Me.Label22.Text = "Label22"
        Me.Label22.AutoSize = True
        Me.Label24.Name = "Label24"
        Me.Label24.Text = "Label24"
        Me.Label24.AutoSize = True
        Me.Label25.Name = "Label25"
        Me.Label25.Text = "Label25"
        Me.Label25.AutoSize = True
        Me.Combo_Durum.Name = "Combo_Durum"
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Label5"
        Me.Label5.AutoSize = True
        Me.Combo_Iade.Name = "Combo_Iade"
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Label4"
        Me.Label4.AutoSize = True
        Me.Combo_Birim.Name = "Combo_Birim"
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Label2"
        Me.Label2.AutoSize = True
        Me.Combo_KritikSeviye.Name = "Combo_KritikSeviye"
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Label3"
        Me.Label3.AutoSize = True
        Me.Panel2.Name = "Panel2"
        Me.Panel1.Name = "Panel1"
        Me.Panel6.Name = "Panel6"
        Me.LBL_IADEEDILENTUTAR.Name = "LBL_IADEEDILENTUTAR"
        Me.LBL_IADEEDILENTUTAR.Text = "IADEEDILENTUTAR"
        Me.LBL_IADEEDILENTUTAR.AutoSize = True
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Label6"
        Me.Label6.AutoSize = True
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Label7"
        Me.Label7.AutoSize = True
        Me.LBL_SATISTUTARI.Name = "LBL_SATISTUTARI"
        Me.LBL_SATISTUTARI.Text = "SATISTUTARI"
        Me.LBL_SATISTUTARI.AutoSize = True
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "Label14"
        Me.Label14.AutoSize = True
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "Label17"
        Me.Label17.AutoSize = True
        Me.Panel5.Name = "Panel5"
        Me.LBL_IADEALINANTUTAR.Name = "LBL_IADEALINANTUTAR"
        Me.LBL_IADEALINANTUTAR.Text = "IADEALINANTUTAR"
        Me.LBL_IADEALINANTUTAR.AutoSize = True
        Me.Label21.Name = "Label21"
        Me.Label21.Text = "Label21"
        Me.Label21.AutoSize = True
        Me.Label20.Name = "Label20"
        Me.Label20.Text = "Label20"
        Me.Label20.AutoSize = True
        Me.LBL_ALISTUTARI.Name = "LBL_ALISTUTARI"
        Me.LBL_ALISTUTARI.Text = "ALISTUTARI"
        Me.LBL_ALISTUTARI.AutoSize = True
        Me.Label23.Name = "Label23"
        Me.Label23.Text = "Label23"
        Me.Label23.AutoSize = True
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Label8"
        Me.Label8.AutoSize = True
        Me.Panel8.Name = "Panel8"
        Me.LBL_IADEEDILENMIKTAR.Name = "LBL_IADEEDILENMIKTAR"
        Me.LBL_IADEEDILENMIKTAR.Text = "IADEEDILENMIKTAR"
        Me.LBL_IADEEDILENMIKTAR.AutoSize = True
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "Label11"
        Me.Label11.AutoSize = True
        Me.Label26.Name = "Label26"
        Me.Label26.Text = "Label26"
        Me.Label26.AutoSize = True
        Me.LBL_CIKANMIKTAR.Name = "LBL_CIKANMIKTAR"
        Me.LBL_CIKANMIKTAR.Text = "CIKANMIKTAR"
        Me.LBL_CIKANMIKTAR.AutoSize = True
        Me.Label27.Name = "Label27"
        Me.Label27.Text = "Label27"
        Me.Label27.AutoSize = True
        Me.Label28.Name = "Label28"
        Me.Label28.Text = "Label28"
        Me.Label28.AutoSize = True
        Me.Panel9.Name = "Panel9"
        Me.LBL_IADEALINANMIKTAR.Name = "LBL_IADEALINANMIKTAR"
        Me.LBL_IADEALINANMIKTAR.Text = "IADEALINANMIKTAR"
        Me.LBL_IADEALINANMIKTAR.AutoSize = True
        Me.Label29.Name = "Label29"
        Me.Label29.Text = "Label29"
        Me.Label29.AutoSize = True
        Me.Label30.Name = "Label30"
        Me.Label30.Text = "Label30"
        Me.Label30.AutoSize = True
        Me.LBL_GIRENMIKTAR.Name = "LBL_GIRENMIKTAR"
        Me.LBL_GIRENMIKTAR.Text = "GIRENMIKTAR"
        Me.LBL_GIRENMIKTAR.AutoSize = True
        Me.Label31.Name = "Label31"
        Me.Label31.Text = "Label31"
        Me.Label31.AutoSize = True
        Me.Label32.Name = "Label32"
        Me.Label32.Text = "Label32"
        Me.Label32.AutoSize = True
        Me.Panel10.Name = "Panel10"
        Me.LBL_KALANMIKTAR.Name = "LBL_KALANMIKTAR"
        Me.LBL_KALANMIKTAR.Text = "KALANMIKTAR"
        Me.LBL_KALANMIKTAR.AutoSize = True
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "Label16"
        Me.Label16.AutoSize = True
        Me.Label18.Name = "Label18"
        Me.Label18.Text = "Label18"
        Me.Label18.AutoSize = True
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
        Me.Column13.Name = "Column13"
        Me.Column13.HeaderText = "Column13"
        Me.Column14.Name = "Column14"
        Me.Column14.HeaderText = "Column14"
        Me.Column1.Name = "Column1"
        Me.Column1.HeaderText = "Column1"
        Me.Column2.Name = "Column2"
        Me.Column2.HeaderText = "Column2"
        Me.Column3.Name = "Column3"
        Me.Column3.HeaderText = "Column3"
        Me.Column12.Name = "Column12"
        Me.Column12.HeaderText = "Column12"
        Me.Column4.Name = "Column4"
        Me.Column4.HeaderText = "Column4"
        Me.Column5.Name = "Column5"
        Me.Column5.HeaderText = "Column5"
        Me.Column6.Name = "Column6"
        Me.Column6.HeaderText = "Column6"
        Me.Column7.Name = "Column7"
        Me.Column7.HeaderText = "Column7"
        Me.Column8.Name = "Column8"
        Me.Column8.HeaderText = "Column8"
        Me.Column9.Name = "Column9"
        Me.Column9.HeaderText = "Column9"
        Me.Column10.Name = "Column10"
        Me.Column10.HeaderText = "Column10"
        Me.Column11.Name = "Column11"
        Me.Column11.HeaderText = "Column11"
        Me.Button_KaydiAc.Name = "Button_KaydiAc"
        Me.Button_KaydiAc.Text = "Kaydi Ac"
        Me.Button_Temizle.Name = "Button_Temizle"
        Me.Button_Temizle.Text = "Temizle"
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "Label10"
        Me.Label10.AutoSize = True
        Me.Panel2.Size = New Size(1000, 64)
        Me.Panel2.Dock = DockStyle.Bottom
        Me.Panel1.Size = New Size(1000, 150)
        Me.Panel1.Dock = DockStyle.Top
        Me.DGV_STOK.Dock = DockStyle.Fill
        Me.Controls.Add(Me.DGV_STOK)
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
        Me.Combo_AltGrup.Location = New Point(8, 8)
        Me.Combo_AltGrup.Size = New Size(160, 22)
        Me.Label33.Location = New Point(174, 8)
        Me.Label33.Size = New Size(110, 20)
        Me.Combo_AraGrup.Location = New Point(290, 8)
        Me.Combo_AraGrup.Size = New Size(160, 22)
        Me.Label12.Location = New Point(456, 8)
        Me.Label12.Size = New Size(110, 20)
        Me.Combo_AltBirim.Location = New Point(572, 8)
        Me.Combo_AltBirim.Size = New Size(160, 22)
        Me.Label34.Location = New Point(738, 8)
        Me.Label34.Size = New Size(110, 20)
        Me.Panel3.Location = New Point(8, 36)
        Me.Panel3.Size = New Size(380, 160)
        Me.Btn_Dizayn.Location = New Point(394, 36)
        Me.Btn_Dizayn.Size = New Size(110, 28)
        Me.BTN_SIL.Location = New Point(510, 36)
        Me.BTN_SIL.Size = New Size(110, 28)
        Me.Label19.Location = New Point(626, 36)
        Me.Label19.Size = New Size(110, 20)
        Me.DC_COMBO1.Location = New Point(742, 36)
        Me.DC_COMBO1.Size = New Size(160, 22)
        Me.Button_Yazdir.Location = New Point(8, 202)
        Me.Button_Yazdir.Size = New Size(110, 28)
        Me.Button_Ara.Location = New Point(124, 202)
        Me.Button_Ara.Size = New Size(110, 28)
        Me.Label1.Location = New Point(240, 202)
        Me.Label1.Size = New Size(110, 20)
        Me.Combo_Filtre.Location = New Point(356, 202)
        Me.Combo_Filtre.Size = New Size(160, 22)
        Me.Combo_Grup.Location = New Point(522, 202)
        Me.Combo_Grup.Size = New Size(160, 22)
        Me.Text_StokAdi.Location = New Point(688, 202)
        Me.Text_StokAdi.Size = New Size(160, 22)
        Me.Text_Barkodu.Location = New Point(8, 236)
        Me.Text_Barkodu.Size = New Size(160, 22)
        Me.Combo_Tur.Location = New Point(174, 236)
        Me.Combo_Tur.Size = New Size(160, 22)
        Me.Text_Kodu.Location = New Point(340, 236)
        Me.Text_Kodu.Size = New Size(160, 22)
        Me.Label9.Location = New Point(506, 236)
        Me.Label9.Size = New Size(110, 20)
        Me.Label22.Location = New Point(622, 236)
        Me.Label22.Size = New Size(110, 20)
        Me.Label24.Location = New Point(738, 236)
        Me.Label24.Size = New Size(110, 20)
        Me.Label25.Location = New Point(854, 236)
        Me.Label25.Size = New Size(110, 20)
        Me.Combo_Durum.Location = New Point(8, 264)
        Me.Combo_Durum.Size = New Size(160, 22)
        Me.Label5.Location = New Point(174, 264)
        Me.Label5.Size = New Size(110, 20)
        Me.Combo_Iade.Location = New Point(290, 264)
        Me.Combo_Iade.Size = New Size(160, 22)
        Me.Label4.Location = New Point(456, 264)
        Me.Label4.Size = New Size(110, 20)
        Me.Combo_Birim.Location = New Point(572, 264)
        Me.Combo_Birim.Size = New Size(160, 22)
        Me.Label2.Location = New Point(738, 264)
        Me.Label2.Size = New Size(110, 20)
        Me.Combo_KritikSeviye.Location = New Point(8, 292)
        Me.Combo_KritikSeviye.Size = New Size(160, 22)
        Me.Label3.Location = New Point(174, 292)
        Me.Label3.Size = New Size(110, 20)
        Me.Button_KaydiAc.Location = New Point(290, 292)
        Me.Button_KaydiAc.Size = New Size(110, 28)
        Me.Button_Temizle.Location = New Point(406, 292)
        Me.Button_Temizle.Size = New Size(110, 28)
        Me.Label10.Location = New Point(522, 292)
        Me.Label10.Size = New Size(110, 20)
        Me.Panel1.Controls.Add(Me.Combo_AltGrup)
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Panel1.Controls.Add(Me.Combo_AraGrup)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Combo_AltBirim)
        Me.Panel1.Controls.Add(Me.Label34)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Btn_Dizayn)
        Me.Panel1.Controls.Add(Me.BTN_SIL)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.DC_COMBO1)
        Me.Panel1.Controls.Add(Me.Button_Yazdir)
        Me.Panel1.Controls.Add(Me.Button_Ara)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Combo_Filtre)
        Me.Panel1.Controls.Add(Me.Combo_Grup)
        Me.Panel1.Controls.Add(Me.Text_StokAdi)
        Me.Panel1.Controls.Add(Me.Text_Barkodu)
        Me.Panel1.Controls.Add(Me.Combo_Tur)
        Me.Panel1.Controls.Add(Me.Text_Kodu)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.Combo_Durum)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Combo_Iade)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Combo_Birim)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Combo_KritikSeviye)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Button_KaydiAc)
        Me.Panel1.Controls.Add(Me.Button_Temizle)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.LBL_IADEEDILENTUTAR.Location = New Point(8, 8)
        Me.LBL_IADEEDILENTUTAR.Size = New Size(110, 20)
        Me.Label6.Location = New Point(124, 8)
        Me.Label6.Size = New Size(110, 20)
        Me.Label7.Location = New Point(240, 8)
        Me.Label7.Size = New Size(110, 20)
        Me.LBL_SATISTUTARI.Location = New Point(356, 8)
        Me.LBL_SATISTUTARI.Size = New Size(110, 20)
        Me.Label14.Location = New Point(472, 8)
        Me.Label14.Size = New Size(110, 20)
        Me.Label17.Location = New Point(588, 8)
        Me.Label17.Size = New Size(110, 20)
        Me.Panel6.Controls.Add(Me.LBL_IADEEDILENTUTAR)
        Me.Panel6.Controls.Add(Me.Label6)
        Me.Panel6.Controls.Add(Me.Label7)
        Me.Panel6.Controls.Add(Me.LBL_SATISTUTARI)
        Me.Panel6.Controls.Add(Me.Label14)
        Me.Panel6.Controls.Add(Me.Label17)
        Me.LBL_IADEALINANTUTAR.Location = New Point(8, 8)
        Me.LBL_IADEALINANTUTAR.Size = New Size(110, 20)
        Me.Label21.Location = New Point(124, 8)
        Me.Label21.Size = New Size(110, 20)
        Me.Label20.Location = New Point(240, 8)
        Me.Label20.Size = New Size(110, 20)
        Me.LBL_ALISTUTARI.Location = New Point(356, 8)
        Me.LBL_ALISTUTARI.Size = New Size(110, 20)
        Me.Label23.Location = New Point(472, 8)
        Me.Label23.Size = New Size(110, 20)
        Me.Label8.Location = New Point(588, 8)
        Me.Label8.Size = New Size(110, 20)
        Me.Panel5.Controls.Add(Me.LBL_IADEALINANTUTAR)
        Me.Panel5.Controls.Add(Me.Label21)
        Me.Panel5.Controls.Add(Me.Label20)
        Me.Panel5.Controls.Add(Me.LBL_ALISTUTARI)
        Me.Panel5.Controls.Add(Me.Label23)
        Me.Panel5.Controls.Add(Me.Label8)
        Me.LBL_IADEEDILENMIKTAR.Location = New Point(8, 8)
        Me.LBL_IADEEDILENMIKTAR.Size = New Size(110, 20)
        Me.Label11.Location = New Point(124, 8)
        Me.Label11.Size = New Size(110, 20)
        Me.Label26.Location = New Point(240, 8)
        Me.Label26.Size = New Size(110, 20)
        Me.LBL_CIKANMIKTAR.Location = New Point(356, 8)
        Me.LBL_CIKANMIKTAR.Size = New Size(110, 20)
        Me.Label27.Location = New Point(472, 8)
        Me.Label27.Size = New Size(110, 20)
        Me.Label28.Location = New Point(588, 8)
        Me.Label28.Size = New Size(110, 20)
        Me.Panel8.Controls.Add(Me.LBL_IADEEDILENMIKTAR)
        Me.Panel8.Controls.Add(Me.Label11)
        Me.Panel8.Controls.Add(Me.Label26)
        Me.Panel8.Controls.Add(Me.LBL_CIKANMIKTAR)
        Me.Panel8.Controls.Add(Me.Label27)
        Me.Panel8.Controls.Add(Me.Label28)
        Me.LBL_IADEALINANMIKTAR.Location = New Point(8, 8)
        Me.LBL_IADEALINANMIKTAR.Size = New Size(110, 20)
        Me.Label29.Location = New Point(124, 8)
        Me.Label29.Size = New Size(110, 20)
        Me.Label30.Location = New Point(240, 8)
        Me.Label30.Size = New Size(110, 20)
        Me.LBL_GIRENMIKTAR.Location = New Point(356, 8)
        Me.LBL_GIRENMIKTAR.Size = New Size(110, 20)
        Me.Label31.Location = New Point(472, 8)
        Me.Label31.Size = New Size(110, 20)
        Me.Label32.Location = New Point(588, 8)
        Me.Label32.Size = New Size(110, 20)
        Me.Panel9.Controls.Add(Me.LBL_IADEALINANMIKTAR)
        Me.Panel9.Controls.Add(Me.Label29)
        Me.Panel9.Controls.Add(Me.Label30)
        Me.Panel9.Controls.Add(Me.LBL_GIRENMIKTAR)
        Me.Panel9.Controls.Add(Me.Label31)
        Me.Panel9.Controls.Add(Me.Label32)
        Me.LBL_KALANMIKTAR.Location = New Point(8, 8)
        Me.LBL_KALANMIKTAR.Size = New Size(110, 20)
        Me.Label16.Location = New Point(124, 8)
        Me.Label16.Size = New Size(110, 20)
        Me.Label18.Location = New Point(240, 8)
        Me.Label18.Size = New Size(110, 20)
        Me.LBL_LISTELENENKAYITSAYISI.Location = New Point(356, 8)
        Me.LBL_LISTELENENKAYITSAYISI.Size = New Size(110, 20)
        Me.Label13.Location = New Point(472, 8)
        Me.Label13.Size = New Size(110, 20)
        Me.Label15.Location = New Point(588, 8)
        Me.Label15.Size = New Size(110, 20)
        Me.Panel10.Controls.Add(Me.LBL_KALANMIKTAR)
        Me.Panel10.Controls.Add(Me.Label16)
        Me.Panel10.Controls.Add(Me.Label18)
        Me.Panel10.Controls.Add(Me.LBL_LISTELENENKAYITSAYISI)
        Me.Panel10.Controls.Add(Me.Label13)
        Me.Panel10.Controls.Add(Me.Label15)
        AddHandler Me.Load, AddressOf RAPOR_STOK_ENVANTER_Load
        AddHandler Me.Button_Ara.Click, AddressOf RaporAl_Click
        AddHandler Me.Button_Yazdir.Click, AddressOf Yazdir_Click
        AddHandler Me.Button_KaydiAc.Click, AddressOf StokKartiAc_Click
        AddHandler Me.Button_Temizle.Click, AddressOf Temizle_Click
        AddHandler Me.FormClosing, AddressOf RAPOR_STOK_ENVANTER_FormClosing
        AddHandler Me.DGV_STOK.CellContentClick, AddressOf Liste_CellContentClick
        AddHandler Me.DGV_STOK.MouseClick, AddressOf Liste_MouseClick
        AddHandler Me.Btn_Dizayn.Click, AddressOf Ayarlar_Click
        AddHandler Me.DGV_STOK.ColumnWidthChanged, AddressOf STOK_HAREKETI_GRID_ColumnWidthChanged
        AddHandler Me.BTN_SIL.Click, AddressOf ToolStripMenuItem4_Click_1
        Me.Name = "RAPOR_STOK_ENVANTER"
        Me.Text = "Stok Envanter Raporu"
    End Sub
End Class
End Namespace
