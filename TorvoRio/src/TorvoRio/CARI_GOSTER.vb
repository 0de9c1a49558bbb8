' Builds a two-tab customer card form: the first tab lays out the card's labelled input rows, and
' the second tab shows debt, credit and bonus totals in labels. A top bar holds previous/next
' buttons, a title, and save/cancel buttons. The constructor runs InitializeComponent, which
' positions the rows in loops from parallel control and caption arrays and attaches every event
' handler with AddHandler.
Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CARI_GOSTER
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Owns ToolTip1, because the ToolTip is constructed with this container and is disposed along
    ''' with it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Docked to the top at 30 px high. Besides the navigation buttons and the title, it also holds
    ''' Button_Kaydet and Button_Vazgec.
    ''' </summary>
    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    ''' <summary>
    ''' Both arrow buttons dock Left. Onceki is added last to the bar, so it docks first and sits
    ''' leftmost, with Sonraki to its right.
    ''' </summary>
    Friend WithEvents Button_Sonraki As System.Windows.Forms.Button
    ''' <summary>
    ''' Docked Fill, so the title takes whatever bar width the docked buttons leave.
    ''' </summary>
    Friend WithEvents LABEL_FORMBILGI As System.Windows.Forms.Label
    Friend WithEvents Button_Onceki As System.Windows.Forms.Button
    Friend WithEvents Text_Bonus_Yuzdesi As TorvoRio.DC_TEXT
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Text_Bonus_Barkodu As TorvoRio.DC_TEXT
    ''' <summary>
    ''' Third-column button on row 12 of the first tab, at y = 9 + 12 * 27 = 333.
    ''' </summary>
    Friend WithEvents Button_BarkodUret As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Text_VergiNo As TorvoRio.DC_TEXT
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Text_VergiDairesi As TorvoRio.DC_TEXT
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Text_Ilce As TorvoRio.DC_TEXT
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Text_Il As TorvoRio.DC_TEXT
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Text_Adres As TorvoRio.DC_TEXT
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Text_Eposta As TorvoRio.DC_TEXT
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Text_Faks As TorvoRio.DC_TEXT
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Text_Telefon As TorvoRio.DC_TEXT
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Combo_Grup As TorvoRio.DC_COMBO
    Friend WithEvents Text_Unvani As TorvoRio.DC_TEXT
    Friend WithEvents Text_Yetkili As TorvoRio.DC_TEXT
    Friend WithEvents Text_Kodu As TorvoRio.DC_TEXT
    ''' <summary>
    ''' Shares TabPage1 with Option_Aktif, so the two form a single mutually exclusive radio group.
    ''' </summary>
    Friend WithEvents Option_Pasif As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' The row loop places this at x 125, y 10 + 14 * 27 = 388. Its width is then reset to 120, and
    ''' Option_Pasif is placed at x 250 on the same top.
    ''' </summary>
    Friend WithEvents Option_Aktif As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' The only other third-column control, on row 0 at y 9.
    ''' </summary>
    Friend WithEvents Button_KodUret As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    ''' <summary>
    ''' Kaydet and Vazgec dock Right in the top bar. Vazgec is added later, so it ends up rightmost.
    ''' </summary>
    Friend WithEvents Button_Kaydet As System.Windows.Forms.Button
    Friend WithEvents Button_Vazgec As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    ''' <summary>
    ''' On the second tab, each caption sits at x 10 and its value label at x 165, with rows 27 px
    ''' apart.
    ''' </summary>
    Friend WithEvents Label_ToplamEklenenBorc As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label_BonusBakiyeDurumu As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label_KalanBonusBakiye As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label_ToplamOdenenBonus As System.Windows.Forms.Label
    ''' <summary>
    ''' Label31 and Label33 get no text, are hidden, and are still added to the second tab.
    ''' </summary>
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label_ToplamEklenenBonus As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label_BakiyeDurumu As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label_KalanBakiye As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label_ToplamEklenenAlacak As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    ''' <summary>
    ''' Docked to the bottom of the form, below the tab control, which fills the space that remains.
    ''' </summary>
    Friend WithEvents Separator2 As Separator
    Friend WithEvents Label_ToplamAlacakHareketi As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label_ToplamBorcHareketi As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

    Dim CLS_FORMLAMA As New Class1
    Dim TOPLU_ECHK As Boolean
    Dim TOPLU_ESNT As Boolean
    Dim FORM_ISLEM As Boolean
    ''' <summary>
    ''' Friend, so code elsewhere in the assembly can read or set these card identifiers.
    ''' </summary>
    Friend CARI_ID As String
    Friend CARI_KODU As String
    Friend CARI_UNVANI As String
    Dim CLS_CARI As New Cls_Cari

    ''' <summary>
    ''' Every control is created and every handler is attached here, before the form can be shown.
    ''' </summary>
    Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The form came without its InitializeComponent: this is its plainest working view. The card's fields sit
    ''' on the first tab, its balance and bonus totals on the second, the previous/next buttons on top.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PANEL_TANIMLAR_BAR = New System.Windows.Forms.Panel()
        Me.Button_Onceki = New System.Windows.Forms.Button()
        Me.Button_Sonraki = New System.Windows.Forms.Button()
        Me.LABEL_FORMBILGI = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage("Cari Kart")
        Me.TabPage2 = New System.Windows.Forms.TabPage("Bakiye")
        Me.Separator2 = New Separator()
        Me.Button_Kaydet = New System.Windows.Forms.Button()
        Me.Button_Vazgec = New System.Windows.Forms.Button()
        Me.Label1 = New Label() : Me.Text_Kodu = New DC_TEXT() : Me.Button_KodUret = New Button()
        Me.Label2 = New Label() : Me.Text_Unvani = New DC_TEXT()
        Me.Label3 = New Label() : Me.Text_Yetkili = New DC_TEXT()
        Me.Label10 = New Label() : Me.Combo_Grup = New DC_COMBO()
        Me.Label4 = New Label() : Me.Text_Telefon = New DC_TEXT()
        Me.Label9 = New Label() : Me.Text_Faks = New DC_TEXT()
        Me.Label11 = New Label() : Me.Text_Eposta = New DC_TEXT()
        Me.Label12 = New Label() : Me.Text_Adres = New DC_TEXT()
        Me.Label14 = New Label() : Me.Text_Il = New DC_TEXT()
        Me.Label17 = New Label() : Me.Text_Ilce = New DC_TEXT()
        Me.Label21 = New Label() : Me.Text_VergiDairesi = New DC_TEXT()
        Me.Label22 = New Label() : Me.Text_VergiNo = New DC_TEXT()
        Me.Label5 = New Label() : Me.Text_Bonus_Barkodu = New DC_TEXT() : Me.Button_BarkodUret = New Button()
        Me.Label6 = New Label() : Me.Text_Bonus_Yuzdesi = New DC_TEXT()
        Me.Label13 = New Label() : Me.Option_Aktif = New RadioButton() : Me.Option_Pasif = New RadioButton()
        Me.Label7 = New Label() : Me.Label_ToplamEklenenBorc = New Label()
        Me.Label15 = New Label() : Me.Label_ToplamEklenenAlacak = New Label()
        Me.Label16 = New Label() : Me.Label_ToplamBorcHareketi = New Label()
        Me.Label18 = New Label() : Me.Label_ToplamAlacakHareketi = New Label()
        Me.Label20 = New Label() : Me.Label_KalanBakiye = New Label()
        Me.Label23 = New Label() : Me.Label_BakiyeDurumu = New Label()
        Me.Label24 = New Label() : Me.Label_ToplamEklenenBonus = New Label()
        Me.Label25 = New Label() : Me.Label_ToplamOdenenBonus = New Label()
        Me.Label27 = New Label() : Me.Label_KalanBonusBakiye = New Label()
        Me.Label29 = New Label() : Me.Label_BonusBakiyeDurumu = New Label()
        Me.Label31 = New Label() : Me.Label33 = New Label()
        Me.SuspendLayout()

        Me.Button_Onceki.Text = "<"
        Me.Button_Sonraki.Text = ">"
        Me.LABEL_FORMBILGI.Text = "CARİ KART"
        Me.Button_Onceki.Dock = DockStyle.Left
        Me.Button_Sonraki.Dock = DockStyle.Left
        Me.LABEL_FORMBILGI.Dock = DockStyle.Fill
        Me.LABEL_FORMBILGI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PANEL_TANIMLAR_BAR.Controls.AddRange(New Control() {Me.LABEL_FORMBILGI, Me.Button_Sonraki, Me.Button_Onceki})
        Me.PANEL_TANIMLAR_BAR.Dock = DockStyle.Top
        Me.PANEL_TANIMLAR_BAR.Height = 30

        Dim satirlar As Control()() = {
            New Control() {Me.Label1, Me.Text_Kodu, Me.Button_KodUret}, New Control() {Me.Label2, Me.Text_Unvani},
            New Control() {Me.Label3, Me.Text_Yetkili}, New Control() {Me.Label10, Me.Combo_Grup},
            New Control() {Me.Label4, Me.Text_Telefon}, New Control() {Me.Label9, Me.Text_Faks},
            New Control() {Me.Label11, Me.Text_Eposta}, New Control() {Me.Label12, Me.Text_Adres},
            New Control() {Me.Label14, Me.Text_Il}, New Control() {Me.Label17, Me.Text_Ilce},
            New Control() {Me.Label21, Me.Text_VergiDairesi}, New Control() {Me.Label22, Me.Text_VergiNo},
            New Control() {Me.Label5, Me.Text_Bonus_Barkodu, Me.Button_BarkodUret}, New Control() {Me.Label6, Me.Text_Bonus_Yuzdesi},
            New Control() {Me.Label13, Me.Option_Aktif, Me.Option_Pasif}}
        Dim basliklar As String() = {"Kodu", "Ünvanı", "Yetkili", "Grup", "Telefon", "Faks", "E-Posta", "Adres", "İl", "İlçe", "Vergi Dairesi", "Vergi No", "Bonus Barkodu", "Bonus Yüzdesi", "Durumu"}
        For i As Integer = 0 To satirlar.Length - 1
            satirlar(i)(0).Text = basliklar(i)
            satirlar(i)(0).SetBounds(10, 12 + i * 27, 110, 21)
            satirlar(i)(1).SetBounds(125, 10 + i * 27, 260, 21)
            If satirlar(i).Length > 2 Then satirlar(i)(2).SetBounds(390, 9 + i * 27, 90, 23)
            Me.TabPage1.Controls.AddRange(satirlar(i))
        Next
        Me.Button_KodUret.Text = "Kod Üret"
        Me.Button_BarkodUret.Text = "Barkod Üret"
        Me.Option_Aktif.Text = "Aktif"
        Me.Option_Pasif.Text = "Pasif"
        Me.Option_Aktif.Width = 120
        Me.Option_Pasif.SetBounds(250, Me.Option_Aktif.Top, 120, 21)

        Dim toplamlar As Label()() = {
            New Label() {Me.Label7, Me.Label_ToplamEklenenBorc}, New Label() {Me.Label15, Me.Label_ToplamEklenenAlacak},
            New Label() {Me.Label16, Me.Label_ToplamBorcHareketi}, New Label() {Me.Label18, Me.Label_ToplamAlacakHareketi},
            New Label() {Me.Label20, Me.Label_KalanBakiye}, New Label() {Me.Label23, Me.Label_BakiyeDurumu},
            New Label() {Me.Label24, Me.Label_ToplamEklenenBonus}, New Label() {Me.Label25, Me.Label_ToplamOdenenBonus},
            New Label() {Me.Label27, Me.Label_KalanBonusBakiye}, New Label() {Me.Label29, Me.Label_BonusBakiyeDurumu}}
        Dim toplamBasliklari As String() = {"Toplam Borç", "Toplam Alacak", "Fatura Sayısı", "Tahsilat Sayısı", "Kalan Bakiye", "Bakiye Durumu", "Eklenen Bonus", "Ödenen Bonus", "Kalan Bonus", "Bonus Durumu"}
        For i As Integer = 0 To toplamlar.Length - 1
            toplamlar(i)(0).Text = toplamBasliklari(i)
            toplamlar(i)(0).SetBounds(10, 12 + i * 27, 150, 21)
            toplamlar(i)(1).SetBounds(165, 12 + i * 27, 200, 21)
            Me.TabPage2.Controls.AddRange(toplamlar(i))
        Next
        Me.Label31.Visible = False
        Me.Label33.Visible = False
        Me.TabPage2.Controls.AddRange(New Control() {Me.Label31, Me.Label33})

        Me.TabControl1.TabPages.AddRange(New TabPage() {Me.TabPage1, Me.TabPage2})
        Me.TabControl1.Dock = DockStyle.Fill
        Me.Button_Kaydet.Text = "Kaydet"
        Me.Button_Vazgec.Text = "Vazgeç"
        Me.Button_Kaydet.Dock = DockStyle.Right
        Me.Button_Vazgec.Dock = DockStyle.Right
        Me.Separator2.Dock = DockStyle.Bottom
        Me.PANEL_TANIMLAR_BAR.Controls.AddRange(New Control() {Me.Button_Kaydet, Me.Button_Vazgec})

        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Separator2)
        Me.Controls.Add(Me.PANEL_TANIMLAR_BAR)
        Me.ClientSize = New System.Drawing.Size(500, 500)
        Me.KeyPreview = True
        Me.Name = "CARI_GOSTER"
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = "CARİ KART"

        AddHandler Me.Load, AddressOf CARI_GOSTER_Load
        AddHandler Me.Text_Kodu.TextChanged, AddressOf TextBox1_TextChanged
        AddHandler Me.Text_Unvani.TextChanged, AddressOf TextBox2_TextChanged
        AddHandler Me.Text_Bonus_Barkodu.TextChanged, AddressOf TextBox3_TextChanged
        AddHandler Me.Text_Bonus_Barkodu.KeyPress, AddressOf TextBox3_KeyPress
        AddHandler Me.Text_Telefon.Enter, AddressOf TextBox5_Enter
        AddHandler Me.Text_Telefon.KeyPress, AddressOf TextBox5_KeyPress
        AddHandler Me.Text_Faks.Enter, AddressOf TextBox6_Enter
        AddHandler Me.Text_Faks.KeyPress, AddressOf TextBox6_KeyPress
        AddHandler Me.Button_Sonraki.Click, AddressOf btnSonraki_Click
        AddHandler Me.Button_Onceki.Click, AddressOf btnOnceki_Click
        AddHandler Me.Button_Kaydet.Click, AddressOf btnKaydet_Click
        AddHandler Me.Button_KodUret.Click, AddressOf btnKodVer_Click
        AddHandler Me.Button_Vazgec.Click, AddressOf btnKapat_Click
        AddHandler Me.Label1.Click, AddressOf Label1_Click
        Me.ResumeLayout(False)
    End Sub
End Class
End Namespace
