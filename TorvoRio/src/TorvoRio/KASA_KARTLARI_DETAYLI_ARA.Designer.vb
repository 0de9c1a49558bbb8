Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KASA_KARTLARI_DETAYLI_ARA
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    'NOT: Aşağıdaki yordam Windows Form Tasarımcısı için gereklidir.
    'Windows Form Tasarımcısı kullanılarak değiştirilebilir.  
    'Kod düzenleyicisi kullanılarak değiştirmeyin.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(KASA_KARTLARI_DETAYLI_ARA))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Combo_Filtre = New TORVORIO.DC_COMBO()
        Me.Combo_Grup = New TORVORIO.DC_COMBO()
        Me.Text_StokAdi = New TORVORIO.DC_TEXT()
        Me.Text_Barkodu = New TORVORIO.DC_TEXT()
        Me.Combo_Tur = New TORVORIO.DC_COMBO()
        Me.Text_Kodu = New TORVORIO.DC_TEXT()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Combo_Durum = New TORVORIO.DC_COMBO()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button_Vazgec = New System.Windows.Forms.Button()
        Me.Button_Ara = New System.Windows.Forms.Button()
        Me.PANEL_TANIMLAR_BAR = New System.Windows.Forms.Panel()
        Me.LABEL_FORMBILGI = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PANEL_TANIMLAR_BAR.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label1.Location = New System.Drawing.Point(16, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 17)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "KODU"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Combo_Filtre
        '
        Me.Combo_Filtre.BackColor = System.Drawing.Color.FromArgb(250, 250, 250)
        Me.Combo_Filtre.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_Filtre.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Combo_Filtre.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Combo_Filtre.FormattingEnabled = True
        Me.Combo_Filtre.Items.AddRange(New Object() {"", "FİLTRE 1", "FİLTRE 2", "FİLTRE 3"})
        Me.Combo_Filtre.KayitZorunlu = False
        Me.Combo_Filtre.Kilitli = False
        Me.Combo_Filtre.Location = New System.Drawing.Point(92, 302)
        Me.Combo_Filtre.Name = "Combo_Filtre"
        Me.Combo_Filtre.Size = New System.Drawing.Size(375, 23)
        Me.Combo_Filtre.TabIndex = 7
        '
        'Combo_Grup
        '
        Me.Combo_Grup.BackColor = System.Drawing.Color.FromArgb(250, 250, 250)
        Me.Combo_Grup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_Grup.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Combo_Grup.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Combo_Grup.FormattingEnabled = True
        Me.Combo_Grup.KayitZorunlu = False
        Me.Combo_Grup.Kilitli = False
        Me.Combo_Grup.Location = New System.Drawing.Point(97, 88)
        Me.Combo_Grup.Name = "Combo_Grup"
        Me.Combo_Grup.Size = New System.Drawing.Size(576, 23)
        Me.Combo_Grup.TabIndex = 3
        '
        'Text_StokAdi
        '
        Me.Text_StokAdi.BackColor = System.Drawing.Color.FromArgb(250, 250, 250)
        Me.Text_StokAdi.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Text_StokAdi.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Text_StokAdi.HideSelection = False
        Me.Text_StokAdi.Location = New System.Drawing.Point(97, 64)
        Me.Text_StokAdi.Name = "Text_StokAdi"
        Me.Text_StokAdi.Size = New System.Drawing.Size(576, 23)
        Me.Text_StokAdi.TabIndex = 2
        '
        'Text_Barkodu
        '
        Me.Text_Barkodu.BackColor = System.Drawing.Color.FromArgb(250, 250, 250)
        Me.Text_Barkodu.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Text_Barkodu.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Text_Barkodu.HideSelection = False
        Me.Text_Barkodu.Location = New System.Drawing.Point(382, 42)
        Me.Text_Barkodu.Name = "Text_Barkodu"
        Me.Text_Barkodu.Size = New System.Drawing.Size(291, 23)
        Me.Text_Barkodu.TabIndex = 1
        '
        'Combo_Tur
        '
        Me.Combo_Tur.BackColor = System.Drawing.Color.FromArgb(250, 250, 250)
        Me.Combo_Tur.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_Tur.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Combo_Tur.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Combo_Tur.FormattingEnabled = True
        Me.Combo_Tur.KayitZorunlu = False
        Me.Combo_Tur.Kilitli = False
        Me.Combo_Tur.Location = New System.Drawing.Point(97, 111)
        Me.Combo_Tur.Name = "Combo_Tur"
        Me.Combo_Tur.Size = New System.Drawing.Size(576, 23)
        Me.Combo_Tur.TabIndex = 4
        '
        'Text_Kodu
        '
        Me.Text_Kodu.BackColor = System.Drawing.Color.FromArgb(250, 250, 250)
        Me.Text_Kodu.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Text_Kodu.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Text_Kodu.HideSelection = False
        Me.Text_Kodu.Location = New System.Drawing.Point(97, 42)
        Me.Text_Kodu.Name = "Text_Kodu"
        Me.Text_Kodu.Size = New System.Drawing.Size(172, 23)
        Me.Text_Kodu.TabIndex = 0
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label10.Location = New System.Drawing.Point(297, 42)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 17)
        Me.Label10.TabIndex = 136
        Me.Label10.Text = "BARKODU"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label9.Location = New System.Drawing.Point(6, 88)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(91, 17)
        Me.Label9.TabIndex = 148
        Me.Label9.Text = "GRUP"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label22.Location = New System.Drawing.Point(6, 65)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(90, 17)
        Me.Label22.TabIndex = 144
        Me.Label22.Text = "ADI"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label24.Location = New System.Drawing.Point(6, 111)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(90, 17)
        Me.Label24.TabIndex = 200
        Me.Label24.Text = "TÜRÜ"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label25.Location = New System.Drawing.Point(6, 134)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(90, 17)
        Me.Label25.TabIndex = 204
        Me.Label25.Text = "DURUMU"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Combo_Durum
        '
        Me.Combo_Durum.BackColor = System.Drawing.Color.FromArgb(250, 250, 250)
        Me.Combo_Durum.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_Durum.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Combo_Durum.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Combo_Durum.FormattingEnabled = True
        Me.Combo_Durum.KayitZorunlu = False
        Me.Combo_Durum.Kilitli = False
        Me.Combo_Durum.Location = New System.Drawing.Point(97, 134)
        Me.Combo_Durum.Name = "Combo_Durum"
        Me.Combo_Durum.Size = New System.Drawing.Size(161, 23)
        Me.Combo_Durum.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label5.Location = New System.Drawing.Point(8, 6)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(30, 30)
        Me.Label5.TabIndex = 168
        Me.Label5.Text = "Label5"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button_Vazgec
        '
        Me.Button_Vazgec.BackColor = System.Drawing.Color.FromArgb(240, 240, 240)
        Me.Button_Vazgec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Vazgec.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(180, 180, 180)
        Me.Button_Vazgec.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(220, 230, 240)
        Me.Button_Vazgec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Vazgec.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Button_Vazgec.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Button_Vazgec.Image = CType(resources.GetObject("Button_Vazgec.Image"), System.Drawing.Image)
        Me.Button_Vazgec.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Vazgec.Location = New System.Drawing.Point(748, 296)
        Me.Button_Vazgec.Name = "Button_Vazgec"
        Me.Button_Vazgec.Size = New System.Drawing.Size(105, 30)
        Me.Button_Vazgec.TabIndex = 19
        Me.Button_Vazgec.Text = "KAPAT"
        Me.Button_Vazgec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_Vazgec.UseVisualStyleBackColor = False
        '
        'Button_Ara
        '
        Me.Button_Ara.BackColor = System.Drawing.Color.FromArgb(240, 240, 240)
        Me.Button_Ara.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Ara.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(180, 180, 180)
        Me.Button_Ara.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(220, 230, 240)
        Me.Button_Ara.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Ara.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Button_Ara.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Button_Ara.Image = CType(resources.GetObject("Button_Ara.Image"), System.Drawing.Image)
        Me.Button_Ara.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Ara.Location = New System.Drawing.Point(12, 296)
        Me.Button_Ara.Name = "Button_Ara"
        Me.Button_Ara.Size = New System.Drawing.Size(105, 30)
        Me.Button_Ara.TabIndex = 18
        Me.Button_Ara.Text = "ARA"
        Me.Button_Ara.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_Ara.UseVisualStyleBackColor = False
        '
        'PANEL_TANIMLAR_BAR
        '
        Me.PANEL_TANIMLAR_BAR.BackColor = System.Drawing.Color.FromArgb(45, 85, 130)
        Me.PANEL_TANIMLAR_BAR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.LABEL_FORMBILGI)
        Me.PANEL_TANIMLAR_BAR.Dock = System.Windows.Forms.DockStyle.Top
        Me.PANEL_TANIMLAR_BAR.Location = New System.Drawing.Point(0, 0)
        Me.PANEL_TANIMLAR_BAR.Name = "PANEL_TANIMLAR_BAR"
        Me.PANEL_TANIMLAR_BAR.Size = New System.Drawing.Size(866, 42)
        Me.PANEL_TANIMLAR_BAR.TabIndex = 169
        '
        'LABEL_FORMBILGI
        '
        Me.LABEL_FORMBILGI.BackColor = System.Drawing.Color.Transparent
        Me.LABEL_FORMBILGI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LABEL_FORMBILGI.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LABEL_FORMBILGI.ForeColor = System.Drawing.Color.White
        Me.LABEL_FORMBILGI.Location = New System.Drawing.Point(0, 0)
        Me.LABEL_FORMBILGI.Name = "LABEL_FORMBILGI"
        Me.LABEL_FORMBILGI.Size = New System.Drawing.Size(866, 42)
        Me.LABEL_FORMBILGI.TabIndex = 128
        Me.LABEL_FORMBILGI.Text = "DETAYLI ARAMA"
        Me.LABEL_FORMBILGI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 100
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 100
        '
        'KASA_KARTLARI_DETAYLI_ARA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.FromArgb(245, 245, 245)
        Me.ClientSize = New System.Drawing.Size(866, 335)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Combo_Filtre)
        Me.Controls.Add(Me.Combo_Grup)
        Me.Controls.Add(Me.Text_StokAdi)
        Me.Controls.Add(Me.Text_Barkodu)
        Me.Controls.Add(Me.Combo_Tur)
        Me.Controls.Add(Me.Text_Kodu)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Button_Vazgec)
        Me.Controls.Add(Me.Button_Ara)
        Me.Controls.Add(Me.Combo_Durum)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PANEL_TANIMLAR_BAR)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "KASA_KARTLARI_DETAYLI_ARA"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.PANEL_TANIMLAR_BAR.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Combo_Filtre As TORVORIO.DC_COMBO
    Friend WithEvents LABEL_FORMBILGI As System.Windows.Forms.Label
    Friend WithEvents Combo_Grup As TORVORIO.DC_COMBO
    Friend WithEvents Text_StokAdi As TORVORIO.DC_TEXT
    Friend WithEvents Text_Barkodu As TORVORIO.DC_TEXT
    Friend WithEvents Combo_Tur As TORVORIO.DC_COMBO
    Friend WithEvents Text_Kodu As TORVORIO.DC_TEXT
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Button_Vazgec As System.Windows.Forms.Button
    Friend WithEvents Button_Ara As System.Windows.Forms.Button
    Friend WithEvents Combo_Durum As TORVORIO.DC_COMBO
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
End Namespace
