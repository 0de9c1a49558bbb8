Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class STOK_DETAYLI_ARA
    Inherits System.Windows.Forms.Form

    'Windows Form Tasarımcısı tarafından gerektirilir
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(STOK_DETAYLI_ARA))
        Me.Combo_Durum = New TorvoRio.DC_COMBO()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button_Vazgec = New System.Windows.Forms.Button()
        Me.Button_Ara = New System.Windows.Forms.Button()
        Me.PANEL_TANIMLAR_BAR = New System.Windows.Forms.Panel()
        Me.LABEL_FORMBILGI = New System.Windows.Forms.Label()
        Me.Combo_Filtre = New TorvoRio.DC_COMBO()
        Me.Combo_Grup = New TorvoRio.DC_COMBO()
        Me.Text_StokAdi = New TorvoRio.DC_TEXT()
        Me.Text_Barkodu = New TorvoRio.DC_TEXT()
        Me.Combo_Tur = New TorvoRio.DC_COMBO()
        Me.Text_Kodu = New TorvoRio.DC_TEXT()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Combo_Ara_Grup = New TorvoRio.DC_COMBO()
        Me.Combo_Alt_Grup = New TorvoRio.DC_COMBO()
        Me.Combo_Birim = New TorvoRio.DC_COMBO()
        Me.Combo_AltBirim = New TorvoRio.DC_COMBO()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PANEL_TANIMLAR_BAR.SuspendLayout()
        Me.SuspendLayout()
        '
        'Combo_Durum
        '
        Me.Combo_Durum.BackColor = System.Drawing.Color.FromArgb(255, 255, 255)
        Me.Combo_Durum.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_Durum.Font = New System.Drawing.Font("", 9.0!)
        Me.Combo_Durum.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Combo_Durum.FormattingEnabled = True
        Me.Combo_Durum.KeyEnterTab = True
        Me.Combo_Durum.KeyUpperCase = False
        Me.Combo_Durum.Location = New System.Drawing.Point(120, 320)
        Me.Combo_Durum.Name = "Combo_Durum"
        Me.Combo_Durum.Size = New System.Drawing.Size(280, 23)
        Me.Combo_Durum.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.Combo_Durum, "")
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("", 9.0!)
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label5.Location = New System.Drawing.Point(12, 320)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 22)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = ""
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_Vazgec
        '
        Me.Button_Vazgec.BackColor = System.Drawing.Color.FromArgb(245, 245, 245)
        Me.Button_Vazgec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Vazgec.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(180, 180, 180)
        Me.Button_Vazgec.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(220, 230, 240)
        Me.Button_Vazgec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Vazgec.Font = New System.Drawing.Font("", 9.0!)
        Me.Button_Vazgec.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Button_Vazgec.Image = CType(resources.GetObject("Button_Vazgec.Image"), System.Drawing.Image)
        Me.Button_Vazgec.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Vazgec.Location = New System.Drawing.Point(314, 352)
        Me.Button_Vazgec.Name = "Button_Vazgec"
        Me.Button_Vazgec.Size = New System.Drawing.Size(86, 30)
        Me.Button_Vazgec.TabIndex = 12
        Me.Button_Vazgec.Text = ""
        Me.Button_Vazgec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button_Vazgec, "")
        Me.Button_Vazgec.UseVisualStyleBackColor = False
        '
        'Button_Ara
        '
        Me.Button_Ara.BackColor = System.Drawing.Color.FromArgb(245, 245, 245)
        Me.Button_Ara.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Ara.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(180, 180, 180)
        Me.Button_Ara.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(220, 230, 240)
        Me.Button_Ara.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Ara.Font = New System.Drawing.Font("", 9.0!)
        Me.Button_Ara.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Button_Ara.Image = CType(resources.GetObject("Button_Ara.Image"), System.Drawing.Image)
        Me.Button_Ara.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Ara.Location = New System.Drawing.Point(222, 352)
        Me.Button_Ara.Name = "Button_Ara"
        Me.Button_Ara.Size = New System.Drawing.Size(86, 30)
        Me.Button_Ara.TabIndex = 11
        Me.Button_Ara.Text = ""
        Me.Button_Ara.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button_Ara, "Menüdeki Arama Butonu ile Ara Nesnesi Aynı Form için Farklı Sonuçlar Verebilir. Kullanıcı Tarafından Arama Yapılan Döneme Ait Malzemeler Bulunur.")
        Me.Button_Ara.UseVisualStyleBackColor = False
        '
        'PANEL_TANIMLAR_BAR
        '
        Me.PANEL_TANIMLAR_BAR.BackColor = System.Drawing.Color.FromArgb(45, 80, 120)
        Me.PANEL_TANIMLAR_BAR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.LABEL_FORMBILGI)
        Me.PANEL_TANIMLAR_BAR.Dock = System.Windows.Forms.DockStyle.Top
        Me.PANEL_TANIMLAR_BAR.Location = New System.Drawing.Point(0, 0)
        Me.PANEL_TANIMLAR_BAR.Name = "PANEL_TANIMLAR_BAR"
        Me.PANEL_TANIMLAR_BAR.Size = New System.Drawing.Size(414, 38)
        Me.PANEL_TANIMLAR_BAR.TabIndex = 13
        '
        'LABEL_FORMBILGI
        '
        Me.LABEL_FORMBILGI.BackColor = System.Drawing.Color.Transparent
        Me.LABEL_FORMBILGI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LABEL_FORMBILGI.Font = New System.Drawing.Font("", 11.0!, System.Drawing.FontStyle.Bold)
        Me.LABEL_FORMBILGI.ForeColor = System.Drawing.Color.White
        Me.LABEL_FORMBILGI.Location = New System.Drawing.Point(0, 0)
        Me.LABEL_FORMBILGI.Name = "LABEL_FORMBILGI"
        Me.LABEL_FORMBILGI.Size = New System.Drawing.Size(414, 38)
        Me.LABEL_FORMBILGI.TabIndex = 0
        Me.LABEL_FORMBILGI.Text = ""
        Me.LABEL_FORMBILGI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Combo_Filtre
        '
        Me.Combo_Filtre.BackColor = System.Drawing.Color.FromArgb(255, 255, 255)
        Me.Combo_Filtre.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_Filtre.Font = New System.Drawing.Font("", 9.0!)
        Me.Combo_Filtre.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Combo_Filtre.FormattingEnabled = True
        Me.Combo_Filtre.Items.AddRange(New Object() {"", "", "", ""})
        Me.Combo_Filtre.KeyEnterTab = True
        Me.Combo_Filtre.KeyUpperCase = False
        Me.Combo_Filtre.Location = New System.Drawing.Point(120, 293)
        Me.Combo_Filtre.Name = "Combo_Filtre"
        Me.Combo_Filtre.Size = New System.Drawing.Size(280, 23)
        Me.Combo_Filtre.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.Combo_Filtre, "")
        '
        'Combo_Grup
        '
        Me.Combo_Grup.BackColor = System.Drawing.Color.FromArgb(255, 255, 255)
        Me.Combo_Grup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_Grup.Font = New System.Drawing.Font("", 9.0!)
        Me.Combo_Grup.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Combo_Grup.FormattingEnabled = True
        Me.Combo_Grup.KeyEnterTab = True
        Me.Combo_Grup.KeyUpperCase = False
        Me.Combo_Grup.Location = New System.Drawing.Point(120, 158)
        Me.Combo_Grup.Name = "Combo_Grup"
        Me.Combo_Grup.Size = New System.Drawing.Size(280, 23)
        Me.Combo_Grup.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.Combo_Grup, "")
        '
        'Text_StokAdi
        '
        Me.Text_StokAdi.BackColor = System.Drawing.Color.FromArgb(255, 255, 255)
        Me.Text_StokAdi.Font = New System.Drawing.Font("", 9.0!)
        Me.Text_StokAdi.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Text_StokAdi.KeyEnterTab = True
        Me.Text_StokAdi.Location = New System.Drawing.Point(120, 104)
        Me.Text_StokAdi.Name = "Text_StokAdi"
        Me.Text_StokAdi.Size = New System.Drawing.Size(280, 22)
        Me.Text_StokAdi.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.Text_StokAdi, "")
        '
        'Text_Barkodu
        '
        Me.Text_Barkodu.BackColor = System.Drawing.Color.FromArgb(255, 255, 255)
        Me.Text_Barkodu.Font = New System.Drawing.Font("", 9.0!)
        Me.Text_Barkodu.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Text_Barkodu.KeyEnterTab = True
        Me.Text_Barkodu.Location = New System.Drawing.Point(120, 77)
        Me.Text_Barkodu.Name = "Text_Barkodu"
        Me.Text_Barkodu.Size = New System.Drawing.Size(280, 22)
        Me.Text_Barkodu.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.Text_Barkodu, "")
        '
        'Combo_Tur
        '
        Me.Combo_Tur.BackColor = System.Drawing.Color.FromArgb(255, 255, 255)
        Me.Combo_Tur.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_Tur.Font = New System.Drawing.Font("", 9.0!)
        Me.Combo_Tur.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Combo_Tur.FormattingEnabled = True
        Me.Combo_Tur.KeyEnterTab = True
        Me.Combo_Tur.KeyUpperCase = False
        Me.Combo_Tur.Location = New System.Drawing.Point(120, 131)
        Me.Combo_Tur.Name = "Combo_Tur"
        Me.Combo_Tur.Size = New System.Drawing.Size(280, 23)
        Me.Combo_Tur.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.Combo_Tur, "")
        '
        'Text_Kodu
        '
        Me.Text_Kodu.BackColor = System.Drawing.Color.FromArgb(255, 255, 255)
        Me.Text_Kodu.Font = New System.Drawing.Font("", 9.0!)
        Me.Text_Kodu.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Text_Kodu.KeyEnterTab = True
        Me.Text_Kodu.Location = New System.Drawing.Point(120, 50)
        Me.Text_Kodu.Name = "Text_Kodu"
        Me.Text_Kodu.Size = New System.Drawing.Size(280, 22)
        Me.Text_Kodu.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.Text_Kodu, "")
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("", 9.0!)
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label10.Location = New System.Drawing.Point(12, 50)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 22)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = ""
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("", 9.0!)
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label9.Location = New System.Drawing.Point(12, 77)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 22)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = ""
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("", 9.0!)
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label22.Location = New System.Drawing.Point(12, 104)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(100, 22)
        Me.Label22.TabIndex = 16
        Me.Label22.Text = ""
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("", 9.0!)
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label24.Location = New System.Drawing.Point(12, 131)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(100, 22)
        Me.Label24.TabIndex = 17
        Me.Label24.Text = ""
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("", 9.0!)
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label25.Location = New System.Drawing.Point(12, 158)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(100, 22)
        Me.Label25.TabIndex = 18
        Me.Label25.Text = ""
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("", 9.0!)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label1.Location = New System.Drawing.Point(12, 293)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 22)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = ""
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 10000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 100
        '
        'Combo_Ara_Grup
        '
        Me.Combo_Ara_Grup.BackColor = System.Drawing.Color.FromArgb(255, 255, 255)
        Me.Combo_Ara_Grup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_Ara_Grup.Font = New System.Drawing.Font("", 9.0!)
        Me.Combo_Ara_Grup.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Combo_Ara_Grup.FormattingEnabled = True
        Me.Combo_Ara_Grup.KeyEnterTab = True
        Me.Combo_Ara_Grup.KeyUpperCase = False
        Me.Combo_Ara_Grup.Location = New System.Drawing.Point(120, 185)
        Me.Combo_Ara_Grup.Name = "Combo_Ara_Grup"
        Me.Combo_Ara_Grup.Size = New System.Drawing.Size(280, 23)
        Me.Combo_Ara_Grup.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.Combo_Ara_Grup, "")
        '
        'Combo_Alt_Grup
        '
        Me.Combo_Alt_Grup.BackColor = System.Drawing.Color.FromArgb(255, 255, 255)
        Me.Combo_Alt_Grup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_Alt_Grup.Font = New System.Drawing.Font("", 9.0!)
        Me.Combo_Alt_Grup.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Combo_Alt_Grup.FormattingEnabled = True
        Me.Combo_Alt_Grup.KeyEnterTab = True
        Me.Combo_Alt_Grup.KeyUpperCase = False
        Me.Combo_Alt_Grup.Location = New System.Drawing.Point(120, 212)
        Me.Combo_Alt_Grup.Name = "Combo_Alt_Grup"
        Me.Combo_Alt_Grup.Size = New System.Drawing.Size(280, 23)
        Me.Combo_Alt_Grup.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.Combo_Alt_Grup, "")
        '
        'Combo_Birim
        '
        Me.Combo_Birim.BackColor = System.Drawing.Color.FromArgb(255, 255, 255)
        Me.Combo_Birim.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_Birim.Font = New System.Drawing.Font("", 9.0!)
        Me.Combo_Birim.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Combo_Birim.FormattingEnabled = True
        Me.Combo_Birim.KeyEnterTab = True
        Me.Combo_Birim.KeyUpperCase = False
        Me.Combo_Birim.Location = New System.Drawing.Point(120, 239)
        Me.Combo_Birim.Name = "Combo_Birim"
        Me.Combo_Birim.Size = New System.Drawing.Size(280, 23)
        Me.Combo_Birim.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.Combo_Birim, "")
        '
        'Combo_AltBirim
        '
        Me.Combo_AltBirim.BackColor = System.Drawing.Color.FromArgb(255, 255, 255)
        Me.Combo_AltBirim.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_AltBirim.Font = New System.Drawing.Font("", 9.0!)
        Me.Combo_AltBirim.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Combo_AltBirim.FormattingEnabled = True
        Me.Combo_AltBirim.KeyEnterTab = True
        Me.Combo_AltBirim.KeyUpperCase = False
        Me.Combo_AltBirim.Location = New System.Drawing.Point(120, 266)
        Me.Combo_AltBirim.Name = "Combo_AltBirim"
        Me.Combo_AltBirim.Size = New System.Drawing.Size(280, 23)
        Me.Combo_AltBirim.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.Combo_AltBirim, "")
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("", 9.0!)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label2.Location = New System.Drawing.Point(12, 185)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 22)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = ""
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("", 9.0!)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label3.Location = New System.Drawing.Point(12, 212)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 22)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = ""
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("", 9.0!)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label4.Location = New System.Drawing.Point(12, 239)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 22)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = ""
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("", 9.0!)
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label6.Location = New System.Drawing.Point(12, 266)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 22)
        Me.Label6.TabIndex = 23
        Me.Label6.Text = ""
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'STOK_DETAYLI_ARA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(240, 240, 240)
        Me.ClientSize = New System.Drawing.Size(414, 394)
        Me.Controls.Add(Me.Combo_AltBirim)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Combo_Birim)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Combo_Alt_Grup)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Combo_Ara_Grup)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Combo_Filtre)
        Me.Controls.Add(Me.Combo_Grup)
        Me.Controls.Add(Me.Text_StokAdi)
        Me.Controls.Add(Me.Text_Barkodu)
        Me.Controls.Add(Me.Combo_Tur)
        Me.Controls.Add(Me.Text_Kodu)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Button_Vazgec)
        Me.Controls.Add(Me.Button_Ara)
        Me.Controls.Add(Me.Combo_Durum)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PANEL_TANIMLAR_BAR)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "STOK_DETAYLI_ARA"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.PANEL_TANIMLAR_BAR.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button_Vazgec As System.Windows.Forms.Button
    Friend WithEvents Button_Ara As System.Windows.Forms.Button
    Friend WithEvents Combo_Durum As TorvoRio.DC_COMBO
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LABEL_FORMBILGI As System.Windows.Forms.Label
    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents Combo_Filtre As TorvoRio.DC_COMBO
    Friend WithEvents Combo_Grup As TorvoRio.DC_COMBO
    Friend WithEvents Text_StokAdi As TorvoRio.DC_TEXT
    Friend WithEvents Text_Barkodu As TorvoRio.DC_TEXT
    Friend WithEvents Combo_Tur As TorvoRio.DC_COMBO
    Friend WithEvents Text_Kodu As TorvoRio.DC_TEXT
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Combo_Ara_Grup As TorvoRio.DC_COMBO
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Combo_Alt_Grup As TorvoRio.DC_COMBO
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Combo_Birim As TorvoRio.DC_COMBO
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Combo_AltBirim As TorvoRio.DC_COMBO
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
End Namespace
