Namespace TorvoRio
Partial Class KASA_HAREKET_EKLE

    ''' <summary>
    ''' The document, matched-document and source boxes that the save routine checks.
    ''' </summary>
    Friend WithEvents cmbBelge As DC_COMBO
    Friend WithEvents cmbEslesenBelge As DC_COMBO
    Friend WithEvents cmbKaynak As DC_COMBO

    ''' <summary>
    ''' The kind of pick the account button asks for; the account picker itself works out who opened
    ''' it from the open windows (SECIM_DEGISKENLERI.CARI_SEC_ACAN).
    ''' </summary>
    Private otherHelper As Integer

    ''' <summary>
    ''' The entry window of a cash movement: date and time, the cash account (and the second one of
    ''' a transfer), the account or bank on the other side, the document boxes, then amount,
    ''' description and the save and cancel buttons.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.PANEL_TANIMLAR_BAR = New System.Windows.Forms.Panel()
        Me.LABEL_FORMBILGI = New System.Windows.Forms.Label()
        Me.BTN_MENU = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DT_TARIH = New System.Windows.Forms.DateTimePicker()
        Me.DT_SAAT = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Combo_Kasa1 = New DC_COMBO()
        Me.Button_KasaSec = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Combo_Kasa2 = New DC_COMBO()
        Me.Button_KasaSec2 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Combo_Cari = New DC_COMBO()
        Me.Button_CariSec = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Combo_Banka = New DC_COMBO()
        Me.Button_BankaSec = New System.Windows.Forms.Button()
        Me.Text_EvrakNo = New DC_TEXT()
        Me.cmbBelge = New DC_COMBO()
        Me.cmbEslesenBelge = New DC_COMBO()
        Me.cmbKaynak = New DC_COMBO()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Text_Tutar = New DCF_TEXT()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Text_Aciklama = New DC_TEXT()
        Me.Check_Temizle = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Yazdir = New System.Windows.Forms.CheckBox()
        Me.Button_Kaydet = New System.Windows.Forms.Button()
        Me.Button_Vazgec = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PANEL_TANIMLAR_BAR.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PANEL_TANIMLAR_BAR
        '
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.LABEL_FORMBILGI)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.BTN_MENU)
        Me.PANEL_TANIMLAR_BAR.Dock = System.Windows.Forms.DockStyle.Top
        Me.PANEL_TANIMLAR_BAR.Name = "PANEL_TANIMLAR_BAR"
        Me.PANEL_TANIMLAR_BAR.Size = New System.Drawing.Size(420, 30)
        Me.LABEL_FORMBILGI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LABEL_FORMBILGI.Name = "LABEL_FORMBILGI"
        Me.LABEL_FORMBILGI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTN_MENU.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_MENU.Name = "BTN_MENU"
        Me.BTN_MENU.Size = New System.Drawing.Size(60, 30)
        Me.BTN_MENU.Text = "Menü"
        '
        'Panel1
        '
        Me.Panel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.DT_TARIH, Me.DT_SAAT, Me.Label2, Me.Combo_Kasa1, Me.Button_KasaSec, Me.Label11, Me.Combo_Kasa2, Me.Button_KasaSec2, Me.Label4, Me.Combo_Cari, Me.Button_CariSec, Me.Label6, Me.Combo_Banka, Me.Button_BankaSec, Me.Text_EvrakNo, Me.cmbBelge, Me.cmbEslesenBelge, Me.cmbKaynak})
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Name = "Panel1"
        SATIR(Me.Label1, Me.DT_TARIH, Nothing, 10)
        Me.DT_TARIH.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DT_TARIH.Size = New System.Drawing.Size(120, 21)
        Me.DT_SAAT.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DT_SAAT.ShowUpDown = True
        Me.DT_SAAT.Location = New System.Drawing.Point(240, 10)
        Me.DT_SAAT.Size = New System.Drawing.Size(100, 21)
        Me.DT_SAAT.Name = "DT_SAAT"
        SATIR(Me.Label2, Me.Combo_Kasa1, Me.Button_KasaSec, 40)
        SATIR(Me.Label11, Me.Combo_Kasa2, Me.Button_KasaSec2, 70)
        SATIR(Me.Label4, Me.Combo_Cari, Me.Button_CariSec, 100)
        SATIR(Me.Label6, Me.Combo_Banka, Me.Button_BankaSec, 130)
        SATIR(Nothing, Me.Text_EvrakNo, Nothing, 160)
        SATIR(Nothing, Me.cmbBelge, Nothing, 190)
        SATIR(Nothing, Me.cmbEslesenBelge, Nothing, 220)
        SATIR(Nothing, Me.cmbKaynak, Nothing, 250)
        Me.Button_KasaSec.Text = "Kasa Seç"
        Me.Button_KasaSec2.Text = "Kasa Seç"
        Me.Button_CariSec.Text = "Cari Seç"
        Me.Button_BankaSec.Text = "Banka Seç"
        '
        'Panel2
        '
        Me.Panel2.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label7, Me.Text_Tutar, Me.Label3, Me.Text_Aciklama, Me.Check_Temizle, Me.CheckBox_Yazdir, Me.Button_Kaydet, Me.Button_Vazgec})
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(420, 110)
        SATIR(Me.Label7, Me.Text_Tutar, Nothing, 10)
        SATIR(Me.Label3, Me.Text_Aciklama, Nothing, 40)
        Me.Check_Temizle.Location = New System.Drawing.Point(10, 75)
        Me.Check_Temizle.Name = "Check_Temizle"
        Me.Check_Temizle.Text = "Temizle"
        Me.CheckBox_Yazdir.Location = New System.Drawing.Point(110, 75)
        Me.CheckBox_Yazdir.Name = "CheckBox_Yazdir"
        Me.CheckBox_Yazdir.Text = "Yazdır"
        Me.Button_Kaydet.Location = New System.Drawing.Point(230, 72)
        Me.Button_Kaydet.Name = "Button_Kaydet"
        Me.Button_Kaydet.Size = New System.Drawing.Size(85, 28)
        Me.Button_Kaydet.Text = "Kaydet"
        Me.Button_Vazgec.Location = New System.Drawing.Point(320, 72)
        Me.Button_Vazgec.Name = "Button_Vazgec"
        Me.Button_Vazgec.Size = New System.Drawing.Size(85, 28)
        Me.Button_Vazgec.Text = "Vazgeç"
        '
        'KASA_HAREKET_EKLE
        '
        Me.AcceptButton = Me.Button_Kaydet
        Me.CancelButton = Me.Button_Vazgec
        Me.ClientSize = New System.Drawing.Size(420, 430)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.PANEL_TANIMLAR_BAR)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "KASA_HAREKET_EKLE"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.PANEL_TANIMLAR_BAR.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

    ''' <summary>
    ''' Places one row of the window: a caption, its box and an optional button beside it.
    ''' </summary>
    Private Shared Sub SATIR(ByVal ETIKET As Label, ByVal KUTU As Control, ByVal BUTON As Button, ByVal Y As Integer)
        If ETIKET IsNot Nothing Then
            ETIKET.Location = New System.Drawing.Point(10, Y + 3)
            ETIKET.Size = New System.Drawing.Size(100, 18)
        End If
        KUTU.Location = New System.Drawing.Point(110, Y)
        KUTU.Size = New System.Drawing.Size(210, 21)
        If BUTON IsNot Nothing Then
            BUTON.Location = New System.Drawing.Point(325, Y - 1)
            BUTON.Size = New System.Drawing.Size(80, 23)
        End If
    End Sub

End Class
End Namespace
