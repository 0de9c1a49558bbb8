Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CARI_HAREKET_DETAYLI_ARA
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CARI_HAREKET_DETAYLI_ARA))
        Me.PANEL_TANIMLAR_BAR = New System.Windows.Forms.Panel()
        Me.LABEL_FORMBILGI = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DT_TARIH2 = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DT_TARIH1 = New System.Windows.Forms.DateTimePicker()
        Me.Button_CariSec = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Combo_Filtre = New TorvoRio.DC_COMBO()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button_Vazgec = New System.Windows.Forms.Button()
        Me.Button_Ara = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Text_Aciklama = New TorvoRio.DC_TEXT()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Combo_IslemTuru = New TorvoRio.DC_COMBO()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Text_IslemNo = New TorvoRio.DC_TEXT()
        Me.Combo_Cari = New TorvoRio.DC_COMBO()
        Me.Combo_Kasa = New TorvoRio.DC_COMBO()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button_KasaSec = New System.Windows.Forms.Button()
        Me.Button_BankaSec = New System.Windows.Forms.Button()
        Me.Combo_Banka = New TorvoRio.DC_COMBO()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Combo_CariGrup = New TorvoRio.DC_COMBO()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Check_TarihEkle = New System.Windows.Forms.CheckBox()
        Me.PANEL_TANIMLAR_BAR.SuspendLayout()
        Me.SuspendLayout()
        '
        'PANEL_TANIMLAR_BAR
        '
        Me.PANEL_TANIMLAR_BAR.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.PANEL_TANIMLAR_BAR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.LABEL_FORMBILGI)
        Me.PANEL_TANIMLAR_BAR.Dock = System.Windows.Forms.DockStyle.Top
        Me.PANEL_TANIMLAR_BAR.Location = New System.Drawing.Point(0, 0)
        Me.PANEL_TANIMLAR_BAR.Name = "PANEL_TANIMLAR_BAR"
        Me.PANEL_TANIMLAR_BAR.Size = New System.Drawing.Size(332, 26)
        Me.PANEL_TANIMLAR_BAR.TabIndex = 44
        '
        'LABEL_FORMBILGI
        '
        Me.LABEL_FORMBILGI.BackColor = System.Drawing.Color.Transparent
        Me.LABEL_FORMBILGI.Dock = System.Windows.Forms.DockStyle.Left
        Me.LABEL_FORMBILGI.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LABEL_FORMBILGI.ForeColor = System.Drawing.Color.Lavender
        Me.LABEL_FORMBILGI.Location = New System.Drawing.Point(0, 0)
        Me.LABEL_FORMBILGI.Name = "LABEL_FORMBILGI"
        Me.LABEL_FORMBILGI.Size = New System.Drawing.Size(290, 26)
        Me.LABEL_FORMBILGI.TabIndex = 1
        Me.LABEL_FORMBILGI.Text = "HAREKET FİLTRELE"
        Me.LABEL_FORMBILGI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(-1, 144)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 19)
        Me.Label2.TabIndex = 79
        Me.Label2.Text = "Tarih 1"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DT_TARIH2
        '
        Me.DT_TARIH2.CalendarFont = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DT_TARIH2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.DT_TARIH2.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DT_TARIH2.Location = New System.Drawing.Point(202, 143)
        Me.DT_TARIH2.Name = "DT_TARIH2"
        Me.DT_TARIH2.Size = New System.Drawing.Size(120, 20)
        Me.DT_TARIH2.TabIndex = 5
        Me.DT_TARIH2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.DT_TARIH2, "Bitiş tarihi")
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(-1, 120)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 19)
        Me.Label1.TabIndex = 77
        Me.Label1.Text = "Yevmiye Tarih"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DT_TARIH1
        '
        Me.DT_TARIH1.CalendarFont = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DT_TARIH1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.DT_TARIH1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DT_TARIH1.Location = New System.Drawing.Point(202, 121)
        Me.DT_TARIH1.Name = "DT_TARIH1"
        Me.DT_TARIH1.Size = New System.Drawing.Size(120, 20)
        Me.DT_TARIH1.TabIndex = 4
        Me.DT_TARIH1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.DT_TARIH1, "Başlangıç tarihi")
        '
        'Button_CariSec
        '
        Me.Button_CariSec.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Button_CariSec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CariSec.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Button_CariSec.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.Button_CariSec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CariSec.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Button_CariSec.ForeColor = System.Drawing.Color.Blue
        Me.Button_CariSec.Image = CType(resources.GetObject("Button_CariSec.Image"), System.Drawing.Image)
        Me.Button_CariSec.Location = New System.Drawing.Point(327, 5)
        Me.Button_CariSec.Name = "Button_CariSec"
        Me.Button_CariSec.Size = New System.Drawing.Size(3, 3)
        Me.Button_CariSec.TabIndex = 6
        Me.Button_CariSec.TabStop = False
        Me.Button_CariSec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button_CariSec, "Cari seç")
        Me.Button_CariSec.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(-1, 29)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 19)
        Me.Label7.TabIndex = 75
        Me.Label7.Text = "Filtrele"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(-2, 53)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 19)
        Me.Label6.TabIndex = 72
        Me.Label6.Text = "İşlem Türü"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Combo_Filtre
        '
        Me.Combo_Filtre.BackColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Combo_Filtre.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_Filtre.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Combo_Filtre.ForeColorControl = System.Drawing.Color.Black
        Me.Combo_Filtre.FormattingEnabled = True
        Me.Combo_Filtre.Items.AddRange(New Object() {"", "SECENEK_1", "SECENEK_2"})
        Me.Combo_Filtre.KeyEnterTab = True
        Me.Combo_Filtre.LimitToList = True
        Me.Combo_Filtre.Location = New System.Drawing.Point(101, 29)
        Me.Combo_Filtre.Name = "Combo_Filtre"
        Me.Combo_Filtre.Size = New System.Drawing.Size(222, 21)
        Me.Combo_Filtre.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.Combo_Filtre, "Filtre seçiniz")
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(-2, 391)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 19)
        Me.Label5.TabIndex = 70
        Me.Label5.Text = "Açıklama"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_Vazgec
        '
        Me.Button_Vazgec.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Button_Vazgec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Vazgec.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Button_Vazgec.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.Button_Vazgec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Vazgec.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Button_Vazgec.ForeColor = System.Drawing.Color.Blue
        Me.Button_Vazgec.Image = CType(resources.GetObject("Button_Vazgec.Image"), System.Drawing.Image)
        Me.Button_Vazgec.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Vazgec.Location = New System.Drawing.Point(323, 485)
        Me.Button_Vazgec.Name = "Button_Vazgec"
        Me.Button_Vazgec.Size = New System.Drawing.Size(3, 3)
        Me.Button_Vazgec.TabIndex = 10
        Me.Button_Vazgec.Text = "ESC - Vazgeç"
        Me.Button_Vazgec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button_Vazgec, "Vazgeç")
        Me.Button_Vazgec.UseVisualStyleBackColor = True
        '
        'Button_Ara
        '
        Me.Button_Ara.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Button_Ara.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Ara.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Button_Ara.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.Button_Ara.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Ara.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Button_Ara.ForeColor = System.Drawing.Color.Blue
        Me.Button_Ara.Image = CType(resources.GetObject("Button_Ara.Image"), System.Drawing.Image)
        Me.Button_Ara.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Ara.Location = New System.Drawing.Point(227, 471)
        Me.Button_Ara.Name = "Button_Ara"
        Me.Button_Ara.Size = New System.Drawing.Size(95, 34)
        Me.Button_Ara.TabIndex = 8
        Me.Button_Ara.Text = "Ara (F2)"
        Me.Button_Ara.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button_Ara, "Ara")
        Me.Button_Ara.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(-1, 257)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 19)
        Me.Label9.TabIndex = 62
        Me.Label9.Text = "Banka"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Text_Aciklama
        '
        Me.Text_Aciklama.BackColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Text_Aciklama.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Text_Aciklama.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Text_Aciklama.HideSelection = False
        Me.Text_Aciklama.Location = New System.Drawing.Point(101, 392)
        Me.Text_Aciklama.Name = "Text_Aciklama"
        Me.Text_Aciklama.Size = New System.Drawing.Size(222, 73)
        Me.Text_Aciklama.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(-2, 77)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 19)
        Me.Label3.TabIndex = 64
        Me.Label3.Text = "İşlem No"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Combo_IslemTuru
        '
        Me.Combo_IslemTuru.BackColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Combo_IslemTuru.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_IslemTuru.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Combo_IslemTuru.ForeColorControl = System.Drawing.Color.Black
        Me.Combo_IslemTuru.FormattingEnabled = True
        Me.Combo_IslemTuru.KeyEnterTab = True
        Me.Combo_IslemTuru.LimitToList = True
        Me.Combo_IslemTuru.Location = New System.Drawing.Point(101, 53)
        Me.Combo_IslemTuru.Name = "Combo_IslemTuru"
        Me.Combo_IslemTuru.Size = New System.Drawing.Size(222, 21)
        Me.Combo_IslemTuru.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.Combo_IslemTuru, "İşlem türü seçiniz")
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(-1, 168)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 19)
        Me.Label4.TabIndex = 81
        Me.Label4.Text = "Yevmiye No"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Text_IslemNo
        '
        Me.Text_IslemNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Text_IslemNo.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Text_IslemNo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Text_IslemNo.HideSelection = False
        Me.Text_IslemNo.Location = New System.Drawing.Point(101, 77)
        Me.Text_IslemNo.Name = "Text_IslemNo"
        Me.Text_IslemNo.Size = New System.Drawing.Size(222, 23)
        Me.Text_IslemNo.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.Text_IslemNo, "İşlem no")
        '
        'Combo_Cari
        '
        Me.Combo_Cari.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Cari.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Cari.BackColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Combo_Cari.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_Cari.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Combo_Cari.ForeColorControl = System.Drawing.Color.Black
        Me.Combo_Cari.FormattingEnabled = True
        Me.Combo_Cari.KeyEnterTab = True
        Me.Combo_Cari.LimitToList = True
        Me.Combo_Cari.Location = New System.Drawing.Point(101, 209)
        Me.Combo_Cari.Name = "Combo_Cari"
        Me.Combo_Cari.Size = New System.Drawing.Size(222, 21)
        Me.Combo_Cari.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.Combo_Cari, "Cari seçiniz")
        '
        'Combo_Kasa
        '
        Me.Combo_Kasa.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Kasa.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Kasa.BackColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Combo_Kasa.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_Kasa.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Combo_Kasa.ForeColorControl = System.Drawing.Color.Black
        Me.Combo_Kasa.FormattingEnabled = True
        Me.Combo_Kasa.KeyEnterTab = True
        Me.Combo_Kasa.LimitToList = True
        Me.Combo_Kasa.Location = New System.Drawing.Point(101, 233)
        Me.Combo_Kasa.Name = "Combo_Kasa"
        Me.Combo_Kasa.Size = New System.Drawing.Size(222, 21)
        Me.Combo_Kasa.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.Combo_Kasa, "Kasa seçiniz")
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(-1, 233)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 19)
        Me.Label8.TabIndex = 84
        Me.Label8.Text = "Kasa"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_KasaSec
        '
        Me.Button_KasaSec.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Button_KasaSec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_KasaSec.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Button_KasaSec.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.Button_KasaSec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_KasaSec.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Button_KasaSec.ForeColor = System.Drawing.Color.Blue
        Me.Button_KasaSec.Image = CType(resources.GetObject("Button_KasaSec.Image"), System.Drawing.Image)
        Me.Button_KasaSec.Location = New System.Drawing.Point(326, -3)
        Me.Button_KasaSec.Name = "Button_KasaSec"
        Me.Button_KasaSec.Size = New System.Drawing.Size(3, 3)
        Me.Button_KasaSec.TabIndex = 87
        Me.Button_KasaSec.TabStop = False
        Me.Button_KasaSec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button_KasaSec, "Kasa seç")
        Me.Button_KasaSec.UseVisualStyleBackColor = True
        '
        'Button_BankaSec
        '
        Me.Button_BankaSec.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Button_BankaSec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_BankaSec.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Button_BankaSec.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.Button_BankaSec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_BankaSec.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Button_BankaSec.ForeColor = System.Drawing.Color.Blue
        Me.Button_BankaSec.Image = CType(resources.GetObject("Button_BankaSec.Image"), System.Drawing.Image)
        Me.Button_BankaSec.Location = New System.Drawing.Point(325, -3)
        Me.Button_BankaSec.Name = "Button_BankaSec"
        Me.Button_BankaSec.Size = New System.Drawing.Size(3, 3)
        Me.Button_BankaSec.TabIndex = 90
        Me.Button_BankaSec.TabStop = False
        Me.Button_BankaSec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button_BankaSec, "Banka seç")
        Me.Button_BankaSec.UseVisualStyleBackColor = True
        '
        'Combo_Banka
        '
        Me.Combo_Banka.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Banka.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Banka.BackColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Combo_Banka.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_Banka.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Combo_Banka.ForeColorControl = System.Drawing.Color.Black
        Me.Combo_Banka.FormattingEnabled = True
        Me.Combo_Banka.KeyEnterTab = True
        Me.Combo_Banka.LimitToList = True
        Me.Combo_Banka.Location = New System.Drawing.Point(101, 257)
        Me.Combo_Banka.Name = "Combo_Banka"
        Me.Combo_Banka.Size = New System.Drawing.Size(222, 21)
        Me.Combo_Banka.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.Combo_Banka, "Banka seçiniz")
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(-1, 209)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 19)
        Me.Label10.TabIndex = 92
        Me.Label10.Text = "Cari"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Combo_CariGrup
        '
        Me.Combo_CariGrup.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_CariGrup.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_CariGrup.BackColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Combo_CariGrup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_CariGrup.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Combo_CariGrup.ForeColorControl = System.Drawing.Color.Black
        Me.Combo_CariGrup.FormattingEnabled = True
        Me.Combo_CariGrup.KeyEnterTab = True
        Me.Combo_CariGrup.LimitToList = True
        Me.Combo_CariGrup.Location = New System.Drawing.Point(101, 185)
        Me.Combo_CariGrup.Name = "Combo_CariGrup"
        Me.Combo_CariGrup.Size = New System.Drawing.Size(222, 21)
        Me.Combo_CariGrup.TabIndex = 127
        Me.ToolTip1.SetToolTip(Me.Combo_CariGrup, "Cari grup seçiniz")
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 50000
        Me.ToolTip1.InitialDelay = 1
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 0
        '
        'Check_TarihEkle
        '
        Me.Check_TarihEkle.Appearance = System.Windows.Forms.Appearance.Button
        Me.Check_TarihEkle.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Check_TarihEkle.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Check_TarihEkle.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.Check_TarihEkle.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.Check_TarihEkle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Check_TarihEkle.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Check_TarihEkle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Check_TarihEkle.Location = New System.Drawing.Point(102, 117)
        Me.Check_TarihEkle.Name = "Check_TarihEkle"
        Me.Check_TarihEkle.Size = New System.Drawing.Size(15, 14)
        Me.Check_TarihEkle.TabIndex = 130
        Me.Check_TarihEkle.Text = "Tarih Ekle"
        Me.Check_TarihEkle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Check_TarihEkle, "Tarih ekle")
        Me.Check_TarihEkle.UseVisualStyleBackColor = True
        '
        'CARI_HAREKET_DETAYLI_ARA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(332, 519)
        Me.Controls.Add(Me.Check_TarihEkle)
        Me.Controls.Add(Me.Combo_CariGrup)
        Me.Controls.Add(Me.Button_BankaSec)
        Me.Controls.Add(Me.Combo_Banka)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Button_KasaSec)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Combo_Kasa)
        Me.Controls.Add(Me.Combo_Cari)
        Me.Controls.Add(Me.Text_IslemNo)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Combo_Filtre)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Button_Vazgec)
        Me.Controls.Add(Me.Button_Ara)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Text_Aciklama)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Combo_IslemTuru)
        Me.Controls.Add(Me.Button_CariSec)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DT_TARIH2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DT_TARIH1)
        Me.Controls.Add(Me.PANEL_TANIMLAR_BAR)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CARI_HAREKET_DETAYLI_ARA"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.PANEL_TANIMLAR_BAR.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents LABEL_FORMBILGI As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DT_TARIH2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DT_TARIH1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button_CariSec As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Combo_Filtre As TorvoRio.DC_COMBO
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button_Vazgec As System.Windows.Forms.Button
    Friend WithEvents Button_Ara As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Text_Aciklama As TorvoRio.DC_TEXT
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Combo_IslemTuru As TorvoRio.DC_COMBO
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Text_IslemNo As TorvoRio.DC_TEXT
    Friend WithEvents Combo_Cari As TorvoRio.DC_COMBO
    Friend WithEvents Combo_Kasa As TorvoRio.DC_COMBO
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button_KasaSec As System.Windows.Forms.Button
    Friend WithEvents Button_BankaSec As System.Windows.Forms.Button
    Friend WithEvents Combo_Banka As TorvoRio.DC_COMBO
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Combo_CariGrup As TorvoRio.DC_COMBO
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Check_TarihEkle As System.Windows.Forms.CheckBox
End Class
End Namespace
