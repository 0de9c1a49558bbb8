Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RAPOR_KARZARAR_ARA
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RAPOR_KARZARAR_ARA))
        Me.PANEL_TANIMLAR_BAR = New System.Windows.Forms.Panel()
        Me.LABEL_FORMBILGI = New System.Windows.Forms.Label()
        Me.BTN_MENU = New System.Windows.Forms.Button()
        Me.Button_Ara = New System.Windows.Forms.Button()
        Me.DT_TARIH1 = New System.Windows.Forms.DateTimePicker()
        Me.Button_Vazgec = New System.Windows.Forms.Button()
        Me.DT_TARIH2 = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÖnceEnEskiKaydedilenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÖnceEnYeniKaydedilenlerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.İşlemTürüAlfabetikAZToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.İşlemTürüAlfabetikZAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.AçıklamaAlfabetikAZToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AçıklamaAkfabetikZAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.CariAlfabetikAZToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CariAlfabetikZAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ÖnceNakitSatışlarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÖnceKrediKartıSatışlarıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÖnceVeresiyeSatışlarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ÖnceEnYüksekÇıkanTutarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÖnceEnDüşükÇıkanTutarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator()
        Me.SıfırlaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BugünküHareketlerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.SonBirHaftadakiHareketlerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SonİkiHaftadakiHareketlerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.SonBirAydakiHareketlerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SonÜçAydakiHareketlerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SonAltıAydakiHareketlerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.SonBirYıldakiHareketlerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.TümHareketlerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PANEL_TANIMLAR_BAR.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PANEL_TANIMLAR_BAR
        '
        Me.PANEL_TANIMLAR_BAR.BackColor = System.Drawing.Color.FromArgb(45, 45, 48)
        Me.PANEL_TANIMLAR_BAR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.BTN_MENU)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.LABEL_FORMBILGI)
        Me.PANEL_TANIMLAR_BAR.Dock = System.Windows.Forms.DockStyle.Top
        Me.PANEL_TANIMLAR_BAR.Location = New System.Drawing.Point(0, 0)
        Me.PANEL_TANIMLAR_BAR.Name = "PANEL_TANIMLAR_BAR"
        Me.PANEL_TANIMLAR_BAR.Size = New System.Drawing.Size(404, 40)
        Me.PANEL_TANIMLAR_BAR.TabIndex = 0
        '
        'BTN_MENU
        '
        Me.BTN_MENU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BTN_MENU.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_MENU.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_MENU.FlatAppearance.BorderSize = 0
        Me.BTN_MENU.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(30, 30, 30)
        Me.BTN_MENU.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(62, 62, 66)
        Me.BTN_MENU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_MENU.Image = CType(resources.GetObject("BTN_MENU.Image"), System.Drawing.Image)
        Me.BTN_MENU.Location = New System.Drawing.Point(364, 0)
        Me.BTN_MENU.Name = "BTN_MENU"
        Me.BTN_MENU.Size = New System.Drawing.Size(40, 40)
        Me.BTN_MENU.TabIndex = 1
        Me.BTN_MENU.TabStop = False
        Me.BTN_MENU.UseVisualStyleBackColor = False
        '
        'LABEL_FORMBILGI
        '
        Me.LABEL_FORMBILGI.BackColor = System.Drawing.Color.Transparent
        Me.LABEL_FORMBILGI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LABEL_FORMBILGI.Font = New System.Drawing.Font("", 11.25!, System.Drawing.FontStyle.Bold)
        Me.LABEL_FORMBILGI.ForeColor = System.Drawing.Color.White
        Me.LABEL_FORMBILGI.Location = New System.Drawing.Point(0, 0)
        Me.LABEL_FORMBILGI.Name = "LABEL_FORMBILGI"
        Me.LABEL_FORMBILGI.Size = New System.Drawing.Size(364, 40)
        Me.LABEL_FORMBILGI.TabIndex = 0
        Me.LABEL_FORMBILGI.Text = ""
        Me.LABEL_FORMBILGI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.Font = New System.Drawing.Font("", 9.0!)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label2.Location = New System.Drawing.Point(12, 86)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 23)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = ""
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DT_TARIH2
        '
        Me.DT_TARIH2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DT_TARIH2.CalendarFont = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DT_TARIH2.Font = New System.Drawing.Font("", 9.0!)
        Me.DT_TARIH2.Location = New System.Drawing.Point(108, 86)
        Me.DT_TARIH2.Name = "DT_TARIH2"
        Me.DT_TARIH2.Size = New System.Drawing.Size(284, 23)
        Me.DT_TARIH2.TabIndex = 4
        Me.DT_TARIH2.TabStop = False
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.Font = New System.Drawing.Font("", 9.0!)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label1.Location = New System.Drawing.Point(12, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 23)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = ""
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DT_TARIH1
        '
        Me.DT_TARIH1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DT_TARIH1.CalendarFont = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DT_TARIH1.Font = New System.Drawing.Font("", 9.0!)
        Me.DT_TARIH1.Location = New System.Drawing.Point(108, 56)
        Me.DT_TARIH1.Name = "DT_TARIH1"
        Me.DT_TARIH1.Size = New System.Drawing.Size(284, 23)
        Me.DT_TARIH1.TabIndex = 2
        Me.DT_TARIH1.TabStop = False
        '
        'Button_Vazgec
        '
        Me.Button_Vazgec.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_Vazgec.BackColor = System.Drawing.Color.FromArgb(240, 240, 240)
        Me.Button_Vazgec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Vazgec.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(200, 200, 200)
        Me.Button_Vazgec.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(225, 225, 225)
        Me.Button_Vazgec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Vazgec.Font = New System.Drawing.Font("", 9.0!)
        Me.Button_Vazgec.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Button_Vazgec.Image = CType(resources.GetObject("Button_Vazgec.Image"), System.Drawing.Image)
        Me.Button_Vazgec.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Vazgec.Location = New System.Drawing.Point(297, 122)
        Me.Button_Vazgec.Name = "Button_Vazgec"
        Me.Button_Vazgec.Size = New System.Drawing.Size(95, 30)
        Me.Button_Vazgec.TabIndex = 6
        Me.Button_Vazgec.Text = ""
        Me.Button_Vazgec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_Vazgec.UseVisualStyleBackColor = False
        '
        'Button_Ara
        '
        Me.Button_Ara.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_Ara.BackColor = System.Drawing.Color.FromArgb(240, 240, 240)
        Me.Button_Ara.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Ara.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(200, 200, 200)
        Me.Button_Ara.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(225, 225, 225)
        Me.Button_Ara.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Ara.Font = New System.Drawing.Font("", 9.0!)
        Me.Button_Ara.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Button_Ara.Image = CType(resources.GetObject("Button_Ara.Image"), System.Drawing.Image)
        Me.Button_Ara.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Ara.Location = New System.Drawing.Point(196, 122)
        Me.Button_Ara.Name = "Button_Ara"
        Me.Button_Ara.Size = New System.Drawing.Size(95, 30)
        Me.Button_Ara.TabIndex = 5
        Me.Button_Ara.Text = ""
        Me.Button_Ara.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_Ara.UseVisualStyleBackColor = False
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular)
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripSeparator2, Me.ToolStripMenuItem2, Me.ToolStripSeparator3, Me.ToolStripMenuItem3, Me.ToolStripSeparator8, Me.ToolStripMenuItem4, Me.ToolStripSeparator9, Me.ToolStripMenuItem5, Me.ToolStripSeparator10, Me.ToolStripMenuItem6, Me.ToolStripSeparator15, Me.ToolStripMenuItem7})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(221, 194)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.ToolStripMenuItem1.Image = CType(resources.GetObject("ToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(220, 22)
        Me.ToolStripMenuItem1.Text = ""
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(217, 6)
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.ToolStripMenuItem2.Image = CType(resources.GetObject("ToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(220, 22)
        Me.ToolStripMenuItem2.Text = ""
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(217, 6)
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.ToolStripMenuItem3.Image = CType(resources.GetObject("ToolStripMenuItem3.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(220, 22)
        Me.ToolStripMenuItem3.Text = ""
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(217, 6)
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.ToolStripMenuItem4.Image = CType(resources.GetObject("ToolStripMenuItem4.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(220, 22)
        Me.ToolStripMenuItem4.Text = ""
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(217, 6)
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.ToolStripMenuItem5.Image = CType(resources.GetObject("ToolStripMenuItem5.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(220, 22)
        Me.ToolStripMenuItem5.Text = ""
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(217, 6)
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.ToolStripMenuItem6.Image = CType(resources.GetObject("ToolStripMenuItem6.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(220, 22)
        Me.ToolStripMenuItem6.Text = ""
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(217, 6)
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.ToolStripMenuItem7.Image = CType(resources.GetObject("ToolStripMenuItem7.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(220, 22)
        Me.ToolStripMenuItem7.Text = ""
        '
        'ÖnceEnEskiKaydedilenToolStripMenuItem
        '
        Me.ÖnceEnEskiKaydedilenToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.ÖnceEnEskiKaydedilenToolStripMenuItem.Name = "ÖnceEnEskiKaydedilenToolStripMenuItem"
        Me.ÖnceEnEskiKaydedilenToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.ÖnceEnEskiKaydedilenToolStripMenuItem.Text = ""
        '
        'ÖnceEnYeniKaydedilenlerToolStripMenuItem
        '
        Me.ÖnceEnYeniKaydedilenlerToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.ÖnceEnYeniKaydedilenlerToolStripMenuItem.Name = "ÖnceEnYeniKaydedilenlerToolStripMenuItem"
        Me.ÖnceEnYeniKaydedilenlerToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.ÖnceEnYeniKaydedilenlerToolStripMenuItem.Text = ""
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(217, 6)
        '
        'İşlemTürüAlfabetikAZToolStripMenuItem
        '
        Me.İşlemTürüAlfabetikAZToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.İşlemTürüAlfabetikAZToolStripMenuItem.Name = "İşlemTürüAlfabetikAZToolStripMenuItem"
        Me.İşlemTürüAlfabetikAZToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.İşlemTürüAlfabetikAZToolStripMenuItem.Text = ""
        '
        'İşlemTürüAlfabetikZAToolStripMenuItem
        '
        Me.İşlemTürüAlfabetikZAToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.İşlemTürüAlfabetikZAToolStripMenuItem.Name = "İşlemTürüAlfabetikZAToolStripMenuItem"
        Me.İşlemTürüAlfabetikZAToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.İşlemTürüAlfabetikZAToolStripMenuItem.Text = ""
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(217, 6)
        '
        'AçıklamaAlfabetikAZToolStripMenuItem
        '
        Me.AçıklamaAlfabetikAZToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.AçıklamaAlfabetikAZToolStripMenuItem.Name = "AçıklamaAlfabetikAZToolStripMenuItem"
        Me.AçıklamaAlfabetikAZToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.AçıklamaAlfabetikAZToolStripMenuItem.Text = ""
        '
        'AçıklamaAkfabetikZAToolStripMenuItem
        '
        Me.AçıklamaAkfabetikZAToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.AçıklamaAkfabetikZAToolStripMenuItem.Name = "AçıklamaAkfabetikZAToolStripMenuItem"
        Me.AçıklamaAkfabetikZAToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.AçıklamaAkfabetikZAToolStripMenuItem.Text = ""
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(217, 6)
        '
        'CariAlfabetikAZToolStripMenuItem
        '
        Me.CariAlfabetikAZToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.CariAlfabetikAZToolStripMenuItem.Name = "CariAlfabetikAZToolStripMenuItem"
        Me.CariAlfabetikAZToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.CariAlfabetikAZToolStripMenuItem.Text = ""
        '
        'CariAlfabetikZAToolStripMenuItem
        '
        Me.CariAlfabetikZAToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.CariAlfabetikZAToolStripMenuItem.Name = "CariAlfabetikZAToolStripMenuItem"
        Me.CariAlfabetikZAToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.CariAlfabetikZAToolStripMenuItem.Text = ""
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(217, 6)
        '
        'ÖnceNakitSatışlarToolStripMenuItem
        '
        Me.ÖnceNakitSatışlarToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.ÖnceNakitSatışlarToolStripMenuItem.Name = "ÖnceNakitSatışlarToolStripMenuItem"
        Me.ÖnceNakitSatışlarToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.ÖnceNakitSatışlarToolStripMenuItem.Text = ""
        '
        'ÖnceKrediKartıSatışlarıToolStripMenuItem
        '
        Me.ÖnceKrediKartıSatışlarıToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.ÖnceKrediKartıSatışlarıToolStripMenuItem.Name = "ÖnceKrediKartıSatışlarıToolStripMenuItem"
        Me.ÖnceKrediKartıSatışlarıToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.ÖnceKrediKartıSatışlarıToolStripMenuItem.Text = ""
        '
        'ÖnceVeresiyeSatışlarToolStripMenuItem
        '
        Me.ÖnceVeresiyeSatışlarToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.ÖnceVeresiyeSatışlarToolStripMenuItem.Name = "ÖnceVeresiyeSatışlarToolStripMenuItem"
        Me.ÖnceVeresiyeSatışlarToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.ÖnceVeresiyeSatışlarToolStripMenuItem.Text = ""
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(217, 6)
        '
        'ÖnceEnYüksekÇıkanTutarToolStripMenuItem
        '
        Me.ÖnceEnYüksekÇıkanTutarToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.ÖnceEnYüksekÇıkanTutarToolStripMenuItem.Name = "ÖnceEnYüksekÇıkanTutarToolStripMenuItem"
        Me.ÖnceEnYüksekÇıkanTutarToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.ÖnceEnYüksekÇıkanTutarToolStripMenuItem.Text = ""
        '
        'ÖnceEnDüşükÇıkanTutarToolStripMenuItem
        '
        Me.ÖnceEnDüşükÇıkanTutarToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.ÖnceEnDüşükÇıkanTutarToolStripMenuItem.Name = "ÖnceEnDüşükÇıkanTutarToolStripMenuItem"
        Me.ÖnceEnDüşükÇıkanTutarToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.ÖnceEnDüşükÇıkanTutarToolStripMenuItem.Text = ""
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(217, 6)
        '
        'SıfırlaToolStripMenuItem
        '
        Me.SıfırlaToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.SıfırlaToolStripMenuItem.Name = "SıfırlaToolStripMenuItem"
        Me.SıfırlaToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.SıfırlaToolStripMenuItem.Text = ""
        '
        'BugünküHareketlerToolStripMenuItem
        '
        Me.BugünküHareketlerToolStripMenuItem.Checked = True
        Me.BugünküHareketlerToolStripMenuItem.CheckOnClick = True
        Me.BugünküHareketlerToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.BugünküHareketlerToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.BugünküHareketlerToolStripMenuItem.Name = "BugünküHareketlerToolStripMenuItem"
        Me.BugünküHareketlerToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.BugünküHareketlerToolStripMenuItem.Text = ""
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(217, 6)
        '
        'SonBirHaftadakiHareketlerToolStripMenuItem
        '
        Me.SonBirHaftadakiHareketlerToolStripMenuItem.CheckOnClick = True
        Me.SonBirHaftadakiHareketlerToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.SonBirHaftadakiHareketlerToolStripMenuItem.Name = "SonBirHaftadakiHareketlerToolStripMenuItem"
        Me.SonBirHaftadakiHareketlerToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.SonBirHaftadakiHareketlerToolStripMenuItem.Text = ""
        '
        'SonİkiHaftadakiHareketlerToolStripMenuItem
        '
        Me.SonİkiHaftadakiHareketlerToolStripMenuItem.CheckOnClick = True
        Me.SonİkiHaftadakiHareketlerToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.SonİkiHaftadakiHareketlerToolStripMenuItem.Name = "SonİkiHaftadakiHareketlerToolStripMenuItem"
        Me.SonİkiHaftadakiHareketlerToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.SonİkiHaftadakiHareketlerToolStripMenuItem.Text = ""
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(217, 6)
        '
        'SonBirAydakiHareketlerToolStripMenuItem
        '
        Me.SonBirAydakiHareketlerToolStripMenuItem.CheckOnClick = True
        Me.SonBirAydakiHareketlerToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.SonBirAydakiHareketlerToolStripMenuItem.Name = "SonBirAydakiHareketlerToolStripMenuItem"
        Me.SonBirAydakiHareketlerToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.SonBirAydakiHareketlerToolStripMenuItem.Text = ""
        '
        'SonÜçAydakiHareketlerToolStripMenuItem
        '
        Me.SonÜçAydakiHareketlerToolStripMenuItem.CheckOnClick = True
        Me.SonÜçAydakiHareketlerToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.SonÜçAydakiHareketlerToolStripMenuItem.Name = "SonÜçAydakiHareketlerToolStripMenuItem"
        Me.SonÜçAydakiHareketlerToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.SonÜçAydakiHareketlerToolStripMenuItem.Text = ""
        '
        'SonAltıAydakiHareketlerToolStripMenuItem
        '
        Me.SonAltıAydakiHareketlerToolStripMenuItem.CheckOnClick = True
        Me.SonAltıAydakiHareketlerToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.SonAltıAydakiHareketlerToolStripMenuItem.Name = "SonAltıAydakiHareketlerToolStripMenuItem"
        Me.SonAltıAydakiHareketlerToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.SonAltıAydakiHareketlerToolStripMenuItem.Text = ""
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(217, 6)
        '
        'SonBirYıldakiHareketlerToolStripMenuItem
        '
        Me.SonBirYıldakiHareketlerToolStripMenuItem.CheckOnClick = True
        Me.SonBirYıldakiHareketlerToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.SonBirYıldakiHareketlerToolStripMenuItem.Name = "SonBirYıldakiHareketlerToolStripMenuItem"
        Me.SonBirYıldakiHareketlerToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.SonBirYıldakiHareketlerToolStripMenuItem.Text = ""
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(217, 6)
        '
        'TümHareketlerToolStripMenuItem
        '
        Me.TümHareketlerToolStripMenuItem.CheckOnClick = True
        Me.TümHareketlerToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.TümHareketlerToolStripMenuItem.Name = "TümHareketlerToolStripMenuItem"
        Me.TümHareketlerToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.TümHareketlerToolStripMenuItem.Text = ""
        '
        'RAPOR_KARZARAR_ARA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(250, 250, 250)
        Me.ClientSize = New System.Drawing.Size(404, 164)
        Me.Controls.Add(Me.Button_Vazgec)
        Me.Controls.Add(Me.Button_Ara)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DT_TARIH2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DT_TARIH1)
        Me.Controls.Add(Me.PANEL_TANIMLAR_BAR)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RAPOR_KARZARAR_ARA"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.PANEL_TANIMLAR_BAR.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents LABEL_FORMBILGI As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DT_TARIH2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DT_TARIH1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button_Vazgec As System.Windows.Forms.Button
    Friend WithEvents Button_Ara As System.Windows.Forms.Button
    Friend WithEvents BTN_MENU As System.Windows.Forms.Button
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ÖnceEnEskiKaydedilenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÖnceEnYeniKaydedilenlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents İşlemTürüAlfabetikAZToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents İşlemTürüAlfabetikZAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AçıklamaAlfabetikAZToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AçıklamaAkfabetikZAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CariAlfabetikAZToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CariAlfabetikZAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ÖnceNakitSatışlarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÖnceKrediKartıSatışlarıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÖnceVeresiyeSatışlarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ÖnceEnYüksekÇıkanTutarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÖnceEnDüşükÇıkanTutarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator20 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SıfırlaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BugünküHareketlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SonBirHaftadakiHareketlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SonİkiHaftadakiHareketlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SonBirAydakiHareketlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SonÜçAydakiHareketlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SonAltıAydakiHareketlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SonBirYıldakiHareketlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TümHareketlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
End Class
End Namespace
