Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class STOK_HAREKET_DETAYLI_ARA
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(STOK_HAREKET_DETAYLI_ARA))
        Me.PANEL_TANIMLAR_BAR = New System.Windows.Forms.Panel()
        Me.LABEL_FORMBILGI = New System.Windows.Forms.Label()
        Me.Button_Vazgec = New System.Windows.Forms.Button()
        Me.Button_Ara = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Text_Aciklama = New TorvoRio.DC_TEXT()
        Me.Text_IslemNo = New TorvoRio.DC_TEXT()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Combo_IslemTuru = New TorvoRio.DC_COMBO()
        Me.Check_TarihEkle = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DT_TARIH2 = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DT_TARIH1 = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Combo_Grup = New TorvoRio.DC_COMBO()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Combo_Filtre = New TorvoRio.DC_COMBO()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button_StokSec = New System.Windows.Forms.Button()
        Me.Combo_StokAdi = New TorvoRio.DC_COMBO()
        Me.Button_CariSec = New System.Windows.Forms.Button()
        Me.Combo_Cari = New TorvoRio.DC_COMBO()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PANEL_TANIMLAR_BAR.SuspendLayout()
        Me.SuspendLayout()
        '
        'PANEL_TANIMLAR_BAR
        '
        Me.PANEL_TANIMLAR_BAR.BackColor = System.Drawing.Color.FromArgb(45, 62, 80)
        Me.PANEL_TANIMLAR_BAR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.LABEL_FORMBILGI)
        Me.PANEL_TANIMLAR_BAR.Dock = System.Windows.Forms.DockStyle.Top
        Me.PANEL_TANIMLAR_BAR.Location = New System.Drawing.Point(0, 0)
        Me.PANEL_TANIMLAR_BAR.Name = "PANEL_TANIMLAR_BAR"
        Me.PANEL_TANIMLAR_BAR.Size = New System.Drawing.Size(420, 32)
        Me.PANEL_TANIMLAR_BAR.TabIndex = 30
        '
        'LABEL_FORMBILGI
        '
        Me.LABEL_FORMBILGI.BackColor = System.Drawing.Color.Transparent
        Me.LABEL_FORMBILGI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LABEL_FORMBILGI.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.LABEL_FORMBILGI.ForeColor = System.Drawing.Color.White
        Me.LABEL_FORMBILGI.Location = New System.Drawing.Point(0, 0)
        Me.LABEL_FORMBILGI.Name = "LABEL_FORMBILGI"
        Me.LABEL_FORMBILGI.Size = New System.Drawing.Size(420, 32)
        Me.LABEL_FORMBILGI.TabIndex = 0
        Me.LABEL_FORMBILGI.Text = "Stok Hareket Detaylı Arama"
        Me.LABEL_FORMBILGI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button_Vazgec
        '
        Me.Button_Vazgec.BackColor = System.Drawing.Color.FromArgb(45, 62, 80)
        Me.Button_Vazgec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Vazgec.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(45, 62, 80)
        Me.Button_Vazgec.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(70, 90, 110)
        Me.Button_Vazgec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Vazgec.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Button_Vazgec.ForeColor = System.Drawing.Color.FromArgb(255, 255, 255)
        Me.Button_Vazgec.Image = CType(resources.GetObject("Button_Vazgec.Image"), System.Drawing.Image)
        Me.Button_Vazgec.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Vazgec.Location = New System.Drawing.Point(316, 350)
        Me.Button_Vazgec.Name = "Button_Vazgec"
        Me.Button_Vazgec.Size = New System.Drawing.Size(92, 32)
        Me.Button_Vazgec.TabIndex = 13
        Me.Button_Vazgec.Text = "Vazgeç"
        Me.Button_Vazgec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button_Vazgec, "Aramadan vazgeç")
        Me.Button_Vazgec.UseVisualStyleBackColor = False
        '
        'Button_Ara
        '
        Me.Button_Ara.BackColor = System.Drawing.Color.FromArgb(45, 62, 80)
        Me.Button_Ara.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Ara.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(45, 62, 80)
        Me.Button_Ara.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(70, 90, 110)
        Me.Button_Ara.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Ara.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Button_Ara.ForeColor = System.Drawing.Color.FromArgb(255, 255, 255)
        Me.Button_Ara.Image = CType(resources.GetObject("Button_Ara.Image"), System.Drawing.Image)
        Me.Button_Ara.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Ara.Location = New System.Drawing.Point(218, 350)
        Me.Button_Ara.Name = "Button_Ara"
        Me.Button_Ara.Size = New System.Drawing.Size(92, 32)
        Me.Button_Ara.TabIndex = 12
        Me.Button_Ara.Text = "Ara"
        Me.Button_Ara.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button_Ara, "Kriterlere göre ara")
        Me.Button_Ara.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(45, 62, 80)
        Me.Label9.Location = New System.Drawing.Point(12, 225)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(90, 22)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "Açıklama"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Text_Aciklama
        '
        Me.Text_Aciklama.BackColor = System.Drawing.Color.FromArgb(255, 255, 255)
        Me.Text_Aciklama.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Text_Aciklama.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Text_Aciklama.HideSelection = False
        Me.Text_Aciklama.Location = New System.Drawing.Point(105, 225)
        Me.Text_Aciklama.Name = "Text_Aciklama"
        Me.Text_Aciklama.Size = New System.Drawing.Size(303, 22)
        Me.Text_Aciklama.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.Text_Aciklama, "Açıklamada geçen ifade")
        '
        'Text_IslemNo
        '
        Me.Text_IslemNo.BackColor = System.Drawing.Color.FromArgb(255, 255, 255)
        Me.Text_IslemNo.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Text_IslemNo.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Text_IslemNo.HideSelection = False
        Me.Text_IslemNo.Location = New System.Drawing.Point(105, 195)
        Me.Text_IslemNo.Name = "Text_IslemNo"
        Me.Text_IslemNo.Size = New System.Drawing.Size(303, 22)
        Me.Text_IslemNo.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.Text_IslemNo, "İşlem numarası")
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(45, 62, 80)
        Me.Label4.Location = New System.Drawing.Point(12, 195)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 22)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "İşlem No"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(45, 62, 80)
        Me.Label3.Location = New System.Drawing.Point(12, 105)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 22)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "İşlem Türü"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Combo_IslemTuru
        '
        Me.Combo_IslemTuru.BackColor = System.Drawing.Color.FromArgb(255, 255, 255)
        Me.Combo_IslemTuru.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_IslemTuru.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Combo_IslemTuru.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Combo_IslemTuru.FormattingEnabled = True
        Me.Combo_IslemTuru.KeyEnter = True
        Me.Combo_IslemTuru.LimitToList = True
        Me.Combo_IslemTuru.Location = New System.Drawing.Point(105, 105)
        Me.Combo_IslemTuru.Name = "Combo_IslemTuru"
        Me.Combo_IslemTuru.Size = New System.Drawing.Size(303, 22)
        Me.Combo_IslemTuru.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.Combo_IslemTuru, "İşlem türü")
        '
        'Check_TarihEkle
        '
        Me.Check_TarihEkle.Appearance = System.Windows.Forms.Appearance.Button
        Me.Check_TarihEkle.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Check_TarihEkle.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(45, 62, 80)
        Me.Check_TarihEkle.FlatAppearance.BorderSize = 1
        Me.Check_TarihEkle.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(170, 200, 230)
        Me.Check_TarihEkle.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(220, 230, 240)
        Me.Check_TarihEkle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Check_TarihEkle.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Check_TarihEkle.ForeColor = System.Drawing.Color.FromArgb(45, 62, 80)
        Me.Check_TarihEkle.Location = New System.Drawing.Point(12, 255)
        Me.Check_TarihEkle.Name = "Check_TarihEkle"
        Me.Check_TarihEkle.Size = New System.Drawing.Size(396, 24)
        Me.Check_TarihEkle.TabIndex = 9
        Me.Check_TarihEkle.Text = "Tarih Aralığı Kullan"
        Me.Check_TarihEkle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Check_TarihEkle, "Tarih aralığını aramaya ekle")
        Me.Check_TarihEkle.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(45, 62, 80)
        Me.Label2.Location = New System.Drawing.Point(12, 318)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 22)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "Bitiş"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DT_TARIH2
        '
        Me.DT_TARIH2.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DT_TARIH2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.DT_TARIH2.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DT_TARIH2.Location = New System.Drawing.Point(105, 318)
        Me.DT_TARIH2.Name = "DT_TARIH2"
        Me.DT_TARIH2.Size = New System.Drawing.Size(303, 22)
        Me.DT_TARIH2.TabIndex = 11
        Me.DT_TARIH2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.DT_TARIH2, "Bitiş tarihi")
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(45, 62, 80)
        Me.Label1.Location = New System.Drawing.Point(12, 288)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 22)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "Başlangıç"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DT_TARIH1
        '
        Me.DT_TARIH1.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DT_TARIH1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.DT_TARIH1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DT_TARIH1.Location = New System.Drawing.Point(105, 288)
        Me.DT_TARIH1.Name = "DT_TARIH1"
        Me.DT_TARIH1.Size = New System.Drawing.Size(303, 22)
        Me.DT_TARIH1.TabIndex = 10
        Me.DT_TARIH1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.DT_TARIH1, "Başlangıç tarihi")
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(45, 62, 80)
        Me.Label5.Location = New System.Drawing.Point(12, 135)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 22)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "Grup"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Combo_Grup
        '
        Me.Combo_Grup.BackColor = System.Drawing.Color.FromArgb(255, 255, 255)
        Me.Combo_Grup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_Grup.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Combo_Grup.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Combo_Grup.FormattingEnabled = True
        Me.Combo_Grup.KeyEnter = True
        Me.Combo_Grup.LimitToList = True
        Me.Combo_Grup.Location = New System.Drawing.Point(105, 135)
        Me.Combo_Grup.Name = "Combo_Grup"
        Me.Combo_Grup.Size = New System.Drawing.Size(303, 22)
        Me.Combo_Grup.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.Combo_Grup, "Stok grubu")
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(45, 62, 80)
        Me.Label6.Location = New System.Drawing.Point(12, 165)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 22)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "Hareket Yönü"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Combo_Filtre
        '
        Me.Combo_Filtre.BackColor = System.Drawing.Color.FromArgb(255, 255, 255)
        Me.Combo_Filtre.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_Filtre.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Combo_Filtre.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Combo_Filtre.FormattingEnabled = True
        Me.Combo_Filtre.Items.AddRange(New Object() {"", "Giriş", "Çıkış"})
        Me.Combo_Filtre.KeyEnter = True
        Me.Combo_Filtre.LimitToList = True
        Me.Combo_Filtre.Location = New System.Drawing.Point(105, 165)
        Me.Combo_Filtre.Name = "Combo_Filtre"
        Me.Combo_Filtre.Size = New System.Drawing.Size(303, 22)
        Me.Combo_Filtre.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.Combo_Filtre, "Giriş veya çıkış hareketleri")
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(45, 62, 80)
        Me.Label7.Location = New System.Drawing.Point(12, 45)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 22)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Stok Adı"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_StokSec
        '
        Me.Button_StokSec.BackColor = System.Drawing.Color.FromArgb(45, 62, 80)
        Me.Button_StokSec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_StokSec.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(45, 62, 80)
        Me.Button_StokSec.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(70, 90, 110)
        Me.Button_StokSec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_StokSec.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button_StokSec.ForeColor = System.Drawing.Color.FromArgb(255, 255, 255)
        Me.Button_StokSec.Image = CType(resources.GetObject("Button_StokSec.Image"), System.Drawing.Image)
        Me.Button_StokSec.Location = New System.Drawing.Point(380, 44)
        Me.Button_StokSec.Name = "Button_StokSec"
        Me.Button_StokSec.Size = New System.Drawing.Size(28, 24)
        Me.Button_StokSec.TabIndex = 1
        Me.Button_StokSec.TabStop = False
        Me.Button_StokSec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button_StokSec, "Listeden stok seç")
        Me.Button_StokSec.UseVisualStyleBackColor = False
        '
        'Combo_StokAdi
        '
        Me.Combo_StokAdi.BackColor = System.Drawing.Color.FromArgb(255, 255, 255)
        Me.Combo_StokAdi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_StokAdi.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Combo_StokAdi.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Combo_StokAdi.FormattingEnabled = True
        Me.Combo_StokAdi.KeyEnter = True
        Me.Combo_StokAdi.LimitToList = True
        Me.Combo_StokAdi.Location = New System.Drawing.Point(105, 45)
        Me.Combo_StokAdi.Name = "Combo_StokAdi"
        Me.Combo_StokAdi.Size = New System.Drawing.Size(270, 22)
        Me.Combo_StokAdi.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.Combo_StokAdi, "Stok adı")
        '
        'Button_CariSec
        '
        Me.Button_CariSec.BackColor = System.Drawing.Color.FromArgb(45, 62, 80)
        Me.Button_CariSec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CariSec.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(45, 62, 80)
        Me.Button_CariSec.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(70, 90, 110)
        Me.Button_CariSec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CariSec.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button_CariSec.ForeColor = System.Drawing.Color.FromArgb(255, 255, 255)
        Me.Button_CariSec.Image = CType(resources.GetObject("Button_CariSec.Image"), System.Drawing.Image)
        Me.Button_CariSec.Location = New System.Drawing.Point(380, 74)
        Me.Button_CariSec.Name = "Button_CariSec"
        Me.Button_CariSec.Size = New System.Drawing.Size(28, 24)
        Me.Button_CariSec.TabIndex = 3
        Me.Button_CariSec.TabStop = False
        Me.Button_CariSec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button_CariSec, "Listeden cari seç")
        Me.Button_CariSec.UseVisualStyleBackColor = False
        '
        'Combo_Cari
        '
        Me.Combo_Cari.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Cari.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Cari.BackColor = System.Drawing.Color.FromArgb(255, 255, 255)
        Me.Combo_Cari.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_Cari.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Combo_Cari.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Combo_Cari.FormattingEnabled = True
        Me.Combo_Cari.KeyEnter = True
        Me.Combo_Cari.LimitToList = True
        Me.Combo_Cari.Location = New System.Drawing.Point(105, 75)
        Me.Combo_Cari.Name = "Combo_Cari"
        Me.Combo_Cari.Size = New System.Drawing.Size(270, 22)
        Me.Combo_Cari.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.Combo_Cari, "Cari hesap")
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(45, 62, 80)
        Me.Label11.Location = New System.Drawing.Point(12, 75)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(90, 22)
        Me.Label11.TabIndex = 15
        Me.Label11.Text = "Cari"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 100
        '
        'STOK_HAREKET_DETAYLI_ARA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(240, 240, 240)
        Me.ClientSize = New System.Drawing.Size(420, 394)
        Me.Controls.Add(Me.Button_CariSec)
        Me.Controls.Add(Me.Combo_Cari)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Combo_StokAdi)
        Me.Controls.Add(Me.Button_StokSec)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Combo_Filtre)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Combo_Grup)
        Me.Controls.Add(Me.Button_Vazgec)
        Me.Controls.Add(Me.Button_Ara)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Text_Aciklama)
        Me.Controls.Add(Me.Text_IslemNo)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Combo_IslemTuru)
        Me.Controls.Add(Me.Check_TarihEkle)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DT_TARIH2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DT_TARIH1)
        Me.Controls.Add(Me.PANEL_TANIMLAR_BAR)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "STOK_HAREKET_DETAYLI_ARA"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.PANEL_TANIMLAR_BAR.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents LABEL_FORMBILGI As System.Windows.Forms.Label
    Friend WithEvents Button_Vazgec As System.Windows.Forms.Button
    Friend WithEvents Button_Ara As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Text_Aciklama As TorvoRio.DC_TEXT
    Friend WithEvents Text_IslemNo As TorvoRio.DC_TEXT
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Combo_IslemTuru As TorvoRio.DC_COMBO
    Friend WithEvents Check_TarihEkle As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DT_TARIH2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DT_TARIH1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Combo_Grup As TorvoRio.DC_COMBO
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Combo_Filtre As TorvoRio.DC_COMBO
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button_StokSec As System.Windows.Forms.Button
    Friend WithEvents Combo_StokAdi As TorvoRio.DC_COMBO
    Friend WithEvents Button_CariSec As System.Windows.Forms.Button
    Friend WithEvents Combo_Cari As TorvoRio.DC_COMBO
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
End Namespace
