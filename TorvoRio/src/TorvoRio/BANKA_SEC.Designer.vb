Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BANKA_SEC
    Inherits System.Windows.Forms.Form

    'Bu yordam Windows Form Tasarımcısı için gereklidir.
    Private components As System.ComponentModel.IContainer

    'NOT: Aşağıdaki yordam Windows Form Tasarımcısı için gereklidir.
    'Onu kullanarak değiştirin.  Kod düzenleyicisini kullanarak değiştirmeyin.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BANKA_SEC))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PANEL_TANIMLAR_BAR = New System.Windows.Forms.Panel()
        Me.Button_DetayliAra = New System.Windows.Forms.Button()
        Me.BTN_SORGULA = New System.Windows.Forms.Button()
        Me.LABEL_FORMBILGI = New System.Windows.Forms.Label()
        Me.TEXT1 = New System.Windows.Forms.TextBox()
        Me.DGV_BANKA = New System.Windows.Forms.DataGridView()
        Me.C_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_KODU = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_ADI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_HESAPTURU = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_BAKIYE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button_Sec = New System.Windows.Forms.Button()
        Me.Button_Vazgec = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BTN_EKLE = New System.Windows.Forms.Button()
        Me.VSeperator2 = New ElleFen.ContextManager()
        Me.PANEL_TANIMLAR_BAR.SuspendLayout()
        CType(Me.DGV_BANKA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PANEL_TANIMLAR_BAR
        '
        Me.PANEL_TANIMLAR_BAR.BackColor = System.Drawing.Color.FromArgb(45, 62, 80)
        Me.PANEL_TANIMLAR_BAR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.VSeperator2)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Button_DetayliAra)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.BTN_SORGULA)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.LABEL_FORMBILGI)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.TEXT1)
        Me.PANEL_TANIMLAR_BAR.Dock = System.Windows.Forms.DockStyle.Top
        Me.PANEL_TANIMLAR_BAR.Location = New System.Drawing.Point(0, 0)
        Me.PANEL_TANIMLAR_BAR.Name = "PANEL_TANIMLAR_BAR"
        Me.PANEL_TANIMLAR_BAR.Size = New System.Drawing.Size(584, 62)
        Me.PANEL_TANIMLAR_BAR.TabIndex = 0
        '
        'Button_DetayliAra
        '
        Me.Button_DetayliAra.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_DetayliAra.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button_DetayliAra.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_DetayliAra.FlatAppearance.BorderSize = 0
        Me.Button_DetayliAra.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(70, 90, 110)
        Me.Button_DetayliAra.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(60, 80, 100)
        Me.Button_DetayliAra.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_DetayliAra.Image = CType(resources.GetObject("Button_DetayliAra.Image"), System.Drawing.Image)
        Me.Button_DetayliAra.Location = New System.Drawing.Point(542, 27)
        Me.Button_DetayliAra.Name = "Button_DetayliAra"
        Me.Button_DetayliAra.Size = New System.Drawing.Size(32, 28)
        Me.Button_DetayliAra.TabIndex = 3
        Me.Button_DetayliAra.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button_DetayliAra, "Detaylı Ara")
        Me.Button_DetayliAra.UseVisualStyleBackColor = False
        '
        'BTN_SORGULA
        '
        Me.BTN_SORGULA.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN_SORGULA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BTN_SORGULA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_SORGULA.FlatAppearance.BorderSize = 0
        Me.BTN_SORGULA.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(70, 90, 110)
        Me.BTN_SORGULA.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(60, 80, 100)
        Me.BTN_SORGULA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_SORGULA.Image = CType(resources.GetObject("BTN_SORGULA.Image"), System.Drawing.Image)
        Me.BTN_SORGULA.Location = New System.Drawing.Point(496, 27)
        Me.BTN_SORGULA.Name = "BTN_SORGULA"
        Me.BTN_SORGULA.Size = New System.Drawing.Size(32, 28)
        Me.BTN_SORGULA.TabIndex = 2
        Me.BTN_SORGULA.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BTN_SORGULA, "Sorgula (F5)")
        Me.BTN_SORGULA.UseVisualStyleBackColor = False
        '
        'LABEL_FORMBILGI
        '
        Me.LABEL_FORMBILGI.BackColor = System.Drawing.Color.Transparent
        Me.LABEL_FORMBILGI.Dock = System.Windows.Forms.DockStyle.Top
        Me.LABEL_FORMBILGI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LABEL_FORMBILGI.ForeColor = System.Drawing.Color.White
        Me.LABEL_FORMBILGI.Location = New System.Drawing.Point(0, 0)
        Me.LABEL_FORMBILGI.Name = "LABEL_FORMBILGI"
        Me.LABEL_FORMBILGI.Size = New System.Drawing.Size(584, 22)
        Me.LABEL_FORMBILGI.TabIndex = 0
        Me.LABEL_FORMBILGI.Text = "BANKA SEÇİMİ"
        Me.LABEL_FORMBILGI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TEXT1
        '
        Me.TEXT1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TEXT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.TEXT1.Location = New System.Drawing.Point(12, 29)
        Me.TEXT1.Name = "TEXT1"
        Me.TEXT1.Size = New System.Drawing.Size(478, 22)
        Me.TEXT1.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.TEXT1, "Aranacak metni yazın")
        '
        'DGV_BANKA
        '
        Me.DGV_BANKA.AllowUserToAddRows = False
        Me.DGV_BANKA.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.DGV_BANKA.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_BANKA.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV_BANKA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_BANKA.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGV_BANKA.ColumnHeadersHeight = 28
        Me.DGV_BANKA.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV_BANKA.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C_ID, Me.C_KODU, Me.C_ADI, Me.C_HESAPTURU, Me.C_BAKIYE})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_BANKA.DefaultCellStyle = DataGridViewCellStyle3
        Me.DGV_BANKA.GridColor = System.Drawing.SystemColors.ControlLight
        Me.DGV_BANKA.Location = New System.Drawing.Point(12, 68)
        Me.DGV_BANKA.MultiSelect = False
        Me.DGV_BANKA.Name = "DGV_BANKA"
        Me.DGV_BANKA.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_BANKA.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DGV_BANKA.RowHeadersWidth = 20
        Me.DGV_BANKA.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.DGV_BANKA.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DGV_BANKA.RowTemplate.Height = 22
        Me.DGV_BANKA.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_BANKA.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_BANKA.Size = New System.Drawing.Size(560, 288)
        Me.DGV_BANKA.TabIndex = 1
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
        DataGridViewCellStyle6.NullValue = ""
        Me.C_KODU.DefaultCellStyle = DataGridViewCellStyle6
        Me.C_KODU.HeaderText = "Hesap No"
        Me.C_KODU.MinimumWidth = 80
        Me.C_KODU.Name = "C_KODU"
        Me.C_KODU.ReadOnly = True
        Me.C_KODU.Width = 120
        '
        'C_ADI
        '
        Me.C_ADI.HeaderText = "Hesap Adı"
        Me.C_ADI.MinimumWidth = 120
        Me.C_ADI.Name = "C_ADI"
        Me.C_ADI.ReadOnly = True
        Me.C_ADI.Width = 220
        '
        'C_HESAPTURU
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C_HESAPTURU.DefaultCellStyle = DataGridViewCellStyle7
        Me.C_HESAPTURU.HeaderText = "Hesap Türü"
        Me.C_HESAPTURU.MinimumWidth = 80
        Me.C_HESAPTURU.Name = "C_HESAPTURU"
        Me.C_HESAPTURU.ReadOnly = True
        Me.C_HESAPTURU.Width = 100
        '
        'C_BAKIYE
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = ""
        Me.C_BAKIYE.DefaultCellStyle = DataGridViewCellStyle8
        Me.C_BAKIYE.HeaderText = "Bakiye"
        Me.C_BAKIYE.Name = "C_BAKIYE"
        Me.C_BAKIYE.ReadOnly = True
        '
        'Button_Sec
        '
        Me.Button_Sec.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_Sec.BackColor = System.Drawing.Color.FromArgb(46, 139, 87)
        Me.Button_Sec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Sec.Enabled = True
        Me.Button_Sec.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(36, 110, 70)
        Me.Button_Sec.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(60, 160, 105)
        Me.Button_Sec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Sec.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Button_Sec.ForeColor = System.Drawing.Color.FromArgb(255, 255, 255)
        Me.Button_Sec.Image = CType(resources.GetObject("Button_Sec.Image"), System.Drawing.Image)
        Me.Button_Sec.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Sec.Location = New System.Drawing.Point(376, 364)
        Me.Button_Sec.Name = "Button_Sec"
        Me.Button_Sec.Size = New System.Drawing.Size(95, 36)
        Me.Button_Sec.TabIndex = 3
        Me.Button_Sec.Text = "Seç"
        Me.Button_Sec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button_Sec, "Seçili bankayı aktar")
        Me.Button_Sec.UseVisualStyleBackColor = False
        '
        'Button_Vazgec
        '
        Me.Button_Vazgec.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_Vazgec.BackColor = System.Drawing.Color.FromArgb(192, 57, 43)
        Me.Button_Vazgec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Vazgec.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button_Vazgec.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(150, 40, 30)
        Me.Button_Vazgec.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(215, 80, 65)
        Me.Button_Vazgec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Vazgec.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Button_Vazgec.ForeColor = System.Drawing.Color.FromArgb(255, 255, 255)
        Me.Button_Vazgec.Image = CType(resources.GetObject("Button_Vazgec.Image"), System.Drawing.Image)
        Me.Button_Vazgec.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Vazgec.Location = New System.Drawing.Point(477, 364)
        Me.Button_Vazgec.Name = "Button_Vazgec"
        Me.Button_Vazgec.Size = New System.Drawing.Size(95, 36)
        Me.Button_Vazgec.TabIndex = 4
        Me.Button_Vazgec.Text = "Vazgeç"
        Me.Button_Vazgec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button_Vazgec, "Pencereyi kapat (Esc)")
        Me.Button_Vazgec.UseVisualStyleBackColor = False
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 300
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 100
        '
        'BTN_EKLE
        '
        Me.BTN_EKLE.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BTN_EKLE.BackColor = System.Drawing.Color.FromArgb(41, 128, 185)
        Me.BTN_EKLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_EKLE.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(30, 100, 150)
        Me.BTN_EKLE.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(60, 145, 200)
        Me.BTN_EKLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_EKLE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.BTN_EKLE.ForeColor = System.Drawing.Color.FromArgb(255, 255, 255)
        Me.BTN_EKLE.Image = CType(resources.GetObject("BTN_EKLE.Image"), System.Drawing.Image)
        Me.BTN_EKLE.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTN_EKLE.Location = New System.Drawing.Point(12, 364)
        Me.BTN_EKLE.Name = "BTN_EKLE"
        Me.BTN_EKLE.Size = New System.Drawing.Size(95, 36)
        Me.BTN_EKLE.TabIndex = 2
        Me.BTN_EKLE.Text = "Ekle"
        Me.BTN_EKLE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.BTN_EKLE, "Yeni banka kartı ekle")
        Me.BTN_EKLE.UseVisualStyleBackColor = False
        '
        'VSeperator2
        '
        Me.VSeperator2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VSeperator2.BackColor = System.Drawing.Color.Transparent
        Me.VSeperator2.BorderColor = System.Drawing.Color.FromArgb(-4144960)
        Me.VSeperator2.Caption = ""
        Me.VSeperator2.CaptionFont = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.VSeperator2.Description = ""
        Me.VSeperator2.Location = New System.Drawing.Point(534, 27)
        Me.VSeperator2.Name = "VSeperator2"
        Me.VSeperator2.ShowBorder = False
        Me.VSeperator2.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.VSeperator2.LineColor = System.Drawing.Color.White
        Me.VSeperator2.Size = New System.Drawing.Size(2, 28)
        Me.VSeperator2.TabIndex = 4
        Me.VSeperator2.Text = "VSeperator2"
        Me.VSeperator2.TextVisible = False
        '
        'BANKA_SEC
        '
        Me.AcceptButton = Me.BTN_SORGULA
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(236, 240, 241)
        Me.CancelButton = Me.Button_Vazgec
        Me.ClientSize = New System.Drawing.Size(584, 411)
        Me.Controls.Add(Me.BTN_EKLE)
        Me.Controls.Add(Me.Button_Sec)
        Me.Controls.Add(Me.Button_Vazgec)
        Me.Controls.Add(Me.DGV_BANKA)
        Me.Controls.Add(Me.PANEL_TANIMLAR_BAR)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(600, 450)
        Me.MinimizeBox = False
        Me.Name = "BANKA_SEC"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.ToolTip1.SetToolTip(Me, "Banka Seçimi")
        Me.PANEL_TANIMLAR_BAR.ResumeLayout(False)
        Me.PANEL_TANIMLAR_BAR.PerformLayout()
        CType(Me.DGV_BANKA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PANEL_TANIMLAR_BAR As Panel
    Friend WithEvents VSeperator2 As ElleFen.ContextManager
    Friend WithEvents Button_DetayliAra As Button
    Friend WithEvents BTN_SORGULA As Button
    Friend WithEvents LABEL_FORMBILGI As Label
    Friend WithEvents TEXT1 As TextBox
    Friend WithEvents DGV_BANKA As DataGridView
    Friend WithEvents Button_Sec As Button
    Friend WithEvents Button_Vazgec As Button
    Friend WithEvents C_ID As DataGridViewTextBoxColumn
    Friend WithEvents C_KODU As DataGridViewTextBoxColumn
    Friend WithEvents C_ADI As DataGridViewTextBoxColumn
    Friend WithEvents C_HESAPTURU As DataGridViewTextBoxColumn
    Friend WithEvents C_BAKIYE As DataGridViewTextBoxColumn
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents BTN_EKLE As Button
End Class
End Namespace
