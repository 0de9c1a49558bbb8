Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GIDER_TANIMLAR
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GIDER_TANIMLAR))
        Me.PANEL_TANIMLAR_BAR = New System.Windows.Forms.Panel()
        Me.LABEL_FORMBILGI = New System.Windows.Forms.Label()
        Me.DGV_GIDER = New System.Windows.Forms.DataGridView()
        Me.C_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_Kodu = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_Adi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_Tipi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_OdemeAraligi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_Otomatik = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_Uyari = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_Tutar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button_OdemeYap = New System.Windows.Forms.Button()
        Me.BTN_EKLE = New System.Windows.Forms.Button()
        Me.BTN_GOSTER = New System.Windows.Forms.Button()
        Me.BTN_SIL = New System.Windows.Forms.Button()
        Me.ContextMenuStrip3 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.MenuButton_Kasa_Tahsilat_Odeme = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuButton_Banka_Tahsilat_Odeme = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PANEL_TANIMLAR_BAR.SuspendLayout()
        CType(Me.DGV_GIDER, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip3.SuspendLayout()
        Me.SuspendLayout()
        '
        'PANEL_TANIMLAR_BAR
        '
        Me.PANEL_TANIMLAR_BAR.BackColor = System.Drawing.Color.FromArgb(ElleFen.IconSet.SplitMenu(147140), ElleFen.IconSet.SplitMenu(147144), ElleFen.IconSet.SplitMenu(147148))
        Me.PANEL_TANIMLAR_BAR.BackgroundImageLayout = CType(ElleFen.IconSet.SplitMenu(147152), System.Windows.Forms.ImageLayout)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.LABEL_FORMBILGI)
        Me.PANEL_TANIMLAR_BAR.Dock = CType(ElleFen.IconSet.SplitMenu(147156), System.Windows.Forms.DockStyle)
        Me.PANEL_TANIMLAR_BAR.Location = New System.Drawing.Point(ElleFen.IconSet.SplitMenu(147160), ElleFen.IconSet.SplitMenu(147164))
        Me.PANEL_TANIMLAR_BAR.Name = ElleFen.NodeService.SplitMenu(314388)
        Me.PANEL_TANIMLAR_BAR.Size = New System.Drawing.Size(ElleFen.IconSet.SplitMenu(147168), ElleFen.IconSet.SplitMenu(147172))
        Me.PANEL_TANIMLAR_BAR.TabIndex = ElleFen.IconSet.SplitMenu(147176)
        '
        'LABEL_FORMBILGI
        '
        Me.LABEL_FORMBILGI.BackColor = System.Drawing.Color.Transparent
        Me.LABEL_FORMBILGI.Dock = CType(ElleFen.IconSet.SplitMenu(147180), System.Windows.Forms.DockStyle)
        Me.LABEL_FORMBILGI.Font = New System.Drawing.Font(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(147184), CType(ElleFen.IconSet.SplitMenu(147188), System.Drawing.FontStyle))
        Me.LABEL_FORMBILGI.ForeColor = System.Drawing.Color.White
        Me.LABEL_FORMBILGI.Location = New System.Drawing.Point(ElleFen.IconSet.SplitMenu(147192), ElleFen.IconSet.SplitMenu(147196))
        Me.LABEL_FORMBILGI.Name = ElleFen.NodeService.SplitMenu(313656)
        Me.LABEL_FORMBILGI.Size = New System.Drawing.Size(ElleFen.IconSet.SplitMenu(147200), ElleFen.IconSet.SplitMenu(147204))
        Me.LABEL_FORMBILGI.TabIndex = ElleFen.IconSet.SplitMenu(147208)
        Me.LABEL_FORMBILGI.Text = ElleFen.NodeService.SplitMenu(354242)
        Me.LABEL_FORMBILGI.TextAlign = CType(ElleFen.IconSet.SplitMenu(147212), System.Drawing.ContentAlignment)
        '
        'DGV_GIDER
        '
        Me.DGV_GIDER.AllowUserToAddRows = False
        Me.DGV_GIDER.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.Font = New System.Drawing.Font(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(147224))
        Me.DGV_GIDER.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_GIDER.Anchor = CType(ElleFen.IconSet.SplitMenu(147228), System.Windows.Forms.AnchorStyles)
        Me.DGV_GIDER.BorderStyle = CType(ElleFen.IconSet.SplitMenu(147232), System.Windows.Forms.BorderStyle)
        DataGridViewCellStyle2.Alignment = CType(ElleFen.IconSet.SplitMenu(147236), System.Windows.Forms.DataGridViewContentAlignment)
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(147240))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = CType(ElleFen.IconSet.SplitMenu(147244), System.Windows.Forms.DataGridViewTriState)
        Me.DGV_GIDER.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGV_GIDER.ColumnHeadersHeight = ElleFen.IconSet.SplitMenu(147248)
        Me.DGV_GIDER.ColumnHeadersHeightSizeMode = CType(ElleFen.IconSet.SplitMenu(147252), System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode)
        Me.DGV_GIDER.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C_ID, Me.C_Kodu, Me.C_Adi, Me.C_Tipi, Me.C_OdemeAraligi, Me.C_Otomatik, Me.C_Uyari, Me.C_Tutar})
        DataGridViewCellStyle3.Alignment = CType(ElleFen.IconSet.SplitMenu(147292), System.Windows.Forms.DataGridViewContentAlignment)
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(147296))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = CType(ElleFen.IconSet.SplitMenu(147300), System.Windows.Forms.DataGridViewTriState)
        Me.DGV_GIDER.DefaultCellStyle = DataGridViewCellStyle3
        Me.DGV_GIDER.EnableHeadersVisualStyles = False
        Me.DGV_GIDER.GridColor = System.Drawing.Color.Gainsboro
        Me.DGV_GIDER.Location = New System.Drawing.Point(ElleFen.IconSet.SplitMenu(147308), ElleFen.IconSet.SplitMenu(147312))
        Me.DGV_GIDER.MultiSelect = False
        Me.DGV_GIDER.Name = ElleFen.NodeService.SplitMenu(343551)
        Me.DGV_GIDER.ReadOnly = True
        DataGridViewCellStyle4.Alignment = CType(ElleFen.IconSet.SplitMenu(147324), System.Windows.Forms.DataGridViewContentAlignment)
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(147328))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = CType(ElleFen.IconSet.SplitMenu(147332), System.Windows.Forms.DataGridViewTriState)
        Me.DGV_GIDER.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DGV_GIDER.RowHeadersWidth = ElleFen.IconSet.SplitMenu(147336)
        Me.DGV_GIDER.RowHeadersWidthSizeMode = CType(ElleFen.IconSet.SplitMenu(147340), System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode)
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(147344))
        Me.DGV_GIDER.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DGV_GIDER.RowTemplate.Height = ElleFen.IconSet.SplitMenu(147348)
        Me.DGV_GIDER.RowTemplate.Resizable = CType(ElleFen.IconSet.SplitMenu(147352), System.Windows.Forms.DataGridViewTriState)
        Me.DGV_GIDER.SelectionMode = CType(ElleFen.IconSet.SplitMenu(147356), System.Windows.Forms.DataGridViewSelectionMode)
        Me.DGV_GIDER.Size = New System.Drawing.Size(ElleFen.IconSet.SplitMenu(147360), ElleFen.IconSet.SplitMenu(147364))
        Me.DGV_GIDER.TabIndex = ElleFen.IconSet.SplitMenu(147368)
        '
        'C_ID
        '
        Me.C_ID.HeaderText = ElleFen.NodeService.SplitMenu(62285)
        Me.C_ID.Name = ElleFen.NodeService.SplitMenu(318905)
        Me.C_ID.ReadOnly = True
        Me.C_ID.Visible = False
        '
        'C_Kodu
        '
        Me.C_Kodu.HeaderText = ElleFen.NodeService.SplitMenu(76056)
        Me.C_Kodu.MinimumWidth = ElleFen.IconSet.SplitMenu(147380)
        Me.C_Kodu.Name = ElleFen.NodeService.SplitMenu(318914)
        Me.C_Kodu.ReadOnly = True
        Me.C_Kodu.Width = ElleFen.IconSet.SplitMenu(147388)
        '
        'C_Adi
        '
        Me.C_Adi.HeaderText = ElleFen.NodeService.SplitMenu(76080)
        Me.C_Adi.MinimumWidth = ElleFen.IconSet.SplitMenu(147392)
        Me.C_Adi.Name = ElleFen.NodeService.SplitMenu(354275)
        Me.C_Adi.ReadOnly = True
        Me.C_Adi.Width = ElleFen.IconSet.SplitMenu(147400)
        '
        'C_Tipi
        '
        Me.C_Tipi.HeaderText = ElleFen.NodeService.SplitMenu(348163)
        Me.C_Tipi.MinimumWidth = ElleFen.IconSet.SplitMenu(147404)
        Me.C_Tipi.Name = ElleFen.NodeService.SplitMenu(354286)
        Me.C_Tipi.ReadOnly = True
        Me.C_Tipi.Width = ElleFen.IconSet.SplitMenu(147412)
        '
        'C_OdemeAraligi
        '
        Me.C_OdemeAraligi.HeaderText = ElleFen.NodeService.SplitMenu(94003)
        Me.C_OdemeAraligi.MinimumWidth = ElleFen.IconSet.SplitMenu(147416)
        Me.C_OdemeAraligi.Name = ElleFen.NodeService.SplitMenu(354299)
        Me.C_OdemeAraligi.ReadOnly = True
        Me.C_OdemeAraligi.Width = ElleFen.IconSet.SplitMenu(147424)
        '
        'C_Otomatik
        '
        Me.C_Otomatik.HeaderText = ElleFen.NodeService.SplitMenu(94051)
        Me.C_Otomatik.MinimumWidth = ElleFen.IconSet.SplitMenu(147428)
        Me.C_Otomatik.Name = ElleFen.NodeService.SplitMenu(354328)
        Me.C_Otomatik.ReadOnly = True
        Me.C_Otomatik.Width = ElleFen.IconSet.SplitMenu(147436)
        '
        'C_Uyari
        '
        Me.C_Uyari.HeaderText = ElleFen.NodeService.SplitMenu(94080)
        Me.C_Uyari.MinimumWidth = ElleFen.IconSet.SplitMenu(147440)
        Me.C_Uyari.Name = ElleFen.NodeService.SplitMenu(354349)
        Me.C_Uyari.ReadOnly = True
        Me.C_Uyari.Width = ElleFen.IconSet.SplitMenu(147448)
        '
        'C_Tutar
        '
        Me.C_Tutar.HeaderText = ElleFen.NodeService.SplitMenu(58409)
        Me.C_Tutar.MinimumWidth = ElleFen.IconSet.SplitMenu(147452)
        Me.C_Tutar.Name = ElleFen.NodeService.SplitMenu(319058)
        Me.C_Tutar.ReadOnly = True
        Me.C_Tutar.Width = ElleFen.IconSet.SplitMenu(147460)
        '
        'Button_OdemeYap
        '
        Me.Button_OdemeYap.Anchor = CType(ElleFen.IconSet.SplitMenu(147464), System.Windows.Forms.AnchorStyles)
        Me.Button_OdemeYap.BackColor = System.Drawing.Color.FromArgb(ElleFen.IconSet.SplitMenu(147468), ElleFen.IconSet.SplitMenu(147472), ElleFen.IconSet.SplitMenu(147476))
        Me.Button_OdemeYap.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_OdemeYap.Enabled = False
        Me.Button_OdemeYap.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(ElleFen.IconSet.SplitMenu(147484), ElleFen.IconSet.SplitMenu(147488), ElleFen.IconSet.SplitMenu(147492))
        Me.Button_OdemeYap.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(ElleFen.IconSet.SplitMenu(147496), ElleFen.IconSet.SplitMenu(147500), ElleFen.IconSet.SplitMenu(147504))
        Me.Button_OdemeYap.FlatStyle = CType(ElleFen.IconSet.SplitMenu(147508), System.Windows.Forms.FlatStyle)
        Me.Button_OdemeYap.Font = New System.Drawing.Font(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(147512))
        Me.Button_OdemeYap.ForeColor = System.Drawing.Color.FromArgb(ElleFen.IconSet.SplitMenu(147516), ElleFen.IconSet.SplitMenu(147520), ElleFen.IconSet.SplitMenu(147524))
        Me.Button_OdemeYap.Image = CType(resources.GetObject(ElleFen.NodeService.SplitMenu(354364)), System.Drawing.Image)
        Me.Button_OdemeYap.ImageAlign = CType(ElleFen.IconSet.SplitMenu(147528), System.Drawing.ContentAlignment)
        Me.Button_OdemeYap.Location = New System.Drawing.Point(ElleFen.IconSet.SplitMenu(147532), ElleFen.IconSet.SplitMenu(147536))
        Me.Button_OdemeYap.Name = ElleFen.NodeService.SplitMenu(354407)
        Me.Button_OdemeYap.Size = New System.Drawing.Size(ElleFen.IconSet.SplitMenu(147540), ElleFen.IconSet.SplitMenu(147544))
        Me.Button_OdemeYap.TabIndex = ElleFen.IconSet.SplitMenu(147548)
        Me.Button_OdemeYap.Text = ElleFen.NodeService.SplitMenu(343757)
        Me.Button_OdemeYap.TextAlign = CType(ElleFen.IconSet.SplitMenu(147552), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Button_OdemeYap, ElleFen.NodeService.SplitMenu(354438))
        Me.Button_OdemeYap.UseVisualStyleBackColor = False
        '
        'BTN_EKLE
        '
        Me.BTN_EKLE.Anchor = CType(ElleFen.IconSet.SplitMenu(147560), System.Windows.Forms.AnchorStyles)
        Me.BTN_EKLE.BackColor = System.Drawing.Color.FromArgb(ElleFen.IconSet.SplitMenu(147564), ElleFen.IconSet.SplitMenu(147568), ElleFen.IconSet.SplitMenu(147572))
        Me.BTN_EKLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_EKLE.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(ElleFen.IconSet.SplitMenu(147576), ElleFen.IconSet.SplitMenu(147580), ElleFen.IconSet.SplitMenu(147584))
        Me.BTN_EKLE.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(ElleFen.IconSet.SplitMenu(147588), ElleFen.IconSet.SplitMenu(147592), ElleFen.IconSet.SplitMenu(147596))
        Me.BTN_EKLE.FlatStyle = CType(ElleFen.IconSet.SplitMenu(147600), System.Windows.Forms.FlatStyle)
        Me.BTN_EKLE.Font = New System.Drawing.Font(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(147604))
        Me.BTN_EKLE.ForeColor = System.Drawing.Color.FromArgb(ElleFen.IconSet.SplitMenu(147608), ElleFen.IconSet.SplitMenu(147612), ElleFen.IconSet.SplitMenu(147616))
        Me.BTN_EKLE.Image = CType(resources.GetObject(ElleFen.NodeService.SplitMenu(319173)), System.Drawing.Image)
        Me.BTN_EKLE.ImageAlign = CType(ElleFen.IconSet.SplitMenu(147620), System.Drawing.ContentAlignment)
        Me.BTN_EKLE.Location = New System.Drawing.Point(ElleFen.IconSet.SplitMenu(147624), ElleFen.IconSet.SplitMenu(147628))
        Me.BTN_EKLE.Name = ElleFen.NodeService.SplitMenu(319202)
        Me.BTN_EKLE.Size = New System.Drawing.Size(ElleFen.IconSet.SplitMenu(147632), ElleFen.IconSet.SplitMenu(147636))
        Me.BTN_EKLE.TabIndex = ElleFen.IconSet.SplitMenu(147640)
        Me.BTN_EKLE.Text = ElleFen.NodeService.SplitMenu(348680)
        Me.BTN_EKLE.TextAlign = CType(ElleFen.IconSet.SplitMenu(147644), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.BTN_EKLE, ElleFen.NodeService.SplitMenu(354531))
        Me.BTN_EKLE.UseVisualStyleBackColor = False
        '
        'BTN_GOSTER
        '
        Me.BTN_GOSTER.Anchor = CType(ElleFen.IconSet.SplitMenu(147652), System.Windows.Forms.AnchorStyles)
        Me.BTN_GOSTER.BackColor = System.Drawing.Color.FromArgb(ElleFen.IconSet.SplitMenu(147656), ElleFen.IconSet.SplitMenu(147660), ElleFen.IconSet.SplitMenu(147664))
        Me.BTN_GOSTER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_GOSTER.Enabled = False
        Me.BTN_GOSTER.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(ElleFen.IconSet.SplitMenu(147672), ElleFen.IconSet.SplitMenu(147676), ElleFen.IconSet.SplitMenu(147680))
        Me.BTN_GOSTER.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(ElleFen.IconSet.SplitMenu(147684), ElleFen.IconSet.SplitMenu(147688), ElleFen.IconSet.SplitMenu(147692))
        Me.BTN_GOSTER.FlatStyle = CType(ElleFen.IconSet.SplitMenu(147696), System.Windows.Forms.FlatStyle)
        Me.BTN_GOSTER.Font = New System.Drawing.Font(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(147700))
        Me.BTN_GOSTER.ForeColor = System.Drawing.Color.FromArgb(ElleFen.IconSet.SplitMenu(147704), ElleFen.IconSet.SplitMenu(147708), ElleFen.IconSet.SplitMenu(147712))
        Me.BTN_GOSTER.Image = Global.My.Resources.Resources.GOSTER
        Me.BTN_GOSTER.ImageAlign = CType(ElleFen.IconSet.SplitMenu(147716), System.Drawing.ContentAlignment)
        Me.BTN_GOSTER.Location = New System.Drawing.Point(ElleFen.IconSet.SplitMenu(147720), ElleFen.IconSet.SplitMenu(147724))
        Me.BTN_GOSTER.Name = ElleFen.NodeService.SplitMenu(319289)
        Me.BTN_GOSTER.Size = New System.Drawing.Size(ElleFen.IconSet.SplitMenu(147728), ElleFen.IconSet.SplitMenu(147732))
        Me.BTN_GOSTER.TabIndex = ElleFen.IconSet.SplitMenu(147736)
        Me.BTN_GOSTER.Text = ElleFen.NodeService.SplitMenu(319310)
        Me.BTN_GOSTER.TextAlign = CType(ElleFen.IconSet.SplitMenu(147740), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.BTN_GOSTER, ElleFen.NodeService.SplitMenu(354620))
        Me.BTN_GOSTER.UseVisualStyleBackColor = False
        '
        'BTN_SIL
        '
        Me.BTN_SIL.Anchor = CType(ElleFen.IconSet.SplitMenu(147748), System.Windows.Forms.AnchorStyles)
        Me.BTN_SIL.BackColor = System.Drawing.Color.FromArgb(ElleFen.IconSet.SplitMenu(147752), ElleFen.IconSet.SplitMenu(147756), ElleFen.IconSet.SplitMenu(147760))
        Me.BTN_SIL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_SIL.Enabled = False
        Me.BTN_SIL.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(ElleFen.IconSet.SplitMenu(147768), ElleFen.IconSet.SplitMenu(147772), ElleFen.IconSet.SplitMenu(147776))
        Me.BTN_SIL.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(ElleFen.IconSet.SplitMenu(147780), ElleFen.IconSet.SplitMenu(147784), ElleFen.IconSet.SplitMenu(147788))
        Me.BTN_SIL.FlatStyle = CType(ElleFen.IconSet.SplitMenu(147792), System.Windows.Forms.FlatStyle)
        Me.BTN_SIL.Font = New System.Drawing.Font(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(147796))
        Me.BTN_SIL.ForeColor = System.Drawing.Color.FromArgb(ElleFen.IconSet.SplitMenu(147800), ElleFen.IconSet.SplitMenu(147804), ElleFen.IconSet.SplitMenu(147808))
        Me.BTN_SIL.Image = CType(resources.GetObject(ElleFen.NodeService.SplitMenu(319418)), System.Drawing.Image)
        Me.BTN_SIL.ImageAlign = CType(ElleFen.IconSet.SplitMenu(147812), System.Drawing.ContentAlignment)
        Me.BTN_SIL.Location = New System.Drawing.Point(ElleFen.IconSet.SplitMenu(147816), ElleFen.IconSet.SplitMenu(147820))
        Me.BTN_SIL.Name = ElleFen.NodeService.SplitMenu(319445)
        Me.BTN_SIL.Size = New System.Drawing.Size(ElleFen.IconSet.SplitMenu(147824), ElleFen.IconSet.SplitMenu(147828))
        Me.BTN_SIL.TabIndex = ElleFen.IconSet.SplitMenu(147832)
        Me.BTN_SIL.Text = ElleFen.NodeService.SplitMenu(313004)
        Me.BTN_SIL.TextAlign = CType(ElleFen.IconSet.SplitMenu(147836), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.BTN_SIL, ElleFen.NodeService.SplitMenu(345605))
        Me.BTN_SIL.UseVisualStyleBackColor = False
        '
        'ContextMenuStrip3
        '
        Me.ContextMenuStrip3.Font = New System.Drawing.Font(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(147844))
        Me.ContextMenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuButton_Kasa_Tahsilat_Odeme, Me.ToolStripSeparator15, Me.MenuButton_Banka_Tahsilat_Odeme})
        Me.ContextMenuStrip3.Name = ElleFen.NodeService.SplitMenu(319549)
        Me.ContextMenuStrip3.RenderMode = CType(ElleFen.IconSet.SplitMenu(147864), System.Windows.Forms.ToolStripRenderMode)
        Me.ContextMenuStrip3.Size = New System.Drawing.Size(ElleFen.IconSet.SplitMenu(147868), ElleFen.IconSet.SplitMenu(147872))
        '
        'MenuButton_Kasa_Tahsilat_Odeme
        '
        Me.MenuButton_Kasa_Tahsilat_Odeme.BackColor = System.Drawing.Color.FromArgb(ElleFen.IconSet.SplitMenu(147876), ElleFen.IconSet.SplitMenu(147880), ElleFen.IconSet.SplitMenu(147884))
        Me.MenuButton_Kasa_Tahsilat_Odeme.Image = CType(resources.GetObject(ElleFen.NodeService.SplitMenu(344942)), System.Drawing.Image)
        Me.MenuButton_Kasa_Tahsilat_Odeme.Name = ElleFen.NodeService.SplitMenu(345015)
        Me.MenuButton_Kasa_Tahsilat_Odeme.Size = New System.Drawing.Size(ElleFen.IconSet.SplitMenu(147888), ElleFen.IconSet.SplitMenu(147892))
        Me.MenuButton_Kasa_Tahsilat_Odeme.Text = ElleFen.NodeService.SplitMenu(345076)
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = ElleFen.NodeService.SplitMenu(323703)
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(ElleFen.IconSet.SplitMenu(147896), ElleFen.IconSet.SplitMenu(147900))
        '
        'MenuButton_Banka_Tahsilat_Odeme
        '
        Me.MenuButton_Banka_Tahsilat_Odeme.BackColor = System.Drawing.Color.FromArgb(ElleFen.IconSet.SplitMenu(147904), ElleFen.IconSet.SplitMenu(147908), ElleFen.IconSet.SplitMenu(147912))
        Me.MenuButton_Banka_Tahsilat_Odeme.Image = CType(resources.GetObject(ElleFen.NodeService.SplitMenu(345111)), System.Drawing.Image)
        Me.MenuButton_Banka_Tahsilat_Odeme.Name = ElleFen.NodeService.SplitMenu(345186)
        Me.MenuButton_Banka_Tahsilat_Odeme.Size = New System.Drawing.Size(ElleFen.IconSet.SplitMenu(147916), ElleFen.IconSet.SplitMenu(147920))
        Me.MenuButton_Banka_Tahsilat_Odeme.Text = ElleFen.NodeService.SplitMenu(345249)
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = ElleFen.IconSet.SplitMenu(147924)
        Me.ToolTip1.InitialDelay = ElleFen.IconSet.SplitMenu(147928)
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = ElleFen.IconSet.SplitMenu(147936)
        '
        'GIDER_TANIMLAR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(ElleFen.IconSet.ebf(147940), ElleFen.IconSet.ebf(147944))
        Me.AutoScaleMode = CType(ElleFen.IconSet.SplitMenu(147948), System.Windows.Forms.AutoScaleMode)
        Me.BackColor = System.Drawing.Color.FromArgb(ElleFen.IconSet.SplitMenu(147952), ElleFen.IconSet.SplitMenu(147956), ElleFen.IconSet.SplitMenu(147960))
        Me.ClientSize = New System.Drawing.Size(ElleFen.IconSet.SplitMenu(147964), ElleFen.IconSet.SplitMenu(147968))
        Me.Controls.Add(Me.Button_OdemeYap)
        Me.Controls.Add(Me.BTN_EKLE)
        Me.Controls.Add(Me.BTN_GOSTER)
        Me.Controls.Add(Me.BTN_SIL)
        Me.Controls.Add(Me.DGV_GIDER)
        Me.Controls.Add(Me.PANEL_TANIMLAR_BAR)
        Me.FormBorderStyle = CType(ElleFen.IconSet.SplitMenu(147972), System.Windows.Forms.FormBorderStyle)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = ElleFen.NodeService.SplitMenu(354701)
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(ElleFen.IconSet.SplitMenu(147996), System.Windows.Forms.FormStartPosition)
        Me.Text = ElleFen.NodeService.SplitMenu(354242)
        Me.PANEL_TANIMLAR_BAR.ResumeLayout(False)
        CType(Me.DGV_GIDER, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents LABEL_FORMBILGI As System.Windows.Forms.Label
    Friend WithEvents DGV_GIDER As System.Windows.Forms.DataGridView
    Friend WithEvents C_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_Kodu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_Adi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_Tipi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_OdemeAraligi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_Otomatik As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_Uyari As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_Tutar As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BTN_EKLE As System.Windows.Forms.Button
    Friend WithEvents BTN_GOSTER As System.Windows.Forms.Button
    Friend WithEvents BTN_SIL As System.Windows.Forms.Button
    Friend WithEvents Button_OdemeYap As System.Windows.Forms.Button
    Private WithEvents ContextMenuStrip3 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MenuButton_Kasa_Tahsilat_Odeme As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuButton_Banka_Tahsilat_Odeme As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
End Namespace
