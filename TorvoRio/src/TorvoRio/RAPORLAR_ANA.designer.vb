Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RAPORLAR_ANA
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RAPORLAR_ANA))
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("", New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2})
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("", New System.Windows.Forms.TreeNode() {TreeNode4})
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("", New System.Windows.Forms.TreeNode() {TreeNode6, TreeNode7})
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("", New System.Windows.Forms.TreeNode() {TreeNode9})
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("", New System.Windows.Forms.TreeNode() {TreeNode11})
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
        Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("", New System.Windows.Forms.TreeNode() {TreeNode13, TreeNode14})
        Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
        Dim TreeNode17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
        Dim TreeNode18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
        Me.PANEL_TANIMLAR_BAR = New System.Windows.Forms.Panel()
        Me.Panel_Menu = New System.Windows.Forms.Panel()
        Me.Button_DetayliAra = New System.Windows.Forms.Button()
        Me.VSeperator1 = New ElleFen.ContextManager()
        Me.BTN_YAZDIR = New System.Windows.Forms.Button()
        Me.LABEL_FORMBILGI = New System.Windows.Forms.Label()
        Me.BTN_MENU = New System.Windows.Forms.Button()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.MenuButton_HizliAra = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuButton_DetayliAra = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuButton_Yazdir = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuButton_StokEkle = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuButton_Goruntule = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuButton_Sil = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.KasaHareketlerRaporuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CariKartlarRaporuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.CariHareketlerRaporuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.FaturaHareketlerRaporuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.İrsaliyeHareketlerRaporuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ÇekSenetRaporuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.BankaKartlarRaporuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.BankaHareketlerRaporuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.HızlıRaporToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.GünSonuRaporuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuButton_Yenile = New System.Windows.Forms.ToolStripMenuItem()
        Me.StokKartlarRaporuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.StokHareketlerRaporuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.KarZararAnaliziToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel_Mdi = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PANEL_TANIMLAR_BAR.SuspendLayout()
        Me.Panel_Menu.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PANEL_TANIMLAR_BAR
        '
        Me.PANEL_TANIMLAR_BAR.BackColor = System.Drawing.Color.FromArgb(45, 45, 48)
        Me.PANEL_TANIMLAR_BAR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Panel_Menu)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.LABEL_FORMBILGI)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.BTN_MENU)
        Me.PANEL_TANIMLAR_BAR.Dock = System.Windows.Forms.DockStyle.Top
        Me.PANEL_TANIMLAR_BAR.Location = New System.Drawing.Point(0, 0)
        Me.PANEL_TANIMLAR_BAR.Name = "PANEL_TANIMLAR_BAR"
        Me.PANEL_TANIMLAR_BAR.Size = New System.Drawing.Size(1000, 40)
        Me.PANEL_TANIMLAR_BAR.TabIndex = 0
        '
        'Panel_Menu
        '
        Me.Panel_Menu.Controls.Add(Me.Button_DetayliAra)
        Me.Panel_Menu.Controls.Add(Me.VSeperator1)
        Me.Panel_Menu.Controls.Add(Me.BTN_YAZDIR)
        Me.Panel_Menu.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel_Menu.Location = New System.Drawing.Point(900, 0)
        Me.Panel_Menu.Name = "Panel_Menu"
        Me.Panel_Menu.Size = New System.Drawing.Size(100, 40)
        Me.Panel_Menu.TabIndex = 2
        '
        'Button_DetayliAra
        '
        Me.Button_DetayliAra.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button_DetayliAra.BackColor = System.Drawing.Color.Transparent
        Me.Button_DetayliAra.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button_DetayliAra.FlatAppearance.BorderSize = 0
        Me.Button_DetayliAra.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(28, 28, 28)
        Me.Button_DetayliAra.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(62, 62, 66)
        Me.Button_DetayliAra.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_DetayliAra.BackgroundImage = CType(resources.GetObject("Button_DetayliAra.BackgroundImage"), System.Drawing.Image)
        Me.Button_DetayliAra.Location = New System.Drawing.Point(0, 0)
        Me.Button_DetayliAra.Name = "Button_DetayliAra"
        Me.Button_DetayliAra.Size = New System.Drawing.Size(45, 40)
        Me.Button_DetayliAra.TabIndex = 0
        Me.Button_DetayliAra.TabStop = False
        Me.Button_DetayliAra.UseVisualStyleBackColor = False
        '
        'VSeperator1
        '
        Me.VSeperator1.BackColor = System.Drawing.Color.Transparent
        Me.VSeperator1.BorderColor = System.Drawing.Color.FromArgb(-1)
        Me.VSeperator1.Caption = ""
        Me.VSeperator1.Dock = System.Windows.Forms.DockStyle.Left
        Me.VSeperator1.Font = New System.Drawing.Font("", 8.25!)
        Me.VSeperator1.CaptionImage = Nothing
        Me.VSeperator1.Location = New System.Drawing.Point(45, 0)
        Me.VSeperator1.Name = "VSeperator1"
        Me.VSeperator1.ShowCaption = False
        Me.VSeperator1.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.VSeperator1.LineColor = System.Drawing.Color.White
        Me.VSeperator1.Size = New System.Drawing.Size(10, 40)
        Me.VSeperator1.TabIndex = 1
        Me.VSeperator1.Text = "VSeperator1"
        Me.VSeperator1.LineVisible = True
        '
        'BTN_YAZDIR
        '
        Me.BTN_YAZDIR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BTN_YAZDIR.BackColor = System.Drawing.Color.Transparent
        Me.BTN_YAZDIR.Dock = System.Windows.Forms.DockStyle.Left
        Me.BTN_YAZDIR.FlatAppearance.BorderSize = 0
        Me.BTN_YAZDIR.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(28, 28, 28)
        Me.BTN_YAZDIR.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(62, 62, 66)
        Me.BTN_YAZDIR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_YAZDIR.BackgroundImage = CType(resources.GetObject("BTN_YAZDIR.BackgroundImage"), System.Drawing.Image)
        Me.BTN_YAZDIR.Location = New System.Drawing.Point(55, 0)
        Me.BTN_YAZDIR.Name = "BTN_YAZDIR"
        Me.BTN_YAZDIR.Size = New System.Drawing.Size(45, 40)
        Me.BTN_YAZDIR.TabIndex = 2
        Me.BTN_YAZDIR.TabStop = False
        Me.BTN_YAZDIR.UseVisualStyleBackColor = False
        '
        'LABEL_FORMBILGI
        '
        Me.LABEL_FORMBILGI.BackColor = System.Drawing.Color.Transparent
        Me.LABEL_FORMBILGI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LABEL_FORMBILGI.Font = New System.Drawing.Font("", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LABEL_FORMBILGI.ForeColor = System.Drawing.Color.White
        Me.LABEL_FORMBILGI.Location = New System.Drawing.Point(45, 0)
        Me.LABEL_FORMBILGI.Name = "LABEL_FORMBILGI"
        Me.LABEL_FORMBILGI.Size = New System.Drawing.Size(855, 40)
        Me.LABEL_FORMBILGI.TabIndex = 1
        Me.LABEL_FORMBILGI.Text = ""
        Me.LABEL_FORMBILGI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTN_MENU
        '
        Me.BTN_MENU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BTN_MENU.BackColor = System.Drawing.Color.Transparent
        Me.BTN_MENU.Dock = System.Windows.Forms.DockStyle.Left
        Me.BTN_MENU.FlatAppearance.BorderSize = 0
        Me.BTN_MENU.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(28, 28, 28)
        Me.BTN_MENU.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(62, 62, 66)
        Me.BTN_MENU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_MENU.BackgroundImage = CType(resources.GetObject("BTN_MENU.BackgroundImage"), System.Drawing.Image)
        Me.BTN_MENU.Location = New System.Drawing.Point(0, 0)
        Me.BTN_MENU.Name = "BTN_MENU"
        Me.BTN_MENU.Size = New System.Drawing.Size(45, 40)
        Me.BTN_MENU.TabIndex = 0
        Me.BTN_MENU.TabStop = False
        Me.BTN_MENU.UseVisualStyleBackColor = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuButton_HizliAra, Me.ToolStripSeparator1, Me.MenuButton_DetayliAra, Me.ToolStripSeparator2, Me.MenuButton_Yazdir, Me.ToolStripSeparator3, Me.MenuButton_StokEkle, Me.ToolStripSeparator4, Me.MenuButton_Goruntule, Me.ToolStripSeparator5, Me.MenuButton_Sil, Me.ToolStripSeparator6, Me.MenuButton_Yenile, Me.ToolStripSeparator7, Me.GünSonuRaporuToolStripMenuItem, Me.ToolStripSeparator9, Me.HızlıRaporToolStripMenuItem, Me.ToolStripSeparator10, Me.KarZararAnaliziToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(221, 300)
        '
        'MenuButton_HizliAra
        '
        Me.MenuButton_HizliAra.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CariKartlarRaporuToolStripMenuItem, Me.ToolStripSeparator11, Me.CariHareketlerRaporuToolStripMenuItem})
        Me.MenuButton_HizliAra.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MenuButton_HizliAra.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.MenuButton_HizliAra.Image = CType(resources.GetObject("MenuButton_HizliAra.Image"), System.Drawing.Image)
        Me.MenuButton_HizliAra.Name = "MenuButton_HizliAra"
        Me.MenuButton_HizliAra.Size = New System.Drawing.Size(220, 22)
        Me.MenuButton_HizliAra.Text = ""
        '
        'CariKartlarRaporuToolStripMenuItem
        '
        Me.CariKartlarRaporuToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.CariKartlarRaporuToolStripMenuItem.Image = CType(resources.GetObject("CariKartlarRaporuToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CariKartlarRaporuToolStripMenuItem.Name = "CariKartlarRaporuToolStripMenuItem"
        Me.CariKartlarRaporuToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.CariKartlarRaporuToolStripMenuItem.Text = ""
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(217, 6)
        '
        'CariHareketlerRaporuToolStripMenuItem
        '
        Me.CariHareketlerRaporuToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.CariHareketlerRaporuToolStripMenuItem.Image = CType(resources.GetObject("CariHareketlerRaporuToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CariHareketlerRaporuToolStripMenuItem.Name = "CariHareketlerRaporuToolStripMenuItem"
        Me.CariHareketlerRaporuToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.CariHareketlerRaporuToolStripMenuItem.Text = ""
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(217, 6)
        '
        'MenuButton_DetayliAra
        '
        Me.MenuButton_DetayliAra.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KasaHareketlerRaporuToolStripMenuItem})
        Me.MenuButton_DetayliAra.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MenuButton_DetayliAra.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.MenuButton_DetayliAra.Image = CType(resources.GetObject("MenuButton_DetayliAra.Image"), System.Drawing.Image)
        Me.MenuButton_DetayliAra.Name = "MenuButton_DetayliAra"
        Me.MenuButton_DetayliAra.Size = New System.Drawing.Size(220, 22)
        Me.MenuButton_DetayliAra.Text = ""
        '
        'KasaHareketlerRaporuToolStripMenuItem
        '
        Me.KasaHareketlerRaporuToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.KasaHareketlerRaporuToolStripMenuItem.Image = CType(resources.GetObject("KasaHareketlerRaporuToolStripMenuItem.Image"), System.Drawing.Image)
        Me.KasaHareketlerRaporuToolStripMenuItem.Name = "KasaHareketlerRaporuToolStripMenuItem"
        Me.KasaHareketlerRaporuToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.KasaHareketlerRaporuToolStripMenuItem.Text = ""
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(217, 6)
        '
        'MenuButton_Yazdir
        '
        Me.MenuButton_Yazdir.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BankaKartlarRaporuToolStripMenuItem, Me.ToolStripSeparator12, Me.BankaHareketlerRaporuToolStripMenuItem})
        Me.MenuButton_Yazdir.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MenuButton_Yazdir.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.MenuButton_Yazdir.Image = CType(resources.GetObject("MenuButton_Yazdir.Image"), System.Drawing.Image)
        Me.MenuButton_Yazdir.Name = "MenuButton_Yazdir"
        Me.MenuButton_Yazdir.Size = New System.Drawing.Size(220, 22)
        Me.MenuButton_Yazdir.Text = ""
        '
        'BankaKartlarRaporuToolStripMenuItem
        '
        Me.BankaKartlarRaporuToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.BankaKartlarRaporuToolStripMenuItem.Image = CType(resources.GetObject("BankaKartlarRaporuToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BankaKartlarRaporuToolStripMenuItem.Name = "BankaKartlarRaporuToolStripMenuItem"
        Me.BankaKartlarRaporuToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.BankaKartlarRaporuToolStripMenuItem.Text = ""
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(217, 6)
        '
        'BankaHareketlerRaporuToolStripMenuItem
        '
        Me.BankaHareketlerRaporuToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.BankaHareketlerRaporuToolStripMenuItem.Image = CType(resources.GetObject("BankaHareketlerRaporuToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BankaHareketlerRaporuToolStripMenuItem.Name = "BankaHareketlerRaporuToolStripMenuItem"
        Me.BankaHareketlerRaporuToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.BankaHareketlerRaporuToolStripMenuItem.Text = ""
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(217, 6)
        '
        'MenuButton_StokEkle
        '
        Me.MenuButton_StokEkle.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FaturaHareketlerRaporuToolStripMenuItem})
        Me.MenuButton_StokEkle.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MenuButton_StokEkle.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.MenuButton_StokEkle.Image = My.Resources.Resources.rapor
        Me.MenuButton_StokEkle.Name = "MenuButton_StokEkle"
        Me.MenuButton_StokEkle.Size = New System.Drawing.Size(220, 22)
        Me.MenuButton_StokEkle.Text = ""
        '
        'FaturaHareketlerRaporuToolStripMenuItem
        '
        Me.FaturaHareketlerRaporuToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.FaturaHareketlerRaporuToolStripMenuItem.Image = My.Resources.Resources.rapor
        Me.FaturaHareketlerRaporuToolStripMenuItem.Name = "FaturaHareketlerRaporuToolStripMenuItem"
        Me.FaturaHareketlerRaporuToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.FaturaHareketlerRaporuToolStripMenuItem.Text = ""
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(217, 6)
        '
        'MenuButton_Goruntule
        '
        Me.MenuButton_Goruntule.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.İrsaliyeHareketlerRaporuToolStripMenuItem})
        Me.MenuButton_Goruntule.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MenuButton_Goruntule.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.MenuButton_Goruntule.Image = My.Resources.Resources.rapor
        Me.MenuButton_Goruntule.Name = "MenuButton_Goruntule"
        Me.MenuButton_Goruntule.Size = New System.Drawing.Size(220, 22)
        Me.MenuButton_Goruntule.Text = ""
        '
        'İrsaliyeHareketlerRaporuToolStripMenuItem
        '
        Me.İrsaliyeHareketlerRaporuToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.İrsaliyeHareketlerRaporuToolStripMenuItem.Image = My.Resources.Resources.rapor
        Me.İrsaliyeHareketlerRaporuToolStripMenuItem.Name = "İrsaliyeHareketlerRaporuToolStripMenuItem"
        Me.İrsaliyeHareketlerRaporuToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.İrsaliyeHareketlerRaporuToolStripMenuItem.Text = ""
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(217, 6)
        '
        'MenuButton_Sil
        '
        Me.MenuButton_Sil.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ÇekSenetRaporuToolStripMenuItem})
        Me.MenuButton_Sil.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MenuButton_Sil.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.MenuButton_Sil.Image = My.Resources.Resources.rapor
        Me.MenuButton_Sil.Name = "MenuButton_Sil"
        Me.MenuButton_Sil.Size = New System.Drawing.Size(220, 22)
        Me.MenuButton_Sil.Text = ""
        '
        'ÇekSenetRaporuToolStripMenuItem
        '
        Me.ÇekSenetRaporuToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.ÇekSenetRaporuToolStripMenuItem.Image = My.Resources.Resources.rapor
        Me.ÇekSenetRaporuToolStripMenuItem.Name = "ÇekSenetRaporuToolStripMenuItem"
        Me.ÇekSenetRaporuToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.ÇekSenetRaporuToolStripMenuItem.Text = ""
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(217, 6)
        '
        'MenuButton_Yenile
        '
        Me.MenuButton_Yenile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StokKartlarRaporuToolStripMenuItem, Me.ToolStripSeparator13, Me.StokHareketlerRaporuToolStripMenuItem})
        Me.MenuButton_Yenile.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MenuButton_Yenile.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.MenuButton_Yenile.Image = My.Resources.Resources.rapor
        Me.MenuButton_Yenile.Name = "MenuButton_Yenile"
        Me.MenuButton_Yenile.Size = New System.Drawing.Size(220, 22)
        Me.MenuButton_Yenile.Text = ""
        '
        'StokKartlarRaporuToolStripMenuItem
        '
        Me.StokKartlarRaporuToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.StokKartlarRaporuToolStripMenuItem.Image = CType(resources.GetObject("StokKartlarRaporuToolStripMenuItem.Image"), System.Drawing.Image)
        Me.StokKartlarRaporuToolStripMenuItem.Name = "StokKartlarRaporuToolStripMenuItem"
        Me.StokKartlarRaporuToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.StokKartlarRaporuToolStripMenuItem.Text = ""
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(217, 6)
        '
        'StokHareketlerRaporuToolStripMenuItem
        '
        Me.StokHareketlerRaporuToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.StokHareketlerRaporuToolStripMenuItem.Image = CType(resources.GetObject("StokHareketlerRaporuToolStripMenuItem.Image"), System.Drawing.Image)
        Me.StokHareketlerRaporuToolStripMenuItem.Name = "StokHareketlerRaporuToolStripMenuItem"
        Me.StokHareketlerRaporuToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.StokHareketlerRaporuToolStripMenuItem.Text = ""
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(217, 6)
        '
        'GünSonuRaporuToolStripMenuItem
        '
        Me.GünSonuRaporuToolStripMenuItem.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GünSonuRaporuToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.GünSonuRaporuToolStripMenuItem.Image = My.Resources.Resources.rapor
        Me.GünSonuRaporuToolStripMenuItem.Name = "GünSonuRaporuToolStripMenuItem"
        Me.GünSonuRaporuToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.GünSonuRaporuToolStripMenuItem.Text = ""
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(217, 6)
        '
        'HızlıRaporToolStripMenuItem
        '
        Me.HızlıRaporToolStripMenuItem.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold)
        Me.HızlıRaporToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.HızlıRaporToolStripMenuItem.Image = My.Resources.Resources.rapor
        Me.HızlıRaporToolStripMenuItem.Name = "HızlıRaporToolStripMenuItem"
        Me.HızlıRaporToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.HızlıRaporToolStripMenuItem.Text = ""
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(217, 6)
        '
        'KarZararAnaliziToolStripMenuItem
        '
        Me.KarZararAnaliziToolStripMenuItem.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold)
        Me.KarZararAnaliziToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.KarZararAnaliziToolStripMenuItem.Image = My.Resources.Resources.rapor
        Me.KarZararAnaliziToolStripMenuItem.Name = "KarZararAnaliziToolStripMenuItem"
        Me.KarZararAnaliziToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.KarZararAnaliziToolStripMenuItem.Text = ""
        '
        'Panel_Mdi
        '
        Me.Panel_Mdi.AutoScroll = True
        Me.Panel_Mdi.BackColor = System.Drawing.Color.FromArgb(240, 240, 240)
        Me.Panel_Mdi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_Mdi.Location = New System.Drawing.Point(250, 40)
        Me.Panel_Mdi.Name = "Panel_Mdi"
        Me.Panel_Mdi.Size = New System.Drawing.Size(750, 560)
        Me.Panel_Mdi.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(37, 37, 38)
        Me.Panel1.Controls.Add(Me.TreeView1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 40)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(250, 560)
        Me.Panel1.TabIndex = 2
        '
        'TreeView1
        '
        Me.TreeView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView1.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TreeView1.ForeColor = System.Drawing.Color.FromArgb(241, 241, 241)
        Me.TreeView1.FullRowSelect = True
        Me.TreeView1.HotTracking = True
        Me.TreeView1.Location = New System.Drawing.Point(0, 0)
        Me.TreeView1.Name = "TreeView1"
        TreeNode1.Name = ""
        TreeNode1.Text = ""
        TreeNode2.Name = ""
        TreeNode2.Text = ""
        TreeNode3.Name = ""
        TreeNode3.Text = ""
        TreeNode4.Name = ""
        TreeNode4.Text = ""
        TreeNode5.Name = ""
        TreeNode5.Text = ""
        TreeNode6.Name = ""
        TreeNode6.Text = ""
        TreeNode7.Name = ""
        TreeNode7.Text = ""
        TreeNode8.Name = ""
        TreeNode8.Text = ""
        TreeNode9.Name = ""
        TreeNode9.Text = ""
        TreeNode10.Name = ""
        TreeNode10.Text = ""
        TreeNode11.Name = ""
        TreeNode11.Text = ""
        TreeNode12.Name = ""
        TreeNode12.Text = ""
        TreeNode13.Name = ""
        TreeNode13.Text = ""
        TreeNode14.Name = ""
        TreeNode14.Text = ""
        TreeNode15.Name = ""
        TreeNode15.Text = ""
        TreeNode16.Name = ""
        TreeNode16.Text = ""
        TreeNode17.Name = ""
        TreeNode17.Text = ""
        TreeNode18.Name = ""
        TreeNode18.Text = ""
        Me.TreeView1.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode3, TreeNode5, TreeNode8, TreeNode10, TreeNode12, TreeNode15, TreeNode16, TreeNode17, TreeNode18})
        Me.TreeView1.Size = New System.Drawing.Size(250, 560)
        Me.TreeView1.TabIndex = 0
        '
        'Timer1
        '
        Me.Timer1.Interval = 100
        '
        'RAPORLAR_ANA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(240, 240, 240)
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.Panel_Mdi)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PANEL_TANIMLAR_BAR)
        Me.ControlBox = False
        Me.DoubleBuffered = True
        Me.MinimumSize = New System.Drawing.Size(800, 500)
        Me.Name = "RAPORLAR_ANA"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = ""
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.PANEL_TANIMLAR_BAR.ResumeLayout(False)
        Me.Panel_Menu.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents LABEL_FORMBILGI As System.Windows.Forms.Label
    Friend WithEvents BTN_MENU As System.Windows.Forms.Button
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MenuButton_HizliAra As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_DetayliAra As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_Yazdir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuButton_StokEkle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_Goruntule As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_Sil As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents KasaHareketlerRaporuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CariKartlarRaporuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CariHareketlerRaporuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FaturaHareketlerRaporuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents İrsaliyeHareketlerRaporuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ÇekSenetRaporuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BankaKartlarRaporuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BankaHareketlerRaporuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel_Mdi As System.Windows.Forms.Panel
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HızlıRaporToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel_Menu As System.Windows.Forms.Panel
    Friend WithEvents Button_DetayliAra As System.Windows.Forms.Button
    Friend WithEvents VSeperator1 As ElleFen.ContextManager
    Friend WithEvents BTN_YAZDIR As System.Windows.Forms.Button
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GünSonuRaporuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_Yenile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StokKartlarRaporuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents StokHareketlerRaporuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents KarZararAnaliziToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
End Namespace
