Namespace TorvoRio
Partial Class AYARLAR
    Inherits System.Windows.Forms.Form

    Friend WithEvents PANEL_TANIMLAR_BAR As Panel
    Friend WithEvents LABEL_ISLEMBILGI As Label
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage_GenelAyarlar As TabPage
    Friend WithEvents TabPage_Stok As TabPage
    Friend WithEvents Button_Kaydet As Button
    Friend WithEvents Button_Vazgec As Button
    Friend WithEvents CheckBox_WindowsIleSatisBaslat As CheckBox
    Friend WithEvents CheckBox_WindowsIleBaslat As CheckBox
    Friend WithEvents Label2 As Label
    Friend WithEvents TabPage_Yedekleme As TabPage
    Friend WithEvents Combo_Yedekleme_Zaman As DC_COMBO
    Friend WithEvents RadioButton_Yedekleme_ZamanliYedekleme As RadioButton
    Friend WithEvents RadioButton_Yedekleme_AcilistaYedekle As RadioButton
    Friend WithEvents RadioButton_Yedekleme_KapanistaYedekle As RadioButton
    Friend WithEvents Combo_Cari As DC_COMBO
    Friend WithEvents Combo_Banka As DC_COMBO
    Friend WithEvents Combo_Kasa As DC_COMBO
    Friend WithEvents Label3 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents TextBox_EAN13_Ilk3Hane As DC_TEXT
    Friend WithEvents Label5 As Label
    Friend WithEvents TextBox_EAN8_Ilk3Hane As DC_TEXT
    Friend WithEvents CheckBox_StokEksiyeDusenKartlariVurgula As CheckBox
    Friend WithEvents CheckBox_StokBitenKartlariVurgula As CheckBox
    Friend WithEvents Combo_StokSatisKdvsi As DC_COMBO
    Friend WithEvents Combo_StokAlisKdvsi As DC_COMBO
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Text_StokKdvYuzdesi As DC_TEXT
    Friend WithEvents Label8 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents TextBox_StokTeraziCevirici As DC_TEXT
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Combo_StokTeraziBayrakKodu As DC_COMBO
    Friend WithEvents Label11 As Label
    Friend WithEvents TextBox_EAN13_FirmaKodu As DC_TEXT
    Friend WithEvents Label12 As Label
    Friend WithEvents Button_YedekYolSec As Button
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
    Friend WithEvents Label_Yedekleme_Yol As Label
    Friend WithEvents TextBox_OndalikPara As DC_TEXT
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Label14 As Label
    Friend WithEvents TextBox_OndalikNumerik As DC_TEXT
    Friend WithEvents Label13 As Label
    Friend WithEvents TabPage_YaziciAyarlari As TabPage
    Friend WithEvents Label17 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Combo_Yazici_Faturalar As DC_COMBO
    Friend WithEvents CheckBox_Yazici_Faturalar As CheckBox
    Friend WithEvents NumericUpDown_Yazici_Irsaliyeler As NumericUpDown
    Friend WithEvents CheckBox_Yazici_Irsaliyeler As CheckBox
    Friend WithEvents Label18 As Label
    Friend WithEvents Combo_Yazici_Irsaliyeler As DC_COMBO
    Friend WithEvents NumericUpDown_Yazici_Faturalar As NumericUpDown
    Friend WithEvents NumericUpDown_Yazici_Islemler As NumericUpDown
    Friend WithEvents CheckBox_Yazici_Islemler As CheckBox
    Friend WithEvents Label19 As Label
    Friend WithEvents Combo_Yazici_Islemler As DC_COMBO
    Friend WithEvents NumericUpDown_Yazici_Makbuz As NumericUpDown
    Friend WithEvents CheckBox_Yazici_Makbuz As CheckBox
    Friend WithEvents Label20 As Label
    Friend WithEvents Combo_Yazici_Makbuz As DC_COMBO
    Friend WithEvents NumericUpDown_Yazici_Fis As NumericUpDown
    Friend WithEvents Label22 As Label
    Friend WithEvents Combo_Yazici_Fis As DC_COMBO
    Friend WithEvents CheckBox_Yazici_Barkod As CheckBox
    Friend WithEvents Label21 As Label

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The settings window: one tab a subject (general, stock, backup, printers, expenses) and one a
    ''' page of Class_Ayarlar, each box joined to the handler its body belongs to.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.SuspendLayout()
        Me.Text = "AYARLAR"
        Me.ClientSize = New Size(720, 560)
        Me.StartPosition = FormStartPosition.CenterParent
        Me.PANEL_TANIMLAR_BAR = New Panel : Me.LABEL_ISLEMBILGI = New Label
        Me.TabControl1 = New TabControl With {.Dock = DockStyle.Fill}
        Me.TabPage_GenelAyarlar = New TabPage("Genel Ayarlar") : Me.TabPage_Stok = New TabPage("Stok")
        Me.TabPage_Yedekleme = New TabPage("Yedekleme") : Me.TabPage_YaziciAyarlari = New TabPage("Yazıcı Ayarları")
        Me.TabPage_Giderler = New TabPage("Giderler")
        Me.Button_Kaydet = New Button With {.Text = "Kaydet"} : Me.Button_Vazgec = New Button With {.Text = "Vazgeç"}

        Me.CheckBox_WindowsIleBaslat = New CheckBox With {.Text = "Windows ile Başlat", .AutoSize = True}
        Me.CheckBox_WindowsIleSatisBaslat = New CheckBox With {.Text = "Windows ile Satış Ekranını Başlat", .AutoSize = True}
        Me.Label2 = New Label With {.Text = "Windows Başlangıcı", .AutoSize = True}
        Me.Label3 = New Label With {.Text = "Varsayılan Cari", .AutoSize = True} : Me.Combo_Cari = New DC_COMBO
        Me.Label1 = New Label With {.Text = "Varsayılan Banka", .AutoSize = True} : Me.Combo_Banka = New DC_COMBO
        Me.Label4 = New Label With {.Text = "Varsayılan Kasa", .AutoSize = True} : Me.Combo_Kasa = New DC_COMBO
        Me.GroupBox2 = New GroupBox With {.Text = "Ondalık Basamak", .Height = 80}
        Me.Label13 = New Label With {.Text = "Para", .AutoSize = True} : Me.TextBox_OndalikPara = New DC_TEXT
        Me.Label14 = New Label With {.Text = "Sayı", .AutoSize = True} : Me.TextBox_OndalikNumerik = New DC_TEXT
        Tablo(Me.GroupBox2, Me.Label13, Me.TextBox_OndalikPara, Me.Label14, Me.TextBox_OndalikNumerik)
        Tablo(Me.TabPage_GenelAyarlar, Me.Label2, Me.CheckBox_WindowsIleBaslat, Nothing, Me.CheckBox_WindowsIleSatisBaslat,
              Me.Label3, Me.Combo_Cari, Me.Label1, Me.Combo_Banka, Me.Label4, Me.Combo_Kasa, Nothing, Me.GroupBox2)

        Me.Label12 = New Label With {.Text = "EAN13 İlk 3 Hane", .AutoSize = True} : Me.TextBox_EAN13_Ilk3Hane = New DC_TEXT
        Me.Label5 = New Label With {.Text = "EAN8 İlk 3 Hane", .AutoSize = True} : Me.TextBox_EAN8_Ilk3Hane = New DC_TEXT
        Me.Label11 = New Label With {.Text = "EAN13 Firma Kodu", .AutoSize = True} : Me.TextBox_EAN13_FirmaKodu = New DC_TEXT
        Me.CheckBox_StokBitenKartlariVurgula = New CheckBox With {.Text = "Biten Kartları Vurgula", .AutoSize = True}
        Me.CheckBox_StokEksiyeDusenKartlariVurgula = New CheckBox With {.Text = "Eksiye Düşen Kartları Vurgula", .AutoSize = True}
        Me.Label6 = New Label With {.Text = "Alış KDV'si", .AutoSize = True} : Me.Combo_StokAlisKdvsi = New DC_COMBO
        Me.Label7 = New Label With {.Text = "Satış KDV'si", .AutoSize = True} : Me.Combo_StokSatisKdvsi = New DC_COMBO
        Me.Label8 = New Label With {.Text = "KDV Yüzdesi", .AutoSize = True} : Me.Text_StokKdvYuzdesi = New DC_TEXT
        Me.GroupBox1 = New GroupBox With {.Text = "Terazi", .Height = 80}
        Me.Label9 = New Label With {.Text = "Bayrak Kodu", .AutoSize = True} : Me.Combo_StokTeraziBayrakKodu = New DC_COMBO
        Me.Label10 = New Label With {.Text = "Miktar Bölme", .AutoSize = True} : Me.TextBox_StokTeraziCevirici = New DC_TEXT
        Tablo(Me.GroupBox1, Me.Label9, Me.Combo_StokTeraziBayrakKodu, Me.Label10, Me.TextBox_StokTeraziCevirici)
        Tablo(Me.TabPage_Stok, Me.Label12, Me.TextBox_EAN13_Ilk3Hane, Me.Label5, Me.TextBox_EAN8_Ilk3Hane, Me.Label11, Me.TextBox_EAN13_FirmaKodu,
              Nothing, Me.CheckBox_StokBitenKartlariVurgula, Nothing, Me.CheckBox_StokEksiyeDusenKartlariVurgula,
              Me.Label6, Me.Combo_StokAlisKdvsi, Me.Label7, Me.Combo_StokSatisKdvsi, Me.Label8, Me.Text_StokKdvYuzdesi, Nothing, Me.GroupBox1)

        Me.RadioButton_Yedekleme_AcilistaYedekle = New RadioButton With {.Text = "Açılışta Yedekle", .AutoSize = True}
        Me.RadioButton_Yedekleme_KapanistaYedekle = New RadioButton With {.Text = "Kapanışta Yedekle", .AutoSize = True}
        Me.RadioButton_Yedekleme_ZamanliYedekleme = New RadioButton With {.Text = "Zamanlı Yedekleme", .AutoSize = True}
        Me.Combo_Yedekleme_Zaman = New DC_COMBO
        Me.Combo_Yedekleme_Zaman.Items.AddRange({"1 Saatte Bir", "3 Saatte Bir", "6 Saatte Bir", "12 Saatte Bir", "24 Saatte Bir"})
        Me.Button_YedekYolSec = New Button With {.Text = "Yedekleme Klasörü", .AutoSize = True}
        Me.Label_Yedekleme_Yol = New Label With {.AutoSize = True}
        Me.FolderBrowserDialog1 = New FolderBrowserDialog
        Tablo(Me.TabPage_Yedekleme, Nothing, Me.RadioButton_Yedekleme_AcilistaYedekle, Nothing, Me.RadioButton_Yedekleme_KapanistaYedekle,
              Me.RadioButton_Yedekleme_ZamanliYedekleme, Me.Combo_Yedekleme_Zaman, Me.Button_YedekYolSec, Me.Label_Yedekleme_Yol)

        Me.Label16 = New Label With {.Text = "Yazıcı", .AutoSize = True} : Me.Label17 = New Label With {.Text = "Kopya Sayısı", .AutoSize = True}
        Me.Label15 = New Label With {.Text = "Faturalar", .AutoSize = True} : Me.Combo_Yazici_Faturalar = New DC_COMBO
        Me.CheckBox_Yazici_Faturalar = New CheckBox With {.Text = "Faturaları Yazdır", .AutoSize = True} : Me.NumericUpDown_Yazici_Faturalar = New NumericUpDown
        Me.Label18 = New Label With {.Text = "İrsaliyeler", .AutoSize = True} : Me.Combo_Yazici_Irsaliyeler = New DC_COMBO
        Me.CheckBox_Yazici_Irsaliyeler = New CheckBox With {.Text = "İrsaliyeleri Yazdır", .AutoSize = True} : Me.NumericUpDown_Yazici_Irsaliyeler = New NumericUpDown
        Me.Label19 = New Label With {.Text = "İşlemler", .AutoSize = True} : Me.Combo_Yazici_Islemler = New DC_COMBO
        Me.CheckBox_Yazici_Islemler = New CheckBox With {.Text = "İşlemleri Yazdır", .AutoSize = True} : Me.NumericUpDown_Yazici_Islemler = New NumericUpDown
        Me.Label20 = New Label With {.Text = "Makbuz", .AutoSize = True} : Me.Combo_Yazici_Makbuz = New DC_COMBO
        Me.CheckBox_Yazici_Makbuz = New CheckBox With {.Text = "Makbuzları Yazdır", .AutoSize = True} : Me.NumericUpDown_Yazici_Makbuz = New NumericUpDown
        Me.Label21 = New Label With {.Text = "Barkod", .AutoSize = True} : Me.Combo_Yazici_Barkod = New DC_COMBO
        Me.CheckBox_Yazici_Barkod = New CheckBox With {.Text = "Barkodları Yazdır", .AutoSize = True}
        Me.Label22 = New Label With {.Text = "Fiş", .AutoSize = True} : Me.Combo_Yazici_Fis = New DC_COMBO : Me.NumericUpDown_Yazici_Fis = New NumericUpDown
        Dim YAZICILAR As TableLayoutPanel = Tablo(Me.TabPage_YaziciAyarlari, Nothing, Me.Label16, Nothing, Me.Label17,
              Me.Label15, Me.Combo_Yazici_Faturalar, Me.CheckBox_Yazici_Faturalar, Me.NumericUpDown_Yazici_Faturalar,
              Me.Label18, Me.Combo_Yazici_Irsaliyeler, Me.CheckBox_Yazici_Irsaliyeler, Me.NumericUpDown_Yazici_Irsaliyeler,
              Me.Label19, Me.Combo_Yazici_Islemler, Me.CheckBox_Yazici_Islemler, Me.NumericUpDown_Yazici_Islemler,
              Me.Label20, Me.Combo_Yazici_Makbuz, Me.CheckBox_Yazici_Makbuz, Me.NumericUpDown_Yazici_Makbuz,
              Me.Label21, Me.Combo_Yazici_Barkod, Me.CheckBox_Yazici_Barkod, Nothing,
              Me.Label22, Me.Combo_Yazici_Fis, Nothing, Me.NumericUpDown_Yazici_Fis)
        YAZICILAR.ColumnCount = 4

        Me.Label23 = New Label With {.Text = "Otomatik Ödemesi Olan Giderler", .AutoSize = True} : Me.Combo_Giderler_OtomatikOdemesiOlanGiderler = New DC_COMBO
        Me.Combo_Giderler_OtomatikOdemesiOlanGiderler.Items.AddRange({"Kasadan", "Bankadan"})
        Me.Label26 = New Label With {.Text = "Ödeme Zamanı Gelince", .AutoSize = True}
        Me.Panel1 = New Panel With {.Height = 50}
        Me.RadioButton_Giderler_BilgiBalonundaUyar = New RadioButton With {.Text = "Bilgi Balonunda Uyar", .AutoSize = True, .Location = New Point(0, 0)}
        Me.RadioButton_Giderler_OtomatikOdemeYap = New RadioButton With {.Text = "Otomatik Ödeme Yap", .AutoSize = True, .Location = New Point(0, 24)}
        Me.Panel1.Controls.AddRange({Me.RadioButton_Giderler_BilgiBalonundaUyar, Me.RadioButton_Giderler_OtomatikOdemeYap})
        Me.Label25 = New Label With {.Text = "Ödeme Yapılacak Kasa", .AutoSize = True} : Me.Combo_OdemeYapilacakKasa = New DC_COMBO
        Me.Label24 = New Label With {.Text = "Ödeme Yapılacak Banka", .AutoSize = True} : Me.Combo_OdemeYapilacakBanka = New DC_COMBO
        Tablo(Me.TabPage_Giderler, Me.Label26, Me.Panel1, Me.Label23, Me.Combo_Giderler_OtomatikOdemesiOlanGiderler,
              Me.Label25, Me.Combo_OdemeYapilacakKasa, Me.Label24, Me.Combo_OdemeYapilacakBanka)

        Me.GenelBilgiler = New GenelBilgiler : Me.FaturaBasligi = New FaturaBasligi : Me.Harici = New Harici
        Me.WindowsBaslangici = New WindowsBaslangici : Me.StokSeceneklerKodlar = New StokSeceneklerKodlar
        Me.ParaForrmati = New ParaForrmati : Me.Yazicilar = New Yazicilar : Me.KagitAyarlari = New KagitAyarlari
        Me.VeritabaniYedekleme = New VeritabaniYedekleme : Me.Express = New Express
        Me.TabControl1.TabPages.AddRange({Me.TabPage_GenelAyarlar, Me.TabPage_Stok, Me.TabPage_Yedekleme, Me.TabPage_YaziciAyarlari, Me.TabPage_Giderler})
        For Each SAYFA As UserControl In New UserControl() {Me.GenelBilgiler, Me.FaturaBasligi, Me.Harici, Me.WindowsBaslangici, Me.StokSeceneklerKodlar,
                                                           Me.ParaForrmati, Me.Yazicilar, Me.KagitAyarlari, Me.VeritabaniYedekleme, Me.Express}
            Dim SEKME As New TabPage(SAYFA.GetType().Name)
            SEKME.Controls.Add(SAYFA)
            Me.TabControl1.TabPages.Add(SEKME)
        Next
        Me.Controls.Add(Me.TabControl1)
        Cubuk(Me, Me.PANEL_TANIMLAR_BAR, Me.LABEL_ISLEMBILGI)
        Dugmeler(Me, Me.Button_Vazgec, Me.Button_Kaydet)

        AddHandler Me.Load, AddressOf DisableSolution
        AddHandler Me.Button_Kaydet.Click, AddressOf AddPage
        AddHandler Me.Button_Vazgec.Click, AddressOf DisposeOptions
        AddHandler Me.Button_YedekYolSec.Click, AddressOf JoinToolbox
        AddHandler Me.RadioButton_Yedekleme_ZamanliYedekleme.CheckedChanged, AddressOf BuildActivator
        AddHandler Me.TextBox_EAN13_Ilk3Hane.KeyPress, AddressOf SplitMenu
        AddHandler Me.TextBox_EAN8_Ilk3Hane.KeyPress, AddressOf ClearContext
        AddHandler Me.Text_StokKdvYuzdesi.KeyPress, AddressOf BuildActivator
        AddHandler Me.Combo_Cari.SelectedIndexChanged, AddressOf ShowDialog
        AddHandler Me.Combo_Banka.SelectedIndexChanged, AddressOf ExtractCommand
        AddHandler Me.Combo_Kasa.SelectedIndexChanged, AddressOf SaveSymbol
        Me.ResumeLayout(False)
    End Sub
End Class
End Namespace
