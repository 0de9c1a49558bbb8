Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DESTEK_TALEP
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DESTEK_TALEP))
        Me.PANEL_TANIMLAR_BAR = New System.Windows.Forms.Panel()
        Me.LABEL_FORMBILGI = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.UsernameLabel = New System.Windows.Forms.Label()
        Me.CheckBox_Destek = New System.Windows.Forms.CheckBox()
        Me.COMBO_BILDIRIM = New DC_COMBO()
        Me.Text_Aciklama = New DC_TEXT()
        Me.BTN_OK = New System.Windows.Forms.Button()
        Me.Button_Vazgec = New System.Windows.Forms.Button()
        Me.PANEL_TANIMLAR_BAR.SuspendLayout()
        Me.SuspendLayout()
        '
        'PANEL_TANIMLAR_BAR
        '
        Me.PANEL_TANIMLAR_BAR.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.PANEL_TANIMLAR_BAR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.LABEL_FORMBILGI)
        Me.PANEL_TANIMLAR_BAR.Dock = System.Windows.Forms.DockStyle.Top
        Me.PANEL_TANIMLAR_BAR.Location = New System.Drawing.Point(0, 0)
        Me.PANEL_TANIMLAR_BAR.Name = "PANEL_TANIMLAR_BAR"
        Me.PANEL_TANIMLAR_BAR.Size = New System.Drawing.Size(434, 40)
        Me.PANEL_TANIMLAR_BAR.TabIndex = 0
        '
        'LABEL_FORMBILGI
        '
        Me.LABEL_FORMBILGI.BackColor = System.Drawing.Color.Transparent
        Me.LABEL_FORMBILGI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LABEL_FORMBILGI.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LABEL_FORMBILGI.ForeColor = System.Drawing.Color.White
        Me.LABEL_FORMBILGI.Location = New System.Drawing.Point(0, 0)
        Me.LABEL_FORMBILGI.Name = "LABEL_FORMBILGI"
        Me.LABEL_FORMBILGI.Size = New System.Drawing.Size(434, 40)
        Me.LABEL_FORMBILGI.TabIndex = 0
        Me.LABEL_FORMBILGI.Text = "DESTEK TALEBİ"
        Me.LABEL_FORMBILGI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(12, 90)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 23)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Açıklama"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UsernameLabel
        '
        Me.UsernameLabel.AutoSize = False
        Me.UsernameLabel.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.UsernameLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.UsernameLabel.Location = New System.Drawing.Point(12, 55)
        Me.UsernameLabel.Name = "UsernameLabel"
        Me.UsernameLabel.Size = New System.Drawing.Size(100, 23)
        Me.UsernameLabel.TabIndex = 3
        Me.UsernameLabel.Text = "Bildirim Türü"
        Me.UsernameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_Destek
        '
        Me.CheckBox_Destek.AutoSize = True
        Me.CheckBox_Destek.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.CheckBox_Destek.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBox_Destek.Location = New System.Drawing.Point(118, 220)
        Me.CheckBox_Destek.Name = "CheckBox_Destek"
        Me.CheckBox_Destek.Size = New System.Drawing.Size(140, 21)
        Me.CheckBox_Destek.TabIndex = 5
        Me.CheckBox_Destek.Text = "Öncelikli destek"
        Me.CheckBox_Destek.UseVisualStyleBackColor = True
        '
        'COMBO_BILDIRIM
        '
        Me.COMBO_BILDIRIM.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_BILDIRIM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.COMBO_BILDIRIM.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.COMBO_BILDIRIM.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.COMBO_BILDIRIM.FormattingEnabled = True
        Me.COMBO_BILDIRIM.Items.AddRange(New Object() {"Hata Bildirimi", "Öneri / İstek"})
        Me.COMBO_BILDIRIM.IntegralHeight = False
        Me.COMBO_BILDIRIM.CausesValidation = True
        Me.COMBO_BILDIRIM.Location = New System.Drawing.Point(118, 55)
        Me.COMBO_BILDIRIM.Name = "COMBO_BILDIRIM"
        Me.COMBO_BILDIRIM.Size = New System.Drawing.Size(300, 25)
        Me.COMBO_BILDIRIM.TabIndex = 1
        '
        'Text_Aciklama
        '
        Me.Text_Aciklama.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Text_Aciklama.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Text_Aciklama.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text_Aciklama.HideSelection = False
        Me.Text_Aciklama.Location = New System.Drawing.Point(118, 90)
        Me.Text_Aciklama.Multiline = True
        Me.Text_Aciklama.Name = "Text_Aciklama"
        Me.Text_Aciklama.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Text_Aciklama.Size = New System.Drawing.Size(300, 120)
        Me.Text_Aciklama.TabIndex = 2
        '
        'BTN_OK
        '
        Me.BTN_OK.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.BTN_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_OK.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(28, Byte), Integer), CType(CType(28, Byte), Integer))
        Me.BTN_OK.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.BTN_OK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_OK.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.BTN_OK.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BTN_OK.Image = CType(resources.GetObject("BTN_OK.Image"), System.Drawing.Image)
        Me.BTN_OK.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTN_OK.Location = New System.Drawing.Point(218, 250)
        Me.BTN_OK.Name = "BTN_OK"
        Me.BTN_OK.Size = New System.Drawing.Size(97, 32)
        Me.BTN_OK.TabIndex = 6
        Me.BTN_OK.Text = "Gönder"
        Me.BTN_OK.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BTN_OK.UseVisualStyleBackColor = False
        '
        'Button_Vazgec
        '
        Me.Button_Vazgec.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Button_Vazgec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Vazgec.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(28, Byte), Integer), CType(CType(28, Byte), Integer))
        Me.Button_Vazgec.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Button_Vazgec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Vazgec.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Button_Vazgec.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button_Vazgec.Image = CType(resources.GetObject("Button_Vazgec.Image"), System.Drawing.Image)
        Me.Button_Vazgec.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Vazgec.Location = New System.Drawing.Point(321, 250)
        Me.Button_Vazgec.Name = "Button_Vazgec"
        Me.Button_Vazgec.Size = New System.Drawing.Size(97, 32)
        Me.Button_Vazgec.TabIndex = 7
        Me.Button_Vazgec.Text = "Vazgeç"
        Me.Button_Vazgec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_Vazgec.UseVisualStyleBackColor = False
        '
        'DESTEK_TALEP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(434, 295)
        Me.Controls.Add(Me.CheckBox_Destek)
        Me.Controls.Add(Me.COMBO_BILDIRIM)
        Me.Controls.Add(Me.UsernameLabel)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Text_Aciklama)
        Me.Controls.Add(Me.BTN_OK)
        Me.Controls.Add(Me.Button_Vazgec)
        Me.Controls.Add(Me.PANEL_TANIMLAR_BAR)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DESTEK_TALEP"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Destek Talebi"
        Me.PANEL_TANIMLAR_BAR.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents LABEL_FORMBILGI As System.Windows.Forms.Label
    Friend WithEvents BTN_OK As System.Windows.Forms.Button
    Friend WithEvents Button_Vazgec As System.Windows.Forms.Button
    Friend WithEvents Text_Aciklama As DC_TEXT
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents COMBO_BILDIRIM As DC_COMBO
    Friend WithEvents UsernameLabel As System.Windows.Forms.Label
    Friend WithEvents CheckBox_Destek As System.Windows.Forms.CheckBox
End Class
End Namespace
