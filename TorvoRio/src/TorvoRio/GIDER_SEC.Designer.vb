Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class GIDER_SEC
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GIDER_SEC))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PANEL_TANIMLAR_BAR = New System.Windows.Forms.Panel()
        Me.BTN_SORGULA = New System.Windows.Forms.Button()
        Me.LABEL_FORMBILGI = New System.Windows.Forms.Label()
        Me.TEXT1 = New System.Windows.Forms.TextBox()
        Me.DGV_GIDERLER = New System.Windows.Forms.DataGridView()
        Me.C_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_KODU = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_ADI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_ODEMEARALIGI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_TUTAR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button_Sec = New System.Windows.Forms.Button()
        Me.Button_Vazgec = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PANEL_TANIMLAR_BAR.SuspendLayout()
        CType(Me.DGV_GIDERLER, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PANEL_TANIMLAR_BAR
        '
        Me.PANEL_TANIMLAR_BAR.BackColor = System.Drawing.Color.FromArgb(41, 57, 85)
        Me.PANEL_TANIMLAR_BAR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.BTN_SORGULA)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.LABEL_FORMBILGI)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.TEXT1)
        Me.PANEL_TANIMLAR_BAR.Dock = System.Windows.Forms.DockStyle.Top
        Me.PANEL_TANIMLAR_BAR.Location = New System.Drawing.Point(0, 0)
        Me.PANEL_TANIMLAR_BAR.Name = "PANEL_TANIMLAR_BAR"
        Me.PANEL_TANIMLAR_BAR.Size = New System.Drawing.Size(584, 40)
        Me.PANEL_TANIMLAR_BAR.TabIndex = 2
        '
        'BTN_SORGULA
        '
        Me.BTN_SORGULA.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN_SORGULA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BTN_SORGULA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_SORGULA.FlatAppearance.BorderSize = 0
        Me.BTN_SORGULA.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(41, 57, 85)
        Me.BTN_SORGULA.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(61, 77, 105)
        Me.BTN_SORGULA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_SORGULA.Image = CType(resources.GetObject("BTN_SORGULA.Image"), System.Drawing.Image)
        Me.BTN_SORGULA.Location = New System.Drawing.Point(548, 6)
        Me.BTN_SORGULA.Name = "BTN_SORGULA"
        Me.BTN_SORGULA.Size = New System.Drawing.Size(28, 28)
        Me.BTN_SORGULA.TabIndex = 1
        Me.BTN_SORGULA.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BTN_SORGULA, "")
        Me.BTN_SORGULA.UseVisualStyleBackColor = False
        '
        'LABEL_FORMBILGI
        '
        Me.LABEL_FORMBILGI.BackColor = System.Drawing.Color.Transparent
        Me.LABEL_FORMBILGI.Dock = System.Windows.Forms.DockStyle.Left
        Me.LABEL_FORMBILGI.Font = New System.Drawing.Font("", 11.25!, System.Drawing.FontStyle.Bold)
        Me.LABEL_FORMBILGI.ForeColor = System.Drawing.Color.White
        Me.LABEL_FORMBILGI.Location = New System.Drawing.Point(0, 0)
        Me.LABEL_FORMBILGI.Name = "LABEL_FORMBILGI"
        Me.LABEL_FORMBILGI.Size = New System.Drawing.Size(220, 40)
        Me.LABEL_FORMBILGI.TabIndex = 0
        Me.LABEL_FORMBILGI.Text = ""
        Me.LABEL_FORMBILGI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TEXT1
        '
        Me.TEXT1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TEXT1.Font = New System.Drawing.Font("", 11.25!)
        Me.TEXT1.Location = New System.Drawing.Point(226, 8)
        Me.TEXT1.Name = "TEXT1"
        Me.TEXT1.Size = New System.Drawing.Size(316, 25)
        Me.TEXT1.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.TEXT1, "")
        '
        'DGV_GIDERLER
        '
        Me.DGV_GIDERLER.AllowUserToAddRows = False
        Me.DGV_GIDERLER.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.Font = New System.Drawing.Font("", 9.0!)
        Me.DGV_GIDERLER.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_GIDERLER.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV_GIDERLER.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("", 9.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_GIDERLER.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGV_GIDERLER.ColumnHeadersHeight = 30
        Me.DGV_GIDERLER.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV_GIDERLER.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C_ID, Me.C_KODU, Me.C_ADI, Me.C_ODEMEARALIGI, Me.C_TUTAR})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("", 9.0!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_GIDERLER.DefaultCellStyle = DataGridViewCellStyle3
        Me.DGV_GIDERLER.EnableHeadersVisualStyles = False
        Me.DGV_GIDERLER.GridColor = System.Drawing.Color.Silver
        Me.DGV_GIDERLER.Location = New System.Drawing.Point(0, 40)
        Me.DGV_GIDERLER.MultiSelect = False
        Me.DGV_GIDERLER.Name = "DGV_GIDERLER"
        Me.DGV_GIDERLER.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("", 9.0!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_GIDERLER.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DGV_GIDERLER.RowHeadersWidth = 20
        Me.DGV_GIDERLER.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("", 9.0!)
        Me.DGV_GIDERLER.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DGV_GIDERLER.RowTemplate.Height = 24
        Me.DGV_GIDERLER.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_GIDERLER.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_GIDERLER.Size = New System.Drawing.Size(584, 318)
        Me.DGV_GIDERLER.TabIndex = 1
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
        DataGridViewCellStyle6.Format = ""
        Me.C_KODU.DefaultCellStyle = DataGridViewCellStyle6
        Me.C_KODU.HeaderText = ""
        Me.C_KODU.Name = "C_KODU"
        Me.C_KODU.ReadOnly = True
        '
        'C_ADI
        '
        Me.C_ADI.HeaderText = ""
        Me.C_ADI.Name = "C_ADI"
        Me.C_ADI.ReadOnly = True
        Me.C_ADI.Width = 250
        '
        'C_ODEMEARALIGI
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C_ODEMEARALIGI.DefaultCellStyle = DataGridViewCellStyle7
        Me.C_ODEMEARALIGI.HeaderText = ""
        Me.C_ODEMEARALIGI.MinimumWidth = 100
        Me.C_ODEMEARALIGI.Name = "C_ODEMEARALIGI"
        Me.C_ODEMEARALIGI.ReadOnly = True
        Me.C_ODEMEARALIGI.Width = 120
        '
        'C_TUTAR
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.C_TUTAR.DefaultCellStyle = DataGridViewCellStyle8
        Me.C_TUTAR.HeaderText = ""
        Me.C_TUTAR.Name = "C_TUTAR"
        Me.C_TUTAR.ReadOnly = True
        '
        'Button_Sec
        '
        Me.Button_Sec.BackColor = System.Drawing.Color.FromArgb(41, 57, 85)
        Me.Button_Sec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Sec.Enabled = True
        Me.Button_Sec.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(41, 57, 85)
        Me.Button_Sec.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(61, 77, 105)
        Me.Button_Sec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Sec.Font = New System.Drawing.Font("", 9.75!)
        Me.Button_Sec.ForeColor = System.Drawing.Color.FromArgb(240, 240, 240)
        Me.Button_Sec.Image = CType(resources.GetObject("Button_Sec.Image"), System.Drawing.Image)
        Me.Button_Sec.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Sec.Location = New System.Drawing.Point(376, 364)
        Me.Button_Sec.Name = "Button_Sec"
        Me.Button_Sec.Size = New System.Drawing.Size(100, 36)
        Me.Button_Sec.TabIndex = 3
        Me.Button_Sec.Text = ""
        Me.Button_Sec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button_Sec, "")
        Me.Button_Sec.UseVisualStyleBackColor = False
        '
        'Button_Vazgec
        '
        Me.Button_Vazgec.BackColor = System.Drawing.Color.FromArgb(41, 57, 85)
        Me.Button_Vazgec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Vazgec.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button_Vazgec.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(41, 57, 85)
        Me.Button_Vazgec.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(61, 77, 105)
        Me.Button_Vazgec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Vazgec.Font = New System.Drawing.Font("", 9.75!)
        Me.Button_Vazgec.ForeColor = System.Drawing.Color.FromArgb(240, 240, 240)
        Me.Button_Vazgec.Image = CType(resources.GetObject("Button_Vazgec.Image"), System.Drawing.Image)
        Me.Button_Vazgec.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Vazgec.Location = New System.Drawing.Point(482, 364)
        Me.Button_Vazgec.Name = "Button_Vazgec"
        Me.Button_Vazgec.Size = New System.Drawing.Size(100, 36)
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
        'GIDER_SEC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(236, 240, 245)
        Me.CancelButton = Me.Button_Vazgec
        Me.ClientSize = New System.Drawing.Size(584, 406)
        Me.Controls.Add(Me.Button_Sec)
        Me.Controls.Add(Me.Button_Vazgec)
        Me.Controls.Add(Me.PANEL_TANIMLAR_BAR)
        Me.Controls.Add(Me.DGV_GIDERLER)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(600, 445)
        Me.MinimizeBox = False
        Me.Name = "GIDER_SEC"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.PANEL_TANIMLAR_BAR.ResumeLayout(False)
        Me.PANEL_TANIMLAR_BAR.PerformLayout()
        CType(Me.DGV_GIDERLER, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Button_Sec As Button
    Friend WithEvents Button_Vazgec As Button
    Friend WithEvents PANEL_TANIMLAR_BAR As Panel
    Friend WithEvents BTN_SORGULA As Button
    Friend WithEvents LABEL_FORMBILGI As Label
    Friend WithEvents TEXT1 As TextBox
    Friend WithEvents DGV_GIDERLER As DataGridView
    Friend WithEvents C_ID As DataGridViewTextBoxColumn
    Friend WithEvents C_KODU As DataGridViewTextBoxColumn
    Friend WithEvents C_ADI As DataGridViewTextBoxColumn
    Friend WithEvents C_ODEMEARALIGI As DataGridViewTextBoxColumn
    Friend WithEvents C_TUTAR As DataGridViewTextBoxColumn
    Friend WithEvents ToolTip1 As ToolTip
End Class
End Namespace
