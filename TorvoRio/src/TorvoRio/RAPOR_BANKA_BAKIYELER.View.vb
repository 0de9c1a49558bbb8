Namespace TorvoRio
Partial Public Class RAPOR_BANKA_BAKIYELER

    ''' <summary>
    ''' The view of RAPOR_BANKA_BAKIYELER: every declared control created, named from its field, placed and
    ''' joined to its handlers.
    ''' </summary>
    Private Sub InitializeComponent()
        Me.ClientSize = New Size(1000, 600)
        Me.Button_Yazdir = New Button()
        Me.Button_Ara = New Button()
        Me.DGV_BANKA = New DataGridView()
        Me.Panel2 = New Panel()
        Me.Panel1 = New Panel()
        Me.LBL_BAKIYESIZCARISAYISI = New Label()
        Me.Label7 = New Label()
        Me.Label8 = New Label()
        Me.Panel10 = New Panel()
        Me.LBL_ALACAKLICARISAYISI = New Label()
        Me.Label27 = New Label()
        Me.Label28 = New Label()
        Me.Panel11 = New Panel()
        Me.LBL_BORCLUCARISAYISI = New Label()
        Me.Label30 = New Label()
        Me.Label31 = New Label()
        Me.Panel12 = New Panel()
        Me.LBL_LISTELENENKAYIT = New Label()
        Me.Label33 = New Label()
        Me.Label34 = New Label()
        Me.Panel3 = New Panel()
        Me.LBL_TOPLAMBORC = New Label()
        Me.Label12 = New Label()
        Me.Label13 = New Label()
        Me.Panel4 = New Panel()
        Me.Combo_HesapTuru = New DC_COMBO()
        Me.Label3 = New Label()
        Me.Text_Kodu = New DC_TEXT()
        Me.Label4 = New Label()
        Me.Text_HesapAdi = New DC_TEXT()
        Me.Text_IBANNo = New DC_TEXT()
        Me.Label17 = New Label()
        Me.Text_HesapNo = New DC_TEXT()
        Me.Label14 = New Label()
        Me.Text_BankaAdi = New DC_TEXT()
        Me.Label10 = New Label()
        Me.Label2 = New Label()
        Me.Combo_Filtre = New DC_COMBO()
        Me.Combo_Durum = New DC_COMBO()
        Me.Label5 = New Label()
        Me.Label1 = New Label()
        Me.C_ID = New DataGridViewTextBoxColumn()
        Me.C_KODU = New DataGridViewTextBoxColumn()
        Me.C_ADI = New DataGridViewTextBoxColumn()
        Me.C_HESAPADI = New DataGridViewTextBoxColumn()
        Me.C_HESAPNO = New DataGridViewTextBoxColumn()
        Me.C_HESAPTURU = New DataGridViewTextBoxColumn()
        Me.C_GIREN = New DataGridViewTextBoxColumn()
        Me.C_Cikan = New DataGridViewTextBoxColumn()
        Me.C_BAKIYE = New DataGridViewTextBoxColumn()
        Me.C_BAKIYEDURUM = New DataGridViewTextBoxColumn()
        Me.Panel7 = New Panel()
        Me.LBL_CARIBAKIYE = New Label()
        Me.Label18 = New Label()
        Me.Label19 = New Label()
        Me.Button_KaydiAc = New Button()
        Me.Button_Temizle = New Button()
        Me.Panel5 = New Panel()
        Me.LBL_TOPLAMALACAK = New Label()
        Me.Label15 = New Label()
        Me.Label16 = New Label()
        Me.Btn_Dizayn = New Button()
        Me.BTN_SIL = New Button()
        Me.DGV_BANKA.Columns.AddRange(New DataGridViewColumn() {Me.C_ID, Me.C_KODU, Me.C_ADI, Me.C_HESAPADI, Me.C_HESAPNO, Me.C_HESAPTURU, Me.C_GIREN, Me.C_Cikan, Me.C_BAKIYE, Me.C_BAKIYEDURUM})
        Me.Button_Yazdir.Name = "Button_Yazdir"
        Me.Button_Yazdir.Text = "Yazdir"
        Me.Button_Ara.Name = "Button_Ara"
        Me.Button_Ara.Text = "Ara"
        Me.DGV_BANKA.Name = "DGV_BANKA"
        Me.DGV_BANKA.AllowUserToAddRows = False
        Me.Panel2.Name = "Panel2"
        Me.Panel1.Name = "Panel1"
        Me.LBL_BAKIYESIZCARISAYISI.Name = "LBL_BAKIYESIZCARISAYISI"
        Me.LBL_BAKIYESIZCARISAYISI.Text = "BAKIYESIZCARISAYISI"
        Me.LBL_BAKIYESIZCARISAYISI.AutoSize = True
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Label7"
        Me.Label7.AutoSize = True
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Label8"
        Me.Label8.AutoSize = True
        Me.Panel10.Name = "Panel10"
        Me.LBL_ALACAKLICARISAYISI.Name = "LBL_ALACAKLICARISAYISI"
        Me.LBL_ALACAKLICARISAYISI.Text = "ALACAKLICARISAYISI"
        Me.LBL_ALACAKLICARISAYISI.AutoSize = True
        Me.Label27.Name = "Label27"
        Me.Label27.Text = "Label27"
        Me.Label27.AutoSize = True
        Me.Label28.Name = "Label28"
        Me.Label28.Text = "Label28"
        Me.Label28.AutoSize = True
        Me.Panel11.Name = "Panel11"
        Me.LBL_BORCLUCARISAYISI.Name = "LBL_BORCLUCARISAYISI"
        Me.LBL_BORCLUCARISAYISI.Text = "BORCLUCARISAYISI"
        Me.LBL_BORCLUCARISAYISI.AutoSize = True
        Me.Label30.Name = "Label30"
        Me.Label30.Text = "Label30"
        Me.Label30.AutoSize = True
        Me.Label31.Name = "Label31"
        Me.Label31.Text = "Label31"
        Me.Label31.AutoSize = True
        Me.Panel12.Name = "Panel12"
        Me.LBL_LISTELENENKAYIT.Name = "LBL_LISTELENENKAYIT"
        Me.LBL_LISTELENENKAYIT.Text = "LISTELENENKAYIT"
        Me.LBL_LISTELENENKAYIT.AutoSize = True
        Me.Label33.Name = "Label33"
        Me.Label33.Text = "Label33"
        Me.Label33.AutoSize = True
        Me.Label34.Name = "Label34"
        Me.Label34.Text = "Label34"
        Me.Label34.AutoSize = True
        Me.Panel3.Name = "Panel3"
        Me.LBL_TOPLAMBORC.Name = "LBL_TOPLAMBORC"
        Me.LBL_TOPLAMBORC.Text = "TOPLAMBORC"
        Me.LBL_TOPLAMBORC.AutoSize = True
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "Label12"
        Me.Label12.AutoSize = True
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "Label13"
        Me.Label13.AutoSize = True
        Me.Panel4.Name = "Panel4"
        Me.Combo_HesapTuru.Name = "Combo_HesapTuru"
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Label3"
        Me.Label3.AutoSize = True
        Me.Text_Kodu.Name = "Text_Kodu"
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Label4"
        Me.Label4.AutoSize = True
        Me.Text_HesapAdi.Name = "Text_HesapAdi"
        Me.Text_IBANNo.Name = "Text_IBANNo"
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "Label17"
        Me.Label17.AutoSize = True
        Me.Text_HesapNo.Name = "Text_HesapNo"
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "Label14"
        Me.Label14.AutoSize = True
        Me.Text_BankaAdi.Name = "Text_BankaAdi"
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "Label10"
        Me.Label10.AutoSize = True
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Label2"
        Me.Label2.AutoSize = True
        Me.Combo_Filtre.Name = "Combo_Filtre"
        Me.Combo_Filtre.Items.AddRange(New Object() {"", "", ""})
        Me.Combo_Durum.Name = "Combo_Durum"
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Label5"
        Me.Label5.AutoSize = True
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Label1"
        Me.Label1.AutoSize = True
        Me.C_ID.Name = "C_ID"
        Me.C_ID.HeaderText = "ID"
        Me.C_KODU.Name = "C_KODU"
        Me.C_KODU.HeaderText = "KODU"
        Me.C_ADI.Name = "C_ADI"
        Me.C_ADI.HeaderText = "ADI"
        Me.C_HESAPADI.Name = "C_HESAPADI"
        Me.C_HESAPADI.HeaderText = "HESAPADI"
        Me.C_HESAPNO.Name = "C_HESAPNO"
        Me.C_HESAPNO.HeaderText = "HESAPNO"
        Me.C_HESAPTURU.Name = "C_HESAPTURU"
        Me.C_HESAPTURU.HeaderText = "HESAPTURU"
        Me.C_GIREN.Name = "C_GIREN"
        Me.C_GIREN.HeaderText = "GIREN"
        Me.C_Cikan.Name = "C_Cikan"
        Me.C_Cikan.HeaderText = "Cikan"
        Me.C_BAKIYE.Name = "C_BAKIYE"
        Me.C_BAKIYE.HeaderText = "BAKIYE"
        Me.C_BAKIYEDURUM.Name = "C_BAKIYEDURUM"
        Me.C_BAKIYEDURUM.HeaderText = "BAKIYEDURUM"
        Me.Panel7.Name = "Panel7"
        Me.LBL_CARIBAKIYE.Name = "LBL_CARIBAKIYE"
        Me.LBL_CARIBAKIYE.Text = "CARIBAKIYE"
        Me.LBL_CARIBAKIYE.AutoSize = True
        Me.Label18.Name = "Label18"
        Me.Label18.Text = "Label18"
        Me.Label18.AutoSize = True
        Me.Label19.Name = "Label19"
        Me.Label19.Text = "Label19"
        Me.Label19.AutoSize = True
        Me.Button_KaydiAc.Name = "Button_KaydiAc"
        Me.Button_KaydiAc.Text = "Kaydi Ac"
        Me.Button_Temizle.Name = "Button_Temizle"
        Me.Button_Temizle.Text = "Temizle"
        Me.Panel5.Name = "Panel5"
        Me.LBL_TOPLAMALACAK.Name = "LBL_TOPLAMALACAK"
        Me.LBL_TOPLAMALACAK.Text = "TOPLAMALACAK"
        Me.LBL_TOPLAMALACAK.AutoSize = True
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "Label15"
        Me.Label15.AutoSize = True
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "Label16"
        Me.Label16.AutoSize = True
        Me.Btn_Dizayn.Name = "Btn_Dizayn"
        Me.Btn_Dizayn.Text = "Btn Dizayn"
        Me.BTN_SIL.Name = "BTN_SIL"
        Me.BTN_SIL.Text = "SIL"
        Me.Panel2.Size = New Size(1000, 64)
        Me.Panel2.Dock = DockStyle.Bottom
        Me.Panel1.Size = New Size(1000, 150)
        Me.Panel1.Dock = DockStyle.Top
        Me.DGV_BANKA.Dock = DockStyle.Fill
        Me.Controls.Add(Me.DGV_BANKA)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Panel10.Size = New Size(190, 60)
        Me.Panel10.Dock = DockStyle.Left
        Me.Panel11.Size = New Size(190, 60)
        Me.Panel11.Dock = DockStyle.Left
        Me.Panel12.Size = New Size(190, 60)
        Me.Panel12.Dock = DockStyle.Left
        Me.Panel3.Size = New Size(190, 60)
        Me.Panel3.Dock = DockStyle.Left
        Me.Panel7.Size = New Size(190, 60)
        Me.Panel7.Dock = DockStyle.Left
        Me.Panel5.Size = New Size(190, 60)
        Me.Panel5.Dock = DockStyle.Left
        Me.Panel2.Controls.Add(Me.Panel10)
        Me.Panel2.Controls.Add(Me.Panel11)
        Me.Panel2.Controls.Add(Me.Panel12)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Controls.Add(Me.Panel7)
        Me.Panel2.Controls.Add(Me.Panel5)
        Me.Button_Yazdir.Location = New Point(8, 8)
        Me.Button_Yazdir.Size = New Size(110, 28)
        Me.Button_Ara.Location = New Point(124, 8)
        Me.Button_Ara.Size = New Size(110, 28)
        Me.LBL_BAKIYESIZCARISAYISI.Location = New Point(240, 8)
        Me.LBL_BAKIYESIZCARISAYISI.Size = New Size(110, 20)
        Me.Label7.Location = New Point(356, 8)
        Me.Label7.Size = New Size(110, 20)
        Me.Label8.Location = New Point(472, 8)
        Me.Label8.Size = New Size(110, 20)
        Me.Panel4.Location = New Point(588, 8)
        Me.Panel4.Size = New Size(380, 160)
        Me.Combo_HesapTuru.Location = New Point(8, 174)
        Me.Combo_HesapTuru.Size = New Size(160, 22)
        Me.Label3.Location = New Point(174, 174)
        Me.Label3.Size = New Size(110, 20)
        Me.Text_Kodu.Location = New Point(290, 174)
        Me.Text_Kodu.Size = New Size(160, 22)
        Me.Label4.Location = New Point(456, 174)
        Me.Label4.Size = New Size(110, 20)
        Me.Text_HesapAdi.Location = New Point(572, 174)
        Me.Text_HesapAdi.Size = New Size(160, 22)
        Me.Text_IBANNo.Location = New Point(738, 174)
        Me.Text_IBANNo.Size = New Size(160, 22)
        Me.Label17.Location = New Point(8, 202)
        Me.Label17.Size = New Size(110, 20)
        Me.Text_HesapNo.Location = New Point(124, 202)
        Me.Text_HesapNo.Size = New Size(160, 22)
        Me.Label14.Location = New Point(290, 202)
        Me.Label14.Size = New Size(110, 20)
        Me.Text_BankaAdi.Location = New Point(406, 202)
        Me.Text_BankaAdi.Size = New Size(160, 22)
        Me.Label10.Location = New Point(572, 202)
        Me.Label10.Size = New Size(110, 20)
        Me.Label2.Location = New Point(688, 202)
        Me.Label2.Size = New Size(110, 20)
        Me.Combo_Filtre.Location = New Point(804, 202)
        Me.Combo_Filtre.Size = New Size(160, 22)
        Me.Combo_Durum.Location = New Point(8, 230)
        Me.Combo_Durum.Size = New Size(160, 22)
        Me.Label5.Location = New Point(174, 230)
        Me.Label5.Size = New Size(110, 20)
        Me.Label1.Location = New Point(290, 230)
        Me.Label1.Size = New Size(110, 20)
        Me.Button_KaydiAc.Location = New Point(406, 230)
        Me.Button_KaydiAc.Size = New Size(110, 28)
        Me.Button_Temizle.Location = New Point(522, 230)
        Me.Button_Temizle.Size = New Size(110, 28)
        Me.Btn_Dizayn.Location = New Point(638, 230)
        Me.Btn_Dizayn.Size = New Size(110, 28)
        Me.BTN_SIL.Location = New Point(754, 230)
        Me.BTN_SIL.Size = New Size(110, 28)
        Me.Panel1.Controls.Add(Me.Button_Yazdir)
        Me.Panel1.Controls.Add(Me.Button_Ara)
        Me.Panel1.Controls.Add(Me.LBL_BAKIYESIZCARISAYISI)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.Combo_HesapTuru)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Text_Kodu)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Text_HesapAdi)
        Me.Panel1.Controls.Add(Me.Text_IBANNo)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.Text_HesapNo)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Text_BankaAdi)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Combo_Filtre)
        Me.Panel1.Controls.Add(Me.Combo_Durum)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Button_KaydiAc)
        Me.Panel1.Controls.Add(Me.Button_Temizle)
        Me.Panel1.Controls.Add(Me.Btn_Dizayn)
        Me.Panel1.Controls.Add(Me.BTN_SIL)
        Me.LBL_ALACAKLICARISAYISI.Location = New Point(8, 8)
        Me.LBL_ALACAKLICARISAYISI.Size = New Size(110, 20)
        Me.Label27.Location = New Point(124, 8)
        Me.Label27.Size = New Size(110, 20)
        Me.Label28.Location = New Point(240, 8)
        Me.Label28.Size = New Size(110, 20)
        Me.Panel10.Controls.Add(Me.LBL_ALACAKLICARISAYISI)
        Me.Panel10.Controls.Add(Me.Label27)
        Me.Panel10.Controls.Add(Me.Label28)
        Me.LBL_BORCLUCARISAYISI.Location = New Point(8, 8)
        Me.LBL_BORCLUCARISAYISI.Size = New Size(110, 20)
        Me.Label30.Location = New Point(124, 8)
        Me.Label30.Size = New Size(110, 20)
        Me.Label31.Location = New Point(240, 8)
        Me.Label31.Size = New Size(110, 20)
        Me.Panel11.Controls.Add(Me.LBL_BORCLUCARISAYISI)
        Me.Panel11.Controls.Add(Me.Label30)
        Me.Panel11.Controls.Add(Me.Label31)
        Me.LBL_LISTELENENKAYIT.Location = New Point(8, 8)
        Me.LBL_LISTELENENKAYIT.Size = New Size(110, 20)
        Me.Label33.Location = New Point(124, 8)
        Me.Label33.Size = New Size(110, 20)
        Me.Label34.Location = New Point(240, 8)
        Me.Label34.Size = New Size(110, 20)
        Me.Panel12.Controls.Add(Me.LBL_LISTELENENKAYIT)
        Me.Panel12.Controls.Add(Me.Label33)
        Me.Panel12.Controls.Add(Me.Label34)
        Me.LBL_TOPLAMBORC.Location = New Point(8, 8)
        Me.LBL_TOPLAMBORC.Size = New Size(110, 20)
        Me.Label12.Location = New Point(124, 8)
        Me.Label12.Size = New Size(110, 20)
        Me.Label13.Location = New Point(240, 8)
        Me.Label13.Size = New Size(110, 20)
        Me.Panel3.Controls.Add(Me.LBL_TOPLAMBORC)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.Label13)
        Me.LBL_CARIBAKIYE.Location = New Point(8, 8)
        Me.LBL_CARIBAKIYE.Size = New Size(110, 20)
        Me.Label18.Location = New Point(124, 8)
        Me.Label18.Size = New Size(110, 20)
        Me.Label19.Location = New Point(240, 8)
        Me.Label19.Size = New Size(110, 20)
        Me.Panel7.Controls.Add(Me.LBL_CARIBAKIYE)
        Me.Panel7.Controls.Add(Me.Label18)
        Me.Panel7.Controls.Add(Me.Label19)
        Me.LBL_TOPLAMALACAK.Location = New Point(8, 8)
        Me.LBL_TOPLAMALACAK.Size = New Size(110, 20)
        Me.Label15.Location = New Point(124, 8)
        Me.Label15.Size = New Size(110, 20)
        Me.Label16.Location = New Point(240, 8)
        Me.Label16.Size = New Size(110, 20)
        Me.Panel5.Controls.Add(Me.LBL_TOPLAMALACAK)
        Me.Panel5.Controls.Add(Me.Label15)
        Me.Panel5.Controls.Add(Me.Label16)
        AddHandler Me.Load, AddressOf RAPOR_BANKA_BAKIYELER_Load
        AddHandler Me.FormClosing, AddressOf RAPOR_BANKA_BAKIYELER_FormClosing
        AddHandler Me.Button_Ara.Click, AddressOf BTN_LISTELE_Click
        AddHandler Me.Button_KaydiAc.Click, AddressOf GRID_DETAY_Click
        AddHandler Me.Button_Temizle.Click, AddressOf TEMIZLE_Click
        AddHandler Me.Button_Yazdir.Click, AddressOf YAZDIR_Click
        AddHandler Me.DGV_BANKA.MouseClick, AddressOf Grid_MouseClick
        AddHandler Me.DGV_BANKA.ColumnWidthChanged, AddressOf Grid_ColumnWidthChanged
        AddHandler Me.Btn_Dizayn.Click, AddressOf Settings_Click
        AddHandler Me.BTN_SIL.Click, AddressOf Delete_Click
        Me.Name = "RAPOR_BANKA_BAKIYELER"
        Me.Text = "Banka Bakiyeler Raporu"
    End Sub
End Class
End Namespace
