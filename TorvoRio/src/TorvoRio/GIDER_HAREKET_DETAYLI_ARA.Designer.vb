Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GIDER_HAREKET_DETAYLI_ARA
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.PANEL_TANIMLAR_BAR = New System.Windows.Forms.Panel()
        Me.LABEL_FORMBILGI = New System.Windows.Forms.Label()
        Me.Button_Vazgec = New System.Windows.Forms.Button()
        Me.Button_Ara = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DT_TARIH2 = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DT_TARIH1 = New System.Windows.Forms.DateTimePicker()
        Me.Combo_Gider = New DC_COMBO()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Text_IslemNo = New DC_TEXT()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Text_Aciklama = New DC_TEXT()
        Me.Combo_Kasa = New DC_COMBO()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Combo_Banka = New DC_COMBO()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Text_Tutar2 = New DCF_TEXT()
        Me.TextTutar1 = New DCF_TEXT()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button_GiderSec = New System.Windows.Forms.Button()
        Me.Button_BankaSec = New System.Windows.Forms.Button()
        Me.Button_KasaSec = New System.Windows.Forms.Button()
        Me.Check_TarihEkle = New System.Windows.Forms.CheckBox()
        Me.PANEL_TANIMLAR_BAR.SuspendLayout()
        Me.SuspendLayout()
        '
        'PANEL_TANIMLAR_BAR
        '
        Me.PANEL_TANIMLAR_BAR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.LABEL_FORMBILGI)
        Me.PANEL_TANIMLAR_BAR.Dock = System.Windows.Forms.DockStyle.Top
        Me.PANEL_TANIMLAR_BAR.Location = New System.Drawing.Point(0, 0)
        Me.PANEL_TANIMLAR_BAR.Name = "PANEL_TANIMLAR_BAR"
        Me.PANEL_TANIMLAR_BAR.Size = New System.Drawing.Size(430, 30)
        Me.PANEL_TANIMLAR_BAR.TabIndex = 0
        '
        'LABEL_FORMBILGI
        '
        Me.LABEL_FORMBILGI.BackColor = System.Drawing.Color.Transparent
        Me.LABEL_FORMBILGI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LABEL_FORMBILGI.Location = New System.Drawing.Point(0, 0)
        Me.LABEL_FORMBILGI.Name = "LABEL_FORMBILGI"
        Me.LABEL_FORMBILGI.Size = New System.Drawing.Size(430, 30)
        Me.LABEL_FORMBILGI.TabIndex = 0
        Me.LABEL_FORMBILGI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button_Vazgec
        '
        Me.Button_Vazgec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Vazgec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Vazgec.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Vazgec.Location = New System.Drawing.Point(290, 260)
        Me.Button_Vazgec.Name = "Button_Vazgec"
        Me.Button_Vazgec.Size = New System.Drawing.Size(90, 30)
        Me.Button_Vazgec.TabIndex = 13
        Me.Button_Vazgec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_Vazgec.UseVisualStyleBackColor = False
        '
        'Button_Ara
        '
        Me.Button_Ara.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Ara.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Ara.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Ara.Location = New System.Drawing.Point(194, 260)
        Me.Button_Ara.Name = "Button_Ara"
        Me.Button_Ara.Size = New System.Drawing.Size(90, 30)
        Me.Button_Ara.TabIndex = 12
        Me.Button_Ara.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_Ara.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(232, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(14, 13)
        Me.Label2.TabIndex = 14
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DT_TARIH2
        '
        Me.DT_TARIH2.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DT_TARIH2.Location = New System.Drawing.Point(248, 45)
        Me.DT_TARIH2.Name = "DT_TARIH2"
        Me.DT_TARIH2.Size = New System.Drawing.Size(102, 20)
        Me.DT_TARIH2.TabIndex = 2
        Me.DT_TARIH2.TabStop = False
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 13)
        Me.Label1.TabIndex = 15
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DT_TARIH1
        '
        Me.DT_TARIH1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DT_TARIH1.Location = New System.Drawing.Point(120, 45)
        Me.DT_TARIH1.Name = "DT_TARIH1"
        Me.DT_TARIH1.Size = New System.Drawing.Size(106, 20)
        Me.DT_TARIH1.TabIndex = 1
        Me.DT_TARIH1.TabStop = False
        '
        'Combo_Gider
        '
        Me.Combo_Gider.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_Gider.Location = New System.Drawing.Point(120, 75)
        Me.Combo_Gider.Name = "Combo_Gider"
        Me.Combo_Gider.Size = New System.Drawing.Size(230, 21)
        Me.Combo_Gider.TabIndex = 4
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(12, 78)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 13)
        Me.Label7.TabIndex = 16
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Text_IslemNo
        '
        Me.Text_IslemNo.Location = New System.Drawing.Point(120, 165)
        Me.Text_IslemNo.Name = "Text_IslemNo"
        Me.Text_IslemNo.Size = New System.Drawing.Size(230, 20)
        Me.Text_IslemNo.TabIndex = 8
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 168)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 13)
        Me.Label4.TabIndex = 17
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(12, 198)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 13)
        Me.Label9.TabIndex = 18
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Text_Aciklama
        '
        Me.Text_Aciklama.Location = New System.Drawing.Point(120, 195)
        Me.Text_Aciklama.Name = "Text_Aciklama"
        Me.Text_Aciklama.Size = New System.Drawing.Size(230, 20)
        Me.Text_Aciklama.TabIndex = 9
        '
        'Combo_Kasa
        '
        Me.Combo_Kasa.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_Kasa.Location = New System.Drawing.Point(120, 105)
        Me.Combo_Kasa.Name = "Combo_Kasa"
        Me.Combo_Kasa.Size = New System.Drawing.Size(230, 21)
        Me.Combo_Kasa.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 108)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 13)
        Me.Label3.TabIndex = 19
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Combo_Banka
        '
        Me.Combo_Banka.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_Banka.Location = New System.Drawing.Point(120, 135)
        Me.Combo_Banka.Name = "Combo_Banka"
        Me.Combo_Banka.Size = New System.Drawing.Size(230, 21)
        Me.Combo_Banka.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 138)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 13)
        Me.Label5.TabIndex = 20
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Text_Tutar2
        '
        Me.Text_Tutar2.Location = New System.Drawing.Point(248, 225)
        Me.Text_Tutar2.Name = "Text_Tutar2"
        Me.Text_Tutar2.Size = New System.Drawing.Size(102, 20)
        Me.Text_Tutar2.TabIndex = 11
        Me.Text_Tutar2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextTutar1
        '
        Me.TextTutar1.Location = New System.Drawing.Point(120, 225)
        Me.TextTutar1.Name = "TextTutar1"
        Me.TextTutar1.Size = New System.Drawing.Size(106, 20)
        Me.TextTutar1.TabIndex = 10
        Me.TextTutar1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(12, 228)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 13)
        Me.Label6.TabIndex = 21
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(232, 228)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(14, 13)
        Me.Label8.TabIndex = 22
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 100
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 100
        '
        'Button_GiderSec
        '
        Me.Button_GiderSec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_GiderSec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_GiderSec.Location = New System.Drawing.Point(356, 74)
        Me.Button_GiderSec.Name = "Button_GiderSec"
        Me.Button_GiderSec.Size = New System.Drawing.Size(24, 23)
        Me.Button_GiderSec.TabIndex = 23
        Me.Button_GiderSec.TabStop = False
        Me.Button_GiderSec.UseVisualStyleBackColor = False
        '
        'Button_BankaSec
        '
        Me.Button_BankaSec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_BankaSec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_BankaSec.Location = New System.Drawing.Point(356, 134)
        Me.Button_BankaSec.Name = "Button_BankaSec"
        Me.Button_BankaSec.Size = New System.Drawing.Size(24, 23)
        Me.Button_BankaSec.TabIndex = 24
        Me.Button_BankaSec.TabStop = False
        Me.Button_BankaSec.UseVisualStyleBackColor = False
        '
        'Button_KasaSec
        '
        Me.Button_KasaSec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_KasaSec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_KasaSec.Location = New System.Drawing.Point(356, 104)
        Me.Button_KasaSec.Name = "Button_KasaSec"
        Me.Button_KasaSec.Size = New System.Drawing.Size(24, 23)
        Me.Button_KasaSec.TabIndex = 25
        Me.Button_KasaSec.TabStop = False
        Me.Button_KasaSec.UseVisualStyleBackColor = False
        '
        'Check_TarihEkle
        '
        Me.Check_TarihEkle.Appearance = System.Windows.Forms.Appearance.Button
        Me.Check_TarihEkle.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Check_TarihEkle.FlatAppearance.BorderSize = 0
        Me.Check_TarihEkle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Check_TarihEkle.Location = New System.Drawing.Point(356, 44)
        Me.Check_TarihEkle.Name = "Check_TarihEkle"
        Me.Check_TarihEkle.Size = New System.Drawing.Size(60, 23)
        Me.Check_TarihEkle.TabIndex = 3
        Me.Check_TarihEkle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Check_TarihEkle.UseVisualStyleBackColor = False
        '
        'GIDER_HAREKET_DETAYLI_ARA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(430, 302)
        Me.Controls.Add(Me.Check_TarihEkle)
        Me.Controls.Add(Me.Button_KasaSec)
        Me.Controls.Add(Me.Button_BankaSec)
        Me.Controls.Add(Me.Button_GiderSec)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextTutar1)
        Me.Controls.Add(Me.Text_Tutar2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Combo_Banka)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Combo_Kasa)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Text_Aciklama)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Text_IslemNo)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Combo_Gider)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DT_TARIH2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DT_TARIH1)
        Me.Controls.Add(Me.Button_Vazgec)
        Me.Controls.Add(Me.Button_Ara)
        Me.Controls.Add(Me.PANEL_TANIMLAR_BAR)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "GIDER_HAREKET_DETAYLI_ARA"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.PANEL_TANIMLAR_BAR.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents Button_Vazgec As Button
    Friend WithEvents Button_Ara As Button
    Friend WithEvents PANEL_TANIMLAR_BAR As Panel
    Friend WithEvents LABEL_FORMBILGI As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents DT_TARIH2 As DateTimePicker
    Friend WithEvents Label1 As Label
    Friend WithEvents DT_TARIH1 As DateTimePicker
    Friend WithEvents Combo_Gider As DC_COMBO
    Friend WithEvents Label7 As Label
    Friend WithEvents Text_IslemNo As DC_TEXT
    Friend WithEvents Label4 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Text_Aciklama As DC_TEXT
    Friend WithEvents Combo_Kasa As DC_COMBO
    Friend WithEvents Label3 As Label
    Friend WithEvents Combo_Banka As DC_COMBO
    Friend WithEvents Label5 As Label
    Friend WithEvents Text_Tutar2 As DCF_TEXT
    Friend WithEvents TextTutar1 As DCF_TEXT
    Friend WithEvents Label6 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents Button_GiderSec As Button
    Friend WithEvents Button_BankaSec As Button
    Friend WithEvents Button_KasaSec As Button
    Friend WithEvents Check_TarihEkle As CheckBox
End Class
End Namespace
