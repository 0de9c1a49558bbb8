Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CEK_SENET_DETAYLI_ARA
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CEK_SENET_DETAYLI_ARA))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DT_TARIH2 = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DT_TARIH1 = New System.Windows.Forms.DateTimePicker()
        Me.Combo_Durum = New DC_COMBO()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Text_Numarasi = New DC_TEXT()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Combo_IslemTuru = New DC_COMBO()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Combo_Cari = New DC_COMBO()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Text_IslemNo = New DC_TEXT()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Text_Aciklama = New DC_TEXT()
        Me.Button_Vazgec = New System.Windows.Forms.Button()
        Me.Button_Ara = New System.Windows.Forms.Button()
        Me.PANEL_TANIMLAR_BAR = New System.Windows.Forms.Panel()
        Me.LABEL_FORMBILGI = New System.Windows.Forms.Label()
        Me.Button_CariSec = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Check_TarihEkle = New System.Windows.Forms.CheckBox()
        Me.PANEL_TANIMLAR_BAR.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label2.Location = New System.Drawing.Point(12, 233)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 21)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "Bitiş Tarihi"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DT_TARIH2
        '
        Me.DT_TARIH2.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DT_TARIH2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DT_TARIH2.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DT_TARIH2.Location = New System.Drawing.Point(118, 233)
        Me.DT_TARIH2.Name = "DT_TARIH2"
        Me.DT_TARIH2.Size = New System.Drawing.Size(120, 21)
        Me.DT_TARIH2.TabIndex = 9
        Me.DT_TARIH2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.DT_TARIH2, "Bitiş tarihi")
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label1.Location = New System.Drawing.Point(12, 206)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 21)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "Başlangıç Tarihi"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DT_TARIH1
        '
        Me.DT_TARIH1.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DT_TARIH1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DT_TARIH1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DT_TARIH1.Location = New System.Drawing.Point(118, 206)
        Me.DT_TARIH1.Name = "DT_TARIH1"
        Me.DT_TARIH1.Size = New System.Drawing.Size(120, 21)
        Me.DT_TARIH1.TabIndex = 8
        Me.DT_TARIH1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.DT_TARIH1, "Başlangıç tarihi")
        '
        'Combo_Durum
        '
        Me.Combo_Durum.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Durum.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Durum.BackColor = System.Drawing.Color.FromArgb(250, 250, 250)
        Me.Combo_Durum.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_Durum.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Combo_Durum.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Combo_Durum.FormattingEnabled = True
        Me.Combo_Durum.IntegralHeight = False
        Me.Combo_Durum.Location = New System.Drawing.Point(118, 98)
        Me.Combo_Durum.Name = "Combo_Durum"
        Me.Combo_Durum.Size = New System.Drawing.Size(300, 21)
        Me.Combo_Durum.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.Combo_Durum, "Durumu")
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label5.Location = New System.Drawing.Point(12, 125)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 21)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "Numarası"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Text_Numarasi
        '
        Me.Text_Numarasi.BackColor = System.Drawing.Color.FromArgb(250, 250, 250)
        Me.Text_Numarasi.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Text_Numarasi.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Text_Numarasi.HideSelection = False
        Me.Text_Numarasi.Location = New System.Drawing.Point(118, 125)
        Me.Text_Numarasi.Name = "Text_Numarasi"
        Me.Text_Numarasi.Size = New System.Drawing.Size(300, 21)
        Me.Text_Numarasi.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.Text_Numarasi, "Numarası")
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label6.Location = New System.Drawing.Point(12, 98)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 21)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Durumu"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label3.Location = New System.Drawing.Point(12, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 21)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "İşlem Türü"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Combo_IslemTuru
        '
        Me.Combo_IslemTuru.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_IslemTuru.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_IslemTuru.BackColor = System.Drawing.Color.FromArgb(250, 250, 250)
        Me.Combo_IslemTuru.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_IslemTuru.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Combo_IslemTuru.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Combo_IslemTuru.FormattingEnabled = True
        Me.Combo_IslemTuru.IntegralHeight = False
        Me.Combo_IslemTuru.Location = New System.Drawing.Point(118, 71)
        Me.Combo_IslemTuru.Name = "Combo_IslemTuru"
        Me.Combo_IslemTuru.Size = New System.Drawing.Size(300, 21)
        Me.Combo_IslemTuru.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.Combo_IslemTuru, "İşlem türü")
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label4.Location = New System.Drawing.Point(12, 44)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 21)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Cari"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Combo_Cari
        '
        Me.Combo_Cari.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Cari.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Cari.BackColor = System.Drawing.Color.FromArgb(250, 250, 250)
        Me.Combo_Cari.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_Cari.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Combo_Cari.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Combo_Cari.FormattingEnabled = True
        Me.Combo_Cari.IntegralHeight = False
        Me.Combo_Cari.Location = New System.Drawing.Point(118, 44)
        Me.Combo_Cari.Name = "Combo_Cari"
        Me.Combo_Cari.Size = New System.Drawing.Size(262, 21)
        Me.Combo_Cari.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.Combo_Cari, "Cari hesap")
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label7.Location = New System.Drawing.Point(12, 152)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 21)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "Çek / Senet No"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Text_IslemNo
        '
        Me.Text_IslemNo.BackColor = System.Drawing.Color.FromArgb(250, 250, 250)
        Me.Text_IslemNo.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Text_IslemNo.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Text_IslemNo.HideSelection = False
        Me.Text_IslemNo.Location = New System.Drawing.Point(118, 152)
        Me.Text_IslemNo.Name = "Text_IslemNo"
        Me.Text_IslemNo.Size = New System.Drawing.Size(300, 21)
        Me.Text_IslemNo.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.Text_IslemNo, "Çek / senet numarası")
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label9.Location = New System.Drawing.Point(12, 179)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 21)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Açıklama"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Text_Aciklama
        '
        Me.Text_Aciklama.BackColor = System.Drawing.Color.FromArgb(250, 250, 250)
        Me.Text_Aciklama.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Text_Aciklama.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Text_Aciklama.HideSelection = False
        Me.Text_Aciklama.Location = New System.Drawing.Point(118, 179)
        Me.Text_Aciklama.Name = "Text_Aciklama"
        Me.Text_Aciklama.Size = New System.Drawing.Size(300, 21)
        Me.Text_Aciklama.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.Text_Aciklama, "Açıklama")
        '
        'Button_Vazgec
        '
        Me.Button_Vazgec.BackColor = System.Drawing.Color.FromArgb(240, 240, 240)
        Me.Button_Vazgec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Vazgec.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(200, 200, 200)
        Me.Button_Vazgec.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(220, 220, 220)
        Me.Button_Vazgec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Vazgec.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Button_Vazgec.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Button_Vazgec.Image = CType(resources.GetObject("Button_Vazgec.Image"), System.Drawing.Image)
        Me.Button_Vazgec.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Vazgec.Location = New System.Drawing.Point(318, 268)
        Me.Button_Vazgec.Name = "Button_Vazgec"
        Me.Button_Vazgec.Size = New System.Drawing.Size(100, 32)
        Me.Button_Vazgec.TabIndex = 12
        Me.Button_Vazgec.Text = "Vazgeç"
        Me.Button_Vazgec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button_Vazgec, "Vazgeç (Esc)")
        Me.Button_Vazgec.UseVisualStyleBackColor = False
        '
        'Button_Ara
        '
        Me.Button_Ara.BackColor = System.Drawing.Color.FromArgb(240, 240, 240)
        Me.Button_Ara.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Ara.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(200, 200, 200)
        Me.Button_Ara.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(220, 220, 220)
        Me.Button_Ara.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Ara.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Button_Ara.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Button_Ara.Image = CType(resources.GetObject("Button_Ara.Image"), System.Drawing.Image)
        Me.Button_Ara.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Ara.Location = New System.Drawing.Point(212, 268)
        Me.Button_Ara.Name = "Button_Ara"
        Me.Button_Ara.Size = New System.Drawing.Size(100, 32)
        Me.Button_Ara.TabIndex = 11
        Me.Button_Ara.Text = "Ara"
        Me.Button_Ara.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button_Ara, "Ara (F10)")
        Me.Button_Ara.UseVisualStyleBackColor = False
        '
        'PANEL_TANIMLAR_BAR
        '
        Me.PANEL_TANIMLAR_BAR.BackColor = System.Drawing.Color.FromArgb(45, 62, 80)
        Me.PANEL_TANIMLAR_BAR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.LABEL_FORMBILGI)
        Me.PANEL_TANIMLAR_BAR.Dock = System.Windows.Forms.DockStyle.Top
        Me.PANEL_TANIMLAR_BAR.Location = New System.Drawing.Point(0, 0)
        Me.PANEL_TANIMLAR_BAR.Name = "PANEL_TANIMLAR_BAR"
        Me.PANEL_TANIMLAR_BAR.Size = New System.Drawing.Size(430, 32)
        Me.PANEL_TANIMLAR_BAR.TabIndex = 0
        '
        'LABEL_FORMBILGI
        '
        Me.LABEL_FORMBILGI.BackColor = System.Drawing.Color.Transparent
        Me.LABEL_FORMBILGI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LABEL_FORMBILGI.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LABEL_FORMBILGI.ForeColor = System.Drawing.Color.White
        Me.LABEL_FORMBILGI.Location = New System.Drawing.Point(0, 0)
        Me.LABEL_FORMBILGI.Name = "LABEL_FORMBILGI"
        Me.LABEL_FORMBILGI.Size = New System.Drawing.Size(430, 32)
        Me.LABEL_FORMBILGI.TabIndex = 0
        Me.LABEL_FORMBILGI.Text = "Çek / Senet Detaylı Arama"
        Me.LABEL_FORMBILGI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_CariSec
        '
        Me.Button_CariSec.BackColor = System.Drawing.Color.FromArgb(240, 240, 240)
        Me.Button_CariSec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CariSec.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(200, 200, 200)
        Me.Button_CariSec.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(220, 220, 220)
        Me.Button_CariSec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CariSec.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Button_CariSec.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Button_CariSec.Image = CType(resources.GetObject("Button_CariSec.Image"), System.Drawing.Image)
        Me.Button_CariSec.Location = New System.Drawing.Point(386, 43)
        Me.Button_CariSec.Name = "Button_CariSec"
        Me.Button_CariSec.Size = New System.Drawing.Size(32, 23)
        Me.Button_CariSec.TabIndex = 2
        Me.Button_CariSec.TabStop = False
        Me.Button_CariSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Button_CariSec.UseVisualStyleBackColor = False
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 100
        '
        'Check_TarihEkle
        '
        Me.Check_TarihEkle.Appearance = System.Windows.Forms.Appearance.Button
        Me.Check_TarihEkle.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Check_TarihEkle.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(200, 200, 200)
        Me.Check_TarihEkle.FlatAppearance.BorderSize = 1
        Me.Check_TarihEkle.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(200, 230, 200)
        Me.Check_TarihEkle.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(220, 220, 220)
        Me.Check_TarihEkle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Check_TarihEkle.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Check_TarihEkle.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Check_TarihEkle.Location = New System.Drawing.Point(250, 206)
        Me.Check_TarihEkle.Name = "Check_TarihEkle"
        Me.Check_TarihEkle.Size = New System.Drawing.Size(168, 48)
        Me.Check_TarihEkle.TabIndex = 10
        Me.Check_TarihEkle.Text = "Tarihe Göre Ara"
        Me.Check_TarihEkle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Check_TarihEkle, "Tarih aralığını aramaya ekle")
        Me.Check_TarihEkle.UseVisualStyleBackColor = False
        '
        'CEK_SENET_DETAYLI_ARA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(245, 245, 245)
        Me.ClientSize = New System.Drawing.Size(430, 312)
        Me.Controls.Add(Me.Check_TarihEkle)
        Me.Controls.Add(Me.Button_CariSec)
        Me.Controls.Add(Me.Button_Vazgec)
        Me.Controls.Add(Me.Button_Ara)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Text_Aciklama)
        Me.Controls.Add(Me.Text_IslemNo)
        Me.Controls.Add(Me.Combo_Cari)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Combo_Durum)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Text_Numarasi)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Combo_IslemTuru)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DT_TARIH2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DT_TARIH1)
        Me.Controls.Add(Me.PANEL_TANIMLAR_BAR)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CEK_SENET_DETAYLI_ARA"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.PANEL_TANIMLAR_BAR.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PANEL_TANIMLAR_BAR As Panel
    Friend WithEvents LABEL_FORMBILGI As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents DT_TARIH2 As DateTimePicker
    Friend WithEvents Label1 As Label
    Friend WithEvents DT_TARIH1 As DateTimePicker
    Friend WithEvents Combo_Durum As DC_COMBO
    Friend WithEvents Label5 As Label
    Friend WithEvents Text_Numarasi As DC_TEXT
    Friend WithEvents Label6 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Combo_IslemTuru As DC_COMBO
    Friend WithEvents Label4 As Label
    Friend WithEvents Combo_Cari As DC_COMBO
    Friend WithEvents Label7 As Label
    Friend WithEvents Text_IslemNo As DC_TEXT
    Friend WithEvents Label9 As Label
    Friend WithEvents Text_Aciklama As DC_TEXT
    Friend WithEvents Button_Vazgec As Button
    Friend WithEvents Button_Ara As Button
    Friend WithEvents Button_CariSec As Button
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents Check_TarihEkle As CheckBox
End Class
End Namespace
