Namespace TorvoRio
''' <summary>
''' A page of the settings window AYARLAR that Class_Ayarlar shows and saves: one labelled box a line.
''' </summary>
Public Class AYARLAR_SAYFASI
    Inherits UserControl

    Private ReadOnly TABLO As New TableLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True, .ColumnCount = 2}

    Public Sub New()
        Me.Dock = DockStyle.Fill
        Me.Controls.Add(TABLO)
    End Sub

    Protected Function Ekle(Of T As {Control, New})(ByVal BASLIK As String) As T
        Dim KUTU As New T With {.Width = 250}
        TABLO.Controls.Add(New Label With {.Text = BASLIK, .AutoSize = True, .Anchor = AnchorStyles.Left})
        TABLO.Controls.Add(KUTU)
        Return KUTU
    End Function
End Class

Public Class GenelBilgiler
    Inherits AYARLAR_SAYFASI
    Friend TextBox1_firmaismi As TextBox = Ekle(Of TextBox)("Firma İsmi")
    Friend TextBox2_firma_yetlisi As TextBox = Ekle(Of TextBox)("Firma Yetkilisi")
    Friend TextBox3_yetkli_antetli As TextBox = Ekle(Of TextBox)("Yetkili (Antetli)")
    Friend TextBox4_Unvan As TextBox = Ekle(Of TextBox)("Ünvan")
    Friend TextBox5_adres1 As TextBox = Ekle(Of TextBox)("Adres 1")
    Friend TextBox6_adres2 As TextBox = Ekle(Of TextBox)("Adres 2")
    Friend TextBox7_adres3 As TextBox = Ekle(Of TextBox)("Adres 3")
    Friend TextBox8_adres4 As TextBox = Ekle(Of TextBox)("Adres 4")
    Friend TextBox9_adres5 As TextBox = Ekle(Of TextBox)("Adres 5")
    Friend TextBox10_fatura_iletisim_bilgileri As TextBox = Ekle(Of TextBox)("Fatura İletişim Bilgileri")
    Friend TextBox11_email As TextBox = Ekle(Of TextBox)("E-Posta")
    Friend TextBox12_web As TextBox = Ekle(Of TextBox)("Web")
    Friend TextBox13_ticari_sicil As TextBox = Ekle(Of TextBox)("Ticari Sicil")
    Friend TextBox14_teknik_servis_tel As TextBox = Ekle(Of TextBox)("Teknik Servis Tel")
    Friend TextBox15_fax As TextBox = Ekle(Of TextBox)("Fax")
    Friend TextBox16_gsm As TextBox = Ekle(Of TextBox)("GSM")
    Friend TextBox46_ozel_aciklama_1 As TextBox = Ekle(Of TextBox)("Özel Açıklama 1")
    Friend TextBox47_ozel_aciklama_2 As TextBox = Ekle(Of TextBox)("Özel Açıklama 2")
    Friend TextBox48_ozel_aciklama_3 As TextBox = Ekle(Of TextBox)("Özel Açıklama 3")
End Class

Public Class FaturaBasligi
    Inherits AYARLAR_SAYFASI
    Friend TextBox1_firmaismi As TextBox = Ekle(Of TextBox)("Firma İsmi")
    Friend TextBox2_firma_yetlisi As TextBox = Ekle(Of TextBox)("Firma Yetkilisi")
    Friend TextBox3_yetkli_antetli As TextBox = Ekle(Of TextBox)("Yetkili (Antetli)")
    Friend TextBox4_Unvan As TextBox = Ekle(Of TextBox)("Ünvan")
    Friend TextBox5_adres1 As TextBox = Ekle(Of TextBox)("Adres 1")
    Friend TextBox6_adres2 As TextBox = Ekle(Of TextBox)("Adres 2")
    Friend TextBox7_adres3 As TextBox = Ekle(Of TextBox)("Adres 3")
    Friend TextBox8_adres4 As TextBox = Ekle(Of TextBox)("Adres 4")
    Friend TextBox9_adres5 As TextBox = Ekle(Of TextBox)("Adres 5")
    Friend TextBox10_fatura_iletisim_bilgileri As TextBox = Ekle(Of TextBox)("Fatura İletişim Bilgileri")
    Friend TextBox11_email As TextBox = Ekle(Of TextBox)("E-Posta")
    Friend TextBox12_web As TextBox = Ekle(Of TextBox)("Web")
    Friend TextBox13_ticari_sicil As TextBox = Ekle(Of TextBox)("Ticari Sicil")
    Friend TextBox14_teknik_servis_tel As TextBox = Ekle(Of TextBox)("Teknik Servis Tel")
    Friend TextBox15_fax As TextBox = Ekle(Of TextBox)("Fax")
    Friend TextBox16_gsm As TextBox = Ekle(Of TextBox)("GSM")
    Friend NumericUpDown1_genislik As NumericUpDown = Ekle(Of NumericUpDown)("Başlık Genişliği")
    Friend NumericUpDown2_yukseklik As NumericUpDown = Ekle(Of NumericUpDown)("Başlık Yüksekliği")
End Class

Public Class Harici
    Inherits AYARLAR_SAYFASI
    Friend TextBox1 As TextBox = Ekle(Of TextBox)("Opsiyonel Yazı 1")
    Friend TextBox2 As TextBox = Ekle(Of TextBox)("Opsiyonel Yazı 2")
    Friend TextBox3 As TextBox = Ekle(Of TextBox)("Opsiyonel Mesaj 1")
    Friend TextBox4 As TextBox = Ekle(Of TextBox)("Opsiyonel Mesaj 2")
    Friend TextBox5 As TextBox = Ekle(Of TextBox)("Opsiyonel Mesaj 3")
    Friend TextBox6 As TextBox = Ekle(Of TextBox)("Opsiyonel Mesaj 4")
End Class

Public Class WindowsBaslangici
    Inherits AYARLAR_SAYFASI
    Friend CheckBox1_indikleri_butun_pencereleri_kapat As CheckBox = Ekle(Of CheckBox)("İndirilen Bütün Pencereleri Kapat")
    Friend CheckBox2_satis_ekrani As CheckBox = Ekle(Of CheckBox)("Satış Ekranı")
End Class

Public Class StokSeceneklerKodlar
    Inherits AYARLAR_SAYFASI
    Friend TextBox1_EAN8_Client_Prefix As TextBox = Ekle(Of TextBox)("EAN8 İlk 3 Hane")
    Friend TextBox2_EAN13_Client_Prefix As TextBox = Ekle(Of TextBox)("EAN13 İlk 3 Hane")
    Friend CheckBox1_stoklari_renklendir As CheckBox = Ekle(Of CheckBox)("Biten Stokları Renklendir")
    Friend CheckBox2_eksi_stoklari_renklendir As CheckBox = Ekle(Of CheckBox)("Eksi Stokları Renklendir")
    Friend ComboBox1_stokalisKDV As ComboBox = Ekle(Of ComboBox)("Stok Alış KDV'si")
    Friend ComboBox2_stok_satis_kdv As ComboBox = Ekle(Of ComboBox)("Stok Satış KDV'si")
    Friend ComboBox3_stok_kdv_yuzdesi As ComboBox = Ekle(Of ComboBox)("Stok KDV Yüzdesi")
    Friend NumericUpDown1 As NumericUpDown = Ekle(Of NumericUpDown)("KDV Oranı")

    ''' <summary>
    ''' Puts the rate into the list of VAT rates once.
    ''' </summary>
    Public Sub KDV_ORANLARI(ByVal ORAN As Decimal, ByVal LISTE As ComboBox)
        If Not LISTE.Items.Contains(CStr(ORAN)) Then LISTE.Items.Add(CStr(ORAN))
    End Sub
End Class

Public Class ParaForrmati
    Inherits AYARLAR_SAYFASI
    Friend ComboBox1_ondalik_basamak_para As ComboBox = Ekle(Of ComboBox)("Para Ondalık Basamak")
    Friend ComboBox2_ondalik_basamak_num As ComboBox = Ekle(Of ComboBox)("Sayı Ondalık Basamak")

    Public Sub New()
        For Each LISTE As ComboBox In {ComboBox1_ondalik_basamak_para, ComboBox2_ondalik_basamak_num}
            LISTE.DropDownStyle = ComboBoxStyle.DropDownList
            LISTE.Items.AddRange({"0", "1", "2", "3", "4"})
        Next
    End Sub
End Class

Public Class Yazicilar
    Inherits AYARLAR_SAYFASI
    Friend ComboBox1_faturalar_yazici As ComboBox = Ekle(Of ComboBox)("Faturalar")
    Friend CheckBox6_faturalar As CheckBox = Ekle(Of CheckBox)("Faturaları Yazdır")
    Friend NumericUpDown1_faturalar_kopya As NumericUpDown = Ekle(Of NumericUpDown)("Fatura Kopya")
    Friend ComboBox2_irsaliyeler_yazici As ComboBox = Ekle(Of ComboBox)("İrsaliyeler")
    Friend CheckBox7_irsaliyeler As CheckBox = Ekle(Of CheckBox)("İrsaliyeleri Yazdır")
    Friend NumericUpDown2_irsaliyeler_kopya As NumericUpDown = Ekle(Of NumericUpDown)("İrsaliye Kopya")
    Friend ComboBox3_islemler_yazici As ComboBox = Ekle(Of ComboBox)("İşlemler")
    Friend CheckBox8_islemler As CheckBox = Ekle(Of CheckBox)("İşlemleri Yazdır")
    Friend NumericUpDown3_islemler_kopya As NumericUpDown = Ekle(Of NumericUpDown)("İşlem Kopya")
    Friend ComboBox4_makbuz_yazici As ComboBox = Ekle(Of ComboBox)("Makbuz")
    Friend CheckBox9_makbuz As CheckBox = Ekle(Of CheckBox)("Makbuzları Yazdır")
    Friend NumericUpDown4_makbuz_kopya As NumericUpDown = Ekle(Of NumericUpDown)("Makbuz Kopya")
    Friend ComboBox5_barkod_yazici As ComboBox = Ekle(Of ComboBox)("Barkod")
    Friend CheckBox10_barkod As CheckBox = Ekle(Of CheckBox)("Barkodları Yazdır")
    Friend ComboBox6_fis_yazici As ComboBox = Ekle(Of ComboBox)("Fiş")
    Friend NumericUpDown5_fis_kopya As NumericUpDown = Ekle(Of NumericUpDown)("Fiş Kopya")
End Class

''' <summary>
''' The invoice paper: one entry of ListBox3 a copy, one of ListBox4 a proforma copy, and whether the
''' invoice goes straight to the printer (checkBox1) or not (checkBox2).
''' </summary>
Public Class KagitAyarlari
    Inherits AYARLAR_SAYFASI
    Friend checkBox1 As CheckBox = Ekle(Of CheckBox)("Doğrudan Yazdır")
    Friend checkBox2 As CheckBox = Ekle(Of CheckBox)("Önizleme")
    Friend ListBox3 As ListBox = Ekle(Of ListBox)("Fatura Kopyaları")
    Friend ListBox4 As ListBox = Ekle(Of ListBox)("Proforma Kopyaları")
End Class

Public Class VeritabaniYedekleme
    Inherits AYARLAR_SAYFASI
    Friend ListView1 As ListView = Ekle(Of ListView)("Yedekler")
    Friend CheckBox1_her_acilista As CheckBox = Ekle(Of CheckBox)("Her Açılışta")
    Friend CheckBox2_her_kapanista As CheckBox = Ekle(Of CheckBox)("Her Kapanışta")
    Friend CheckBox3_zamanli_yedekleme As CheckBox = Ekle(Of CheckBox)("Zamanlı Yedekleme")
End Class

''' <summary>
''' The quick menu: the items it may hold (ListBox1) and those it shows (ListBox2).
''' </summary>
Public Class Express
    Inherits AYARLAR_SAYFASI
    Friend ListBox1 As ListBox = Ekle(Of ListBox)("Kullanılabilir")
    Friend ListBox2 As ListBox = Ekle(Of ListBox)("Menüde")
End Class
End Namespace
