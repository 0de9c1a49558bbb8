Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CEK_SENET_EKBILGI
    Inherits System.Windows.Forms.Form

    'Form ilişki çizeneği için gereklidir
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CEK_SENET_EKBILGI))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage_BankaBilgi = New System.Windows.Forms.TabPage()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Text_BankaIBANNo = New TorvoRio.DC_TEXT()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Text_BankaHesapNo = New TorvoRio.DC_TEXT()
        Me.Text_BankaSubesi = New TorvoRio.DC_TEXT()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Button_BankaSec = New System.Windows.Forms.Button()
        Me.Combo_Banka = New TorvoRio.DC_COMBO()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TabPageBorclu = New System.Windows.Forms.TabPage()
        Me.Text_Borclu_Adres = New TorvoRio.DC_TEXT()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Text_Borclu_Telefon = New TorvoRio.DC_TEXT()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Text_Borclu_Yetkili = New TorvoRio.DC_TEXT()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Button_BorcluCariSec = New System.Windows.Forms.Button()
        Me.Combo_Borclu_Cari = New TorvoRio.DC_COMBO()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TabPage_Kefil = New System.Windows.Forms.TabPage()
        Me.Text_Kefil_Adres = New TorvoRio.DC_TEXT()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Text_Kefil_Telefon = New TorvoRio.DC_TEXT()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Text_Kefil_Yetkili = New TorvoRio.DC_TEXT()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Button_KefilCariSec = New System.Windows.Forms.Button()
        Me.Combo_Kefil_Cari = New TorvoRio.DC_COMBO()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.PANEL_TANIMLAR_BAR = New System.Windows.Forms.Panel()
        Me.LABEL_FORMBILGI = New System.Windows.Forms.Label()
        Me.Button_Sec = New System.Windows.Forms.Button()
        Me.Button_Vazgec = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TabPage_BankaBilgi.SuspendLayout()
        Me.TabPageBorclu.SuspendLayout()
        Me.TabPage_Kefil.SuspendLayout()
        Me.PANEL_TANIMLAR_BAR.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage_BankaBilgi)
        Me.TabControl1.Controls.Add(Me.TabPageBorclu)
        Me.TabControl1.Controls.Add(Me.TabPage_Kefil)
        Me.TabControl1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.TabControl1.Location = New System.Drawing.Point(0, 33)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(484, 232)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage_BankaBilgi
        '
        Me.TabPage_BankaBilgi.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.TabPage_BankaBilgi.Controls.Add(Me.Label17)
        Me.TabPage_BankaBilgi.Controls.Add(Me.Text_BankaIBANNo)
        Me.TabPage_BankaBilgi.Controls.Add(Me.Label10)
        Me.TabPage_BankaBilgi.Controls.Add(Me.Text_BankaHesapNo)
        Me.TabPage_BankaBilgi.Controls.Add(Me.Text_BankaSubesi)
        Me.TabPage_BankaBilgi.Controls.Add(Me.Label9)
        Me.TabPage_BankaBilgi.Controls.Add(Me.Button_BankaSec)
        Me.TabPage_BankaBilgi.Controls.Add(Me.Combo_Banka)
        Me.TabPage_BankaBilgi.Controls.Add(Me.Label8)
        Me.TabPage_BankaBilgi.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_BankaBilgi.Name = "TabPage_BankaBilgi"
        Me.TabPage_BankaBilgi.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_BankaBilgi.Size = New System.Drawing.Size(476, 206)
        Me.TabPage_BankaBilgi.TabIndex = 0
        Me.TabPage_BankaBilgi.Text = "Banka Bilgileri"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(8, 96)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(100, 21)
        Me.Label17.TabIndex = 8
        Me.Label17.Text = "IBAN No"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Text_BankaIBANNo
        '
        Me.Text_BankaIBANNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_BankaIBANNo.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Text_BankaIBANNo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text_BankaIBANNo.HideSelection = False
        Me.Text_BankaIBANNo.Location = New System.Drawing.Point(114, 96)
        Me.Text_BankaIBANNo.MaxLength = 34
        Me.Text_BankaIBANNo.Name = "Text_BankaIBANNo"
        Me.Text_BankaIBANNo.Size = New System.Drawing.Size(300, 21)
        Me.Text_BankaIBANNo.TabIndex = 4
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(8, 69)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 21)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "Hesap No"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Text_BankaHesapNo
        '
        Me.Text_BankaHesapNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_BankaHesapNo.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Text_BankaHesapNo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text_BankaHesapNo.HideSelection = False
        Me.Text_BankaHesapNo.Location = New System.Drawing.Point(114, 69)
        Me.Text_BankaHesapNo.MaxLength = 30
        Me.Text_BankaHesapNo.Name = "Text_BankaHesapNo"
        Me.Text_BankaHesapNo.Size = New System.Drawing.Size(300, 21)
        Me.Text_BankaHesapNo.TabIndex = 3
        '
        'Text_BankaSubesi
        '
        Me.Text_BankaSubesi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_BankaSubesi.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Text_BankaSubesi.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text_BankaSubesi.HideSelection = False
        Me.Text_BankaSubesi.Location = New System.Drawing.Point(114, 42)
        Me.Text_BankaSubesi.MaxLength = 50
        Me.Text_BankaSubesi.Name = "Text_BankaSubesi"
        Me.Text_BankaSubesi.Size = New System.Drawing.Size(300, 21)
        Me.Text_BankaSubesi.TabIndex = 2
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(8, 42)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 21)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "Şubesi"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_BankaSec
        '
        Me.Button_BankaSec.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Button_BankaSec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_BankaSec.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.Button_BankaSec.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Button_BankaSec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_BankaSec.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Button_BankaSec.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button_BankaSec.Image = CType(resources.GetObject("Button_BankaSec.Image"), System.Drawing.Image)
        Me.Button_BankaSec.Location = New System.Drawing.Point(420, 14)
        Me.Button_BankaSec.Name = "Button_BankaSec"
        Me.Button_BankaSec.Size = New System.Drawing.Size(26, 23)
        Me.Button_BankaSec.TabIndex = 1
        Me.Button_BankaSec.TabStop = False
        Me.Button_BankaSec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_BankaSec.UseVisualStyleBackColor = False
        '
        'Combo_Banka
        '
        Me.Combo_Banka.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Banka.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Banka.BackColor = System.Drawing.Color.White
        Me.Combo_Banka.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_Banka.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Combo_Banka.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Combo_Banka.FormattingEnabled = True
        Me.Combo_Banka.IntegralHeight = False
        Me.Combo_Banka.Kilitli = True
        Me.Combo_Banka.Location = New System.Drawing.Point(114, 15)
        Me.Combo_Banka.Name = "Combo_Banka"
        Me.Combo_Banka.Size = New System.Drawing.Size(300, 21)
        Me.Combo_Banka.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.Combo_Banka, "Banka seçiniz")
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(8, 15)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 21)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "Banka"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPageBorclu
        '
        Me.TabPageBorclu.AutoScroll = True
        Me.TabPageBorclu.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.TabPageBorclu.Controls.Add(Me.Text_Borclu_Adres)
        Me.TabPageBorclu.Controls.Add(Me.Label16)
        Me.TabPageBorclu.Controls.Add(Me.Text_Borclu_Telefon)
        Me.TabPageBorclu.Controls.Add(Me.Label14)
        Me.TabPageBorclu.Controls.Add(Me.Text_Borclu_Yetkili)
        Me.TabPageBorclu.Controls.Add(Me.Label13)
        Me.TabPageBorclu.Controls.Add(Me.Button_BorcluCariSec)
        Me.TabPageBorclu.Controls.Add(Me.Combo_Borclu_Cari)
        Me.TabPageBorclu.Controls.Add(Me.Label12)
        Me.TabPageBorclu.Location = New System.Drawing.Point(4, 22)
        Me.TabPageBorclu.Name = "TabPageBorclu"
        Me.TabPageBorclu.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageBorclu.Size = New System.Drawing.Size(476, 206)
        Me.TabPageBorclu.TabIndex = 1
        Me.TabPageBorclu.Text = "Borçlu Bilgileri"
        '
        'Text_Borclu_Adres
        '
        Me.Text_Borclu_Adres.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_Borclu_Adres.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Text_Borclu_Adres.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text_Borclu_Adres.HideSelection = False
        Me.Text_Borclu_Adres.Location = New System.Drawing.Point(114, 96)
        Me.Text_Borclu_Adres.MaxLength = 250
        Me.Text_Borclu_Adres.Multiline = True
        Me.Text_Borclu_Adres.Name = "Text_Borclu_Adres"
        Me.Text_Borclu_Adres.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Text_Borclu_Adres.Size = New System.Drawing.Size(300, 60)
        Me.Text_Borclu_Adres.TabIndex = 4
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(8, 96)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(100, 21)
        Me.Label16.TabIndex = 8
        Me.Label16.Text = "Adres"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Text_Borclu_Telefon
        '
        Me.Text_Borclu_Telefon.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_Borclu_Telefon.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Text_Borclu_Telefon.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text_Borclu_Telefon.HideSelection = False
        Me.Text_Borclu_Telefon.Location = New System.Drawing.Point(114, 69)
        Me.Text_Borclu_Telefon.MaxLength = 20
        Me.Text_Borclu_Telefon.Name = "Text_Borclu_Telefon"
        Me.Text_Borclu_Telefon.Size = New System.Drawing.Size(300, 21)
        Me.Text_Borclu_Telefon.TabIndex = 3
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(8, 69)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(100, 21)
        Me.Label14.TabIndex = 7
        Me.Label14.Text = "Telefon"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Text_Borclu_Yetkili
        '
        Me.Text_Borclu_Yetkili.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_Borclu_Yetkili.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Text_Borclu_Yetkili.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text_Borclu_Yetkili.HideSelection = False
        Me.Text_Borclu_Yetkili.Location = New System.Drawing.Point(114, 42)
        Me.Text_Borclu_Yetkili.MaxLength = 50
        Me.Text_Borclu_Yetkili.Name = "Text_Borclu_Yetkili"
        Me.Text_Borclu_Yetkili.Size = New System.Drawing.Size(300, 21)
        Me.Text_Borclu_Yetkili.TabIndex = 2
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(8, 42)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 21)
        Me.Label13.TabIndex = 6
        Me.Label13.Text = "Yetkili"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_BorcluCariSec
        '
        Me.Button_BorcluCariSec.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Button_BorcluCariSec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_BorcluCariSec.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.Button_BorcluCariSec.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Button_BorcluCariSec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_BorcluCariSec.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Button_BorcluCariSec.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button_BorcluCariSec.Image = CType(resources.GetObject("Button_BorcluCariSec.Image"), System.Drawing.Image)
        Me.Button_BorcluCariSec.Location = New System.Drawing.Point(420, 14)
        Me.Button_BorcluCariSec.Name = "Button_BorcluCariSec"
        Me.Button_BorcluCariSec.Size = New System.Drawing.Size(26, 23)
        Me.Button_BorcluCariSec.TabIndex = 1
        Me.Button_BorcluCariSec.TabStop = False
        Me.Button_BorcluCariSec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button_BorcluCariSec, "Cari listesinden seç")
        Me.Button_BorcluCariSec.UseVisualStyleBackColor = False
        '
        'Combo_Borclu_Cari
        '
        Me.Combo_Borclu_Cari.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Borclu_Cari.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Borclu_Cari.BackColor = System.Drawing.Color.White
        Me.Combo_Borclu_Cari.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_Borclu_Cari.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Combo_Borclu_Cari.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Combo_Borclu_Cari.FormattingEnabled = True
        Me.Combo_Borclu_Cari.IntegralHeight = False
        Me.Combo_Borclu_Cari.Kilitli = True
        Me.Combo_Borclu_Cari.Location = New System.Drawing.Point(114, 15)
        Me.Combo_Borclu_Cari.Name = "Combo_Borclu_Cari"
        Me.Combo_Borclu_Cari.Size = New System.Drawing.Size(300, 21)
        Me.Combo_Borclu_Cari.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.Combo_Borclu_Cari, "Borçlu cariyi seçiniz")
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(8, 15)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 21)
        Me.Label12.TabIndex = 5
        Me.Label12.Text = "Borçlu Cari"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage_Kefil
        '
        Me.TabPage_Kefil.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.TabPage_Kefil.Controls.Add(Me.Text_Kefil_Adres)
        Me.TabPage_Kefil.Controls.Add(Me.Label18)
        Me.TabPage_Kefil.Controls.Add(Me.Text_Kefil_Telefon)
        Me.TabPage_Kefil.Controls.Add(Me.Label19)
        Me.TabPage_Kefil.Controls.Add(Me.Text_Kefil_Yetkili)
        Me.TabPage_Kefil.Controls.Add(Me.Label20)
        Me.TabPage_Kefil.Controls.Add(Me.Button_KefilCariSec)
        Me.TabPage_Kefil.Controls.Add(Me.Combo_Kefil_Cari)
        Me.TabPage_Kefil.Controls.Add(Me.Label21)
        Me.TabPage_Kefil.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_Kefil.Name = "TabPage_Kefil"
        Me.TabPage_Kefil.Size = New System.Drawing.Size(476, 206)
        Me.TabPage_Kefil.TabIndex = 2
        Me.TabPage_Kefil.Text = "Kefil Bilgileri"
        '
        'Text_Kefil_Adres
        '
        Me.Text_Kefil_Adres.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_Kefil_Adres.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Text_Kefil_Adres.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text_Kefil_Adres.HideSelection = False
        Me.Text_Kefil_Adres.Location = New System.Drawing.Point(114, 96)
        Me.Text_Kefil_Adres.MaxLength = 250
        Me.Text_Kefil_Adres.Multiline = True
        Me.Text_Kefil_Adres.Name = "Text_Kefil_Adres"
        Me.Text_Kefil_Adres.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Text_Kefil_Adres.Size = New System.Drawing.Size(300, 60)
        Me.Text_Kefil_Adres.TabIndex = 4
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(8, 96)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(100, 21)
        Me.Label18.TabIndex = 8
        Me.Label18.Text = "Adres"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Text_Kefil_Telefon
        '
        Me.Text_Kefil_Telefon.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_Kefil_Telefon.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Text_Kefil_Telefon.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text_Kefil_Telefon.HideSelection = False
        Me.Text_Kefil_Telefon.Location = New System.Drawing.Point(114, 69)
        Me.Text_Kefil_Telefon.MaxLength = 20
        Me.Text_Kefil_Telefon.Name = "Text_Kefil_Telefon"
        Me.Text_Kefil_Telefon.Size = New System.Drawing.Size(300, 21)
        Me.Text_Kefil_Telefon.TabIndex = 3
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(8, 69)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(100, 21)
        Me.Label19.TabIndex = 7
        Me.Label19.Text = "Telefon"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Text_Kefil_Yetkili
        '
        Me.Text_Kefil_Yetkili.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_Kefil_Yetkili.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Text_Kefil_Yetkili.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text_Kefil_Yetkili.HideSelection = False
        Me.Text_Kefil_Yetkili.Location = New System.Drawing.Point(114, 42)
        Me.Text_Kefil_Yetkili.MaxLength = 50
        Me.Text_Kefil_Yetkili.Name = "Text_Kefil_Yetkili"
        Me.Text_Kefil_Yetkili.Size = New System.Drawing.Size(300, 21)
        Me.Text_Kefil_Yetkili.TabIndex = 2
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(8, 42)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(100, 21)
        Me.Label20.TabIndex = 6
        Me.Label20.Text = "Yetkili"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_KefilCariSec
        '
        Me.Button_KefilCariSec.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Button_KefilCariSec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_KefilCariSec.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.Button_KefilCariSec.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Button_KefilCariSec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_KefilCariSec.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Button_KefilCariSec.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button_KefilCariSec.Image = CType(resources.GetObject("Button_KefilCariSec.Image"), System.Drawing.Image)
        Me.Button_KefilCariSec.Location = New System.Drawing.Point(420, 14)
        Me.Button_KefilCariSec.Name = "Button_KefilCariSec"
        Me.Button_KefilCariSec.Size = New System.Drawing.Size(26, 23)
        Me.Button_KefilCariSec.TabIndex = 1
        Me.Button_KefilCariSec.TabStop = False
        Me.Button_KefilCariSec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button_KefilCariSec, "Cari listesinden seç")
        Me.Button_KefilCariSec.UseVisualStyleBackColor = False
        '
        'Combo_Kefil_Cari
        '
        Me.Combo_Kefil_Cari.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Kefil_Cari.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Kefil_Cari.BackColor = System.Drawing.Color.White
        Me.Combo_Kefil_Cari.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_Kefil_Cari.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Combo_Kefil_Cari.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Combo_Kefil_Cari.FormattingEnabled = True
        Me.Combo_Kefil_Cari.IntegralHeight = False
        Me.Combo_Kefil_Cari.Kilitli = True
        Me.Combo_Kefil_Cari.Location = New System.Drawing.Point(114, 15)
        Me.Combo_Kefil_Cari.Name = "Combo_Kefil_Cari"
        Me.Combo_Kefil_Cari.Size = New System.Drawing.Size(300, 21)
        Me.Combo_Kefil_Cari.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.Combo_Kefil_Cari, "Kefil cariyi seçiniz")
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(8, 15)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(100, 21)
        Me.Label21.TabIndex = 5
        Me.Label21.Text = "Kefil Cari"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PANEL_TANIMLAR_BAR
        '
        Me.PANEL_TANIMLAR_BAR.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.PANEL_TANIMLAR_BAR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.LABEL_FORMBILGI)
        Me.PANEL_TANIMLAR_BAR.Dock = System.Windows.Forms.DockStyle.Top
        Me.PANEL_TANIMLAR_BAR.Location = New System.Drawing.Point(0, 0)
        Me.PANEL_TANIMLAR_BAR.Name = "PANEL_TANIMLAR_BAR"
        Me.PANEL_TANIMLAR_BAR.Size = New System.Drawing.Size(484, 33)
        Me.PANEL_TANIMLAR_BAR.TabIndex = 3
        '
        'LABEL_FORMBILGI
        '
        Me.LABEL_FORMBILGI.BackColor = System.Drawing.Color.Transparent
        Me.LABEL_FORMBILGI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LABEL_FORMBILGI.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LABEL_FORMBILGI.ForeColor = System.Drawing.Color.White
        Me.LABEL_FORMBILGI.Location = New System.Drawing.Point(0, 0)
        Me.LABEL_FORMBILGI.Name = "LABEL_FORMBILGI"
        Me.LABEL_FORMBILGI.Size = New System.Drawing.Size(484, 33)
        Me.LABEL_FORMBILGI.TabIndex = 0
        Me.LABEL_FORMBILGI.Text = "Çek / Senet Ek Bilgileri"
        Me.LABEL_FORMBILGI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_Sec
        '
        Me.Button_Sec.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Button_Sec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Sec.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.Button_Sec.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Button_Sec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Sec.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Button_Sec.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button_Sec.Image = CType(resources.GetObject("Button_Sec.Image"), System.Drawing.Image)
        Me.Button_Sec.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Sec.Location = New System.Drawing.Point(284, 271)
        Me.Button_Sec.Name = "Button_Sec"
        Me.Button_Sec.Size = New System.Drawing.Size(96, 32)
        Me.Button_Sec.TabIndex = 1
        Me.Button_Sec.Text = "Kaydet"
        Me.Button_Sec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button_Sec, "Kaydet (F2)")
        Me.Button_Sec.UseVisualStyleBackColor = False
        '
        'Button_Vazgec
        '
        Me.Button_Vazgec.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Button_Vazgec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Vazgec.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button_Vazgec.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.Button_Vazgec.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Button_Vazgec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Vazgec.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Button_Vazgec.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button_Vazgec.Image = CType(resources.GetObject("Button_Vazgec.Image"), System.Drawing.Image)
        Me.Button_Vazgec.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Vazgec.Location = New System.Drawing.Point(386, 271)
        Me.Button_Vazgec.Name = "Button_Vazgec"
        Me.Button_Vazgec.Size = New System.Drawing.Size(96, 32)
        Me.Button_Vazgec.TabIndex = 2
        Me.Button_Vazgec.Text = "Vazgeç"
        Me.Button_Vazgec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button_Vazgec, "Vazgeç (Esc)")
        Me.Button_Vazgec.UseVisualStyleBackColor = False
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 100
        '
        'CEK_SENET_EKBILGI
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(484, 311)
        Me.Controls.Add(Me.Button_Sec)
        Me.Controls.Add(Me.Button_Vazgec)
        Me.Controls.Add(Me.PANEL_TANIMLAR_BAR)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CEK_SENET_EKBILGI"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage_BankaBilgi.ResumeLayout(False)
        Me.TabPage_BankaBilgi.PerformLayout()
        Me.TabPageBorclu.ResumeLayout(False)
        Me.TabPageBorclu.PerformLayout()
        Me.TabPage_Kefil.ResumeLayout(False)
        Me.TabPage_Kefil.PerformLayout()
        Me.PANEL_TANIMLAR_BAR.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage_BankaBilgi As System.Windows.Forms.TabPage
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Text_BankaIBANNo As TorvoRio.DC_TEXT
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Text_BankaHesapNo As TorvoRio.DC_TEXT
    Friend WithEvents Text_BankaSubesi As TorvoRio.DC_TEXT
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Button_BankaSec As System.Windows.Forms.Button
    Friend WithEvents Combo_Banka As TorvoRio.DC_COMBO
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TabPageBorclu As System.Windows.Forms.TabPage
    Friend WithEvents Text_Borclu_Adres As TorvoRio.DC_TEXT
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Text_Borclu_Telefon As TorvoRio.DC_TEXT
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Text_Borclu_Yetkili As TorvoRio.DC_TEXT
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Button_BorcluCariSec As System.Windows.Forms.Button
    Friend WithEvents Combo_Borclu_Cari As TorvoRio.DC_COMBO
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TabPage_Kefil As System.Windows.Forms.TabPage
    Friend WithEvents Text_Kefil_Adres As TorvoRio.DC_TEXT
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Text_Kefil_Telefon As TorvoRio.DC_TEXT
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Text_Kefil_Yetkili As TorvoRio.DC_TEXT
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Button_KefilCariSec As System.Windows.Forms.Button
    Friend WithEvents Combo_Kefil_Cari As TorvoRio.DC_COMBO
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents LABEL_FORMBILGI As System.Windows.Forms.Label
    Friend WithEvents Button_Sec As System.Windows.Forms.Button
    Friend WithEvents Button_Vazgec As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
End Namespace
