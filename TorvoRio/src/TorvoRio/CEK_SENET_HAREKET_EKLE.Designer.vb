Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CEK_SENET_HAREKET_EKLE
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CEK_SENET_HAREKET_EKLE))
        Me.PANEL_TANIMLAR_BAR = New System.Windows.Forms.Panel()
        Me.LABEL_FORMBILGI = New System.Windows.Forms.Label()
        Me.Label_Cari = New System.Windows.Forms.Label()
        Me.Label_CekNumarasi = New System.Windows.Forms.Label()
        Me.Label_VadeTarihi = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label_Tutar = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Combo_Kasa1 = New TorvoRio.DC_COMBO()
        Me.DT_TARIH = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Text_Aciklama = New TorvoRio.DC_TEXT()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DT_SAAT = New System.Windows.Forms.DateTimePicker()
        Me.Button_Kaydet = New System.Windows.Forms.Button()
        Me.Button_Vazgec = New System.Windows.Forms.Button()
        Me.Combo_Banka = New TorvoRio.DC_COMBO()
        Me.Combo_Cari = New TorvoRio.DC_COMBO()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Text_EvrakNo = New TorvoRio.DC_TEXT()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button_KayitAc = New System.Windows.Forms.Button()
        Me.PANEL_TANIMLAR_BAR.SuspendLayout()
        Me.SuspendLayout()
        '
        'PANEL_TANIMLAR_BAR
        '
        Me.PANEL_TANIMLAR_BAR.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.PANEL_TANIMLAR_BAR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.LABEL_FORMBILGI)
        Me.PANEL_TANIMLAR_BAR.Dock = System.Windows.Forms.DockStyle.Top
        Me.PANEL_TANIMLAR_BAR.Location = New System.Drawing.Point(0, 0)
        Me.PANEL_TANIMLAR_BAR.Name = "PANEL_TANIMLAR_BAR"
        Me.PANEL_TANIMLAR_BAR.Size = New System.Drawing.Size(420, 36)
        Me.PANEL_TANIMLAR_BAR.TabIndex = 0
        '
        'LABEL_FORMBILGI
        '
        Me.LABEL_FORMBILGI.BackColor = System.Drawing.Color.Transparent
        Me.LABEL_FORMBILGI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LABEL_FORMBILGI.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LABEL_FORMBILGI.ForeColor = System.Drawing.Color.White
        Me.LABEL_FORMBILGI.Location = New System.Drawing.Point(0, 0)
        Me.LABEL_FORMBILGI.Name = "LABEL_FORMBILGI"
        Me.LABEL_FORMBILGI.Size = New System.Drawing.Size(420, 36)
        Me.LABEL_FORMBILGI.TabIndex = 0
        Me.LABEL_FORMBILGI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Cari
        '
        Me.Label_Cari.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label_Cari.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Cari.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label_Cari.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label_Cari.Location = New System.Drawing.Point(108, 48)
        Me.Label_Cari.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.Label_Cari.Name = "Label_Cari"
        Me.Label_Cari.Size = New System.Drawing.Size(300, 21)
        Me.Label_Cari.TabIndex = 1
        '
        'Label_CekNumarasi
        '
        Me.Label_CekNumarasi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label_CekNumarasi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CekNumarasi.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label_CekNumarasi.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label_CekNumarasi.Location = New System.Drawing.Point(108, 75)
        Me.Label_CekNumarasi.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.Label_CekNumarasi.Name = "Label_CekNumarasi"
        Me.Label_CekNumarasi.Size = New System.Drawing.Size(300, 21)
        Me.Label_CekNumarasi.TabIndex = 2
        '
        'Label_VadeTarihi
        '
        Me.Label_VadeTarihi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label_VadeTarihi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_VadeTarihi.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label_VadeTarihi.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label_VadeTarihi.Location = New System.Drawing.Point(108, 102)
        Me.Label_VadeTarihi.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.Label_VadeTarihi.Name = "Label_VadeTarihi"
        Me.Label_VadeTarihi.Size = New System.Drawing.Size(300, 21)
        Me.Label_VadeTarihi.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(12, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 21)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "CARİ"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(12, 75)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 21)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "EVRAK NO"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(12, 102)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(90, 21)
        Me.Label15.TabIndex = 6
        Me.Label15.Text = "VADE TARİHİ"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Tutar
        '
        Me.Label_Tutar.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label_Tutar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Tutar.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label_Tutar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label_Tutar.Location = New System.Drawing.Point(108, 129)
        Me.Label_Tutar.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.Label_Tutar.Name = "Label_Tutar"
        Me.Label_Tutar.Size = New System.Drawing.Size(300, 21)
        Me.Label_Tutar.TabIndex = 7
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(12, 129)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 21)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "TUTAR"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Combo_Kasa1
        '
        Me.Combo_Kasa1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Kasa1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Kasa1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Combo_Kasa1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_Kasa1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Combo_Kasa1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Combo_Kasa1.FormattingEnabled = True
        Me.Combo_Kasa1.IntegralHeight = False
        Me.Combo_Kasa1.Location = New System.Drawing.Point(108, 183)
        Me.Combo_Kasa1.Name = "Combo_Kasa1"
        Me.Combo_Kasa1.Size = New System.Drawing.Size(300, 21)
        Me.Combo_Kasa1.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.Combo_Kasa1, "Kasa seçiniz")
        '
        'DT_TARIH
        '
        Me.DT_TARIH.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DT_TARIH.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DT_TARIH.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DT_TARIH.Location = New System.Drawing.Point(108, 156)
        Me.DT_TARIH.Name = "DT_TARIH"
        Me.DT_TARIH.Size = New System.Drawing.Size(110, 21)
        Me.DT_TARIH.TabIndex = 10
        Me.DT_TARIH.TabStop = False
        Me.ToolTip1.SetToolTip(Me.DT_TARIH, "İşlem tarihi")
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(12, 156)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 21)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "TARİH"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(12, 183)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(90, 21)
        Me.Label11.TabIndex = 12
        Me.Label11.Text = "KASA"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Text_Aciklama
        '
        Me.Text_Aciklama.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_Aciklama.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Text_Aciklama.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text_Aciklama.Location = New System.Drawing.Point(108, 237)
        Me.Text_Aciklama.MaxLength = 100
        Me.Text_Aciklama.Name = "Text_Aciklama"
        Me.Text_Aciklama.Size = New System.Drawing.Size(300, 21)
        Me.Text_Aciklama.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.Text_Aciklama, "Açıklama")
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(12, 237)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 21)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "AÇIKLAMA"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(224, 156)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 21)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "SAAT"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DT_SAAT
        '
        Me.DT_SAAT.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DT_SAAT.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DT_SAAT.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DT_SAAT.Location = New System.Drawing.Point(290, 156)
        Me.DT_SAAT.Name = "DT_SAAT"
        Me.DT_SAAT.ShowUpDown = True
        Me.DT_SAAT.Size = New System.Drawing.Size(118, 21)
        Me.DT_SAAT.TabIndex = 16
        Me.DT_SAAT.TabStop = False
        Me.ToolTip1.SetToolTip(Me.DT_SAAT, "İşlem saati")
        '
        'Button_Kaydet
        '
        Me.Button_Kaydet.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Button_Kaydet.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Button_Kaydet.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Button_Kaydet.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Kaydet.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Button_Kaydet.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button_Kaydet.Image = CType(resources.GetObject("Button_Kaydet.Image"), System.Drawing.Image)
        Me.Button_Kaydet.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Kaydet.Location = New System.Drawing.Point(212, 268)
        Me.Button_Kaydet.Name = "Button_Kaydet"
        Me.Button_Kaydet.Size = New System.Drawing.Size(95, 30)
        Me.Button_Kaydet.TabIndex = 17
        Me.Button_Kaydet.Text = "KAYDET"
        Me.Button_Kaydet.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button_Kaydet, "Kaydet (Ctrl+S)")
        Me.Button_Kaydet.UseVisualStyleBackColor = False
        '
        'Button_Vazgec
        '
        Me.Button_Vazgec.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Button_Vazgec.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Button_Vazgec.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Button_Vazgec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Vazgec.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Button_Vazgec.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button_Vazgec.Image = CType(resources.GetObject("Button_Vazgec.Image"), System.Drawing.Image)
        Me.Button_Vazgec.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Vazgec.Location = New System.Drawing.Point(313, 268)
        Me.Button_Vazgec.Name = "Button_Vazgec"
        Me.Button_Vazgec.Size = New System.Drawing.Size(95, 30)
        Me.Button_Vazgec.TabIndex = 18
        Me.Button_Vazgec.Text = "VAZGEÇ"
        Me.Button_Vazgec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button_Vazgec, "Vazgeç (Esc)")
        Me.Button_Vazgec.UseVisualStyleBackColor = False
        '
        'Combo_Banka
        '
        Me.Combo_Banka.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Combo_Banka.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_Banka.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Combo_Banka.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Combo_Banka.FormattingEnabled = True
        Me.Combo_Banka.IntegralHeight = False
        Me.Combo_Banka.Location = New System.Drawing.Point(108, 183)
        Me.Combo_Banka.Name = "Combo_Banka"
        Me.Combo_Banka.Size = New System.Drawing.Size(300, 21)
        Me.Combo_Banka.TabIndex = 19
        Me.ToolTip1.SetToolTip(Me.Combo_Banka, "Banka seçiniz")
        '
        'Combo_Cari
        '
        Me.Combo_Cari.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Combo_Cari.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_Cari.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Combo_Cari.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Combo_Cari.FormattingEnabled = True
        Me.Combo_Cari.IntegralHeight = False
        Me.Combo_Cari.Location = New System.Drawing.Point(108, 183)
        Me.Combo_Cari.Name = "Combo_Cari"
        Me.Combo_Cari.Size = New System.Drawing.Size(300, 21)
        Me.Combo_Cari.TabIndex = 20
        Me.ToolTip1.SetToolTip(Me.Combo_Cari, "Cari seçiniz")
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(12, 210)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(90, 21)
        Me.Label22.TabIndex = 21
        Me.Label22.Text = "EVRAK NO"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Text_EvrakNo
        '
        Me.Text_EvrakNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_EvrakNo.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Text_EvrakNo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text_EvrakNo.Location = New System.Drawing.Point(108, 210)
        Me.Text_EvrakNo.MaxLength = 20
        Me.Text_EvrakNo.Name = "Text_EvrakNo"
        Me.Text_EvrakNo.Size = New System.Drawing.Size(300, 21)
        Me.Text_EvrakNo.TabIndex = 22
        Me.ToolTip1.SetToolTip(Me.Text_EvrakNo, "Evrak numarası")
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 100
        '
        'Button_KayitAc
        '
        Me.Button_KayitAc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button_KayitAc.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Button_KayitAc.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_KayitAc.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Button_KayitAc.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Button_KayitAc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_KayitAc.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Button_KayitAc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button_KayitAc.Image = Global.My.Resources.Resources.Klasor
        Me.Button_KayitAc.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_KayitAc.Location = New System.Drawing.Point(12, 268)
        Me.Button_KayitAc.Name = "Button_KayitAc"
        Me.Button_KayitAc.Size = New System.Drawing.Size(130, 30)
        Me.Button_KayitAc.TabIndex = 23
        Me.Button_KayitAc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button_KayitAc, "Kaydı aç")
        Me.Button_KayitAc.UseVisualStyleBackColor = False
        '
        'CEK_SENET_HAREKET_EKLE
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(420, 310)
        Me.Controls.Add(Me.Button_KayitAc)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Text_EvrakNo)
        Me.Controls.Add(Me.Label_Tutar)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.DT_TARIH)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Text_Aciklama)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DT_SAAT)
        Me.Controls.Add(Me.Button_Kaydet)
        Me.Controls.Add(Me.Button_Vazgec)
        Me.Controls.Add(Me.Label_Cari)
        Me.Controls.Add(Me.Label_CekNumarasi)
        Me.Controls.Add(Me.Label_VadeTarihi)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.PANEL_TANIMLAR_BAR)
        Me.Controls.Add(Me.Combo_Banka)
        Me.Controls.Add(Me.Combo_Cari)
        Me.Controls.Add(Me.Combo_Kasa1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CEK_SENET_HAREKET_EKLE"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.PANEL_TANIMLAR_BAR.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents LABEL_FORMBILGI As System.Windows.Forms.Label
    Friend WithEvents Label_Cari As System.Windows.Forms.Label
    Friend WithEvents Label_CekNumarasi As System.Windows.Forms.Label
    Friend WithEvents Label_VadeTarihi As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label_Tutar As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Combo_Kasa1 As TorvoRio.DC_COMBO
    Friend WithEvents DT_TARIH As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Text_Aciklama As TorvoRio.DC_TEXT
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DT_SAAT As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button_Kaydet As System.Windows.Forms.Button
    Friend WithEvents Button_Vazgec As System.Windows.Forms.Button
    Friend WithEvents Combo_Banka As TorvoRio.DC_COMBO
    Friend WithEvents Combo_Cari As TorvoRio.DC_COMBO
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Text_EvrakNo As TorvoRio.DC_TEXT
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents Button_KayitAc As Button
End Class
End Namespace
