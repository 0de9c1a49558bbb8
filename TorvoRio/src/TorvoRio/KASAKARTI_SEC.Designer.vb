Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KASAKARTI_SEC
    Inherits System.Windows.Forms.Form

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(KASAKARTI_SEC))
        Me.LABEL_FORMBILGI = New System.Windows.Forms.Label()
        Me.PANEL_TANIMLAR_BAR = New System.Windows.Forms.Panel()
        Me.DGV_KASA = New System.Windows.Forms.DataGridView()
        Me.C_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_KODU = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_ADI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_ALISFIYATI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_SATISFIYATI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button_Sec = New System.Windows.Forms.Button()
        Me.Button_Vazgec = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BTN_EKLE = New System.Windows.Forms.Button()
        Me.PANEL_TANIMLAR_BAR.SuspendLayout()
        CType(Me.DGV_KASA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LABEL_FORMBILGI
        '
        Me.LABEL_FORMBILGI.BackColor = System.Drawing.Color.Transparent
        Me.LABEL_FORMBILGI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LABEL_FORMBILGI.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LABEL_FORMBILGI.ForeColor = System.Drawing.Color.White
        Me.LABEL_FORMBILGI.Location = New System.Drawing.Point(0, 0)
        Me.LABEL_FORMBILGI.Name = "LABEL_FORMBILGI"
        Me.LABEL_FORMBILGI.Size = New System.Drawing.Size(584, 40)
        Me.LABEL_FORMBILGI.TabIndex = 0
        Me.LABEL_FORMBILGI.Text = "KASA SEÇİMİ"
        Me.LABEL_FORMBILGI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PANEL_TANIMLAR_BAR
        '
        Me.PANEL_TANIMLAR_BAR.BackColor = System.Drawing.Color.FromArgb(45, 62, 80)
        Me.PANEL_TANIMLAR_BAR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.LABEL_FORMBILGI)
        Me.PANEL_TANIMLAR_BAR.Dock = System.Windows.Forms.DockStyle.Top
        Me.PANEL_TANIMLAR_BAR.Location = New System.Drawing.Point(0, 0)
        Me.PANEL_TANIMLAR_BAR.Name = "PANEL_TANIMLAR_BAR"
        Me.PANEL_TANIMLAR_BAR.Size = New System.Drawing.Size(584, 40)
        Me.PANEL_TANIMLAR_BAR.TabIndex = 4
        '
        'DGV_KASA
        '
        Me.DGV_KASA.AllowUserToAddRows = False
        Me.DGV_KASA.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.DGV_KASA.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_KASA.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV_KASA.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_KASA.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGV_KASA.ColumnHeadersHeight = 30
        Me.DGV_KASA.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV_KASA.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C_ID, Me.C_KODU, Me.C_ADI, Me.C_ALISFIYATI, Me.C_SATISFIYATI, Me.Column1})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_KASA.DefaultCellStyle = DataGridViewCellStyle3
        Me.DGV_KASA.GridColor = System.Drawing.Color.Silver
        Me.DGV_KASA.Location = New System.Drawing.Point(12, 46)
        Me.DGV_KASA.MultiSelect = False
        Me.DGV_KASA.Name = "DGV_KASA"
        Me.DGV_KASA.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_KASA.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DGV_KASA.RowHeadersWidth = 20
        Me.DGV_KASA.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.DGV_KASA.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DGV_KASA.RowTemplate.Height = 24
        Me.DGV_KASA.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_KASA.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_KASA.Size = New System.Drawing.Size(560, 262)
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
        Me.C_KODU.HeaderText = "KODU"
        Me.C_KODU.Name = "C_KODU"
        Me.C_KODU.ReadOnly = True
        '
        'C_ADI
        '
        Me.C_ADI.HeaderText = "ADI"
        Me.C_ADI.MinimumWidth = 100
        Me.C_ADI.Name = "C_ADI"
        Me.C_ADI.ReadOnly = True
        Me.C_ADI.Width = 170
        '
        'C_ALISFIYATI
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = "0"
        Me.C_ALISFIYATI.DefaultCellStyle = DataGridViewCellStyle7
        Me.C_ALISFIYATI.HeaderText = "GİRİŞ"
        Me.C_ALISFIYATI.MinimumWidth = 80
        Me.C_ALISFIYATI.Name = "C_ALISFIYATI"
        Me.C_ALISFIYATI.ReadOnly = True
        Me.C_ALISFIYATI.Width = 90
        '
        'C_SATISFIYATI
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = "0"
        Me.C_SATISFIYATI.DefaultCellStyle = DataGridViewCellStyle8
        Me.C_SATISFIYATI.HeaderText = "ÇIKIŞ"
        Me.C_SATISFIYATI.MinimumWidth = 80
        Me.C_SATISFIYATI.Name = "C_SATISFIYATI"
        Me.C_SATISFIYATI.ReadOnly = True
        Me.C_SATISFIYATI.Width = 90
        '
        'Column1
        '
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = "0"
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle9
        Me.Column1.HeaderText = "BAKİYE"
        Me.Column1.MinimumWidth = 80
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 90
        '
        'Button_Sec
        '
        Me.Button_Sec.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_Sec.BackColor = System.Drawing.Color.FromArgb(45, 62, 80)
        Me.Button_Sec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Sec.Enabled = True
        Me.Button_Sec.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(30, 42, 55)
        Me.Button_Sec.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(70, 95, 120)
        Me.Button_Sec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Sec.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Button_Sec.ForeColor = System.Drawing.Color.FromArgb(255, 255, 255)
        Me.Button_Sec.Image = CType(resources.GetObject("Button_Sec.Image"), System.Drawing.Image)
        Me.Button_Sec.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Sec.Location = New System.Drawing.Point(472, 314)
        Me.Button_Sec.Name = "Button_Sec"
        Me.Button_Sec.Size = New System.Drawing.Size(100, 35)
        Me.Button_Sec.TabIndex = 1
        Me.Button_Sec.Text = "SEÇ"
        Me.Button_Sec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button_Sec, "Seçili kasayı aktarır")
        Me.Button_Sec.UseVisualStyleBackColor = False
        '
        'Button_Vazgec
        '
        Me.Button_Vazgec.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_Vazgec.BackColor = System.Drawing.Color.FromArgb(45, 62, 80)
        Me.Button_Vazgec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Vazgec.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(30, 42, 55)
        Me.Button_Vazgec.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(70, 95, 120)
        Me.Button_Vazgec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Vazgec.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Button_Vazgec.ForeColor = System.Drawing.Color.FromArgb(255, 255, 255)
        Me.Button_Vazgec.Image = CType(resources.GetObject("Button_Vazgec.Image"), System.Drawing.Image)
        Me.Button_Vazgec.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Vazgec.Location = New System.Drawing.Point(366, 314)
        Me.Button_Vazgec.Name = "Button_Vazgec"
        Me.Button_Vazgec.Size = New System.Drawing.Size(100, 35)
        Me.Button_Vazgec.TabIndex = 2
        Me.Button_Vazgec.Text = "VAZGEÇ"
        Me.Button_Vazgec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button_Vazgec, "Pencereyi kapatır")
        Me.Button_Vazgec.UseVisualStyleBackColor = False
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 100
        '
        'BTN_EKLE
        '
        Me.BTN_EKLE.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BTN_EKLE.BackColor = System.Drawing.Color.FromArgb(45, 62, 80)
        Me.BTN_EKLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_EKLE.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(30, 42, 55)
        Me.BTN_EKLE.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(70, 95, 120)
        Me.BTN_EKLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_EKLE.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BTN_EKLE.ForeColor = System.Drawing.Color.FromArgb(255, 255, 255)
        Me.BTN_EKLE.Image = CType(resources.GetObject("BTN_EKLE.Image"), System.Drawing.Image)
        Me.BTN_EKLE.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTN_EKLE.Location = New System.Drawing.Point(12, 314)
        Me.BTN_EKLE.Name = "BTN_EKLE"
        Me.BTN_EKLE.Size = New System.Drawing.Size(100, 35)
        Me.BTN_EKLE.TabIndex = 3
        Me.BTN_EKLE.Text = "EKLE"
        Me.BTN_EKLE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.BTN_EKLE, "Yeni kasa tanımı ekler")
        Me.BTN_EKLE.UseVisualStyleBackColor = False
        '
        'KASAKARTI_SEC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(240, 240, 240)
        Me.ClientSize = New System.Drawing.Size(584, 361)
        Me.Controls.Add(Me.BTN_EKLE)
        Me.Controls.Add(Me.Button_Sec)
        Me.Controls.Add(Me.Button_Vazgec)
        Me.Controls.Add(Me.PANEL_TANIMLAR_BAR)
        Me.Controls.Add(Me.DGV_KASA)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(584, 361)
        Me.MinimizeBox = False
        Me.Name = "KASAKARTI_SEC"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.PANEL_TANIMLAR_BAR.ResumeLayout(False)
        CType(Me.DGV_KASA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Button_Sec As System.Windows.Forms.Button
    Friend WithEvents LABEL_FORMBILGI As System.Windows.Forms.Label
    Friend WithEvents Button_Vazgec As System.Windows.Forms.Button
    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents DGV_KASA As System.Windows.Forms.DataGridView
    Friend WithEvents C_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_KODU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_ADI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_ALISFIYATI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_SATISFIYATI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents BTN_EKLE As System.Windows.Forms.Button
End Class
End Namespace
