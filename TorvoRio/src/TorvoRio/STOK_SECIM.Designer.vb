Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class STOK_SEC
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(STOK_SEC))
        Me.DGV_STOK = New System.Windows.Forms.DataGridView()
        Me.C_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_KODU = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_ADI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_BIRIM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_MIKTAR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_KDV = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_ALISFIYATI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_SATISFIYATI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PANEL_TANIMLAR_BAR = New System.Windows.Forms.Panel()
        Me.VSeperator2 = New ElleFen.ContextManager()
        Me.Button_DetayliAra = New System.Windows.Forms.Button()
        Me.BTN_SORGULA = New System.Windows.Forms.Button()
        Me.LABEL_FORMBILGI = New System.Windows.Forms.Label()
        Me.TEXT1 = New System.Windows.Forms.TextBox()
        Me.Button_Sec = New System.Windows.Forms.Button()
        Me.Button_Vazgec = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BTN_EKLE = New System.Windows.Forms.Button()
        CType(Me.DGV_STOK, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PANEL_TANIMLAR_BAR.SuspendLayout()
        Me.SuspendLayout()
        '
        'DGV_STOK
        '
        Me.DGV_STOK.AllowUserToAddRows = False
        Me.DGV_STOK.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.DGV_STOK.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_STOK.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV_STOK.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_STOK.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGV_STOK.ColumnHeadersHeight = 30
        Me.DGV_STOK.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV_STOK.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C_ID, Me.C_KODU, Me.C_ADI, Me.C_BIRIM, Me.C_MIKTAR, Me.C_KDV, Me.C_ALISFIYATI, Me.C_SATISFIYATI})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_STOK.DefaultCellStyle = DataGridViewCellStyle3
        Me.DGV_STOK.EnableHeadersVisualStyles = False
        Me.DGV_STOK.GridColor = System.Drawing.Color.Gainsboro
        Me.DGV_STOK.Location = New System.Drawing.Point(0, 45)
        Me.DGV_STOK.MultiSelect = False
        Me.DGV_STOK.Name = "DGV_STOK"
        Me.DGV_STOK.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_STOK.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DGV_STOK.RowHeadersWidth = 25
        Me.DGV_STOK.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.DGV_STOK.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DGV_STOK.RowTemplate.Height = 24
        Me.DGV_STOK.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_STOK.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_STOK.Size = New System.Drawing.Size(784, 366)
        Me.DGV_STOK.TabIndex = 1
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
        Me.C_KODU.HeaderText = "Stok Kodu"
        Me.C_KODU.Name = "C_KODU"
        Me.C_KODU.ReadOnly = True
        '
        'C_ADI
        '
        Me.C_ADI.HeaderText = "Stok Adı"
        Me.C_ADI.Name = "C_ADI"
        Me.C_ADI.ReadOnly = True
        Me.C_ADI.Width = 300
        '
        'C_BIRIM
        '
        Me.C_BIRIM.HeaderText = "Birim"
        Me.C_BIRIM.Name = "C_BIRIM"
        Me.C_BIRIM.ReadOnly = True
        '
        'C_MIKTAR
        '
        Me.C_MIKTAR.HeaderText = "Miktar"
        Me.C_MIKTAR.Name = "C_MIKTAR"
        Me.C_MIKTAR.ReadOnly = True
        '
        'C_KDV
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C_KDV.DefaultCellStyle = DataGridViewCellStyle7
        Me.C_KDV.HeaderText = "KDV %"
        Me.C_KDV.Name = "C_KDV"
        Me.C_KDV.ReadOnly = True
        '
        'C_ALISFIYATI
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.C_ALISFIYATI.DefaultCellStyle = DataGridViewCellStyle8
        Me.C_ALISFIYATI.HeaderText = "Alış Fiyatı"
        Me.C_ALISFIYATI.Name = "C_ALISFIYATI"
        Me.C_ALISFIYATI.ReadOnly = True
        Me.C_ALISFIYATI.Visible = False
        '
        'C_SATISFIYATI
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.C_SATISFIYATI.DefaultCellStyle = DataGridViewCellStyle9
        Me.C_SATISFIYATI.HeaderText = "Satış Fiyatı"
        Me.C_SATISFIYATI.Name = "C_SATISFIYATI"
        Me.C_SATISFIYATI.ReadOnly = True
        Me.C_SATISFIYATI.Width = 110
        '
        'PANEL_TANIMLAR_BAR
        '
        Me.PANEL_TANIMLAR_BAR.BackColor = System.Drawing.Color.FromArgb(45, 62, 80)
        Me.PANEL_TANIMLAR_BAR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.VSeperator2)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Button_DetayliAra)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.BTN_SORGULA)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.LABEL_FORMBILGI)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.TEXT1)
        Me.PANEL_TANIMLAR_BAR.Dock = System.Windows.Forms.DockStyle.Top
        Me.PANEL_TANIMLAR_BAR.Location = New System.Drawing.Point(0, 0)
        Me.PANEL_TANIMLAR_BAR.Name = "PANEL_TANIMLAR_BAR"
        Me.PANEL_TANIMLAR_BAR.Size = New System.Drawing.Size(784, 45)
        Me.PANEL_TANIMLAR_BAR.TabIndex = 0
        '
        'VSeperator2
        '
        Me.VSeperator2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VSeperator2.BackColor = System.Drawing.Color.Transparent
        Me.VSeperator2.BorderPadding = New System.Windows.Forms.Padding(2)
        Me.VSeperator2.Caption = ""
        Me.VSeperator2.CaptionFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.VSeperator2.Image = Nothing
        Me.VSeperator2.Location = New System.Drawing.Point(599, 4)
        Me.VSeperator2.Name = "VSeperator2"
        Me.VSeperator2.NoShadow = False
        Me.VSeperator2.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.VSeperator2.SeperatorColor = System.Drawing.Color.White
        Me.VSeperator2.Size = New System.Drawing.Size(2, 37)
        Me.VSeperator2.TabIndex = 2
        Me.VSeperator2.Text = "VSeperator2"
        Me.VSeperator2.TextVisible = False
        '
        'Button_DetayliAra
        '
        Me.Button_DetayliAra.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_DetayliAra.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button_DetayliAra.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_DetayliAra.FlatAppearance.BorderSize = 0
        Me.Button_DetayliAra.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(30, 42, 55)
        Me.Button_DetayliAra.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(60, 80, 100)
        Me.Button_DetayliAra.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_DetayliAra.Image = CType(resources.GetObject("Button_DetayliAra.Image"), System.Drawing.Image)
        Me.Button_DetayliAra.Location = New System.Drawing.Point(693, 4)
        Me.Button_DetayliAra.Name = "Button_DetayliAra"
        Me.Button_DetayliAra.Size = New System.Drawing.Size(80, 37)
        Me.Button_DetayliAra.TabIndex = 4
        Me.Button_DetayliAra.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button_DetayliAra, "Detaylı arama penceresini açar")
        Me.Button_DetayliAra.UseVisualStyleBackColor = True
        '
        'BTN_SORGULA
        '
        Me.BTN_SORGULA.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN_SORGULA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BTN_SORGULA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_SORGULA.FlatAppearance.BorderSize = 0
        Me.BTN_SORGULA.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(30, 42, 55)
        Me.BTN_SORGULA.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(60, 80, 100)
        Me.BTN_SORGULA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_SORGULA.Image = CType(resources.GetObject("BTN_SORGULA.Image"), System.Drawing.Image)
        Me.BTN_SORGULA.Location = New System.Drawing.Point(607, 4)
        Me.BTN_SORGULA.Name = "BTN_SORGULA"
        Me.BTN_SORGULA.Size = New System.Drawing.Size(80, 37)
        Me.BTN_SORGULA.TabIndex = 3
        Me.BTN_SORGULA.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BTN_SORGULA, "Stok listesinde arama yapar (F5)")
        Me.BTN_SORGULA.UseVisualStyleBackColor = True
        '
        'LABEL_FORMBILGI
        '
        Me.LABEL_FORMBILGI.BackColor = System.Drawing.Color.Transparent
        Me.LABEL_FORMBILGI.Dock = System.Windows.Forms.DockStyle.Left
        Me.LABEL_FORMBILGI.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LABEL_FORMBILGI.ForeColor = System.Drawing.Color.White
        Me.LABEL_FORMBILGI.Location = New System.Drawing.Point(0, 0)
        Me.LABEL_FORMBILGI.Name = "LABEL_FORMBILGI"
        Me.LABEL_FORMBILGI.Size = New System.Drawing.Size(110, 45)
        Me.LABEL_FORMBILGI.TabIndex = 0
        Me.LABEL_FORMBILGI.Text = "Stok Kodu / Adı"
        Me.LABEL_FORMBILGI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TEXT1
        '
        Me.TEXT1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TEXT1.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.TEXT1.Location = New System.Drawing.Point(116, 10)
        Me.TEXT1.Name = "TEXT1"
        Me.TEXT1.Size = New System.Drawing.Size(477, 26)
        Me.TEXT1.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.TEXT1, "Stok kodu, adı veya barkodunun bir kısmını yazıp Enter tuşuna basın")
        '
        'Button_Sec
        '
        Me.Button_Sec.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_Sec.BackColor = System.Drawing.Color.FromArgb(45, 62, 80)
        Me.Button_Sec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Sec.Enabled = True
        Me.Button_Sec.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(30, 42, 55)
        Me.Button_Sec.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(60, 80, 100)
        Me.Button_Sec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Sec.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Button_Sec.ForeColor = System.Drawing.Color.FromArgb(255, 255, 255)
        Me.Button_Sec.Image = CType(resources.GetObject("Button_Sec.Image"), System.Drawing.Image)
        Me.Button_Sec.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Sec.Location = New System.Drawing.Point(576, 418)
        Me.Button_Sec.Name = "Button_Sec"
        Me.Button_Sec.Size = New System.Drawing.Size(100, 35)
        Me.Button_Sec.TabIndex = 3
        Me.Button_Sec.Text = "Seç"
        Me.Button_Sec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button_Sec, "Seçili stoğu aktarır")
        Me.Button_Sec.UseVisualStyleBackColor = False
        '
        'Button_Vazgec
        '
        Me.Button_Vazgec.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_Vazgec.BackColor = System.Drawing.Color.FromArgb(45, 62, 80)
        Me.Button_Vazgec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Vazgec.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(30, 42, 55)
        Me.Button_Vazgec.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(60, 80, 100)
        Me.Button_Vazgec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Vazgec.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Button_Vazgec.ForeColor = System.Drawing.Color.FromArgb(255, 255, 255)
        Me.Button_Vazgec.Image = CType(resources.GetObject("Button_Vazgec.Image"), System.Drawing.Image)
        Me.Button_Vazgec.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Vazgec.Location = New System.Drawing.Point(682, 418)
        Me.Button_Vazgec.Name = "Button_Vazgec"
        Me.Button_Vazgec.Size = New System.Drawing.Size(90, 35)
        Me.Button_Vazgec.TabIndex = 4
        Me.Button_Vazgec.Text = "Vazgeç"
        Me.Button_Vazgec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button_Vazgec, "Pencereyi kapatır (Esc)")
        Me.Button_Vazgec.UseVisualStyleBackColor = False
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 10000
        Me.ToolTip1.InitialDelay = 300
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 100
        '
        'BTN_EKLE
        '
        Me.BTN_EKLE.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BTN_EKLE.BackColor = System.Drawing.Color.FromArgb(45, 62, 80)
        Me.BTN_EKLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_EKLE.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(30, 42, 55)
        Me.BTN_EKLE.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(60, 80, 100)
        Me.BTN_EKLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_EKLE.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BTN_EKLE.ForeColor = System.Drawing.Color.FromArgb(255, 255, 255)
        Me.BTN_EKLE.Image = CType(resources.GetObject("BTN_EKLE.Image"), System.Drawing.Image)
        Me.BTN_EKLE.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTN_EKLE.Location = New System.Drawing.Point(12, 418)
        Me.BTN_EKLE.Name = "BTN_EKLE"
        Me.BTN_EKLE.Size = New System.Drawing.Size(110, 35)
        Me.BTN_EKLE.TabIndex = 2
        Me.BTN_EKLE.Text = "Yeni Ekle"
        Me.BTN_EKLE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.BTN_EKLE, "Yeni stok kartı ekler")
        Me.BTN_EKLE.UseVisualStyleBackColor = False
        '
        'STOK_SEC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(236, 240, 241)
        Me.ClientSize = New System.Drawing.Size(784, 461)
        Me.Controls.Add(Me.BTN_EKLE)
        Me.Controls.Add(Me.Button_Sec)
        Me.Controls.Add(Me.Button_Vazgec)
        Me.Controls.Add(Me.PANEL_TANIMLAR_BAR)
        Me.Controls.Add(Me.DGV_STOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(800, 500)
        Me.MinimizeBox = False
        Me.Name = "STOK_SEC"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.ToolTip1.SetToolTip(Me, "Stok listesinde arama yapar (F5)")
        CType(Me.DGV_STOK, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PANEL_TANIMLAR_BAR.ResumeLayout(False)
        Me.PANEL_TANIMLAR_BAR.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DGV_STOK As System.Windows.Forms.DataGridView
    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents BTN_SORGULA As System.Windows.Forms.Button
    Friend WithEvents LABEL_FORMBILGI As System.Windows.Forms.Label
    Friend WithEvents TEXT1 As System.Windows.Forms.TextBox
    Friend WithEvents Button_Sec As System.Windows.Forms.Button
    Friend WithEvents Button_Vazgec As System.Windows.Forms.Button
    Friend WithEvents Button_DetayliAra As System.Windows.Forms.Button
    Friend WithEvents VSeperator2 As ElleFen.ContextManager
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents C_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_KODU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_ADI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_BIRIM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_MIKTAR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_KDV As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_ALISFIYATI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_SATISFIYATI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BTN_EKLE As System.Windows.Forms.Button
End Class
End Namespace
