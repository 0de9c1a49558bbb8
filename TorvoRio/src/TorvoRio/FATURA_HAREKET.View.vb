Namespace TorvoRio
Partial Public Class FATURA_HAREKET

    ''' <summary>
    ''' The view of FATURA_HAREKET: every declared control created, named from its field, placed and
    ''' joined to its handlers.
    ''' </summary>
    Private Sub InitializeComponent()
        Me.ClientSize = New Size(800, 520)
        Me.components = New System.ComponentModel.Container()
        Me.PANEL_TANIMLAR_BAR = New Panel()
        Me.LABEL_FORMBILGI = New Label()
        Me.Label_Cari = New Label()
        Me.Label_FaturaNo = New Label()
        Me.Label4 = New Label()
        Me.Label6 = New Label()
        Me.Label15 = New Label()
        Me.Combo_Kasa1 = New DC_COMBO()
        Me.DT_TARIH = New DateTimePicker()
        Me.Label11 = New Label()
        Me.Label2 = New Label()
        Me.Label1 = New Label()
        Me.DT_SAAT = New DateTimePicker()
        Me.Combo_Banka = New DC_COMBO()
        Me.Panel1 = New Panel()
        Me.Label5 = New Label()
        Me.NumericUpDown1 = New NumericUpDown()
        Me.Label7 = New Label()
        Me.DT_VADE = New DateTimePicker()
        Me.Label3 = New Label()
        Me.Text_Aciklama = New DC_TEXT()
        Me.Text_Numarasi = New DC_TEXT()
        Me.Label8 = New Label()
        Me.Text_KesideYeri = New DC_TEXT()
        Me.Label9 = New Label()
        Me.Panel2 = New Panel()
        Me.Text_Tutar = New DCF_TEXT()
        Me.TabControl1 = New TabControl()
        Me.TabPage_YapilanIslemler = New TabPage()
        Me.TabPage_Islem = New TabPage()
        Me.DGV_ISLEMLER = New DataGridView()
        Me.Button_Vazgec = New Button()
        Me.Button_Kaydet = New Button()
        Me.Button_CekDuzenle = New Button()
        Me.Label_IslemKartBakiye = New Label()
        Me.Label10 = New Label()
        Me.C_ID = New DataGridViewTextBoxColumn()
        Me.C_TARIH = New DataGridViewTextBoxColumn()
        Me.C_TURU = New DataGridViewTextBoxColumn()
        Me.C_ISLEM = New DataGridViewTextBoxColumn()
        Me.C_TUTAR = New DataGridViewTextBoxColumn()
        Me.Label_KalanTutar = New Label()
        Me.Label13 = New Label()
        Me.Label_FaturaTutari = New Label()
        Me.Label14 = New Label()
        Me.Button_KayitAc = New Button()
        Me.Label22 = New Label()
        Me.Text_EvrakNo = New DC_TEXT()
        Me.ToolTip1 = New ToolTip(Me.components)
        Me.DGV_ISLEMLER.Columns.AddRange(New DataGridViewColumn() {Me.C_ID, Me.C_TARIH, Me.C_TURU, Me.C_ISLEM, Me.C_TUTAR})
        Me.TabControl1.TabPages.AddRange(New TabPage() {Me.TabPage_Islem, Me.TabPage_YapilanIslemler})
        Me.PANEL_TANIMLAR_BAR.Name = "PANEL_TANIMLAR_BAR"
        Me.LABEL_FORMBILGI.Name = "LABEL_FORMBILGI"
        Me.LABEL_FORMBILGI.Text = "FORMBILGI"
        Me.LABEL_FORMBILGI.AutoSize = True
        Me.Label_Cari.Name = "Label_Cari"
        Me.Label_Cari.Text = "Cari"
        Me.Label_Cari.AutoSize = True
        Me.Label_FaturaNo.Name = "Label_FaturaNo"
        Me.Label_FaturaNo.Text = "Fatura No"
        Me.Label_FaturaNo.AutoSize = True
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Label4"
        Me.Label4.AutoSize = True
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Label6"
        Me.Label6.AutoSize = True
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "Label15"
        Me.Label15.AutoSize = True
        Me.Combo_Kasa1.Name = "Combo_Kasa1"
        Me.DT_TARIH.Name = "DT_TARIH"
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "Label11"
        Me.Label11.AutoSize = True
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Label2"
        Me.Label2.AutoSize = True
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Label1"
        Me.Label1.AutoSize = True
        Me.DT_SAAT.Name = "DT_SAAT"
        Me.Combo_Banka.Name = "Combo_Banka"
        Me.Panel1.Name = "Panel1"
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Label5"
        Me.Label5.AutoSize = True
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Label7"
        Me.Label7.AutoSize = True
        Me.DT_VADE.Name = "DT_VADE"
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Label3"
        Me.Label3.AutoSize = True
        Me.Text_Aciklama.Name = "Text_Aciklama"
        Me.Text_Numarasi.Name = "Text_Numarasi"
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Label8"
        Me.Label8.AutoSize = True
        Me.Text_KesideYeri.Name = "Text_KesideYeri"
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Label9"
        Me.Label9.AutoSize = True
        Me.Panel2.Name = "Panel2"
        Me.Text_Tutar.Name = "Text_Tutar"
        Me.TabControl1.Name = "TabControl1"
        Me.TabPage_YapilanIslemler.Name = "TabPage_YapilanIslemler"
        Me.TabPage_YapilanIslemler.Text = "Yapilan Islemler"
        Me.TabPage_Islem.Name = "TabPage_Islem"
        Me.TabPage_Islem.Text = "Islem"
        Me.DGV_ISLEMLER.Name = "DGV_ISLEMLER"
        Me.DGV_ISLEMLER.AllowUserToAddRows = False
        Me.Button_Vazgec.Name = "Button_Vazgec"
        Me.Button_Vazgec.Text = "Vazgec"
        Me.Button_Kaydet.Name = "Button_Kaydet"
        Me.Button_Kaydet.Text = "Kaydet"
        Me.Button_CekDuzenle.Name = "Button_CekDuzenle"
        Me.Button_CekDuzenle.Text = "Cek Duzenle"
        Me.Label_IslemKartBakiye.Name = "Label_IslemKartBakiye"
        Me.Label_IslemKartBakiye.Text = "Islem Kart Bakiye"
        Me.Label_IslemKartBakiye.AutoSize = True
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "Label10"
        Me.Label10.AutoSize = True
        Me.C_ID.Name = "C_ID"
        Me.C_ID.HeaderText = "ID"
        Me.C_TARIH.Name = "C_TARIH"
        Me.C_TARIH.HeaderText = "TARIH"
        Me.C_TURU.Name = "C_TURU"
        Me.C_TURU.HeaderText = "TURU"
        Me.C_ISLEM.Name = "C_ISLEM"
        Me.C_ISLEM.HeaderText = "ISLEM"
        Me.C_TUTAR.Name = "C_TUTAR"
        Me.C_TUTAR.HeaderText = "TUTAR"
        Me.Label_KalanTutar.Name = "Label_KalanTutar"
        Me.Label_KalanTutar.Text = "Kalan Tutar"
        Me.Label_KalanTutar.AutoSize = True
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "Label13"
        Me.Label13.AutoSize = True
        Me.Label_FaturaTutari.Name = "Label_FaturaTutari"
        Me.Label_FaturaTutari.Text = "Fatura Tutari"
        Me.Label_FaturaTutari.AutoSize = True
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "Label14"
        Me.Label14.AutoSize = True
        Me.Button_KayitAc.Name = "Button_KayitAc"
        Me.Button_KayitAc.Text = "Kayit Ac"
        Me.Label22.Name = "Label22"
        Me.Label22.Text = "Label22"
        Me.Label22.AutoSize = True
        Me.Text_EvrakNo.Name = "Text_EvrakNo"
        Me.PANEL_TANIMLAR_BAR.Size = New Size(800, 40)
        Me.PANEL_TANIMLAR_BAR.Dock = DockStyle.Top
        Me.Panel2.Size = New Size(800, 44)
        Me.Panel2.Dock = DockStyle.Bottom
        Me.TabControl1.Dock = DockStyle.Fill
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.PANEL_TANIMLAR_BAR)
        Me.Controls.Add(Me.Panel2)
        Me.LABEL_FORMBILGI.Dock = DockStyle.Fill
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.LABEL_FORMBILGI)
        Me.Button_Vazgec.Location = New Point(8, 8)
        Me.Button_Vazgec.Size = New Size(110, 28)
        Me.Button_Kaydet.Location = New Point(124, 8)
        Me.Button_Kaydet.Size = New Size(110, 28)
        Me.Button_KayitAc.Location = New Point(240, 8)
        Me.Button_KayitAc.Size = New Size(110, 28)
        Me.Panel2.Controls.Add(Me.Button_Vazgec)
        Me.Panel2.Controls.Add(Me.Button_Kaydet)
        Me.Panel2.Controls.Add(Me.Button_KayitAc)
        Me.Label5.Location = New Point(8, 8)
        Me.Label5.Size = New Size(110, 20)
        Me.NumericUpDown1.Location = New Point(124, 8)
        Me.NumericUpDown1.Size = New Size(80, 22)
        Me.Label7.Location = New Point(210, 8)
        Me.Label7.Size = New Size(110, 20)
        Me.DT_VADE.Location = New Point(326, 8)
        Me.DT_VADE.Size = New Size(160, 22)
        Me.Text_Numarasi.Location = New Point(492, 8)
        Me.Text_Numarasi.Size = New Size(160, 22)
        Me.Label8.Location = New Point(658, 8)
        Me.Label8.Size = New Size(110, 20)
        Me.Text_KesideYeri.Location = New Point(8, 36)
        Me.Text_KesideYeri.Size = New Size(160, 22)
        Me.Label9.Location = New Point(174, 36)
        Me.Label9.Size = New Size(110, 20)
        Me.Button_CekDuzenle.Location = New Point(290, 36)
        Me.Button_CekDuzenle.Size = New Size(110, 28)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.NumericUpDown1)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.DT_VADE)
        Me.Panel1.Controls.Add(Me.Text_Numarasi)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Text_KesideYeri)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Button_CekDuzenle)
        Me.Label_Cari.Location = New Point(8, 8)
        Me.Label_Cari.Size = New Size(110, 20)
        Me.Label_FaturaNo.Location = New Point(124, 8)
        Me.Label_FaturaNo.Size = New Size(110, 20)
        Me.Label4.Location = New Point(240, 8)
        Me.Label4.Size = New Size(110, 20)
        Me.Label6.Location = New Point(356, 8)
        Me.Label6.Size = New Size(110, 20)
        Me.Label15.Location = New Point(472, 8)
        Me.Label15.Size = New Size(110, 20)
        Me.Combo_Kasa1.Location = New Point(588, 8)
        Me.Combo_Kasa1.Size = New Size(160, 22)
        Me.DT_TARIH.Location = New Point(8, 36)
        Me.DT_TARIH.Size = New Size(160, 22)
        Me.Label11.Location = New Point(174, 36)
        Me.Label11.Size = New Size(110, 20)
        Me.Label2.Location = New Point(290, 36)
        Me.Label2.Size = New Size(110, 20)
        Me.Label1.Location = New Point(406, 36)
        Me.Label1.Size = New Size(110, 20)
        Me.DT_SAAT.Location = New Point(522, 36)
        Me.DT_SAAT.Size = New Size(160, 22)
        Me.Combo_Banka.Location = New Point(8, 64)
        Me.Combo_Banka.Size = New Size(160, 22)
        Me.Panel1.Location = New Point(8, 92)
        Me.Panel1.Size = New Size(740, 90)
        Me.Label3.Location = New Point(8, 188)
        Me.Label3.Size = New Size(110, 20)
        Me.Text_Aciklama.Location = New Point(124, 188)
        Me.Text_Aciklama.Size = New Size(400, 22)
        Me.Text_Tutar.Location = New Point(530, 188)
        Me.Text_Tutar.Size = New Size(160, 22)
        Me.Label_IslemKartBakiye.Location = New Point(8, 216)
        Me.Label_IslemKartBakiye.Size = New Size(110, 20)
        Me.Label10.Location = New Point(124, 216)
        Me.Label10.Size = New Size(110, 20)
        Me.Label_KalanTutar.Location = New Point(240, 216)
        Me.Label_KalanTutar.Size = New Size(110, 20)
        Me.Label13.Location = New Point(356, 216)
        Me.Label13.Size = New Size(110, 20)
        Me.Label_FaturaTutari.Location = New Point(472, 216)
        Me.Label_FaturaTutari.Size = New Size(110, 20)
        Me.Label14.Location = New Point(588, 216)
        Me.Label14.Size = New Size(110, 20)
        Me.Label22.Location = New Point(8, 242)
        Me.Label22.Size = New Size(110, 20)
        Me.Text_EvrakNo.Location = New Point(124, 242)
        Me.Text_EvrakNo.Size = New Size(160, 22)
        Me.TabPage_Islem.Controls.Add(Me.Label_Cari)
        Me.TabPage_Islem.Controls.Add(Me.Label_FaturaNo)
        Me.TabPage_Islem.Controls.Add(Me.Label4)
        Me.TabPage_Islem.Controls.Add(Me.Label6)
        Me.TabPage_Islem.Controls.Add(Me.Label15)
        Me.TabPage_Islem.Controls.Add(Me.Combo_Kasa1)
        Me.TabPage_Islem.Controls.Add(Me.DT_TARIH)
        Me.TabPage_Islem.Controls.Add(Me.Label11)
        Me.TabPage_Islem.Controls.Add(Me.Label2)
        Me.TabPage_Islem.Controls.Add(Me.Label1)
        Me.TabPage_Islem.Controls.Add(Me.DT_SAAT)
        Me.TabPage_Islem.Controls.Add(Me.Combo_Banka)
        Me.TabPage_Islem.Controls.Add(Me.Panel1)
        Me.TabPage_Islem.Controls.Add(Me.Label3)
        Me.TabPage_Islem.Controls.Add(Me.Text_Aciklama)
        Me.TabPage_Islem.Controls.Add(Me.Text_Tutar)
        Me.TabPage_Islem.Controls.Add(Me.Label_IslemKartBakiye)
        Me.TabPage_Islem.Controls.Add(Me.Label10)
        Me.TabPage_Islem.Controls.Add(Me.Label_KalanTutar)
        Me.TabPage_Islem.Controls.Add(Me.Label13)
        Me.TabPage_Islem.Controls.Add(Me.Label_FaturaTutari)
        Me.TabPage_Islem.Controls.Add(Me.Label14)
        Me.TabPage_Islem.Controls.Add(Me.Label22)
        Me.TabPage_Islem.Controls.Add(Me.Text_EvrakNo)
        Me.DGV_ISLEMLER.Dock = DockStyle.Fill
        Me.TabPage_YapilanIslemler.Controls.Add(Me.DGV_ISLEMLER)
        AddHandler Me.Load, AddressOf ClearContext
        AddHandler Me.Combo_Kasa1.SelectedIndexChanged, AddressOf AddPage
        AddHandler Me.Combo_Banka.SelectedIndexChanged, AddressOf ResolveMenu
        AddHandler Me.Button_Vazgec.Click, AddressOf BuildActivator
        AddHandler Me.Button_Kaydet.Click, AddressOf DisableSolution
        AddHandler Me.Button_CekDuzenle.Click, AddressOf SplitMemory
        AddHandler Me.Button_KayitAc.Click, AddressOf DisposeOptions
        Me.Name = "FATURA_HAREKET"
        Me.Text = "Fatura Hareket"
    End Sub
End Class
End Namespace
