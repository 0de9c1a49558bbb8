Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BANKA_HAREKET_DETAYLI_ARA
    Inherits System.Windows.Forms.Form

    'Component overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BANKA_HAREKET_DETAYLI_ARA))
        Me.Text_IslemNo = New DC_TEXT()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Combo_Filtre = New DC_COMBO()
        Me.Button_Vazgec = New System.Windows.Forms.Button()
        Me.Button_Ara = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Text_Aciklama = New DC_TEXT()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Combo_IslemTuru = New DC_COMBO()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DT_TARIH2 = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DT_TARIH1 = New System.Windows.Forms.DateTimePicker()
        Me.PANEL_TANIMLAR_BAR = New System.Windows.Forms.Panel()
        Me.LABEL_FORMBILGI = New System.Windows.Forms.Label()
        Me.Combo_Banka = New DC_COMBO()
        Me.Button_CariSec = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button_BankaSec = New System.Windows.Forms.Button()
        Me.Combo_Cari = New DC_COMBO()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Button_KasaSec = New System.Windows.Forms.Button()
        Me.Combo_Kasa = New DC_COMBO()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Check_TarihEkle = New System.Windows.Forms.CheckBox()
        Me.PANEL_TANIMLAR_BAR.SuspendLayout()
        Me.SuspendLayout()
        '
        'Text_IslemNo
        '
        Me.Text_IslemNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_IslemNo.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Text_IslemNo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text_IslemNo.Location = New System.Drawing.Point(125, 172)
        Me.Text_IslemNo.Name = "Text_IslemNo"
        Me.Text_IslemNo.Size = New System.Drawing.Size(150, 22)
        Me.Text_IslemNo.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.Text_IslemNo, "")
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(12, 172)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 22)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = ""
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(12, 262)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(110, 22)
        Me.Label6.TabIndex = 21
        Me.Label6.Text = ""
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Combo_Filtre
        '
        Me.Combo_Filtre.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Combo_Filtre.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_Filtre.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Combo_Filtre.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Combo_Filtre.FormattingEnabled = True
        Me.Combo_Filtre.Items.AddRange(New Object() {"", "", ""})
        Me.Combo_Filtre.Location = New System.Drawing.Point(125, 262)
        Me.Combo_Filtre.Name = "Combo_Filtre"
        Me.Combo_Filtre.Size = New System.Drawing.Size(200, 22)
        Me.Combo_Filtre.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.Combo_Filtre, "")
        '
        'Button_Vazgec
        '
        Me.Button_Vazgec.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Button_Vazgec.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Button_Vazgec.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Button_Vazgec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Vazgec.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Button_Vazgec.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button_Vazgec.Image = CType(resources.GetObject("Button_Vazgec.Image"), System.Drawing.Image)
        Me.Button_Vazgec.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Vazgec.Location = New System.Drawing.Point(358, 300)
        Me.Button_Vazgec.Name = "Button_Vazgec"
        Me.Button_Vazgec.Size = New System.Drawing.Size(100, 32)
        Me.Button_Vazgec.TabIndex = 14
        Me.Button_Vazgec.Text = ""
        Me.Button_Vazgec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button_Vazgec, "")
        Me.Button_Vazgec.UseVisualStyleBackColor = False
        '
        'Button_Ara
        '
        Me.Button_Ara.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Button_Ara.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Button_Ara.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Button_Ara.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Ara.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Button_Ara.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button_Ara.Image = CType(resources.GetObject("Button_Ara.Image"), System.Drawing.Image)
        Me.Button_Ara.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Ara.Location = New System.Drawing.Point(250, 300)
        Me.Button_Ara.Name = "Button_Ara"
        Me.Button_Ara.Size = New System.Drawing.Size(100, 32)
        Me.Button_Ara.TabIndex = 13
        Me.Button_Ara.Text = ""
        Me.Button_Ara.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button_Ara, "")
        Me.Button_Ara.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(12, 232)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(110, 22)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = ""
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Text_Aciklama
        '
        Me.Text_Aciklama.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_Aciklama.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Text_Aciklama.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text_Aciklama.Location = New System.Drawing.Point(125, 232)
        Me.Text_Aciklama.Name = "Text_Aciklama"
        Me.Text_Aciklama.Size = New System.Drawing.Size(333, 22)
        Me.Text_Aciklama.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.Text_Aciklama, "")
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(12, 202)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 22)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = ""
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Combo_IslemTuru
        '
        Me.Combo_IslemTuru.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Combo_IslemTuru.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_IslemTuru.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Combo_IslemTuru.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Combo_IslemTuru.FormattingEnabled = True
        Me.Combo_IslemTuru.Location = New System.Drawing.Point(125, 202)
        Me.Combo_IslemTuru.Name = "Combo_IslemTuru"
        Me.Combo_IslemTuru.Size = New System.Drawing.Size(150, 22)
        Me.Combo_IslemTuru.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.Combo_IslemTuru, "")
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(240, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(20, 22)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = ""
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DT_TARIH2
        '
        Me.DT_TARIH2.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DT_TARIH2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.DT_TARIH2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DT_TARIH2.Location = New System.Drawing.Point(262, 52)
        Me.DT_TARIH2.Name = "DT_TARIH2"
        Me.DT_TARIH2.Size = New System.Drawing.Size(110, 22)
        Me.DT_TARIH2.TabIndex = 1
        Me.DT_TARIH2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.DT_TARIH2, "")
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(12, 52)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 22)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = ""
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DT_TARIH1
        '
        Me.DT_TARIH1.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DT_TARIH1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.DT_TARIH1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DT_TARIH1.Location = New System.Drawing.Point(125, 52)
        Me.DT_TARIH1.Name = "DT_TARIH1"
        Me.DT_TARIH1.Size = New System.Drawing.Size(110, 22)
        Me.DT_TARIH1.TabIndex = 0
        Me.DT_TARIH1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.DT_TARIH1, "")
        '
        'PANEL_TANIMLAR_BAR
        '
        Me.PANEL_TANIMLAR_BAR.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.PANEL_TANIMLAR_BAR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.LABEL_FORMBILGI)
        Me.PANEL_TANIMLAR_BAR.Dock = System.Windows.Forms.DockStyle.Top
        Me.PANEL_TANIMLAR_BAR.Location = New System.Drawing.Point(0, 0)
        Me.PANEL_TANIMLAR_BAR.Name = "PANEL_TANIMLAR_BAR"
        Me.PANEL_TANIMLAR_BAR.Size = New System.Drawing.Size(470, 40)
        Me.PANEL_TANIMLAR_BAR.TabIndex = 15
        '
        'LABEL_FORMBILGI
        '
        Me.LABEL_FORMBILGI.BackColor = System.Drawing.Color.Transparent
        Me.LABEL_FORMBILGI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LABEL_FORMBILGI.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LABEL_FORMBILGI.ForeColor = System.Drawing.Color.White
        Me.LABEL_FORMBILGI.Location = New System.Drawing.Point(0, 0)
        Me.LABEL_FORMBILGI.Name = "LABEL_FORMBILGI"
        Me.LABEL_FORMBILGI.Size = New System.Drawing.Size(470, 40)
        Me.LABEL_FORMBILGI.TabIndex = 0
        Me.LABEL_FORMBILGI.Text = ""
        Me.LABEL_FORMBILGI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Combo_Banka
        '
        Me.Combo_Banka.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Banka.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Banka.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Combo_Banka.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_Banka.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Combo_Banka.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Combo_Banka.FormattingEnabled = True
        Me.Combo_Banka.Location = New System.Drawing.Point(125, 112)
        Me.Combo_Banka.Name = "Combo_Banka"
        Me.Combo_Banka.Size = New System.Drawing.Size(300, 22)
        Me.Combo_Banka.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.Combo_Banka, "")
        '
        'Button_CariSec
        '
        Me.Button_CariSec.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Button_CariSec.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Button_CariSec.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Button_CariSec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CariSec.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Button_CariSec.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button_CariSec.Image = CType(resources.GetObject("Button_CariSec.Image"), System.Drawing.Image)
        Me.Button_CariSec.Location = New System.Drawing.Point(430, 81)
        Me.Button_CariSec.Name = "Button_CariSec"
        Me.Button_CariSec.Size = New System.Drawing.Size(28, 24)
        Me.Button_CariSec.TabIndex = 4
        Me.Button_CariSec.TabStop = False
        Me.Button_CariSec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button_CariSec, "")
        Me.Button_CariSec.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(12, 112)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(110, 22)
        Me.Label7.TabIndex = 26
        Me.Label7.Text = ""
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_BankaSec
        '
        Me.Button_BankaSec.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Button_BankaSec.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Button_BankaSec.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Button_BankaSec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_BankaSec.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Button_BankaSec.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button_BankaSec.Image = CType(resources.GetObject("Button_BankaSec.Image"), System.Drawing.Image)
        Me.Button_BankaSec.Location = New System.Drawing.Point(430, 111)
        Me.Button_BankaSec.Name = "Button_BankaSec"
        Me.Button_BankaSec.Size = New System.Drawing.Size(28, 24)
        Me.Button_BankaSec.TabIndex = 6
        Me.Button_BankaSec.TabStop = False
        Me.Button_BankaSec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button_BankaSec, "")
        Me.Button_BankaSec.UseVisualStyleBackColor = False
        '
        'Combo_Cari
        '
        Me.Combo_Cari.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Cari.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Cari.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Combo_Cari.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_Cari.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Combo_Cari.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Combo_Cari.FormattingEnabled = True
        Me.Combo_Cari.Location = New System.Drawing.Point(125, 82)
        Me.Combo_Cari.Name = "Combo_Cari"
        Me.Combo_Cari.Size = New System.Drawing.Size(300, 22)
        Me.Combo_Cari.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.Combo_Cari, "")
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(12, 82)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(110, 22)
        Me.Label10.TabIndex = 27
        Me.Label10.Text = ""
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_KasaSec
        '
        Me.Button_KasaSec.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Button_KasaSec.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Button_KasaSec.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Button_KasaSec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_KasaSec.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Button_KasaSec.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button_KasaSec.Image = CType(resources.GetObject("Button_KasaSec.Image"), System.Drawing.Image)
        Me.Button_KasaSec.Location = New System.Drawing.Point(430, 141)
        Me.Button_KasaSec.Name = "Button_KasaSec"
        Me.Button_KasaSec.Size = New System.Drawing.Size(28, 24)
        Me.Button_KasaSec.TabIndex = 8
        Me.Button_KasaSec.TabStop = False
        Me.Button_KasaSec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button_KasaSec, "")
        Me.Button_KasaSec.UseVisualStyleBackColor = False
        '
        'Combo_Kasa
        '
        Me.Combo_Kasa.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Kasa.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Kasa.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Combo_Kasa.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_Kasa.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Combo_Kasa.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Combo_Kasa.FormattingEnabled = True
        Me.Combo_Kasa.Location = New System.Drawing.Point(125, 142)
        Me.Combo_Kasa.Name = "Combo_Kasa"
        Me.Combo_Kasa.Size = New System.Drawing.Size(300, 22)
        Me.Combo_Kasa.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.Combo_Kasa, "")
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(12, 142)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(110, 22)
        Me.Label8.TabIndex = 28
        Me.Label8.Text = ""
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check_TarihEkle
        '
        Me.Check_TarihEkle.Appearance = System.Windows.Forms.Appearance.Button
        Me.Check_TarihEkle.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Check_TarihEkle.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Check_TarihEkle.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Check_TarihEkle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Check_TarihEkle.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Check_TarihEkle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Check_TarihEkle.Location = New System.Drawing.Point(378, 51)
        Me.Check_TarihEkle.Name = "Check_TarihEkle"
        Me.Check_TarihEkle.Size = New System.Drawing.Size(80, 24)
        Me.Check_TarihEkle.TabIndex = 2
        Me.Check_TarihEkle.Text = ""
        Me.Check_TarihEkle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Check_TarihEkle, "")
        Me.Check_TarihEkle.UseVisualStyleBackColor = False
        '
        'BANKA_HAREKET_DETAYLI_ARA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(470, 345)
        Me.Controls.Add(Me.Check_TarihEkle)
        Me.Controls.Add(Me.Button_BankaSec)
        Me.Controls.Add(Me.Combo_Cari)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Button_KasaSec)
        Me.Controls.Add(Me.Combo_Kasa)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Combo_Banka)
        Me.Controls.Add(Me.Button_CariSec)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Text_IslemNo)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Combo_Filtre)
        Me.Controls.Add(Me.Button_Vazgec)
        Me.Controls.Add(Me.Button_Ara)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Text_Aciklama)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Combo_IslemTuru)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DT_TARIH2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DT_TARIH1)
        Me.Controls.Add(Me.PANEL_TANIMLAR_BAR)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "BANKA_HAREKET_DETAYLI_ARA"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.PANEL_TANIMLAR_BAR.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Text_IslemNo As DC_TEXT
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Combo_Filtre As DC_COMBO
    Friend WithEvents Button_Vazgec As System.Windows.Forms.Button
    Friend WithEvents Button_Ara As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Text_Aciklama As DC_TEXT
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Combo_IslemTuru As DC_COMBO
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DT_TARIH2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DT_TARIH1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents LABEL_FORMBILGI As System.Windows.Forms.Label
    Friend WithEvents Combo_Banka As DC_COMBO
    Friend WithEvents Button_CariSec As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button_BankaSec As System.Windows.Forms.Button
    Friend WithEvents Combo_Cari As DC_COMBO
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button_KasaSec As System.Windows.Forms.Button
    Friend WithEvents Combo_Kasa As DC_COMBO
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Check_TarihEkle As System.Windows.Forms.CheckBox
End Class
End Namespace
