Imports FirebirdSql.Data.FirebirdClient
Namespace TorvoRio

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class KULLANICI_HESAPLARI
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the users window in code: SplitMenu creates every control, sets its properties and
    ''' nests it, and hands the form or a panel plus its controls to the helpers Dugmeler, Tablo and
    ''' Cubuk to place. The left side is a read-only, single-selection grid of users with a hidden
    ''' ID column. The right side stacks a name and password strip above a tab control of ten tabs,
    ''' each holding one top-down flow panel of rights check boxes whose Name strings equal their
    ''' field names. SplitMenu assigns none of Veritabani, KullaniciId or YeniKayit, so they keep
    ''' their default values there.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets Handles clauses in this class attach to whichever check box is assigned
    ''' here. Each of these fields stays Nothing until SplitMenu creates its control.
    ''' </summary>
    Friend WithEvents CEK_SENET_EKLEME As System.Windows.Forms.CheckBox
    Friend WithEvents CEK_SENET_EKRANI As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage_Giderler As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_Diger As System.Windows.Forms.TabPage
    Friend WithEvents GIDERLER_LISTESI_YAZDIR As System.Windows.Forms.CheckBox
    Friend WithEvents GIDERLER_ISLEM As System.Windows.Forms.CheckBox
    Friend WithEvents GIDERLER_GORME As System.Windows.Forms.CheckBox
    Friend WithEvents GIDERLER_SILME As System.Windows.Forms.CheckBox
    Friend WithEvents GIDERLER_EKLEME As System.Windows.Forms.CheckBox
    Friend WithEvents GIDERLER_EKRANI As System.Windows.Forms.CheckBox
    Friend WithEvents STOK_FIYAT_GORME As System.Windows.Forms.CheckBox
    Friend WithEvents BIRIM_FIYATI_DEGISME As System.Windows.Forms.CheckBox
    Friend WithEvents COKLU_SATIS As System.Windows.Forms.CheckBox
    Friend WithEvents VERESIYE_SATIS As System.Windows.Forms.CheckBox
    Friend WithEvents KREDI_KARTLI_SATIS As System.Windows.Forms.CheckBox
    Friend WithEvents SATIS_RAPORU_GORME As System.Windows.Forms.CheckBox
    Friend WithEvents INDIRIM_YAPMA As System.Windows.Forms.CheckBox
    Friend WithEvents HIZLI_BANT As System.Windows.Forms.CheckBox
    Friend WithEvents UYARILAR_GORME As System.Windows.Forms.CheckBox
    Friend WithEvents GUNLUK_ISLEMLERI_GORME As System.Windows.Forms.CheckBox
    Friend WithEvents RAPOR_GORME As System.Windows.Forms.CheckBox
    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents LABEL_FORMBILGI As System.Windows.Forms.Label
    Friend WithEvents CARI_HAREKETLERI_YAZDIR As System.Windows.Forms.CheckBox
    Friend WithEvents BANKA_HAREKETLERI_YAZDIR As System.Windows.Forms.CheckBox
    Friend WithEvents FATURA_RAPOR As System.Windows.Forms.CheckBox
    Friend WithEvents STOK_HAREKETLERI_YAZDIR As System.Windows.Forms.CheckBox
    Friend WithEvents STOK_ISLEM_YAP As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' ToolTip is a component rather than a control, so it never appears in the form's Controls
    ''' collection.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents BTN_OK As System.Windows.Forms.Button
    ''' <summary>
    ''' Hidden grid column named "ID", so a row's ID can be read by column name even though the user
    ''' never sees it.
    ''' </summary>
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Visible grid column named KULLANICI_ADI; its Fill auto-size mode makes it take the grid's
    ''' full width.
    ''' </summary>
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Dim at class level is Private, so only code in this class can reach this field. It stays
    ''' Nothing until something assigns it.
    ''' </summary>
    Dim Veritabani As Class1

    ''' <summary>
    ''' Friend, so other code in the assembly can read or set it. A Long field starts at 0 until it
    ''' is assigned.
    ''' </summary>
    Friend KullaniciId As Long
    ''' <summary>
    ''' Private to this class. It starts as False, so it reads False until code sets it.
    ''' </summary>
    Dim YeniKayit As Boolean

    ''' <summary>
    ''' The users window: the users on the left, the chosen user's name and password, one tab of rights
    ''' a module (one check box a right, named as its column of KULLANICILAR) and the buttons.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub SplitMenu()
        ' Created first because ToolTip1 is constructed with this container. That registers the
        ' tooltip as one of the container's components.
        Me.components = New System.ComponentModel.Container()
        ' Paired with ResumeLayout at the end of the method, so docking and flow layout do not run
        ' again after each of the many Add calls.
        Me.SuspendLayout()
        Me.Text = "KULLANICI HESAPLARI"
        ' Client area only, without borders or caption. With Panel1 docked left at 220 pixels, 760
        ' - 220 = 540 pixels of width remain for Panel2 before Cubuk and Dugmeler place anything.
        Me.ClientSize = New Size(760, 520)
        ' With KeyPreview on, the form receives KeyDown, KeyPress and KeyUp before the focused
        ' control does. Form-level key handling therefore also works while a text box or grid has
        ' focus.
        Me.KeyPreview = True
        ' CenterParent centers the window over its owner, which has an effect when it is shown
        ' with an owner, for example through ShowDialog.
        Me.StartPosition = FormStartPosition.CenterParent
        Me.ToolTip1 = New ToolTip(Me.components)
        ' Both controls are only created here. They are passed to Cubuk later, after the main
        ' panels are already on the form.
        Me.PANEL_TANIMLAR_BAR = New Panel : Me.LABEL_FORMBILGI = New Label
        ' Left strip that holds the users grid and its add and delete buttons.
        Me.Panel1 = New Panel With {.Dock = DockStyle.Left, .Width = 220}
        Me.Column1 = New DataGridViewTextBoxColumn With {.HeaderText = "ID", .Name = "ID", .Visible = False}
        Me.Column2 = New DataGridViewTextBoxColumn With {.HeaderText = "KULLANICI", .Name = "KULLANICI_ADI", .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill}
        ' ReadOnly blocks editing in place. Turning off the new-row line and multiple selection
        ' means at most one whole row is selected, so the current row always names a single user.
        Me.DataGridView1 = New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .RowHeadersVisible = False,
                                                  .SelectionMode = DataGridViewSelectionMode.FullRowSelect, .MultiSelect = False}
        ' The column order fixes the cell indexes: ID is cell 0 and KULLANICI_ADI is cell 1.
        Me.DataGridView1.Columns.AddRange({Me.Column1, Me.Column2})
        Me.BTN_EKLE = New Button With {.Text = "Ekle"} : Me.BTN_SIL = New Button With {.Text = "Sil"}
        ' The Fill-docked grid is added to Panel1 before Dugmeler runs. Anything Dugmeler adds to
        ' Panel1 therefore comes after the grid in the Controls collection.
        Me.Panel1.Controls.Add(Me.DataGridView1)
        ' Arguments are the target panel, then the delete button, then the add button, in that
        ' order.
        Dugmeler(Me.Panel1, Me.BTN_SIL, Me.BTN_EKLE)
        ' Top strip, 70 pixels high, for the name and password fields above the rights tabs.
        Me.Panel3 = New Panel With {.Dock = DockStyle.Top, .Height = 70}
        Me.Label4 = New Label With {.Text = "Kullanıcı", .AutoSize = True}
        Me.Label1 = New Label With {.Text = "Kullanıcı Adı", .AutoSize = True} : Me.Text_KullaniciAdi = New DC_TEXT
        ' UseSystemPasswordChar shows the typed password as the system mask character instead of
        ' the real text.
        Me.Label2 = New Label With {.Text = "Şifre", .AutoSize = True} : Me.Text_KullaniciSifre = New DC_TEXT With {.UseSystemPasswordChar = True}
        Me.Label3 = New Label With {.AutoSize = True}
        ' Tablo receives Panel3 followed by alternating label and field pairs: name label, name
        ' field, password label, password field.
        Tablo(Me.Panel3, Me.Label1, Me.Text_KullaniciAdi, Me.Label2, Me.Text_KullaniciSifre)
        Me.TabControl1 = New TabControl With {.Dock = DockStyle.Fill}
        ' The TabPage(String) constructor sets the tab caption. Tab order on screen follows the
        ' AddRange call near the end of the method, not the order of these lines.
        Me.TabPage_Stok = New TabPage("Stok")
        Me.TabPage_Kasa = New TabPage("Kasa")
        Me.TabPage_Cari = New TabPage("Cari")
        Me.TabPage_Banka = New TabPage("Banka")
        Me.TabPage_Fatura = New TabPage("Fatura")
        Me.TabPage_Irsaliye = New TabPage("Irsaliye")
        Me.TabPage_CekSenet = New TabPage("CekSenet")
        Me.TabPage_Giderler = New TabPage("Giderler")
        Me.TabPage_Satis = New TabPage("Satis")
        Me.TabPage_Diger = New TabPage("Diger")
        ' Each Name is typed as a string literal and is not taken from the field. Renaming a field
        ' leaves its Name unchanged, so the two must be kept equal by hand.
        Me.STOK_BARKOD_YAZDIR = New CheckBox With {.Name = "STOK_BARKOD_YAZDIR", .Text = "Stok Barkod Yazdir", .AutoSize = True}
        Me.STOK_TANIMLAR = New CheckBox With {.Name = "STOK_TANIMLAR", .Text = "Stok Tanimlar", .AutoSize = True}
        Me.STOK_GORME = New CheckBox With {.Name = "STOK_GORME", .Text = "Stok Gorme", .AutoSize = True}
        Me.STOK_SILME = New CheckBox With {.Name = "STOK_SILME", .Text = "Stok Silme", .AutoSize = True}
        Me.STOK_EKLEME = New CheckBox With {.Name = "STOK_EKLEME", .Text = "Stok Ekleme", .AutoSize = True}
        Me.STOK_EKRANI = New CheckBox With {.Name = "STOK_EKRANI", .Text = "Stok Ekrani", .AutoSize = True}
        Me.STOK_RAPOR = New CheckBox With {.Name = "STOK_RAPOR", .Text = "Stok Rapor", .AutoSize = True}
        Me.STOK_KARTLARI_YAZDIR = New CheckBox With {.Name = "STOK_KARTLARI_YAZDIR", .Text = "Stok Kartlari Yazdir", .AutoSize = True}
        Me.STOK_TOPLU_FIYAT_GUNCELLE = New CheckBox With {.Name = "STOK_TOPLU_FIYAT_GUNCELLE", .Text = "Stok Toplu Fiyat Guncelle", .AutoSize = True}
        Me.STOK_HAREKETLERI_YAZDIR = New CheckBox With {.Name = "STOK_HAREKETLERI_YAZDIR", .Text = "Stok Hareketleri Yazdir", .AutoSize = True}
        Me.STOK_ISLEM_YAP = New CheckBox With {.Name = "STOK_ISLEM_YAP", .Text = "Stok Islem Yap", .AutoSize = True}
        ' The flow panel is the page's only control. The next line can reach it as Controls(0)
        ' only because nothing was added to the page before it.
        Me.TabPage_Stok.Controls.Add(New FlowLayoutPanel With {.Dock = DockStyle.Fill, .FlowDirection = FlowDirection.TopDown})
        ' Eleven stock boxes. TopDown flow stacks them in one column and, because wrapping is on
        ' by default, starts a new column when the page height runs out.
        Me.TabPage_Stok.Controls(0).Controls.AddRange({Me.STOK_BARKOD_YAZDIR, Me.STOK_TANIMLAR, Me.STOK_GORME, Me.STOK_SILME, Me.STOK_EKLEME, Me.STOK_EKRANI, Me.STOK_RAPOR, Me.STOK_KARTLARI_YAZDIR, Me.STOK_TOPLU_FIYAT_GUNCELLE, Me.STOK_HAREKETLERI_YAZDIR, Me.STOK_ISLEM_YAP})
        Me.KASA_HAREKET_RAPOR = New CheckBox With {.Name = "KASA_HAREKET_RAPOR", .Text = "Kasa Hareket Rapor", .AutoSize = True}
        Me.KASA_HAREKET_YAZDIR = New CheckBox With {.Name = "KASA_HAREKET_YAZDIR", .Text = "Kasa Hareket Yazdir", .AutoSize = True}
        Me.KASA_HAREKET_SILME = New CheckBox With {.Name = "KASA_HAREKET_SILME", .Text = "Kasa Hareket Silme", .AutoSize = True}
        Me.KASA_HAREKET_GORME = New CheckBox With {.Name = "KASA_HAREKET_GORME", .Text = "Kasa Hareket Gorme", .AutoSize = True}
        Me.KASA_HAREKET_EKLEME = New CheckBox With {.Name = "KASA_HAREKET_EKLEME", .Text = "Kasa Hareket Ekleme", .AutoSize = True}
        Me.KASA_VARSAYILAN_YAPMA = New CheckBox With {.Name = "KASA_VARSAYILAN_YAPMA", .Text = "Kasa Varsayilan Yapma", .AutoSize = True}
        Me.KASA_KARTI_SECME = New CheckBox With {.Name = "KASA_KARTI_SECME", .Text = "Kasa Karti Secme", .AutoSize = True}
        Me.KASA_KARTLARI = New CheckBox With {.Name = "KASA_KARTLARI", .Text = "Kasa Kartlari", .AutoSize = True}
        Me.KASA_EKRANI = New CheckBox With {.Name = "KASA_EKRANI", .Text = "Kasa Ekrani", .AutoSize = True}
        ' Same pattern as the stock tab: one Fill-docked flow panel, then nine cash-register boxes
        ' added through Controls(0).
        Me.TabPage_Kasa.Controls.Add(New FlowLayoutPanel With {.Dock = DockStyle.Fill, .FlowDirection = FlowDirection.TopDown})
        Me.TabPage_Kasa.Controls(0).Controls.AddRange({Me.KASA_HAREKET_RAPOR, Me.KASA_HAREKET_YAZDIR, Me.KASA_HAREKET_SILME, Me.KASA_HAREKET_GORME, Me.KASA_HAREKET_EKLEME, Me.KASA_VARSAYILAN_YAPMA, Me.KASA_KARTI_SECME, Me.KASA_KARTLARI, Me.KASA_EKRANI})
        Me.CARI_EKRANI = New CheckBox With {.Name = "CARI_EKRANI", .Text = "Cari Ekrani", .AutoSize = True}
        Me.CARI_SILME = New CheckBox With {.Name = "CARI_SILME", .Text = "Cari Silme", .AutoSize = True}
        Me.CARI_EKLEME = New CheckBox With {.Name = "CARI_EKLEME", .Text = "Cari Ekleme", .AutoSize = True}
        Me.CARI_ISLEM = New CheckBox With {.Name = "CARI_ISLEM", .Text = "Cari Islem", .AutoSize = True}
        Me.CARI_TANIMLAR = New CheckBox With {.Name = "CARI_TANIMLAR", .Text = "Cari Tanimlar", .AutoSize = True}
        Me.CARI_GORME = New CheckBox With {.Name = "CARI_GORME", .Text = "Cari Gorme", .AutoSize = True}
        Me.CARI_VARSAYILAN_YAPMA = New CheckBox With {.Name = "CARI_VARSAYILAN_YAPMA", .Text = "Cari Varsayilan Yapma", .AutoSize = True}
        Me.CARI_RAPOR = New CheckBox With {.Name = "CARI_RAPOR", .Text = "Cari Rapor", .AutoSize = True}
        Me.CARI_KARTLARI_YAZDIR = New CheckBox With {.Name = "CARI_KARTLARI_YAZDIR", .Text = "Cari Kartlari Yazdir", .AutoSize = True}
        Me.CARI_HAREKETLERI_YAZDIR = New CheckBox With {.Name = "CARI_HAREKETLERI_YAZDIR", .Text = "Cari Hareketleri Yazdir", .AutoSize = True}
        ' Ten boxes follow on this tab, the most of any tab apart from the eleven on the stock
        ' tab.
        Me.TabPage_Cari.Controls.Add(New FlowLayoutPanel With {.Dock = DockStyle.Fill, .FlowDirection = FlowDirection.TopDown})
        Me.TabPage_Cari.Controls(0).Controls.AddRange({Me.CARI_EKRANI, Me.CARI_SILME, Me.CARI_EKLEME, Me.CARI_ISLEM, Me.CARI_TANIMLAR, Me.CARI_GORME, Me.CARI_VARSAYILAN_YAPMA, Me.CARI_RAPOR, Me.CARI_KARTLARI_YAZDIR, Me.CARI_HAREKETLERI_YAZDIR})
        Me.BANKA_RAPOR = New CheckBox With {.Name = "BANKA_RAPOR", .Text = "Banka Rapor", .AutoSize = True}
        Me.BANKA_KARTLARI_YAZDIR = New CheckBox With {.Name = "BANKA_KARTLARI_YAZDIR", .Text = "Banka Kartlari Yazdir", .AutoSize = True}
        Me.BANKA_VARSAYILAN_YAPMA = New CheckBox With {.Name = "BANKA_VARSAYILAN_YAPMA", .Text = "Banka Varsayilan Yapma", .AutoSize = True}
        Me.BANKA_ISLEM = New CheckBox With {.Name = "BANKA_ISLEM", .Text = "Banka Islem", .AutoSize = True}
        Me.BANKA_GORME = New CheckBox With {.Name = "BANKA_GORME", .Text = "Banka Gorme", .AutoSize = True}
        Me.BANKA_SILME = New CheckBox With {.Name = "BANKA_SILME", .Text = "Banka Silme", .AutoSize = True}
        Me.BANKA_EKLEME = New CheckBox With {.Name = "BANKA_EKLEME", .Text = "Banka Ekleme", .AutoSize = True}
        Me.BANKA_EKRANI = New CheckBox With {.Name = "BANKA_EKRANI", .Text = "Banka Ekrani", .AutoSize = True}
        Me.BANKA_HAREKETLERI_YAZDIR = New CheckBox With {.Name = "BANKA_HAREKETLERI_YAZDIR", .Text = "Banka Hareketleri Yazdir", .AutoSize = True}
        ' Nine bank boxes are placed through the same Controls(0) lookup.
        Me.TabPage_Banka.Controls.Add(New FlowLayoutPanel With {.Dock = DockStyle.Fill, .FlowDirection = FlowDirection.TopDown})
        Me.TabPage_Banka.Controls(0).Controls.AddRange({Me.BANKA_RAPOR, Me.BANKA_KARTLARI_YAZDIR, Me.BANKA_VARSAYILAN_YAPMA, Me.BANKA_ISLEM, Me.BANKA_GORME, Me.BANKA_SILME, Me.BANKA_EKLEME, Me.BANKA_EKRANI, Me.BANKA_HAREKETLERI_YAZDIR})
        Me.FATURA_LISTESI_YAZDIR = New CheckBox With {.Name = "FATURA_LISTESI_YAZDIR", .Text = "Fatura Listesi Yazdir", .AutoSize = True}
        Me.FATURA_YAZDIR = New CheckBox With {.Name = "FATURA_YAZDIR", .Text = "Fatura Yazdir", .AutoSize = True}
        Me.FATURA_ISLEM = New CheckBox With {.Name = "FATURA_ISLEM", .Text = "Fatura Islem", .AutoSize = True}
        Me.FATURA_GORME = New CheckBox With {.Name = "FATURA_GORME", .Text = "Fatura Gorme", .AutoSize = True}
        Me.FATURA_SILME = New CheckBox With {.Name = "FATURA_SILME", .Text = "Fatura Silme", .AutoSize = True}
        Me.FATURA_EKLEME = New CheckBox With {.Name = "FATURA_EKLEME", .Text = "Fatura Ekleme", .AutoSize = True}
        Me.FATURA_EKRANI = New CheckBox With {.Name = "FATURA_EKRANI", .Text = "Fatura Ekrani", .AutoSize = True}
        Me.FATURA_RAPOR = New CheckBox With {.Name = "FATURA_RAPOR", .Text = "Fatura Rapor", .AutoSize = True}
        ' Eight invoice boxes; FATURA_RAPOR is created last but sits in the same flow panel as the
        ' others.
        Me.TabPage_Fatura.Controls.Add(New FlowLayoutPanel With {.Dock = DockStyle.Fill, .FlowDirection = FlowDirection.TopDown})
        Me.TabPage_Fatura.Controls(0).Controls.AddRange({Me.FATURA_LISTESI_YAZDIR, Me.FATURA_YAZDIR, Me.FATURA_ISLEM, Me.FATURA_GORME, Me.FATURA_SILME, Me.FATURA_EKLEME, Me.FATURA_EKRANI, Me.FATURA_RAPOR})
        Me.IRSALIYE_LISTESI_YAZDIR = New CheckBox With {.Name = "IRSALIYE_LISTESI_YAZDIR", .Text = "Irsaliye Listesi Yazdir", .AutoSize = True}
        Me.IRSALIYE_YAZDIR = New CheckBox With {.Name = "IRSALIYE_YAZDIR", .Text = "Irsaliye Yazdir", .AutoSize = True}
        Me.IRSALIYE_ISLEM = New CheckBox With {.Name = "IRSALIYE_ISLEM", .Text = "Irsaliye Islem", .AutoSize = True}
        Me.IRSALIYE_GORME = New CheckBox With {.Name = "IRSALIYE_GORME", .Text = "Irsaliye Gorme", .AutoSize = True}
        Me.IRSALIYE_SILME = New CheckBox With {.Name = "IRSALIYE_SILME", .Text = "Irsaliye Silme", .AutoSize = True}
        Me.IRSALIYE_EKLEME = New CheckBox With {.Name = "IRSALIYE_EKLEME", .Text = "Irsaliye Ekleme", .AutoSize = True}
        Me.IRSALIYE_EKRANI = New CheckBox With {.Name = "IRSALIYE_EKRANI", .Text = "Irsaliye Ekrani", .AutoSize = True}
        ' Seven waybill boxes.
        Me.TabPage_Irsaliye.Controls.Add(New FlowLayoutPanel With {.Dock = DockStyle.Fill, .FlowDirection = FlowDirection.TopDown})
        Me.TabPage_Irsaliye.Controls(0).Controls.AddRange({Me.IRSALIYE_LISTESI_YAZDIR, Me.IRSALIYE_YAZDIR, Me.IRSALIYE_ISLEM, Me.IRSALIYE_GORME, Me.IRSALIYE_SILME, Me.IRSALIYE_EKLEME, Me.IRSALIYE_EKRANI})
        Me.CEK_SENET_LISTESI_YAZDIR = New CheckBox With {.Name = "CEK_SENET_LISTESI_YAZDIR", .Text = "Cek Senet Listesi Yazdir", .AutoSize = True}
        Me.CEK_SENET_ISLEM = New CheckBox With {.Name = "CEK_SENET_ISLEM", .Text = "Cek Senet Islem", .AutoSize = True}
        Me.CEK_SENET_GORME = New CheckBox With {.Name = "CEK_SENET_GORME", .Text = "Cek Senet Gorme", .AutoSize = True}
        Me.CEK_SENET_SILME = New CheckBox With {.Name = "CEK_SENET_SILME", .Text = "Cek Senet Silme", .AutoSize = True}
        Me.CEK_SENET_EKLEME = New CheckBox With {.Name = "CEK_SENET_EKLEME", .Text = "Cek Senet Ekleme", .AutoSize = True}
        Me.CEK_SENET_EKRANI = New CheckBox With {.Name = "CEK_SENET_EKRANI", .Text = "Cek Senet Ekrani", .AutoSize = True}
        ' Six cheque and promissory-note boxes.
        Me.TabPage_CekSenet.Controls.Add(New FlowLayoutPanel With {.Dock = DockStyle.Fill, .FlowDirection = FlowDirection.TopDown})
        Me.TabPage_CekSenet.Controls(0).Controls.AddRange({Me.CEK_SENET_LISTESI_YAZDIR, Me.CEK_SENET_ISLEM, Me.CEK_SENET_GORME, Me.CEK_SENET_SILME, Me.CEK_SENET_EKLEME, Me.CEK_SENET_EKRANI})
        Me.GIDERLER_LISTESI_YAZDIR = New CheckBox With {.Name = "GIDERLER_LISTESI_YAZDIR", .Text = "Giderler Listesi Yazdir", .AutoSize = True}
        Me.GIDERLER_ISLEM = New CheckBox With {.Name = "GIDERLER_ISLEM", .Text = "Giderler Islem", .AutoSize = True}
        Me.GIDERLER_GORME = New CheckBox With {.Name = "GIDERLER_GORME", .Text = "Giderler Gorme", .AutoSize = True}
        Me.GIDERLER_SILME = New CheckBox With {.Name = "GIDERLER_SILME", .Text = "Giderler Silme", .AutoSize = True}
        Me.GIDERLER_EKLEME = New CheckBox With {.Name = "GIDERLER_EKLEME", .Text = "Giderler Ekleme", .AutoSize = True}
        Me.GIDERLER_EKRANI = New CheckBox With {.Name = "GIDERLER_EKRANI", .Text = "Giderler Ekrani", .AutoSize = True}
        ' Six expense boxes; the Giderler tab comes eighth of the ten tabs.
        Me.TabPage_Giderler.Controls.Add(New FlowLayoutPanel With {.Dock = DockStyle.Fill, .FlowDirection = FlowDirection.TopDown})
        Me.TabPage_Giderler.Controls(0).Controls.AddRange({Me.GIDERLER_LISTESI_YAZDIR, Me.GIDERLER_ISLEM, Me.GIDERLER_GORME, Me.GIDERLER_SILME, Me.GIDERLER_EKLEME, Me.GIDERLER_EKRANI})
        ' This box carries a STOK_ name but is added to the Satis tab's flow panel below, not the
        ' Stok tab.
        Me.STOK_FIYAT_GORME = New CheckBox With {.Name = "STOK_FIYAT_GORME", .Text = "Stok Fiyat Gorme", .AutoSize = True}
        Me.BIRIM_FIYATI_DEGISME = New CheckBox With {.Name = "BIRIM_FIYATI_DEGISME", .Text = "Birim Fiyati Degisme", .AutoSize = True}
        Me.COKLU_SATIS = New CheckBox With {.Name = "COKLU_SATIS", .Text = "Coklu Satis", .AutoSize = True}
        Me.VERESIYE_SATIS = New CheckBox With {.Name = "VERESIYE_SATIS", .Text = "Veresiye Satis", .AutoSize = True}
        Me.KREDI_KARTLI_SATIS = New CheckBox With {.Name = "KREDI_KARTLI_SATIS", .Text = "Kredi Kartli Satis", .AutoSize = True}
        Me.SATIS_RAPORU_GORME = New CheckBox With {.Name = "SATIS_RAPORU_GORME", .Text = "Satis Raporu Gorme", .AutoSize = True}
        Me.INDIRIM_YAPMA = New CheckBox With {.Name = "INDIRIM_YAPMA", .Text = "Indirim Yapma", .AutoSize = True}
        Me.HIZLI_BANT = New CheckBox With {.Name = "HIZLI_BANT", .Text = "Hizli Bant", .AutoSize = True}
        ' Eight sales-related boxes, including the STOK_FIYAT_GORME box created above.
        Me.TabPage_Satis.Controls.Add(New FlowLayoutPanel With {.Dock = DockStyle.Fill, .FlowDirection = FlowDirection.TopDown})
        Me.TabPage_Satis.Controls(0).Controls.AddRange({Me.STOK_FIYAT_GORME, Me.BIRIM_FIYATI_DEGISME, Me.COKLU_SATIS, Me.VERESIYE_SATIS, Me.KREDI_KARTLI_SATIS, Me.SATIS_RAPORU_GORME, Me.INDIRIM_YAPMA, Me.HIZLI_BANT})
        Me.UYARILAR_GORME = New CheckBox With {.Name = "UYARILAR_GORME", .Text = "Uyarilar Gorme", .AutoSize = True}
        Me.GUNLUK_ISLEMLERI_GORME = New CheckBox With {.Name = "GUNLUK_ISLEMLERI_GORME", .Text = "Gunluk Islemleri Gorme", .AutoSize = True}
        Me.RAPOR_GORME = New CheckBox With {.Name = "RAPOR_GORME", .Text = "Rapor Gorme", .AutoSize = True}
        ' Three boxes, the fewest of any tab. Across all ten tabs 11+9+10+9+8+7+6+6+8+3 = 77 boxes
        ' are created.
        Me.TabPage_Diger.Controls.Add(New FlowLayoutPanel With {.Dock = DockStyle.Fill, .FlowDirection = FlowDirection.TopDown})
        Me.TabPage_Diger.Controls(0).Controls.AddRange({Me.UYARILAR_GORME, Me.GUNLUK_ISLEMLERI_GORME, Me.RAPOR_GORME})
        ' This order decides the tab order on screen, from Stok first to Diger last.
        Me.TabControl1.TabPages.AddRange({Me.TabPage_Stok, Me.TabPage_Kasa, Me.TabPage_Cari, Me.TabPage_Banka, Me.TabPage_Fatura, Me.TabPage_Irsaliye, Me.TabPage_CekSenet, Me.TabPage_Giderler, Me.TabPage_Satis, Me.TabPage_Diger})
        Me.Panel2 = New Panel With {.Dock = DockStyle.Fill}
        ' WinForms docks controls in reverse of the order they were added. Adding the Fill-docked
        ' TabControl1 before the Top-docked Panel3 lets Panel3 take its 70 pixels first, and the
        ' tabs fill what is left.
        Me.Panel2.Controls.Add(Me.TabControl1)
        Me.Panel2.Controls.Add(Me.Panel3)
        ' By the same rule, Panel2 (Fill) is added before Panel1 (Left). Panel1 gets its 220
        ' pixels first and Panel2 fills the remaining width.
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        ' Called only after both main panels are on the form, so it runs with the complete layout
        ' in place.
        Cubuk(Me, Me.PANEL_TANIMLAR_BAR, Me.LABEL_FORMBILGI)
        ' Creates three buttons, labelled Kaydet, Vazgeç and Tamam.
        Me.Button_Kaydet = New Button With {.Text = "Kaydet"} : Me.Button_Vazgec = New Button With {.Text = "Vazgeç"} : Me.BTN_OK = New Button With {.Text = "Tamam"}
        ' The buttons are passed in the order Tamam, Vazgeç, Kaydet, which is the reverse of the
        ' order they were created on the line above.
        Dugmeler(Me, Me.BTN_OK, Me.Button_Vazgec, Me.Button_Kaydet)
        ' Passing False resumes layout without forcing an immediate layout pass; pending layout
        ' runs at the next layout event.
        Me.ResumeLayout(False)
    End Sub

End Class

End Namespace
