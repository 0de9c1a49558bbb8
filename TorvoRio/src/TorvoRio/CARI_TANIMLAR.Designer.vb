Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CARI_TANIMLAR
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CARI_TANIMLAR))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Button_Kaydet = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Text_Grup = New DC_TEXT()
        Me.C_TUR_SIL = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.C_GRUP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_GRUP = New System.Windows.Forms.DataGridView()
        CType(Me.DGV_GRUP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(65, 105, 225)
        Me.Label14.Location = New System.Drawing.Point(4, 59)
        Me.Label14.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(51, 18)
        Me.Label14.TabIndex = 259
        Me.Label14.Text = "GRUP"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_Kaydet
        '
        Me.Button_Kaydet.BackColor = System.Drawing.Color.FromArgb(0, 255, 0)
        Me.Button_Kaydet.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Kaydet.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 192, 0)
        Me.Button_Kaydet.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(128, 255, 128)
        Me.Button_Kaydet.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Kaydet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!)
        Me.Button_Kaydet.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Button_Kaydet.Image = CType(resources.GetObject("Button_Kaydet.Image"), System.Drawing.Image)
        Me.Button_Kaydet.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Kaydet.Location = New System.Drawing.Point(237, 128)
        Me.Button_Kaydet.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.Button_Kaydet.Name = "Button_Kaydet"
        Me.Button_Kaydet.Size = New System.Drawing.Size(129, 39)
        Me.Button_Kaydet.TabIndex = 6
        Me.Button_Kaydet.Text = "KAYDET"
        Me.Button_Kaydet.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button_Kaydet, "Kaydet (Enter - Ctrl+S)")
        Me.Button_Kaydet.UseVisualStyleBackColor = False
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 100
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 100
        '
        'Text_Grup
        '
        Me.Text_Grup.BackColor = System.Drawing.Color.FromArgb(255, 255, 255)
        Me.Text_Grup.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.Text_Grup.ForeColor = System.Drawing.Color.FromArgb(65, 105, 225)
        Me.Text_Grup.HideSelection = False
        Me.Text_Grup.Location = New System.Drawing.Point(4, 86)
        Me.Text_Grup.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.Text_Grup.MaxLength = 0
        Me.Text_Grup.Name = "Text_Grup"
        Me.Text_Grup.Size = New System.Drawing.Size(362, 38)
        Me.Text_Grup.TabIndex = 261
        Me.Text_Grup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Text_Grup, "Grup adını yazınız")
        '
        'C_TUR_SIL
        '
        Me.C_TUR_SIL.HeaderText = "SIL"
        Me.C_TUR_SIL.Name = "C_TUR_SIL"
        Me.C_TUR_SIL.ReadOnly = True
        Me.C_TUR_SIL.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.C_TUR_SIL.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'C_GRUP
        '
        Me.C_GRUP.HeaderText = "GRUP"
        Me.C_GRUP.MinimumWidth = 6
        Me.C_GRUP.Name = "C_GRUP"
        Me.C_GRUP.ReadOnly = True
        Me.C_GRUP.Width = 280
        '
        'DGV_GRUP
        '
        Me.DGV_GRUP.AllowUserToAddRows = False
        Me.DGV_GRUP.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.DGV_GRUP.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_GRUP.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV_GRUP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_GRUP.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGV_GRUP.ColumnHeadersHeight = 25
        Me.DGV_GRUP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV_GRUP.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C_GRUP, Me.C_TUR_SIL})
        Me.DGV_GRUP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DGV_GRUP.Location = New System.Drawing.Point(4, 175)
        Me.DGV_GRUP.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.DGV_GRUP.MultiSelect = False
        Me.DGV_GRUP.Name = "DGV_GRUP"
        Me.DGV_GRUP.ReadOnly = True
        Me.DGV_GRUP.RowHeadersWidth = 51
        Me.DGV_GRUP.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.DGV_GRUP.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DGV_GRUP.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.DGV_GRUP.RowTemplate.Height = 30
        Me.DGV_GRUP.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_GRUP.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_GRUP.Size = New System.Drawing.Size(362, 151)
        Me.DGV_GRUP.TabIndex = 258
        '
        'CARI_TANIMLAR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.FromArgb(191, 205, 219)
        Me.ClientSize = New System.Drawing.Size(372, 329)
        Me.Controls.Add(Me.Text_Grup)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Button_Kaydet)
        Me.Controls.Add(Me.DGV_GRUP)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(6)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CARI_TANIMLAR"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CARI_TANIMLAR"
        CType(Me.DGV_GRUP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Text_Grup As DC_TEXT
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Button_Kaydet As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents C_TUR_SIL As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents C_GRUP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGV_GRUP As System.Windows.Forms.DataGridView
End Class
End Namespace
