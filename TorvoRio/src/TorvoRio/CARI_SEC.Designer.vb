Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CARI_SEC
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CARI_SEC))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PANEL_TANIMLAR_BAR = New System.Windows.Forms.Panel()
        Me.LABEL_FORMBILGI = New System.Windows.Forms.Label()
        Me.TEXT1 = New System.Windows.Forms.TextBox()
        Me.VSeperator2 = New ElleFen.ContextManager()
        Me.Button_DetayliAra = New System.Windows.Forms.Button()
        Me.BTN_SORGULA = New System.Windows.Forms.Button()
        Me.DGV_CARI = New System.Windows.Forms.DataGridView()
        Me.C_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_KODU = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_YETKILI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button_Sec = New System.Windows.Forms.Button()
        Me.Button_Vazgec = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BTN_EKLE = New System.Windows.Forms.Button()
        Me.PANEL_TANIMLAR_BAR.SuspendLayout()
        CType(Me.DGV_CARI, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LABEL_FORMBILGI
        '
        Me.LABEL_FORMBILGI.BackColor = System.Drawing.Color.Transparent
        Me.LABEL_FORMBILGI.Dock = System.Windows.Forms.DockStyle.Left
        Me.LABEL_FORMBILGI.Font = New System.Drawing.Font("", 11.25!, System.Drawing.FontStyle.Bold)
        Me.LABEL_FORMBILGI.ForeColor = System.Drawing.Color.White
        Me.LABEL_FORMBILGI.Location = New System.Drawing.Point(0, 0)
        Me.LABEL_FORMBILGI.Name = "LABEL_FORMBILGI"
        Me.LABEL_FORMBILGI.Size = New System.Drawing.Size(160, 40)
        Me.LABEL_FORMBILGI.TabIndex = 0
        Me.LABEL_FORMBILGI.Text = ""
        Me.LABEL_FORMBILGI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TEXT1
        '
        Me.TEXT1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TEXT1.Font = New System.Drawing.Font("", 9.75!)
        Me.TEXT1.Location = New System.Drawing.Point(166, 9)
        Me.TEXT1.Name = "TEXT1"
        Me.TEXT1.Size = New System.Drawing.Size(250, 22)
        Me.TEXT1.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.TEXT1, "")
        '
        'PANEL_TANIMLAR_BAR
        '
        Me.PANEL_TANIMLAR_BAR.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.PANEL_TANIMLAR_BAR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.VSeperator2)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Button_DetayliAra)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.BTN_SORGULA)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.LABEL_FORMBILGI)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.TEXT1)
        Me.PANEL_TANIMLAR_BAR.Dock = System.Windows.Forms.DockStyle.Top
        Me.PANEL_TANIMLAR_BAR.Location = New System.Drawing.Point(0, 0)
        Me.PANEL_TANIMLAR_BAR.Name = "PANEL_TANIMLAR_BAR"
        Me.PANEL_TANIMLAR_BAR.Size = New System.Drawing.Size(684, 40)
        Me.PANEL_TANIMLAR_BAR.TabIndex = 2
        '
        'VSeperator2
        '
        Me.VSeperator2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.VSeperator2.BackColor = System.Drawing.Color.Transparent
        Me.VSeperator2.Colors = New System.Drawing.Color(-1) {}
        Me.VSeperator2.Caption = ""
        Me.VSeperator2.Font = New System.Drawing.Font("", 8.25!)
        Me.VSeperator2.Image = Nothing
        Me.VSeperator2.Location = New System.Drawing.Point(494, 5)
        Me.VSeperator2.Name = "VSeperator2"
        Me.VSeperator2.NoRounding = False
        Me.VSeperator2.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.VSeperator2.LineColor = System.Drawing.Color.White
        Me.VSeperator2.Size = New System.Drawing.Size(2, 30)
        Me.VSeperator2.TabIndex = 4
        Me.VSeperator2.Text = "VSeperator2"
        Me.VSeperator2.Transparent = True
        '
        'Button_DetayliAra
        '
        Me.Button_DetayliAra.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button_DetayliAra.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_DetayliAra.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button_DetayliAra.FlatAppearance.BorderSize = 0
        Me.Button_DetayliAra.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button_DetayliAra.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Button_DetayliAra.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_DetayliAra.Image = CType(resources.GetObject("Button_DetayliAra.Image"), System.Drawing.Image)
        Me.Button_DetayliAra.Location = New System.Drawing.Point(456, 4)
        Me.Button_DetayliAra.Name = "Button_DetayliAra"
        Me.Button_DetayliAra.Size = New System.Drawing.Size(32, 32)
        Me.Button_DetayliAra.TabIndex = 3
        Me.Button_DetayliAra.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button_DetayliAra, "")
        Me.Button_DetayliAra.UseVisualStyleBackColor = True
        '
        'BTN_SORGULA
        '
        Me.BTN_SORGULA.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BTN_SORGULA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BTN_SORGULA.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.BTN_SORGULA.FlatAppearance.BorderSize = 0
        Me.BTN_SORGULA.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BTN_SORGULA.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.BTN_SORGULA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_SORGULA.Image = CType(resources.GetObject("BTN_SORGULA.Image"), System.Drawing.Image)
        Me.BTN_SORGULA.Location = New System.Drawing.Point(422, 4)
        Me.BTN_SORGULA.Name = "BTN_SORGULA"
        Me.BTN_SORGULA.Size = New System.Drawing.Size(32, 32)
        Me.BTN_SORGULA.TabIndex = 2
        Me.BTN_SORGULA.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BTN_SORGULA, "")
        Me.BTN_SORGULA.UseVisualStyleBackColor = True
        '
        'DGV_CARI
        '
        Me.DGV_CARI.AllowUserToAddRows = False
        Me.DGV_CARI.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle1.Font = New System.Drawing.Font("", 9.75!)
        Me.DGV_CARI.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_CARI.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV_CARI.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle2.Font = New System.Drawing.Font("", 9.75!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_CARI.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGV_CARI.ColumnHeadersHeight = 30
        Me.DGV_CARI.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV_CARI.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C_ID, Me.C_KODU, Me.Column1, Me.C_YETKILI, Me.Column2, Me.Column3})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("", 9.75!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_CARI.DefaultCellStyle = DataGridViewCellStyle3
        Me.DGV_CARI.EnableHeadersVisualStyles = False
        Me.DGV_CARI.GridColor = System.Drawing.Color.Gainsboro
        Me.DGV_CARI.Location = New System.Drawing.Point(12, 46)
        Me.DGV_CARI.MultiSelect = False
        Me.DGV_CARI.Name = "DGV_CARI"
        Me.DGV_CARI.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle4.Font = New System.Drawing.Font("", 9.75!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_CARI.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DGV_CARI.RowHeadersWidth = 20
        Me.DGV_CARI.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("", 9.75!)
        Me.DGV_CARI.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DGV_CARI.RowTemplate.Height = 24
        Me.DGV_CARI.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_CARI.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_CARI.Size = New System.Drawing.Size(660, 360)
        Me.DGV_CARI.TabIndex = 0
        '
        'C_ID
        '
        Me.C_ID.HeaderText = ""
        Me.C_ID.Name = "C_ID"
        Me.C_ID.ReadOnly = True
        Me.C_ID.Visible = False
        '
        'C_KODU
        '
        DataGridViewCellStyle6.NullValue = Nothing
        Me.C_KODU.DefaultCellStyle = DataGridViewCellStyle6
        Me.C_KODU.HeaderText = ""
        Me.C_KODU.MinimumWidth = 50
        Me.C_KODU.Name = "C_KODU"
        Me.C_KODU.ReadOnly = True
        Me.C_KODU.Width = 100
        '
        'Column1
        '
        Me.Column1.HeaderText = ""
        Me.Column1.MinimumWidth = 50
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 250
        '
        'C_YETKILI
        '
        Me.C_YETKILI.HeaderText = ""
        Me.C_YETKILI.MinimumWidth = 50
        Me.C_YETKILI.Name = "C_YETKILI"
        Me.C_YETKILI.ReadOnly = True
        Me.C_YETKILI.Width = 150
        '
        'Column2
        '
        Me.Column2.HeaderText = ""
        Me.Column2.MinimumWidth = 50
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 100
        '
        'Column3
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = ""
        DataGridViewCellStyle7.NullValue = ""
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column3.HeaderText = ""
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        '
        'Button_Sec
        '
        Me.Button_Sec.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_Sec.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Button_Sec.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button_Sec.Visible = True
        Me.Button_Sec.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button_Sec.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Button_Sec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Sec.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Button_Sec.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button_Sec.Image = CType(resources.GetObject("Button_Sec.Image"), System.Drawing.Image)
        Me.Button_Sec.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Sec.Location = New System.Drawing.Point(430, 415)
        Me.Button_Sec.Name = "Button_Sec"
        Me.Button_Sec.Size = New System.Drawing.Size(120, 35)
        Me.Button_Sec.TabIndex = 3
        Me.Button_Sec.Text = ""
        Me.Button_Sec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button_Sec, "")
        Me.Button_Sec.UseVisualStyleBackColor = False
        '
        'Button_Vazgec
        '
        Me.Button_Vazgec.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_Vazgec.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Button_Vazgec.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button_Vazgec.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button_Vazgec.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Button_Vazgec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Vazgec.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Button_Vazgec.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button_Vazgec.Image = CType(resources.GetObject("Button_Vazgec.Image"), System.Drawing.Image)
        Me.Button_Vazgec.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Vazgec.Location = New System.Drawing.Point(556, 415)
        Me.Button_Vazgec.Name = "Button_Vazgec"
        Me.Button_Vazgec.Size = New System.Drawing.Size(116, 35)
        Me.Button_Vazgec.TabIndex = 4
        Me.Button_Vazgec.Text = ""
        Me.Button_Vazgec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button_Vazgec, "")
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
        Me.BTN_EKLE.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.BTN_EKLE.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.BTN_EKLE.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BTN_EKLE.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.BTN_EKLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_EKLE.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BTN_EKLE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BTN_EKLE.Image = CType(resources.GetObject("BTN_EKLE.Image"), System.Drawing.Image)
        Me.BTN_EKLE.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTN_EKLE.Location = New System.Drawing.Point(12, 415)
        Me.BTN_EKLE.Name = "BTN_EKLE"
        Me.BTN_EKLE.Size = New System.Drawing.Size(120, 35)
        Me.BTN_EKLE.TabIndex = 5
        Me.BTN_EKLE.Text = ""
        Me.BTN_EKLE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.BTN_EKLE, "")
        Me.BTN_EKLE.UseVisualStyleBackColor = False
        '
        'CARI_SEC
        '
        Me.AcceptButton = Me.BTN_SORGULA
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(684, 461)
        Me.Controls.Add(Me.BTN_EKLE)
        Me.Controls.Add(Me.Button_Sec)
        Me.Controls.Add(Me.Button_Vazgec)
        Me.Controls.Add(Me.PANEL_TANIMLAR_BAR)
        Me.Controls.Add(Me.DGV_CARI)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(700, 500)
        Me.MaximizeBox = False
        Me.Name = "CARI_SEC"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = ""
        Me.PANEL_TANIMLAR_BAR.ResumeLayout(False)
        Me.PANEL_TANIMLAR_BAR.PerformLayout()
        CType(Me.DGV_CARI, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button_Sec As System.Windows.Forms.Button
    Friend WithEvents VSeperator2 As ElleFen.ContextManager
    Friend WithEvents Button_DetayliAra As System.Windows.Forms.Button
    Friend WithEvents BTN_SORGULA As System.Windows.Forms.Button
    Friend WithEvents LABEL_FORMBILGI As System.Windows.Forms.Label
    Friend WithEvents TEXT1 As System.Windows.Forms.TextBox
    Friend WithEvents Button_Vazgec As System.Windows.Forms.Button
    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents DGV_CARI As System.Windows.Forms.DataGridView
    Friend WithEvents C_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_KODU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_YETKILI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents BTN_EKLE As System.Windows.Forms.Button
End Class
End Namespace
