Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FORM_DUYURU
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_DUYURU))
        Me.PANEL_TANIMLAR_BAR = New System.Windows.Forms.Panel()
        Me.LABEL_BASLIK = New System.Windows.Forms.Label()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.DGV_DUYURU = New System.Windows.Forms.DataGridView()
        Me.C_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_BASLIK = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button_Kontrol = New System.Windows.Forms.Button()
        Me.PANEL_TANIMLAR_BAR.SuspendLayout()
        CType(Me.DGV_DUYURU, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PANEL_TANIMLAR_BAR
        '
        Me.PANEL_TANIMLAR_BAR.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.PANEL_TANIMLAR_BAR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.LABEL_BASLIK)
        Me.PANEL_TANIMLAR_BAR.Dock = System.Windows.Forms.DockStyle.Top
        Me.PANEL_TANIMLAR_BAR.Location = New System.Drawing.Point(0, 0)
        Me.PANEL_TANIMLAR_BAR.Name = "PANEL_TANIMLAR_BAR"
        Me.PANEL_TANIMLAR_BAR.Size = New System.Drawing.Size(584, 40)
        Me.PANEL_TANIMLAR_BAR.TabIndex = 0
        '
        'LABEL_BASLIK
        '
        Me.LABEL_BASLIK.BackColor = System.Drawing.Color.Transparent
        Me.LABEL_BASLIK.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LABEL_BASLIK.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LABEL_BASLIK.ForeColor = System.Drawing.Color.White
        Me.LABEL_BASLIK.Location = New System.Drawing.Point(0, 0)
        Me.LABEL_BASLIK.Name = "LABEL_BASLIK"
        Me.LABEL_BASLIK.Size = New System.Drawing.Size(584, 40)
        Me.LABEL_BASLIK.TabIndex = 0
        Me.LABEL_BASLIK.Text = "DUYURULAR"
        Me.LABEL_BASLIK.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RichTextBox1.BackColor = System.Drawing.Color.White
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RichTextBox1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.RichTextBox1.Location = New System.Drawing.Point(236, 46)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(336, 403)
        Me.RichTextBox1.TabIndex = 2
        Me.RichTextBox1.Text = ""
        '
        'DGV_DUYURU
        '
        Me.DGV_DUYURU.AllowUserToAddRows = False
        Me.DGV_DUYURU.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.DGV_DUYURU.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_DUYURU.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DGV_DUYURU.BackgroundColor = System.Drawing.Color.White
        Me.DGV_DUYURU.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_DUYURU.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGV_DUYURU.ColumnHeadersHeight = 30
        Me.DGV_DUYURU.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV_DUYURU.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C_ID, Me.C_BASLIK})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_DUYURU.DefaultCellStyle = DataGridViewCellStyle3
        Me.DGV_DUYURU.EnableHeadersVisualStyles = False
        Me.DGV_DUYURU.GridColor = System.Drawing.Color.Gainsboro
        Me.DGV_DUYURU.Location = New System.Drawing.Point(12, 46)
        Me.DGV_DUYURU.MultiSelect = False
        Me.DGV_DUYURU.Name = "DGV_DUYURU"
        Me.DGV_DUYURU.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_DUYURU.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DGV_DUYURU.RowHeadersWidth = 20
        Me.DGV_DUYURU.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.DGV_DUYURU.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DGV_DUYURU.RowTemplate.Height = 25
        Me.DGV_DUYURU.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_DUYURU.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_DUYURU.Size = New System.Drawing.Size(218, 367)
        Me.DGV_DUYURU.TabIndex = 1
        '
        'C_ID
        '
        Me.C_ID.HeaderText = "ID"
        Me.C_ID.Name = "C_ID"
        Me.C_ID.ReadOnly = True
        Me.C_ID.Visible = False
        '
        'C_BASLIK
        '
        Me.C_BASLIK.HeaderText = "DUYURULAR"
        Me.C_BASLIK.MinimumWidth = 6
        Me.C_BASLIK.Name = "C_BASLIK"
        Me.C_BASLIK.ReadOnly = True
        Me.C_BASLIK.Width = 190
        '
        'Button_Kontrol
        '
        Me.Button_Kontrol.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button_Kontrol.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Button_Kontrol.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Kontrol.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Button_Kontrol.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.Button_Kontrol.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Kontrol.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Button_Kontrol.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button_Kontrol.Image = CType(resources.GetObject("Button_Kontrol.Image"), System.Drawing.Image)
        Me.Button_Kontrol.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Kontrol.Location = New System.Drawing.Point(12, 419)
        Me.Button_Kontrol.Name = "Button_Kontrol"
        Me.Button_Kontrol.Size = New System.Drawing.Size(218, 30)
        Me.Button_Kontrol.TabIndex = 3
        Me.Button_Kontrol.Text = "KONTROL ET"
        Me.Button_Kontrol.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_Kontrol.UseVisualStyleBackColor = False
        '
        'FORM_DUYURU
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(584, 461)
        Me.Controls.Add(Me.Button_Kontrol)
        Me.Controls.Add(Me.DGV_DUYURU)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.PANEL_TANIMLAR_BAR)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FORM_DUYURU"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.PANEL_TANIMLAR_BAR.ResumeLayout(False)
        CType(Me.DGV_DUYURU, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents LABEL_BASLIK As System.Windows.Forms.Label
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents DGV_DUYURU As System.Windows.Forms.DataGridView
    Friend WithEvents C_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_BASLIK As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button_Kontrol As System.Windows.Forms.Button
End Class
End Namespace
