Namespace TorvoRio
Partial Class CARI_HAREKET_EKLE
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button_Kaydet As Button
    Friend WithEvents Text_Tutar As DCF_TEXT
    Friend WithEvents Label7 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Combo_Cari2 As DC_COMBO
    Friend WithEvents Combo_Banka As DC_COMBO
    Friend WithEvents Combo_Kasa As DC_COMBO
    Friend WithEvents Label4 As Label
    Friend WithEvents Combo_Cari1 As DC_COMBO
    Friend WithEvents Label11 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Button_Vazgec As Button
    Friend WithEvents Check_Temizle As CheckBox
    Friend WithEvents CheckBox_Yazdir As CheckBox
    Friend WithEvents Label1 As Label
    Friend WithEvents DT_SAAT As DateTimePicker
    Friend WithEvents DT_TARIH As DateTimePicker
    Friend WithEvents Text_Aciklama As DC_TEXT
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LABEL_FORMBILGI As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents Button_CariSec As Button
    Friend WithEvents Button_BankaSec As Button
    Friend WithEvents Button_CariSec2 As Button
    Friend WithEvents Button_KasaSec As Button
    Friend WithEvents Label22 As Label
    Friend WithEvents Text_EvrakNo As DC_TEXT
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GRIDVIEW As System.Windows.Forms.DataGridView
    Friend WithEvents Not_ekle As ToolStripMenuItem
    Friend WithEvents EnYeniAlisFiyatiGetir As ToolStripMenuItem
    Friend WithEvents DocumentDesignerOptions As ToolStripMenuItem
    Friend WithEvents NdkSoruKontFasKanColoryetSwatchColorItem As ToolStripMenuItem
    Friend WithEvents ColorDialogForm As ToolStripMenuItem
    Friend WithEvents FindOptionsQuickAccessToolBarItem As ToolStripMenuItem
    Friend WithEvents ButtonItem692 As ToolStripMenuItem
    Friend WithEvents ColorReap As ToolStripMenuItem
    Friend WithEvents StandardizeCalculationsToolStripButton As Button

    ''' <summary>
    ''' The form came without its InitializeComponent: this is its plainest working view. Date, time
    ''' and document number sit on top, then the account, cash and bank pickers, amount and description;
    ''' the entry's option items exist for the saved settings to show or hide.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PANEL_TANIMLAR_BAR = New Panel()
        Me.LABEL_FORMBILGI = New Label()
        Me.Panel1 = New Panel()
        Me.Panel2 = New Panel()
        Me.Label1 = New Label() : Me.DT_TARIH = New DateTimePicker() : Me.DT_SAAT = New DateTimePicker()
        Me.Label22 = New Label() : Me.Text_EvrakNo = New DC_TEXT()
        Me.Label2 = New Label() : Me.Combo_Cari1 = New DC_COMBO() : Me.Button_CariSec = New Button()
        Me.Label3 = New Label() : Me.Combo_Cari2 = New DC_COMBO() : Me.Button_CariSec2 = New Button()
        Me.Label4 = New Label() : Me.Combo_Kasa = New DC_COMBO() : Me.Button_KasaSec = New Button()
        Me.Label11 = New Label() : Me.Combo_Banka = New DC_COMBO() : Me.Button_BankaSec = New Button()
        Me.Label7 = New Label() : Me.Text_Tutar = New DCF_TEXT()
        Me.Text_Aciklama = New DC_TEXT()
        Me.Check_Temizle = New CheckBox()
        Me.CheckBox_Yazdir = New CheckBox()
        Me.Button_Kaydet = New Button()
        Me.Button_Vazgec = New Button()
        Me.GRIDVIEW = New DataGridView()
        Me.StandardizeCalculationsToolStripButton = New Button()
        Me.Not_ekle = New ToolStripMenuItem("Not Ekle")
        Me.EnYeniAlisFiyatiGetir = New ToolStripMenuItem("En Yeni Alış Fiyatını Getir")
        Me.DocumentDesignerOptions = New ToolStripMenuItem("Form Kopyala")
        Me.NdkSoruKontFasKanColoryetSwatchColorItem = New ToolStripMenuItem("Kalem Kopyala")
        Me.ColorDialogForm = New ToolStripMenuItem("Excel'e Aktar")
        Me.FindOptionsQuickAccessToolBarItem = New ToolStripMenuItem("Stok Kartı Sütunlarını Düzenle")
        Me.ButtonItem692 = New ToolStripMenuItem("Stok Koduna Göre")
        Me.ColorReap = New ToolStripMenuItem("Stok Adına Göre")
        CType(Me.GRIDVIEW, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()

        Me.LABEL_FORMBILGI.Dock = DockStyle.Fill
        Me.LABEL_FORMBILGI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.LABEL_FORMBILGI)
        Me.PANEL_TANIMLAR_BAR.Dock = DockStyle.Top
        Me.PANEL_TANIMLAR_BAR.Height = 30

        Me.DT_SAAT.Format = DateTimePickerFormat.Time
        Me.DT_SAAT.ShowUpDown = True
        Dim satirlar As Control()() = {
            New Control() {Me.Label1, Me.DT_TARIH, Me.DT_SAAT}, New Control() {Me.Label22, Me.Text_EvrakNo},
            New Control() {Me.Label2, Me.Combo_Cari1, Me.Button_CariSec}, New Control() {Me.Label3, Me.Combo_Cari2, Me.Button_CariSec2},
            New Control() {Me.Label4, Me.Combo_Kasa, Me.Button_KasaSec}, New Control() {Me.Label11, Me.Combo_Banka, Me.Button_BankaSec},
            New Control() {Me.Label7, Me.Text_Tutar}}
        Dim basliklar As String() = {"Tarih", "Evrak No", "Cari", "Karşı Cari", "Kasa", "Banka", "Tutar"}
        For i As Integer = 0 To satirlar.Length - 1
            satirlar(i)(0).Text = basliklar(i)
            satirlar(i)(0).SetBounds(10, 12 + i * 27, 90, 21)
            satirlar(i)(1).SetBounds(105, 10 + i * 27, 230, 21)
            If satirlar(i).Length > 2 Then satirlar(i)(2).SetBounds(340, 9 + i * 27, 90, 23)
            Me.Panel1.Controls.AddRange(satirlar(i))
        Next
        Me.DT_TARIH.Width = 140
        Me.DT_SAAT.SetBounds(250, 10, 85, 21)
        Me.Button_CariSec.Text = "Cari Seç"
        Me.Button_CariSec2.Text = "Cari Seç"
        Me.Button_KasaSec.Text = "Kasa Seç"
        Me.Button_BankaSec.Text = "Banka Seç"
        Me.Text_Aciklama.Multiline = True
        Me.Text_Aciklama.SetBounds(105, 10 + 7 * 27, 325, 60)
        Me.Panel1.Controls.Add(Me.Text_Aciklama)
        Me.Panel1.Dock = DockStyle.Fill
        Me.GRIDVIEW.Visible = False
        Me.StandardizeCalculationsToolStripButton.Visible = False
        Me.Panel1.Controls.AddRange(New Control() {Me.GRIDVIEW, Me.StandardizeCalculationsToolStripButton})

        Me.Check_Temizle.Text = "Kaydettikten sonra yeni kayıt"
        Me.CheckBox_Yazdir.Text = "Makbuz yazdır"
        Me.Button_Kaydet.Text = "Kaydet"
        Me.Button_Vazgec.Text = "Vazgeç"
        Me.Check_Temizle.AutoSize = True
        Me.CheckBox_Yazdir.AutoSize = True
        For Each c As Control In New Control() {Me.Button_Kaydet, Me.Button_Vazgec}
            c.Dock = DockStyle.Right
        Next
        Me.Check_Temizle.Dock = DockStyle.Left
        Me.CheckBox_Yazdir.Dock = DockStyle.Left
        Me.Panel2.Controls.AddRange(New Control() {Me.CheckBox_Yazdir, Me.Check_Temizle, Me.Button_Vazgec, Me.Button_Kaydet})
        Me.Panel2.Dock = DockStyle.Bottom
        Me.Panel2.Height = 32

        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.PANEL_TANIMLAR_BAR)
        Me.ClientSize = New System.Drawing.Size(450, 330)
        Me.KeyPreview = True
        Me.Name = "CARI_HAREKET_EKLE"
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = "CARİ HAREKET"

        AddHandler Me.Load, AddressOf SplitMenu
        AddHandler Me.Shown, AddressOf AktarimFooter
        AddHandler Me.FormClosed, AddressOf SIL
        AddHandler Me.Button_Kaydet.Click, AddressOf Ekle
        AddHandler Me.Button_Vazgec.Click, AddressOf ClearContext
        AddHandler Me.Button_CariSec.Click, AddressOf TEK
        AddHandler Me.Button_CariSec2.Click, AddressOf TOP
        AddHandler Me.Button_KasaSec.Click, AddressOf OZ
        AddHandler Me.Button_BankaSec.Click, AddressOf OP
        AddHandler Me.Combo_Cari1.SelectedValueChanged, AddressOf CariAdi_SelectedValueChanged
        CType(Me.GRIDVIEW, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub
End Class
End Namespace
