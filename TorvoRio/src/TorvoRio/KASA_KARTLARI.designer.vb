Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KASA_KARTLARI
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(KASA_KARTLARI))
        Me.DGV_KASA = New System.Windows.Forms.DataGridView()
        Me.C_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_KODU = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_ADI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_BAKIYE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_GIREN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_CIKAN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button_Varsayilan = New System.Windows.Forms.Button()
        Me.BTN_EKLE = New System.Windows.Forms.Button()
        Me.BTN_GOSTER = New System.Windows.Forms.Button()
        Me.BTN_SIL = New System.Windows.Forms.Button()
        Me.LABEL_KASAKARTSAYISI = New System.Windows.Forms.Label()
        Me.PANEL_TANIMLAR_BAR = New System.Windows.Forms.Panel()
        Me.LABEL_FORMBILGI = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        CType(Me.DGV_KASA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PANEL_TANIMLAR_BAR.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DGV_KASA
        '
        Me.DGV_KASA.AllowUserToAddRows = False
        Me.DGV_KASA.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DGV_KASA.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_KASA.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV_KASA.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_KASA.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGV_KASA.ColumnHeadersHeight = 28
        Me.DGV_KASA.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV_KASA.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C_ID, Me.C_KODU, Me.C_ADI, Me.C_BAKIYE, Me.C_GIREN, Me.C_CIKAN})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_KASA.DefaultCellStyle = DataGridViewCellStyle3
        Me.DGV_KASA.GridColor = System.Drawing.Color.Gainsboro
        Me.DGV_KASA.Location = New System.Drawing.Point(0, 72)
        Me.DGV_KASA.MultiSelect = False
        Me.DGV_KASA.Name = "DGV_KASA"
        Me.DGV_KASA.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_KASA.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DGV_KASA.RowHeadersWidth = 25
        Me.DGV_KASA.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DGV_KASA.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DGV_KASA.RowTemplate.Height = 24
        Me.DGV_KASA.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_KASA.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_KASA.Size = New System.Drawing.Size(784, 365)
        Me.DGV_KASA.TabIndex = 0
        '
        'C_ID
        '
        Me.C_ID.HeaderText = "ID"
        Me.C_ID.Name = "C_ID"
        Me.C_ID.ReadOnly = True
        Me.C_ID.Visible = False
        '
        'C_KODU
        '
        DataGridViewCellStyle6.NullValue = Nothing
        Me.C_KODU.DefaultCellStyle = DataGridViewCellStyle6
        Me.C_KODU.HeaderText = "Kasa Kodu"
        Me.C_KODU.Name = "C_KODU"
        Me.C_KODU.ReadOnly = True
        '
        'C_ADI
        '
        Me.C_ADI.HeaderText = "Kasa Adı"
        Me.C_ADI.Name = "C_ADI"
        Me.C_ADI.ReadOnly = True
        Me.C_ADI.Width = 250
        '
        'C_BAKIYE
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        Me.C_BAKIYE.DefaultCellStyle = DataGridViewCellStyle7
        Me.C_BAKIYE.HeaderText = "Bakiye"
        Me.C_BAKIYE.MinimumWidth = 100
        Me.C_BAKIYE.Name = "C_BAKIYE"
        Me.C_BAKIYE.ReadOnly = True
        Me.C_BAKIYE.Width = 120
        '
        'C_GIREN
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = "0"
        Me.C_GIREN.DefaultCellStyle = DataGridViewCellStyle8
        Me.C_GIREN.HeaderText = "Giren"
        Me.C_GIREN.MinimumWidth = 100
        Me.C_GIREN.Name = "C_GIREN"
        Me.C_GIREN.ReadOnly = True
        Me.C_GIREN.Width = 120
        '
        'C_CIKAN
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = "0"
        Me.C_CIKAN.DefaultCellStyle = DataGridViewCellStyle9
        Me.C_CIKAN.HeaderText = "Çıkan"
        Me.C_CIKAN.MinimumWidth = 100
        Me.C_CIKAN.Name = "C_CIKAN"
        Me.C_CIKAN.ReadOnly = True
        Me.C_CIKAN.Width = 120
        '
        'Button_Varsayilan
        '
        Me.Button_Varsayilan.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button_Varsayilan.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Button_Varsayilan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Varsayilan.Enabled = False
        Me.Button_Varsayilan.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.Button_Varsayilan.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Button_Varsayilan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Varsayilan.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Button_Varsayilan.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button_Varsayilan.Image = CType(resources.GetObject("Button_Varsayilan.Image"), System.Drawing.Image)
        Me.Button_Varsayilan.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Varsayilan.Location = New System.Drawing.Point(396, 36)
        Me.Button_Varsayilan.Name = "Button_Varsayilan"
        Me.Button_Varsayilan.Size = New System.Drawing.Size(124, 30)
        Me.Button_Varsayilan.TabIndex = 4
        Me.Button_Varsayilan.Text = "Varsayılan Yap"
        Me.Button_Varsayilan.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button_Varsayilan, "Varsayılan kasa yap (F4)")
        Me.Button_Varsayilan.UseVisualStyleBackColor = False
        '
        'BTN_EKLE
        '
        Me.BTN_EKLE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BTN_EKLE.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.BTN_EKLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_EKLE.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.BTN_EKLE.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.BTN_EKLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_EKLE.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.BTN_EKLE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.BTN_EKLE.Image = CType(resources.GetObject("BTN_EKLE.Image"), System.Drawing.Image)
        Me.BTN_EKLE.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTN_EKLE.Location = New System.Drawing.Point(6, 36)
        Me.BTN_EKLE.Name = "BTN_EKLE"
        Me.BTN_EKLE.Size = New System.Drawing.Size(124, 30)
        Me.BTN_EKLE.TabIndex = 1
        Me.BTN_EKLE.Text = "Ekle"
        Me.BTN_EKLE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.BTN_EKLE, "Yeni kasa kartı ekle (F2)")
        Me.BTN_EKLE.UseVisualStyleBackColor = False
        '
        'BTN_GOSTER
        '
        Me.BTN_GOSTER.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BTN_GOSTER.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.BTN_GOSTER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_GOSTER.Enabled = False
        Me.BTN_GOSTER.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.BTN_GOSTER.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.BTN_GOSTER.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_GOSTER.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.BTN_GOSTER.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.BTN_GOSTER.Image = My.Resources.Resources.goster
        Me.BTN_GOSTER.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTN_GOSTER.Location = New System.Drawing.Point(136, 36)
        Me.BTN_GOSTER.Name = "BTN_GOSTER"
        Me.BTN_GOSTER.Size = New System.Drawing.Size(124, 30)
        Me.BTN_GOSTER.TabIndex = 2
        Me.BTN_GOSTER.Text = "Göster"
        Me.BTN_GOSTER.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.BTN_GOSTER, "Seçili kasa kartını göster (F3)")
        Me.BTN_GOSTER.UseVisualStyleBackColor = False
        '
        'BTN_SIL
        '
        Me.BTN_SIL.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BTN_SIL.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.BTN_SIL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_SIL.Enabled = False
        Me.BTN_SIL.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.BTN_SIL.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.BTN_SIL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_SIL.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.BTN_SIL.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.BTN_SIL.Image = CType(resources.GetObject("BTN_SIL.Image"), System.Drawing.Image)
        Me.BTN_SIL.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTN_SIL.Location = New System.Drawing.Point(266, 36)
        Me.BTN_SIL.Name = "BTN_SIL"
        Me.BTN_SIL.Size = New System.Drawing.Size(124, 30)
        Me.BTN_SIL.TabIndex = 3
        Me.BTN_SIL.Text = "Sil"
        Me.BTN_SIL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.BTN_SIL, "Seçili kasa kartını sil (Delete)")
        Me.BTN_SIL.UseVisualStyleBackColor = False
        '
        'LABEL_KASAKARTSAYISI
        '
        Me.LABEL_KASAKARTSAYISI.BackColor = System.Drawing.Color.Transparent
        Me.LABEL_KASAKARTSAYISI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LABEL_KASAKARTSAYISI.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.LABEL_KASAKARTSAYISI.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.LABEL_KASAKARTSAYISI.Location = New System.Drawing.Point(0, 0)
        Me.LABEL_KASAKARTSAYISI.Name = "LABEL_KASAKARTSAYISI"
        Me.LABEL_KASAKARTSAYISI.Size = New System.Drawing.Size(782, 22)
        Me.LABEL_KASAKARTSAYISI.TabIndex = 0
        Me.LABEL_KASAKARTSAYISI.Text = "Kayıt Sayısı : 0"
        Me.LABEL_KASAKARTSAYISI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PANEL_TANIMLAR_BAR
        '
        Me.PANEL_TANIMLAR_BAR.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.PANEL_TANIMLAR_BAR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.LABEL_FORMBILGI)
        Me.PANEL_TANIMLAR_BAR.Dock = System.Windows.Forms.DockStyle.Top
        Me.PANEL_TANIMLAR_BAR.Location = New System.Drawing.Point(0, 0)
        Me.PANEL_TANIMLAR_BAR.Name = "PANEL_TANIMLAR_BAR"
        Me.PANEL_TANIMLAR_BAR.Size = New System.Drawing.Size(784, 30)
        Me.PANEL_TANIMLAR_BAR.TabIndex = 5
        '
        'LABEL_FORMBILGI
        '
        Me.LABEL_FORMBILGI.BackColor = System.Drawing.Color.Transparent
        Me.LABEL_FORMBILGI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LABEL_FORMBILGI.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LABEL_FORMBILGI.ForeColor = System.Drawing.Color.White
        Me.LABEL_FORMBILGI.Location = New System.Drawing.Point(0, 0)
        Me.LABEL_FORMBILGI.Name = "LABEL_FORMBILGI"
        Me.LABEL_FORMBILGI.Size = New System.Drawing.Size(784, 30)
        Me.LABEL_FORMBILGI.TabIndex = 0
        Me.LABEL_FORMBILGI.Text = "KASA KARTLARI"
        Me.LABEL_FORMBILGI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 100
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.LABEL_KASAKARTSAYISI)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 437)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(784, 24)
        Me.Panel1.TabIndex = 6
        '
        'KASA_KARTLARI
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(784, 461)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PANEL_TANIMLAR_BAR)
        Me.Controls.Add(Me.Button_Varsayilan)
        Me.Controls.Add(Me.BTN_EKLE)
        Me.Controls.Add(Me.BTN_GOSTER)
        Me.Controls.Add(Me.BTN_SIL)
        Me.Controls.Add(Me.DGV_KASA)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "KASA_KARTLARI"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kasa Kartları"
        CType(Me.DGV_KASA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PANEL_TANIMLAR_BAR.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DGV_KASA As System.Windows.Forms.DataGridView
    Friend WithEvents Button_Varsayilan As System.Windows.Forms.Button
    Friend WithEvents BTN_EKLE As System.Windows.Forms.Button
    Friend WithEvents BTN_GOSTER As System.Windows.Forms.Button
    Friend WithEvents BTN_SIL As System.Windows.Forms.Button
    Friend WithEvents LABEL_KASAKARTSAYISI As System.Windows.Forms.Label
    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents LABEL_FORMBILGI As System.Windows.Forms.Label
    Friend WithEvents C_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_KODU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_ADI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_BAKIYE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_GIREN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_CIKAN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
End Namespace
