Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FATURA_DETAYLI_ARA
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FATURA_DETAYLI_ARA))
        Me.Button_Vazgec = New System.Windows.Forms.Button()
        Me.Button_Ara = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Text_Aciklama = New DC_TEXT()
        Me.Text_FaturaNo = New DC_TEXT()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Combo_FaturaTuru = New DC_COMBO()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DT_TARIH2 = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DT_TARIH1 = New System.Windows.Forms.DateTimePicker()
        Me.PANEL_TANIMLAR_BAR = New System.Windows.Forms.Panel()
        Me.LABEL_FORMBILGI = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Combo_Durum = New DC_COMBO()
        Me.Combo_Kdv = New DC_COMBO()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Combo_Cari = New DC_COMBO()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button_CariSec = New System.Windows.Forms.Button()
        Me.Check_TarihEkle = New System.Windows.Forms.CheckBox()
        Me.PANEL_TANIMLAR_BAR.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button_Vazgec
        '
        Me.Button_Vazgec.BackColor = System.Drawing.Color.FromArgb(240, 240, 240)
        Me.Button_Vazgec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Vazgec.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(180, 180, 180)
        Me.Button_Vazgec.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(220, 230, 240)
        Me.Button_Vazgec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Vazgec.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Button_Vazgec.ForeColor = System.Drawing.Color.FromArgb(40, 40, 40)
        Me.Button_Vazgec.Image = CType(resources.GetObject("Button_Vazgec.Image"), System.Drawing.Image)
        Me.Button_Vazgec.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Vazgec.Location = New System.Drawing.Point(322, 290)
        Me.Button_Vazgec.Name = "Button_Vazgec"
        Me.Button_Vazgec.Size = New System.Drawing.Size(100, 32)
        Me.Button_Vazgec.TabIndex = 11
        Me.Button_Vazgec.Text = ""
        Me.Button_Vazgec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button_Vazgec, "")
        Me.Button_Vazgec.UseVisualStyleBackColor = False
        '
        'Button_Ara
        '
        Me.Button_Ara.BackColor = System.Drawing.Color.FromArgb(240, 240, 240)
        Me.Button_Ara.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Ara.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(180, 180, 180)
        Me.Button_Ara.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(220, 230, 240)
        Me.Button_Ara.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Ara.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Button_Ara.ForeColor = System.Drawing.Color.FromArgb(40, 40, 40)
        Me.Button_Ara.Image = CType(resources.GetObject("Button_Ara.Image"), System.Drawing.Image)
        Me.Button_Ara.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Ara.Location = New System.Drawing.Point(212, 290)
        Me.Button_Ara.Name = "Button_Ara"
        Me.Button_Ara.Size = New System.Drawing.Size(100, 32)
        Me.Button_Ara.TabIndex = 10
        Me.Button_Ara.Text = ""
        Me.Button_Ara.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button_Ara, "")
        Me.Button_Ara.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(40, 40, 40)
        Me.Label9.Location = New System.Drawing.Point(12, 255)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(110, 22)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = ""
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Text_Aciklama
        '
        Me.Text_Aciklama.BackColor = System.Drawing.Color.White
        Me.Text_Aciklama.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Text_Aciklama.ForeColor = System.Drawing.Color.FromArgb(40, 40, 40)
        Me.Text_Aciklama.HideSelection = False
        Me.Text_Aciklama.Location = New System.Drawing.Point(128, 195)
        Me.Text_Aciklama.Name = "Text_Aciklama"
        Me.Text_Aciklama.Size = New System.Drawing.Size(294, 21)
        Me.Text_Aciklama.TabIndex = 6
        '
        'Text_FaturaNo
        '
        Me.Text_FaturaNo.BackColor = System.Drawing.Color.White
        Me.Text_FaturaNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text_FaturaNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Text_FaturaNo.ForeColor = System.Drawing.Color.FromArgb(40, 40, 40)
        Me.Text_FaturaNo.HideSelection = False
        Me.Text_FaturaNo.Location = New System.Drawing.Point(128, 75)
        Me.Text_FaturaNo.Name = "Text_FaturaNo"
        Me.Text_FaturaNo.Size = New System.Drawing.Size(294, 21)
        Me.Text_FaturaNo.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.Text_FaturaNo, "")
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(40, 40, 40)
        Me.Label4.Location = New System.Drawing.Point(12, 195)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 22)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = ""
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(40, 40, 40)
        Me.Label3.Location = New System.Drawing.Point(12, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 22)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = ""
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Combo_FaturaTuru
        '
        Me.Combo_FaturaTuru.BackColor = System.Drawing.Color.White
        Me.Combo_FaturaTuru.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_FaturaTuru.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Combo_FaturaTuru.ForeColor = System.Drawing.Color.FromArgb(40, 40, 40)
        Me.Combo_FaturaTuru.FormattingEnabled = True
        Me.Combo_FaturaTuru.IntegralHeight = False
        Me.Combo_FaturaTuru.TabStop = True
        Me.Combo_FaturaTuru.Location = New System.Drawing.Point(128, 45)
        Me.Combo_FaturaTuru.Name = "Combo_FaturaTuru"
        Me.Combo_FaturaTuru.Size = New System.Drawing.Size(294, 23)
        Me.Combo_FaturaTuru.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.Combo_FaturaTuru, "")
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(40, 40, 40)
        Me.Label2.Location = New System.Drawing.Point(12, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 22)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = ""
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DT_TARIH2
        '
        Me.DT_TARIH2.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DT_TARIH2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.DT_TARIH2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DT_TARIH2.Location = New System.Drawing.Point(128, 255)
        Me.DT_TARIH2.Name = "DT_TARIH2"
        Me.DT_TARIH2.Size = New System.Drawing.Size(140, 21)
        Me.DT_TARIH2.TabIndex = 9
        Me.DT_TARIH2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.DT_TARIH2, "")
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(40, 40, 40)
        Me.Label1.Location = New System.Drawing.Point(12, 225)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 22)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = ""
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DT_TARIH1
        '
        Me.DT_TARIH1.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DT_TARIH1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.DT_TARIH1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DT_TARIH1.Location = New System.Drawing.Point(128, 225)
        Me.DT_TARIH1.Name = "DT_TARIH1"
        Me.DT_TARIH1.Size = New System.Drawing.Size(140, 21)
        Me.DT_TARIH1.TabIndex = 7
        Me.DT_TARIH1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.DT_TARIH1, "")
        '
        'PANEL_TANIMLAR_BAR
        '
        Me.PANEL_TANIMLAR_BAR.BackColor = System.Drawing.Color.FromArgb(45, 62, 80)
        Me.PANEL_TANIMLAR_BAR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.LABEL_FORMBILGI)
        Me.PANEL_TANIMLAR_BAR.Dock = System.Windows.Forms.DockStyle.Top
        Me.PANEL_TANIMLAR_BAR.Location = New System.Drawing.Point(0, 0)
        Me.PANEL_TANIMLAR_BAR.Name = "PANEL_TANIMLAR_BAR"
        Me.PANEL_TANIMLAR_BAR.Size = New System.Drawing.Size(434, 32)
        Me.PANEL_TANIMLAR_BAR.TabIndex = 20
        '
        'LABEL_FORMBILGI
        '
        Me.LABEL_FORMBILGI.BackColor = System.Drawing.Color.Transparent
        Me.LABEL_FORMBILGI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LABEL_FORMBILGI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LABEL_FORMBILGI.ForeColor = System.Drawing.Color.White
        Me.LABEL_FORMBILGI.Location = New System.Drawing.Point(0, 0)
        Me.LABEL_FORMBILGI.Name = "LABEL_FORMBILGI"
        Me.LABEL_FORMBILGI.Size = New System.Drawing.Size(434, 32)
        Me.LABEL_FORMBILGI.TabIndex = 0
        Me.LABEL_FORMBILGI.Text = ""
        Me.LABEL_FORMBILGI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(40, 40, 40)
        Me.Label5.Location = New System.Drawing.Point(12, 135)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(110, 22)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = ""
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(40, 40, 40)
        Me.Label6.Location = New System.Drawing.Point(12, 165)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(110, 22)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = ""
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Combo_Durum
        '
        Me.Combo_Durum.BackColor = System.Drawing.Color.White
        Me.Combo_Durum.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_Durum.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Combo_Durum.ForeColor = System.Drawing.Color.FromArgb(40, 40, 40)
        Me.Combo_Durum.FormattingEnabled = True
        Me.Combo_Durum.IntegralHeight = False
        Me.Combo_Durum.TabStop = True
        Me.Combo_Durum.Location = New System.Drawing.Point(128, 135)
        Me.Combo_Durum.Name = "Combo_Durum"
        Me.Combo_Durum.Size = New System.Drawing.Size(294, 23)
        Me.Combo_Durum.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.Combo_Durum, "")
        '
        'Combo_Kdv
        '
        Me.Combo_Kdv.BackColor = System.Drawing.Color.White
        Me.Combo_Kdv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_Kdv.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Combo_Kdv.ForeColor = System.Drawing.Color.FromArgb(40, 40, 40)
        Me.Combo_Kdv.FormattingEnabled = True
        Me.Combo_Kdv.IntegralHeight = False
        Me.Combo_Kdv.TabStop = True
        Me.Combo_Kdv.Location = New System.Drawing.Point(128, 165)
        Me.Combo_Kdv.Name = "Combo_Kdv"
        Me.Combo_Kdv.Size = New System.Drawing.Size(294, 23)
        Me.Combo_Kdv.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.Combo_Kdv, "")
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(40, 40, 40)
        Me.Label7.Location = New System.Drawing.Point(12, 105)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(110, 22)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = ""
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Combo_Cari
        '
        Me.Combo_Cari.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Cari.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Cari.BackColor = System.Drawing.Color.White
        Me.Combo_Cari.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_Cari.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Combo_Cari.ForeColor = System.Drawing.Color.FromArgb(40, 40, 40)
        Me.Combo_Cari.FormattingEnabled = True
        Me.Combo_Cari.IntegralHeight = False
        Me.Combo_Cari.TabStop = True
        Me.Combo_Cari.Location = New System.Drawing.Point(128, 105)
        Me.Combo_Cari.Name = "Combo_Cari"
        Me.Combo_Cari.Size = New System.Drawing.Size(260, 23)
        Me.Combo_Cari.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.Combo_Cari, "")
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 100
        '
        'Button_CariSec
        '
        Me.Button_CariSec.BackColor = System.Drawing.Color.FromArgb(240, 240, 240)
        Me.Button_CariSec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CariSec.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(180, 180, 180)
        Me.Button_CariSec.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(220, 230, 240)
        Me.Button_CariSec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CariSec.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Button_CariSec.ForeColor = System.Drawing.Color.FromArgb(40, 40, 40)
        Me.Button_CariSec.Image = CType(resources.GetObject("Button_CariSec.Image"), System.Drawing.Image)
        Me.Button_CariSec.Location = New System.Drawing.Point(394, 104)
        Me.Button_CariSec.Name = "Button_CariSec"
        Me.Button_CariSec.Size = New System.Drawing.Size(28, 25)
        Me.Button_CariSec.TabIndex = 3
        Me.Button_CariSec.TabStop = False
        Me.Button_CariSec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button_CariSec, "")
        Me.Button_CariSec.UseVisualStyleBackColor = False
        '
        'Check_TarihEkle
        '
        Me.Check_TarihEkle.Appearance = System.Windows.Forms.Appearance.Button
        Me.Check_TarihEkle.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Check_TarihEkle.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(180, 180, 180)
        Me.Check_TarihEkle.FlatAppearance.BorderSize = 1
        Me.Check_TarihEkle.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(190, 220, 190)
        Me.Check_TarihEkle.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(220, 230, 240)
        Me.Check_TarihEkle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Check_TarihEkle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Check_TarihEkle.ForeColor = System.Drawing.Color.FromArgb(40, 40, 40)
        Me.Check_TarihEkle.Location = New System.Drawing.Point(282, 225)
        Me.Check_TarihEkle.Name = "Check_TarihEkle"
        Me.Check_TarihEkle.Size = New System.Drawing.Size(140, 24)
        Me.Check_TarihEkle.TabIndex = 8
        Me.Check_TarihEkle.Text = ""
        Me.Check_TarihEkle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Check_TarihEkle, "")
        Me.Check_TarihEkle.UseVisualStyleBackColor = True
        '
        'FATURA_DETAYLI_ARA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(250, 250, 250)
        Me.ClientSize = New System.Drawing.Size(434, 334)
        Me.Controls.Add(Me.Check_TarihEkle)
        Me.Controls.Add(Me.Button_CariSec)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Combo_Cari)
        Me.Controls.Add(Me.Combo_Kdv)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Combo_Durum)
        Me.Controls.Add(Me.Button_Vazgec)
        Me.Controls.Add(Me.Button_Ara)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Text_Aciklama)
        Me.Controls.Add(Me.Text_FaturaNo)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Combo_FaturaTuru)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DT_TARIH2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DT_TARIH1)
        Me.Controls.Add(Me.PANEL_TANIMLAR_BAR)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FATURA_DETAYLI_ARA"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.PANEL_TANIMLAR_BAR.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button_Vazgec As Button
    Friend WithEvents Button_Ara As Button
    Friend WithEvents Label9 As Label
    Friend WithEvents Text_Aciklama As DC_TEXT
    Friend WithEvents Text_FaturaNo As DC_TEXT
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Combo_FaturaTuru As DC_COMBO
    Friend WithEvents Label2 As Label
    Friend WithEvents DT_TARIH2 As DateTimePicker
    Friend WithEvents Label1 As Label
    Friend WithEvents DT_TARIH1 As DateTimePicker
    Friend WithEvents PANEL_TANIMLAR_BAR As Panel
    Friend WithEvents LABEL_FORMBILGI As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Combo_Durum As DC_COMBO
    Friend WithEvents Combo_Kdv As DC_COMBO
    Friend WithEvents Label7 As Label
    Friend WithEvents Combo_Cari As DC_COMBO
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents Button_CariSec As Button
    Friend WithEvents Check_TarihEkle As CheckBox
End Class
End Namespace
