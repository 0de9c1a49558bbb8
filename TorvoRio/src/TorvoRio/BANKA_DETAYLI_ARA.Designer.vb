Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class BANKA_DETAYLI_ARA
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer


#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BANKA_DETAYLI_ARA))
        Me.Text_IBANNo = New DC_TEXT()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Text_HesapNo = New DC_TEXT()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Text_BankaAdi = New DC_TEXT()
        Me.Text_Kodu = New DC_TEXT()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LABEL_FORMBILGI = New System.Windows.Forms.Label()
        Me.Combo_Filtre = New DC_COMBO()
        Me.Button_Vazgec = New System.Windows.Forms.Button()
        Me.Button_Ara = New System.Windows.Forms.Button()
        Me.Combo_Durum = New DC_COMBO()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PANEL_TANIMLAR_BAR = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Combo_HesapTuru = New DC_COMBO()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Text_HesapAdi = New DC_TEXT()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PANEL_TANIMLAR_BAR.SuspendLayout()
        Me.SuspendLayout()
        '
        'Text_IBANNo
        '
        Me.Text_IBANNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_IBANNo.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Text_IBANNo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text_IBANNo.KeyEnter = True
        Me.Text_IBANNo.Location = New System.Drawing.Point(567, 34)
        Me.Text_IBANNo.Name = "Text_IBANNo"
        Me.Text_IBANNo.Size = New System.Drawing.Size(278, 31)
        Me.Text_IBANNo.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.Text_IBANNo, "IBAN numarasına göre arama")
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(488, 39)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(76, 18)
        Me.Label17.TabIndex = 218
        Me.Label17.Text = "IBAN NO"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Text_HesapNo
        '
        Me.Text_HesapNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_HesapNo.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Text_HesapNo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text_HesapNo.KeyEnter = True
        Me.Text_HesapNo.Location = New System.Drawing.Point(567, 74)
        Me.Text_HesapNo.Name = "Text_HesapNo"
        Me.Text_HesapNo.Size = New System.Drawing.Size(278, 31)
        Me.Text_HesapNo.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.Text_HesapNo, "Hesap numarasına göre arama")
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(488, 79)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(76, 18)
        Me.Label14.TabIndex = 219
        Me.Label14.Text = "HESAP NO"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Text_BankaAdi
        '
        Me.Text_BankaAdi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_BankaAdi.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Text_BankaAdi.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text_BankaAdi.KeyEnter = True
        Me.Text_BankaAdi.Location = New System.Drawing.Point(138, 74)
        Me.Text_BankaAdi.Name = "Text_BankaAdi"
        Me.Text_BankaAdi.Size = New System.Drawing.Size(279, 31)
        Me.Text_BankaAdi.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.Text_BankaAdi, "Banka adına göre arama")
        '
        'Text_Kodu
        '
        Me.Text_Kodu.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_Kodu.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Text_Kodu.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text_Kodu.KeyEnter = True
        Me.Text_Kodu.Location = New System.Drawing.Point(138, 34)
        Me.Text_Kodu.Name = "Text_Kodu"
        Me.Text_Kodu.Size = New System.Drawing.Size(279, 31)
        Me.Text_Kodu.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.Text_Kodu, "Koda göre arama")
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(63, 39)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(68, 18)
        Me.Label10.TabIndex = 223
        Me.Label10.Text = "KODU"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(63, 78)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 18)
        Me.Label2.TabIndex = 224
        Me.Label2.Text = "BANKA ADI"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(84, 157)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(47, 18)
        Me.Label4.TabIndex = 226
        Me.Label4.Text = "DURUM"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LABEL_FORMBILGI
        '
        Me.LABEL_FORMBILGI.BackColor = System.Drawing.Color.Transparent
        Me.LABEL_FORMBILGI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LABEL_FORMBILGI.Font = New System.Drawing.Font("Calibri", 11.5!, System.Drawing.FontStyle.Bold)
        Me.LABEL_FORMBILGI.ForeColor = System.Drawing.Color.White
        Me.LABEL_FORMBILGI.Location = New System.Drawing.Point(0, 0)
        Me.LABEL_FORMBILGI.Name = "LABEL_FORMBILGI"
        Me.LABEL_FORMBILGI.Size = New System.Drawing.Size(866, 27)
        Me.LABEL_FORMBILGI.TabIndex = 0
        Me.LABEL_FORMBILGI.Text = "BANKA DETAYLI ARAMA"
        Me.LABEL_FORMBILGI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Combo_Filtre
        '
        Me.Combo_Filtre.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Combo_Filtre.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_Filtre.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Combo_Filtre.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Combo_Filtre.FormattingEnabled = True
        Me.Combo_Filtre.Items.AddRange(New Object() {"", "BAŞLAYAN", "İÇEREN", "BİTEN"})
        Me.Combo_Filtre.KeyEnter = True
        Me.Combo_Filtre.Kilitli = False
        Me.Combo_Filtre.Location = New System.Drawing.Point(567, 152)
        Me.Combo_Filtre.Name = "Combo_Filtre"
        Me.Combo_Filtre.Size = New System.Drawing.Size(279, 29)
        Me.Combo_Filtre.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.Combo_Filtre, "Arama şekli")
        '
        'Button_Vazgec
        '
        Me.Button_Vazgec.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button_Vazgec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Vazgec.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button_Vazgec.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button_Vazgec.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Vazgec.Font = New System.Drawing.Font("Calibri", 11.25!)
        Me.Button_Vazgec.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button_Vazgec.Image = CType(resources.GetObject("Button_Vazgec.Image"), System.Drawing.Image)
        Me.Button_Vazgec.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Vazgec.Location = New System.Drawing.Point(222, 184)
        Me.Button_Vazgec.Name = "Button_Vazgec"
        Me.Button_Vazgec.Size = New System.Drawing.Size(180, 54)
        Me.Button_Vazgec.TabIndex = 17
        Me.Button_Vazgec.Text = "Vazgeç (ESC)"
        Me.Button_Vazgec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button_Vazgec, "Aramadan vazgeç")
        Me.Button_Vazgec.UseVisualStyleBackColor = False
        '
        'Button_Ara
        '
        Me.Button_Ara.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button_Ara.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Ara.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button_Ara.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button_Ara.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Ara.Font = New System.Drawing.Font("Calibri", 11.25!)
        Me.Button_Ara.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button_Ara.Image = CType(resources.GetObject("Button_Ara.Image"), System.Drawing.Image)
        Me.Button_Ara.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Ara.Location = New System.Drawing.Point(30, 184)
        Me.Button_Ara.Name = "Button_Ara"
        Me.Button_Ara.Size = New System.Drawing.Size(180, 54)
        Me.Button_Ara.TabIndex = 16
        Me.Button_Ara.Text = "Ara (ENTER)"
        Me.Button_Ara.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button_Ara, "Kriterlere göre ara")
        Me.Button_Ara.UseVisualStyleBackColor = False
        '
        'Combo_Durum
        '
        Me.Combo_Durum.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Combo_Durum.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_Durum.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Combo_Durum.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Combo_Durum.FormattingEnabled = True
        Me.Combo_Durum.KeyEnter = True
        Me.Combo_Durum.Kilitli = False
        Me.Combo_Durum.Location = New System.Drawing.Point(137, 152)
        Me.Combo_Durum.Name = "Combo_Durum"
        Me.Combo_Durum.Size = New System.Drawing.Size(280, 29)
        Me.Combo_Durum.TabIndex = 18
        Me.ToolTip1.SetToolTip(Me.Combo_Durum, "Hesap durumu")
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Calibri", 11.0!)
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(480, 157)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(84, 21)
        Me.Label5.TabIndex = 233
        Me.Label5.Text = "FİLTRE"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PANEL_TANIMLAR_BAR
        '
        Me.PANEL_TANIMLAR_BAR.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.PANEL_TANIMLAR_BAR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.LABEL_FORMBILGI)
        Me.PANEL_TANIMLAR_BAR.Dock = System.Windows.Forms.DockStyle.Top
        Me.PANEL_TANIMLAR_BAR.Location = New System.Drawing.Point(0, 0)
        Me.PANEL_TANIMLAR_BAR.Name = "PANEL_TANIMLAR_BAR"
        Me.PANEL_TANIMLAR_BAR.Size = New System.Drawing.Size(866, 27)
        Me.PANEL_TANIMLAR_BAR.TabIndex = 234
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(68, 117)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 18)
        Me.Label1.TabIndex = 235
        Me.Label1.Text = "HESAP TÜRÜ"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Combo_HesapTuru
        '
        Me.Combo_HesapTuru.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Combo_HesapTuru.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_HesapTuru.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Combo_HesapTuru.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Combo_HesapTuru.FormattingEnabled = True
        Me.Combo_HesapTuru.Items.AddRange(New Object() {"", "VADESİZ", "VADELİ", "KREDİ"})
        Me.Combo_HesapTuru.KeyEnter = True
        Me.Combo_HesapTuru.Kilitli = False
        Me.Combo_HesapTuru.Location = New System.Drawing.Point(137, 113)
        Me.Combo_HesapTuru.Name = "Combo_HesapTuru"
        Me.Combo_HesapTuru.Size = New System.Drawing.Size(279, 29)
        Me.Combo_HesapTuru.TabIndex = 236
        Me.ToolTip1.SetToolTip(Me.Combo_HesapTuru, "Hesap türü")
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(489, 118)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(75, 20)
        Me.Label3.TabIndex = 237
        Me.Label3.Text = "HESAP ADI"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Text_HesapAdi
        '
        Me.Text_HesapAdi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_HesapAdi.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Text_HesapAdi.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text_HesapAdi.KeyEnter = True
        Me.Text_HesapAdi.Location = New System.Drawing.Point(567, 113)
        Me.Text_HesapAdi.Name = "Text_HesapAdi"
        Me.Text_HesapAdi.Size = New System.Drawing.Size(278, 31)
        Me.Text_HesapAdi.TabIndex = 238
        Me.ToolTip1.SetToolTip(Me.Text_HesapAdi, "Hesap adına göre arama")
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 100
        '
        'BANKA_DETAYLI_ARA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(866, 268)
        Me.Controls.Add(Me.Text_HesapAdi)
        Me.Controls.Add(Me.Combo_HesapTuru)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Text_IBANNo)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Text_HesapNo)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Text_BankaAdi)
        Me.Controls.Add(Me.Text_Kodu)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Combo_Filtre)
        Me.Controls.Add(Me.Button_Vazgec)
        Me.Controls.Add(Me.Button_Ara)
        Me.Controls.Add(Me.Combo_Durum)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PANEL_TANIMLAR_BAR)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "BANKA_DETAYLI_ARA"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.PANEL_TANIMLAR_BAR.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Text_IBANNo As DC_TEXT
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Text_HesapNo As DC_TEXT
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Text_BankaAdi As DC_TEXT
    Friend WithEvents Text_Kodu As DC_TEXT
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LABEL_FORMBILGI As System.Windows.Forms.Label
    Friend WithEvents Combo_Filtre As DC_COMBO
    Friend WithEvents Button_Vazgec As System.Windows.Forms.Button
    Friend WithEvents Button_Ara As System.Windows.Forms.Button
    Friend WithEvents Combo_Durum As DC_COMBO
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Combo_HesapTuru As DC_COMBO
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Text_HesapAdi As DC_TEXT
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

#End Region

End Class
End Namespace
