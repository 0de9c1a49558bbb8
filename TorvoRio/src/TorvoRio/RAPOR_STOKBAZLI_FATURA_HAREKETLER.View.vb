Namespace TorvoRio
Partial Public Class RAPOR_STOKBAZLI_FATURA_HAREKETLER

    ''' <summary>
    ''' The view of RAPOR_STOKBAZLI_FATURA_HAREKETLER: every declared control created, named from its field, placed and
    ''' joined to its handlers.
    ''' </summary>
    Private Sub InitializeComponent()
        Me.ClientSize = New Size(1000, 600)
        Me.PANEL_TANIMLAR_BAR = New Panel()
        Me.Label12 = New Label()
        Me.Label9 = New Label()
        Me.DateTimePicker1 = New DateTimePicker()
        Me.Text_Aciklama = New TorvoRio.DC_TEXT()
        Me.Label10 = New Label()
        Me.Label11 = New Label()
        Me.TextTutar1 = New TorvoRio.DCF_TEXT()
        Me.Text_Tutar2 = New TorvoRio.DCF_TEXT()
        Me.Label7 = New Label()
        Me.Button1 = New Button()
        Me.Combo_Cari = New TorvoRio.DC_COMBO()
        Me.Button_Ara = New Button()
        Me.Combo_Kdv = New TorvoRio.DC_COMBO()
        Me.DT_TARIH1 = New DateTimePicker()
        Me.Label5 = New Label()
        Me.Label1 = New Label()
        Me.DT_TARIH2 = New DateTimePicker()
        Me.Label6 = New Label()
        Me.Combo_FaturaTuru = New TorvoRio.DC_COMBO()
        Me.Combo_Durum = New TorvoRio.DC_COMBO()
        Me.Label2 = New Label()
        Me.Label3 = New Label()
        Me.Check_TarihEkle = New CheckBox()
        Me.Label8 = New Label()
        Me.Text_FaturaNo = New TorvoRio.DC_TEXT()
        Me.Text_IslemNo = New TorvoRio.DC_TEXT()
        Me.Label4 = New Label()
        Me.TabControl1 = New TabControl()
        Me.TabPage1 = New TabPage()
        Me.TabPage2 = New TabPage()
        Me.Combo_Birim = New TorvoRio.DC_COMBO()
        Me.Label13 = New Label()
        Me.Text_StokAdi = New TorvoRio.DC_TEXT()
        Me.Label24 = New Label()
        Me.Text_Kodu = New TorvoRio.DC_TEXT()
        Me.Combo_Tur = New TorvoRio.DC_COMBO()
        Me.DC_COMBO1 = New TorvoRio.DC_COMBO()
        Me.Label18 = New Label()
        Me.Label17 = New Label()
        Me.Label25 = New Label()
        Me.Text_Barkodu = New TorvoRio.DC_TEXT()
        Me.Label22 = New Label()
        Me.Combo_Grup = New TorvoRio.DC_COMBO()
        Me.Label15 = New Label()
        Me.Combo_Filtre = New TorvoRio.DC_COMBO()
        Me.Label16 = New Label()
        Me.Button4 = New Button()
        Me.DC_TEXT3 = New TorvoRio.DC_TEXT()
        Me.Label21 = New Label()
        Me.Button3 = New Button()
        Me.DC_TEXT2 = New TorvoRio.DC_TEXT()
        Me.Label20 = New Label()
        Me.Button2 = New Button()
        Me.DC_TEXT1 = New TorvoRio.DC_TEXT()
        Me.Label19 = New Label()
        Me.Button_StokSec = New Button()
        Me.DGV_FATURA = New DataGridView()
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
        Me.DGV_FATURA.Columns.AddRange(New DataGridViewColumn() {Me.C_FATURA_ID, Me.C_TARIH, Me.C_NUMARASI, Me.C_TURU, Me.C_CARI, Me.C_FATURATOPLAMI, Me.C_ISKONTOTUTAR, Me.C_AraTutar, Me.C_KDVTUTARI, Me.C_GENELTOPLAMTUTAR, Me.C_VADE, Me.C_DURUMU})
        Me.TabControl1.TabPages.AddRange(New TabPage() {Me.TabPage1, Me.TabPage2})
        Me.PANEL_TANIMLAR_BAR.Name = "PANEL_TANIMLAR_BAR"
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "Label12"
        Me.Label12.AutoSize = True
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Label9"
        Me.Label9.AutoSize = True
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.Text_Aciklama.Name = "Text_Aciklama"
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "Label10"
        Me.Label10.AutoSize = True
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "Label11"
        Me.Label11.AutoSize = True
        Me.TextTutar1.Name = "TextTutar1"
        Me.Text_Tutar2.Name = "Text_Tutar2"
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Label7"
        Me.Label7.AutoSize = True
        Me.Button1.Name = "Button1"
        Me.Button1.Text = "Button1"
        Me.Combo_Cari.Name = "Combo_Cari"
        Me.Button_Ara.Name = "Button_Ara"
        Me.Button_Ara.Text = "Ara"
        Me.Combo_Kdv.Name = "Combo_Kdv"
        Me.DT_TARIH1.Name = "DT_TARIH1"
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Label5"
        Me.Label5.AutoSize = True
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Label1"
        Me.Label1.AutoSize = True
        Me.DT_TARIH2.Name = "DT_TARIH2"
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Label6"
        Me.Label6.AutoSize = True
        Me.Combo_FaturaTuru.Name = "Combo_FaturaTuru"
        Me.Combo_Durum.Name = "Combo_Durum"
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Label2"
        Me.Label2.AutoSize = True
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Label3"
        Me.Label3.AutoSize = True
        Me.Check_TarihEkle.Name = "Check_TarihEkle"
        Me.Check_TarihEkle.Text = "Tarih Ekle"
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Label8"
        Me.Label8.AutoSize = True
        Me.Text_FaturaNo.Name = "Text_FaturaNo"
        Me.Text_IslemNo.Name = "Text_IslemNo"
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Label4"
        Me.Label4.AutoSize = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Text = "Tab Page1"
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Text = "Tab Page2"
        Me.Combo_Birim.Name = "Combo_Birim"
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "Label13"
        Me.Label13.AutoSize = True
        Me.Text_StokAdi.Name = "Text_StokAdi"
        Me.Label24.Name = "Label24"
        Me.Label24.Text = "Label24"
        Me.Label24.AutoSize = True
        Me.Text_Kodu.Name = "Text_Kodu"
        Me.Combo_Tur.Name = "Combo_Tur"
        Me.DC_COMBO1.Name = "DC_COMBO1"
        Me.Label18.Name = "Label18"
        Me.Label18.Text = "Label18"
        Me.Label18.AutoSize = True
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "Label17"
        Me.Label17.AutoSize = True
        Me.Label25.Name = "Label25"
        Me.Label25.Text = "Label25"
        Me.Label25.AutoSize = True
        Me.Text_Barkodu.Name = "Text_Barkodu"
        Me.Label22.Name = "Label22"
        Me.Label22.Text = "Label22"
        Me.Label22.AutoSize = True
        Me.Combo_Grup.Name = "Combo_Grup"
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "Label15"
        Me.Label15.AutoSize = True
        Me.Combo_Filtre.Name = "Combo_Filtre"
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "Label16"
        Me.Label16.AutoSize = True
        Me.Button4.Name = "Button4"
        Me.Button4.Text = "Button4"
        Me.DC_TEXT3.Name = "DC_TEXT3"
        Me.Label21.Name = "Label21"
        Me.Label21.Text = "Label21"
        Me.Label21.AutoSize = True
        Me.Button3.Name = "Button3"
        Me.Button3.Text = "Button3"
        Me.DC_TEXT2.Name = "DC_TEXT2"
        Me.Label20.Name = "Label20"
        Me.Label20.Text = "Label20"
        Me.Label20.AutoSize = True
        Me.Button2.Name = "Button2"
        Me.Button2.Text = "Button2"
        Me.DC_TEXT1.Name = "DC_TEXT1"
        Me.Label19.Name = "Label19"
        Me.Label19.Text = "Label19"
        Me.Label19.AutoSize = True
        Me.Button_StokSec.Name = "Button_StokSec"
        Me.Button_StokSec.Text = "Stok Sec"
        Me.DGV_FATURA.Name = "DGV_FATURA"
        Me.DGV_FATURA.AllowUserToAddRows = False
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
        Me.PANEL_TANIMLAR_BAR.Size = New Size(1000, 150)
        Me.PANEL_TANIMLAR_BAR.Dock = DockStyle.Top
        Me.TabControl1.Dock = DockStyle.Fill
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.PANEL_TANIMLAR_BAR)
        Me.Label12.Location = New Point(8, 8)
        Me.Label12.Size = New Size(110, 20)
        Me.Label9.Location = New Point(124, 8)
        Me.Label9.Size = New Size(110, 20)
        Me.DateTimePicker1.Location = New Point(240, 8)
        Me.DateTimePicker1.Size = New Size(160, 22)
        Me.Text_Aciklama.Location = New Point(406, 8)
        Me.Text_Aciklama.Size = New Size(160, 22)
        Me.Label10.Location = New Point(572, 8)
        Me.Label10.Size = New Size(110, 20)
        Me.Label11.Location = New Point(688, 8)
        Me.Label11.Size = New Size(110, 20)
        Me.TextTutar1.Location = New Point(804, 8)
        Me.TextTutar1.Size = New Size(160, 22)
        Me.Text_Tutar2.Location = New Point(8, 36)
        Me.Text_Tutar2.Size = New Size(160, 22)
        Me.Label7.Location = New Point(174, 36)
        Me.Label7.Size = New Size(110, 20)
        Me.Button1.Location = New Point(290, 36)
        Me.Button1.Size = New Size(110, 28)
        Me.Combo_Cari.Location = New Point(406, 36)
        Me.Combo_Cari.Size = New Size(160, 22)
        Me.Button_Ara.Location = New Point(572, 36)
        Me.Button_Ara.Size = New Size(110, 28)
        Me.Combo_Kdv.Location = New Point(688, 36)
        Me.Combo_Kdv.Size = New Size(160, 22)
        Me.DT_TARIH1.Location = New Point(8, 70)
        Me.DT_TARIH1.Size = New Size(160, 22)
        Me.Label5.Location = New Point(174, 70)
        Me.Label5.Size = New Size(110, 20)
        Me.Label1.Location = New Point(290, 70)
        Me.Label1.Size = New Size(110, 20)
        Me.DT_TARIH2.Location = New Point(406, 70)
        Me.DT_TARIH2.Size = New Size(160, 22)
        Me.Label6.Location = New Point(572, 70)
        Me.Label6.Size = New Size(110, 20)
        Me.Combo_FaturaTuru.Location = New Point(688, 70)
        Me.Combo_FaturaTuru.Size = New Size(160, 22)
        Me.Combo_Durum.Location = New Point(8, 98)
        Me.Combo_Durum.Size = New Size(160, 22)
        Me.Label2.Location = New Point(174, 98)
        Me.Label2.Size = New Size(110, 20)
        Me.Label3.Location = New Point(290, 98)
        Me.Label3.Size = New Size(110, 20)
        Me.Check_TarihEkle.Location = New Point(406, 98)
        Me.Check_TarihEkle.Size = New Size(150, 22)
        Me.Label8.Location = New Point(562, 98)
        Me.Label8.Size = New Size(110, 20)
        Me.Text_FaturaNo.Location = New Point(678, 98)
        Me.Text_FaturaNo.Size = New Size(160, 22)
        Me.Text_IslemNo.Location = New Point(8, 126)
        Me.Text_IslemNo.Size = New Size(160, 22)
        Me.Label4.Location = New Point(174, 126)
        Me.Label4.Size = New Size(110, 20)
        Me.Combo_Birim.Location = New Point(290, 126)
        Me.Combo_Birim.Size = New Size(160, 22)
        Me.Label13.Location = New Point(456, 126)
        Me.Label13.Size = New Size(110, 20)
        Me.Text_StokAdi.Location = New Point(572, 126)
        Me.Text_StokAdi.Size = New Size(160, 22)
        Me.Label24.Location = New Point(738, 126)
        Me.Label24.Size = New Size(110, 20)
        Me.Text_Kodu.Location = New Point(8, 154)
        Me.Text_Kodu.Size = New Size(160, 22)
        Me.Combo_Tur.Location = New Point(174, 154)
        Me.Combo_Tur.Size = New Size(160, 22)
        Me.DC_COMBO1.Location = New Point(340, 154)
        Me.DC_COMBO1.Size = New Size(160, 22)
        Me.Label18.Location = New Point(506, 154)
        Me.Label18.Size = New Size(110, 20)
        Me.Label17.Location = New Point(622, 154)
        Me.Label17.Size = New Size(110, 20)
        Me.Label25.Location = New Point(738, 154)
        Me.Label25.Size = New Size(110, 20)
        Me.Text_Barkodu.Location = New Point(8, 182)
        Me.Text_Barkodu.Size = New Size(160, 22)
        Me.Label22.Location = New Point(174, 182)
        Me.Label22.Size = New Size(110, 20)
        Me.Combo_Grup.Location = New Point(290, 182)
        Me.Combo_Grup.Size = New Size(160, 22)
        Me.Label15.Location = New Point(456, 182)
        Me.Label15.Size = New Size(110, 20)
        Me.Combo_Filtre.Location = New Point(572, 182)
        Me.Combo_Filtre.Size = New Size(160, 22)
        Me.Label16.Location = New Point(738, 182)
        Me.Label16.Size = New Size(110, 20)
        Me.Button4.Location = New Point(854, 182)
        Me.Button4.Size = New Size(110, 28)
        Me.DC_TEXT3.Location = New Point(8, 216)
        Me.DC_TEXT3.Size = New Size(160, 22)
        Me.Label21.Location = New Point(174, 216)
        Me.Label21.Size = New Size(110, 20)
        Me.Button3.Location = New Point(290, 216)
        Me.Button3.Size = New Size(110, 28)
        Me.DC_TEXT2.Location = New Point(406, 216)
        Me.DC_TEXT2.Size = New Size(160, 22)
        Me.Label20.Location = New Point(572, 216)
        Me.Label20.Size = New Size(110, 20)
        Me.Button2.Location = New Point(688, 216)
        Me.Button2.Size = New Size(110, 28)
        Me.DC_TEXT1.Location = New Point(804, 216)
        Me.DC_TEXT1.Size = New Size(160, 22)
        Me.Label19.Location = New Point(8, 250)
        Me.Label19.Size = New Size(110, 20)
        Me.Button_StokSec.Location = New Point(124, 250)
        Me.Button_StokSec.Size = New Size(110, 28)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Label12)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Label9)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.DateTimePicker1)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Text_Aciklama)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Label10)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Label11)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.TextTutar1)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Text_Tutar2)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Label7)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Button1)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Combo_Cari)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Button_Ara)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Combo_Kdv)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.DT_TARIH1)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Label5)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Label1)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.DT_TARIH2)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Label6)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Combo_FaturaTuru)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Combo_Durum)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Label2)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Label3)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Check_TarihEkle)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Label8)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Text_FaturaNo)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Text_IslemNo)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Label4)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Combo_Birim)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Label13)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Text_StokAdi)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Label24)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Text_Kodu)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Combo_Tur)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.DC_COMBO1)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Label18)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Label17)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Label25)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Text_Barkodu)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Label22)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Combo_Grup)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Label15)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Combo_Filtre)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Label16)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Button4)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.DC_TEXT3)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Label21)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Button3)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.DC_TEXT2)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Label20)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Button2)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.DC_TEXT1)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Label19)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Button_StokSec)
        Me.DGV_FATURA.Dock = DockStyle.Fill
        Me.TabPage1.Controls.Add(Me.DGV_FATURA)
        Me.Name = "RAPOR_STOKBAZLI_FATURA_HAREKETLER"
        Me.Text = "Stok Bazlı Fatura Hareketleri Raporu"
    End Sub
End Class
End Namespace
