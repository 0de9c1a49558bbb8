Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BANKA_GOSTER
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BANKA_GOSTER))
        Me.Label_KalanBakiye = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label_ToplamCekilen = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label_ToplamYatirilan = New System.Windows.Forms.Label()
        Me.PANEL_TANIMLAR_BAR = New System.Windows.Forms.Panel()
        Me.Button_Sonraki = New System.Windows.Forms.Button()
        Me.LABEL_FORMBILGI = New System.Windows.Forms.Label()
        Me.Button_Onceki = New System.Windows.Forms.Button()
        Me.Option_Pasif = New System.Windows.Forms.RadioButton()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Option_Aktif = New System.Windows.Forms.RadioButton()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Text_IbanNo = New DC_TEXT()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Text_HesapAdi = New DC_TEXT()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Combo_HesapTuru = New DC_COMBO()
        Me.Text_Adres = New DC_TEXT()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Text_Telefon = New DC_TEXT()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Text_Sube = New DC_TEXT()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Text_HesapNo = New DC_TEXT()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Text_BankaAdi = New DC_TEXT()
        Me.Text_Kodu = New DC_TEXT()
        Me.Button_KodUret = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Button_Kaydet = New System.Windows.Forms.Button()
        Me.Button_Vazgec = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PANEL_TANIMLAR_BAR.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label_KalanBakiye
        '
        Me.Label_KalanBakiye.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label_KalanBakiye.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_KalanBakiye.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label_KalanBakiye.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label_KalanBakiye.Location = New System.Drawing.Point(220, 115)
        Me.Label_KalanBakiye.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_KalanBakiye.Name = "Label_KalanBakiye"
        Me.Label_KalanBakiye.Size = New System.Drawing.Size(150, 24)
        Me.Label_KalanBakiye.TabIndex = 6
        Me.Label_KalanBakiye.Text = ""
        Me.Label_KalanBakiye.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(15, 55)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(200, 24)
        Me.Label24.TabIndex = 1
        Me.Label24.Text = ""
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_ToplamCekilen
        '
        Me.Label_ToplamCekilen.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label_ToplamCekilen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_ToplamCekilen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label_ToplamCekilen.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label_ToplamCekilen.Location = New System.Drawing.Point(220, 85)
        Me.Label_ToplamCekilen.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_ToplamCekilen.Name = "Label_ToplamCekilen"
        Me.Label_ToplamCekilen.Size = New System.Drawing.Size(150, 24)
        Me.Label_ToplamCekilen.TabIndex = 4
        Me.Label_ToplamCekilen.Text = ""
        Me.Label_ToplamCekilen.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(15, 85)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(200, 24)
        Me.Label18.TabIndex = 3
        Me.Label18.Text = ""
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(15, 15)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(470, 22)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = ""
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_ToplamYatirilan
        '
        Me.Label_ToplamYatirilan.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label_ToplamYatirilan.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_ToplamYatirilan.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label_ToplamYatirilan.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label_ToplamYatirilan.Location = New System.Drawing.Point(220, 55)
        Me.Label_ToplamYatirilan.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_ToplamYatirilan.Name = "Label_ToplamYatirilan"
        Me.Label_ToplamYatirilan.Size = New System.Drawing.Size(150, 24)
        Me.Label_ToplamYatirilan.TabIndex = 2
        Me.Label_ToplamYatirilan.Text = ""
        Me.Label_ToplamYatirilan.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PANEL_TANIMLAR_BAR
        '
        Me.PANEL_TANIMLAR_BAR.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.PANEL_TANIMLAR_BAR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Button_Sonraki)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.LABEL_FORMBILGI)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Button_Onceki)
        Me.PANEL_TANIMLAR_BAR.Dock = System.Windows.Forms.DockStyle.Top
        Me.PANEL_TANIMLAR_BAR.Location = New System.Drawing.Point(0, 0)
        Me.PANEL_TANIMLAR_BAR.Name = "PANEL_TANIMLAR_BAR"
        Me.PANEL_TANIMLAR_BAR.Size = New System.Drawing.Size(520, 40)
        Me.PANEL_TANIMLAR_BAR.TabIndex = 0
        '
        'Button_Sonraki
        '
        Me.Button_Sonraki.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.Button_Sonraki.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button_Sonraki.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Sonraki.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button_Sonraki.FlatAppearance.BorderSize = 0
        Me.Button_Sonraki.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button_Sonraki.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button_Sonraki.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Sonraki.Image = CType(resources.GetObject("Button_Sonraki.Image"), System.Drawing.Image)
        Me.Button_Sonraki.Location = New System.Drawing.Point(480, 0)
        Me.Button_Sonraki.Name = "Button_Sonraki"
        Me.Button_Sonraki.Size = New System.Drawing.Size(40, 40)
        Me.Button_Sonraki.TabIndex = 2
        Me.Button_Sonraki.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button_Sonraki, "")
        Me.Button_Sonraki.UseVisualStyleBackColor = False
        Me.Button_Sonraki.Visible = False
        '
        'LABEL_FORMBILGI
        '
        Me.LABEL_FORMBILGI.BackColor = System.Drawing.Color.Transparent
        Me.LABEL_FORMBILGI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LABEL_FORMBILGI.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        Me.LABEL_FORMBILGI.ForeColor = System.Drawing.Color.White
        Me.LABEL_FORMBILGI.Location = New System.Drawing.Point(40, 0)
        Me.LABEL_FORMBILGI.Name = "LABEL_FORMBILGI"
        Me.LABEL_FORMBILGI.Size = New System.Drawing.Size(440, 40)
        Me.LABEL_FORMBILGI.TabIndex = 1
        Me.LABEL_FORMBILGI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button_Onceki
        '
        Me.Button_Onceki.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.Button_Onceki.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button_Onceki.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Onceki.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button_Onceki.FlatAppearance.BorderSize = 0
        Me.Button_Onceki.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button_Onceki.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button_Onceki.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Onceki.Image = CType(resources.GetObject("Button_Onceki.Image"), System.Drawing.Image)
        Me.Button_Onceki.Location = New System.Drawing.Point(0, 0)
        Me.Button_Onceki.Name = "Button_Onceki"
        Me.Button_Onceki.Size = New System.Drawing.Size(40, 40)
        Me.Button_Onceki.TabIndex = 0
        Me.Button_Onceki.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button_Onceki, "")
        Me.Button_Onceki.UseVisualStyleBackColor = False
        Me.Button_Onceki.Visible = False
        '
        'Option_Pasif
        '
        Me.Option_Pasif.AutoSize = True
        Me.Option_Pasif.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Option_Pasif.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Option_Pasif.Location = New System.Drawing.Point(200, 311)
        Me.Option_Pasif.Name = "Option_Pasif"
        Me.Option_Pasif.Size = New System.Drawing.Size(60, 19)
        Me.Option_Pasif.TabIndex = 11
        Me.Option_Pasif.Text = ""
        Me.ToolTip1.SetToolTip(Me.Option_Pasif, "")
        Me.Option_Pasif.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(15, 115)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(200, 24)
        Me.Label15.TabIndex = 5
        Me.Label15.Text = ""
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Option_Aktif
        '
        Me.Option_Aktif.AutoSize = True
        Me.Option_Aktif.Checked = True
        Me.Option_Aktif.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Option_Aktif.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Option_Aktif.Location = New System.Drawing.Point(130, 311)
        Me.Option_Aktif.Name = "Option_Aktif"
        Me.Option_Aktif.Size = New System.Drawing.Size(60, 19)
        Me.Option_Aktif.TabIndex = 10
        Me.Option_Aktif.TabStop = True
        Me.Option_Aktif.Text = ""
        Me.ToolTip1.SetToolTip(Me.Option_Aktif, "")
        Me.Option_Aktif.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.TabControl1.Location = New System.Drawing.Point(0, 40)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(520, 380)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.Text_IbanNo)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Text_HesapAdi)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Combo_HesapTuru)
        Me.TabPage1.Controls.Add(Me.Text_Adres)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.Text_Telefon)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.Text_Sube)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.Text_HesapNo)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Text_BankaAdi)
        Me.TabPage1.Controls.Add(Me.Text_Kodu)
        Me.TabPage1.Controls.Add(Me.Button_KodUret)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Option_Pasif)
        Me.TabPage1.Controls.Add(Me.Option_Aktif)
        Me.TabPage1.Controls.Add(Me.Button_Kaydet)
        Me.TabPage1.Controls.Add(Me.Button_Vazgec)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(512, 352)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = ""
        '
        'Text_IbanNo
        '
        Me.Text_IbanNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_IbanNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Text_IbanNo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text_IbanNo.HideSelection = False
        Me.Text_IbanNo.Location = New System.Drawing.Point(130, 135)
        Me.Text_IbanNo.MaxLength = 34
        Me.Text_IbanNo.Name = "Text_IbanNo"
        Me.Text_IbanNo.Size = New System.Drawing.Size(350, 21)
        Me.Text_IbanNo.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.Text_IbanNo, "")
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(15, 135)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(110, 21)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = ""
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Text_HesapAdi
        '
        Me.Text_HesapAdi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_HesapAdi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Text_HesapAdi.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text_HesapAdi.HideSelection = False
        Me.Text_HesapAdi.Location = New System.Drawing.Point(130, 75)
        Me.Text_HesapAdi.MaxLength = 100
        Me.Text_HesapAdi.Name = "Text_HesapAdi"
        Me.Text_HesapAdi.Size = New System.Drawing.Size(350, 21)
        Me.Text_HesapAdi.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.Text_HesapAdi, "")
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(15, 75)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 21)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = ""
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Combo_HesapTuru
        '
        Me.Combo_HesapTuru.BackColor = System.Drawing.Color.White
        Me.Combo_HesapTuru.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_HesapTuru.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Combo_HesapTuru.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Combo_HesapTuru.FormattingEnabled = True
        Me.Combo_HesapTuru.Items.AddRange(New Object() {"", "", "", ""})
        Me.Combo_HesapTuru.KeyEnter = True
        Me.Combo_HesapTuru.Kilitli = True
        Me.Combo_HesapTuru.Location = New System.Drawing.Point(130, 165)
        Me.Combo_HesapTuru.MaxDropDownItems = 10
        Me.Combo_HesapTuru.Name = "Combo_HesapTuru"
        Me.Combo_HesapTuru.Size = New System.Drawing.Size(200, 23)
        Me.Combo_HesapTuru.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.Combo_HesapTuru, "")
        '
        'Text_Adres
        '
        Me.Text_Adres.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_Adres.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Text_Adres.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text_Adres.HideSelection = False
        Me.Text_Adres.Location = New System.Drawing.Point(130, 255)
        Me.Text_Adres.MaxLength = 250
        Me.Text_Adres.Multiline = True
        Me.Text_Adres.Name = "Text_Adres"
        Me.Text_Adres.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Text_Adres.Size = New System.Drawing.Size(350, 45)
        Me.Text_Adres.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.Text_Adres, "")
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(15, 255)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(110, 21)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = ""
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Text_Telefon
        '
        Me.Text_Telefon.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_Telefon.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Text_Telefon.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text_Telefon.HideSelection = False
        Me.Text_Telefon.Location = New System.Drawing.Point(130, 225)
        Me.Text_Telefon.MaxLength = 20
        Me.Text_Telefon.Name = "Text_Telefon"
        Me.Text_Telefon.Size = New System.Drawing.Size(200, 21)
        Me.Text_Telefon.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.Text_Telefon, "")
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(15, 225)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(110, 21)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = ""
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Text_Sube
        '
        Me.Text_Sube.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_Sube.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Text_Sube.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text_Sube.HideSelection = False
        Me.Text_Sube.Location = New System.Drawing.Point(130, 195)
        Me.Text_Sube.MaxLength = 100
        Me.Text_Sube.Name = "Text_Sube"
        Me.Text_Sube.Size = New System.Drawing.Size(350, 21)
        Me.Text_Sube.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.Text_Sube, "")
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(15, 195)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(110, 21)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = ""
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Text_HesapNo
        '
        Me.Text_HesapNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_HesapNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Text_HesapNo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text_HesapNo.HideSelection = False
        Me.Text_HesapNo.Location = New System.Drawing.Point(130, 105)
        Me.Text_HesapNo.MaxLength = 50
        Me.Text_HesapNo.Name = "Text_HesapNo"
        Me.Text_HesapNo.Size = New System.Drawing.Size(350, 21)
        Me.Text_HesapNo.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.Text_HesapNo, "")
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(15, 105)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 21)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = ""
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Text_BankaAdi
        '
        Me.Text_BankaAdi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_BankaAdi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Text_BankaAdi.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text_BankaAdi.HideSelection = False
        Me.Text_BankaAdi.Location = New System.Drawing.Point(130, 45)
        Me.Text_BankaAdi.MaxLength = 100
        Me.Text_BankaAdi.Name = "Text_BankaAdi"
        Me.Text_BankaAdi.Size = New System.Drawing.Size(350, 21)
        Me.Text_BankaAdi.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.Text_BankaAdi, "")
        '
        'Text_Kodu
        '
        Me.Text_Kodu.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_Kodu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Text_Kodu.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text_Kodu.HideSelection = False
        Me.Text_Kodu.Location = New System.Drawing.Point(130, 15)
        Me.Text_Kodu.MaxLength = 20
        Me.Text_Kodu.Name = "Text_Kodu"
        Me.Text_Kodu.Size = New System.Drawing.Size(200, 21)
        Me.Text_Kodu.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.Text_Kodu, "")
        '
        'Button_KodUret
        '
        Me.Button_KodUret.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Button_KodUret.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_KodUret.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.Button_KodUret.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Button_KodUret.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_KodUret.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Button_KodUret.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button_KodUret.Image = CType(resources.GetObject("Button_KodUret.Image"), System.Drawing.Image)
        Me.Button_KodUret.Location = New System.Drawing.Point(335, 13)
        Me.Button_KodUret.Name = "Button_KodUret"
        Me.Button_KodUret.Size = New System.Drawing.Size(26, 25)
        Me.Button_KodUret.TabIndex = 1
        Me.Button_KodUret.TabStop = False
        Me.Button_KodUret.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button_KodUret, "")
        Me.Button_KodUret.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(15, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 21)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = ""
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(15, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 21)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = ""
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(15, 165)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(110, 21)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = ""
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_Kaydet
        '
        Me.Button_Kaydet.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Button_Kaydet.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Kaydet.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.Button_Kaydet.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Button_Kaydet.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Kaydet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Button_Kaydet.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button_Kaydet.Image = CType(resources.GetObject("Button_Kaydet.Image"), System.Drawing.Image)
        Me.Button_Kaydet.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Kaydet.Location = New System.Drawing.Point(290, 303)
        Me.Button_Kaydet.Name = "Button_Kaydet"
        Me.Button_Kaydet.Size = New System.Drawing.Size(95, 34)
        Me.Button_Kaydet.TabIndex = 12
        Me.Button_Kaydet.Text = ""
        Me.Button_Kaydet.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button_Kaydet, "")
        Me.Button_Kaydet.UseVisualStyleBackColor = False
        '
        'Button_Vazgec
        '
        Me.Button_Vazgec.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Button_Vazgec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Vazgec.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.Button_Vazgec.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Button_Vazgec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Vazgec.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Button_Vazgec.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button_Vazgec.Image = CType(resources.GetObject("Button_Vazgec.Image"), System.Drawing.Image)
        Me.Button_Vazgec.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Vazgec.Location = New System.Drawing.Point(390, 303)
        Me.Button_Vazgec.Name = "Button_Vazgec"
        Me.Button_Vazgec.Size = New System.Drawing.Size(95, 34)
        Me.Button_Vazgec.TabIndex = 13
        Me.Button_Vazgec.Text = ""
        Me.Button_Vazgec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button_Vazgec, "")
        Me.Button_Vazgec.UseVisualStyleBackColor = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.Label_KalanBakiye)
        Me.TabPage2.Controls.Add(Me.Label24)
        Me.TabPage2.Controls.Add(Me.Label_ToplamCekilen)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.Label_ToplamYatirilan)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(512, 352)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = ""
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 100
        '
        'BANKA_GOSTER
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(520, 420)
        Me.Controls.Add(Me.PANEL_TANIMLAR_BAR)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "BANKA_GOSTER"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.PANEL_TANIMLAR_BAR.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label_KalanBakiye As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label_ToplamCekilen As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label_ToplamYatirilan As System.Windows.Forms.Label
    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents Button_Sonraki As System.Windows.Forms.Button
    Friend WithEvents LABEL_FORMBILGI As System.Windows.Forms.Label
    Friend WithEvents Button_Onceki As System.Windows.Forms.Button
    Friend WithEvents Option_Pasif As System.Windows.Forms.RadioButton
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Option_Aktif As System.Windows.Forms.RadioButton
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Button_Kaydet As System.Windows.Forms.Button
    Friend WithEvents Button_Vazgec As System.Windows.Forms.Button
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Text_IbanNo As DC_TEXT
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Text_HesapAdi As DC_TEXT
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Combo_HesapTuru As DC_COMBO
    Friend WithEvents Text_Adres As DC_TEXT
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Text_Telefon As DC_TEXT
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Text_Sube As DC_TEXT
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Text_HesapNo As DC_TEXT
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Text_BankaAdi As DC_TEXT
    Friend WithEvents Text_Kodu As DC_TEXT
    Friend WithEvents Button_KodUret As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
End Namespace
