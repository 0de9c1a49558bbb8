' Holds the program's settings as public fields and moves them between a one-row ayarlar table and
' the AYARLAR settings form. AYARLAR_KAYDI_KONTROL makes sure the table has a row and caches the
' query result in ds_Next. AYARLAR_OKU copies that row into the fields, and AYARLAR_GOSTER pushes
' the fields and some columns of the cached row into the form's pages. AYARLAR_KAYDET builds an
' UPDATE from the fields and form controls, then calls AYARLAR_OKU so the fields match what was
' written. Each of these three routines calls AYARLAR_KAYDI_KONTROL first, so ds_Next is
' re-queried before it is used.
Namespace TorvoRio
''' <summary>
''' Fields keep their initializer values until AYARLAR_OKU runs. After that, columns read under an
''' IsDBNull guard keep the previous field value when the column is null, while the other columns
''' overwrite the field directly.
''' </summary>
Public Class Class_Ayarlar
    Public WINDOWS_ILE_BASLA As Boolean
    Public WINDOWS_ILE_SATIS_BASLA As Boolean
    Public STOK_EAN8_ILK3_HANE As String = ""
    Public STOK_EAN13_ILK3_HANE As String = ""
    Public STOK_BITEN_STOKLARI_VURGULA As Boolean
    Public STOK_EKSI_STOKLARI_VURGULA As Boolean
    Public STOK_VARSAYILAN_ALIS_KDVSI As String
    Public STOK_VARSAYILAN_SATIS_KDVSI As String
    Public STOK_VARSAYILAN_KDV_YUZDESI As Int64
    Public HER_ACILISTA_YEDEKLE As Boolean
    Public HER_KAPANISTA_YEDEKLE As Boolean
    Public ZAMANLI_YEDEKLEME As Boolean
    ''' <summary>
    ''' After AYARLAR_OKU this holds 60, 180, 360, 720 or 1440, taken from the stored text. Text
    ''' that matches no case leaves it unchanged, which is 0 on a new instance.
    ''' </summary>
    Public YEDEKLEME_SURESI As Integer
    Public YEDEKLEME_DAKIKASI As Integer = 0
    Public STOK_TERAZI_BAYRAK_KODU As String = ""
    Public STOK_TERAZI_MIKTAR_BOLME As String = ""
    Public STOK_EAN13_FIRMA_KODU As String = ""
    Public YEDEKLEME_YOLU As String = ""
    Public ONDALIK_BASAMAK_PARA As String = ""
    Public ONDALIK_BASAMAK_NUM As String = ""

    Public FATURALAR_YAZICI As String = ""
    Public FATURALAR_YAZDIRMA_TERCIH As Boolean
    ''' <summary>
    ''' AYARLAR_KAYDET does not write this field back as it stands. It writes the number of entries
    ''' in the paper page's invoice list, with a floor of 1, and AYARLAR_GOSTER builds that list
    ''' with one entry per copy.
    ''' </summary>
    Public FATURALAR_KOPYASAYISI As Int64 = 0
    Public FATURALAR_PROFORMA_KOPYASAYISI As Int64 = 0
    Public IRSALIYELER_YAZICI As String = ""
    Public IRSALIYELER_YAZDIRMA_TERCIH As Boolean
    Public IRSALIYELER_KOPYASAYISI As Int64 = 0
    Public ISLEMLER_YAZICI As String = ""
    Public ISLEMLER_YAZDIRMA_TERCIH As Boolean
    Public ISLEMLER_KOPYASAYISI As Int64 = 0
    Public MAKBUZ_YAZICI As String = ""
    Public MAKBUZ_YAZDIRMA_TERCIH As Boolean
    Public MAKBUZ_KOPYASAYISI As Int64 = 0
    Public BARKOD_YAZICI As String = ""
    Public BARKOD_YAZDIRMA_TERCIH As Boolean
    Public FIS_YAZICI As String = ""
    Public FIS_KOPYASAYISI As Int64 = 0

    Public GIDERLER_OTOMATIK_ODEME_YAP As Boolean
    ''' <summary>
    ''' Read from its column by converting the stored number to the enum. AYARLAR_GOSTER also uses
    ''' the value as the combo box index.
    ''' </summary>
    Public GIDERLER_ODEMESI_OLAN_GIDERLER As GIDERLER_ODEME_YAPILACAK_HESAPLAR
    Public Enum GIDERLER_ODEME_YAPILACAK_HESAPLAR
        KASA = 0
        BANKA = 1
    End Enum
    ''' <summary>
    ''' A value of 0 counts as unset here. AYARLAR_GOSTER replaces 0 with 1 in the field itself
    ''' before selecting the cash or bank entry, so a later save writes 1.
    ''' </summary>
    Public GIDERLER_ODEME_KASA_ID As Int64 = 0
    Public GIDERLER_ODEME_BANKA_ID As Int64 = 0

    ''' <summary>
    ''' The font of the boxes that the program makes at run time.
    ''' </summary>
    Public ReadOnly Property NORMAL_FONT_AL As Font
        Get
            Return Control.DefaultFont
        End Get
    End Property
    ''' <summary>
    ''' Shared cache of the last "Select * From ayarlar" result. AYARLAR_KAYDI_KONTROL fills it,
    ''' AYARLAR_OKU reads the fields from its first row, and AYARLAR_GOSTER reads the Harici texts
    ''' from it directly.
    ''' </summary>
    Dim ds_Next As New DataSet
    ''' <summary>
    ''' Re-queries the settings table into ds_Next and creates the row if the table is empty. The
    ''' reads elsewhere index Rows(0) with no check, so they depend on this running first.
    ''' </summary>
    Sub AYARLAR_KAYDI_KONTROL()
        ds_Next = ElleFen.Baglanti.SorguDataSet("Select * From ayarlar")
        ' On an empty table one row is inserted with ID 1, and the table is queried again so
        ' ds_Next contains that new row instead of the empty result.
        If ds_Next.Tables(0).Rows.Count = 0 Then
            ' kayit yoksa insert işlemi yapıyoruz
            Dim ds3 As New DataSet
            ds3 = ElleFen.Baglanti.SorguDataSet("INSERT INTO AYARLAR (ID) VALUES (1)")
            ds_Next = ElleFen.Baglanti.SorguDataSet("Select * From ayarlar")
        End If
    End Sub
    ''' <summary>
    ''' Loads every setting from the cached row into the fields, converting each column to the
    ''' field's type. An unguarded column that holds DBNull cannot be converted to Boolean, String
    ''' or Int64 and throws InvalidCastException, so only the IsDBNull-guarded columns tolerate
    ''' nulls.
    ''' </summary>
    Sub AYARLAR_OKU()
        AYARLAR_KAYDI_KONTROL()
        ' Only the first row is used; any further rows in the table are ignored.
        Dim dr_Next As DataRow = ds_Next.Tables(0).Rows(0)

        WINDOWS_ILE_BASLA = dr_Next("WINDOWS_ILE_BASLA")
        WINDOWS_ILE_SATIS_BASLA = dr_Next("WINDOWS_ILE_SATIS_BASLA")
        STOK_EAN8_ILK3_HANE = dr_Next("STOK_EAN8_ILK3_HANE")
        STOK_EAN13_ILK3_HANE = dr_Next("STOK_EAN13_ILK3_HANE")
        STOK_BITEN_STOKLARI_VURGULA = dr_Next("STOK_BITEN_STOKLARI_VURGULA")
        STOK_EKSI_STOKLARI_VURGULA = dr_Next("STOK_EKSI_STOKLARI_VURGULA")
        STOK_VARSAYILAN_ALIS_KDVSI = dr_Next("STOK_VARSAYILAN_ALIS_KDVSI")
        STOK_VARSAYILAN_SATIS_KDVSI = dr_Next("STOK_VARSAYILAN_SATIS_KDVSI")
        STOK_VARSAYILAN_KDV_YUZDESI = dr_Next("STOK_VARSAYILAN_KDV_YUZDESI")
        HER_ACILISTA_YEDEKLE = dr_Next("HER_ACILISTA_YEDEKLE")
        HER_KAPANISTA_YEDEKLE = dr_Next("HER_KAPANISTA_YEDEKLE")
        ZAMANLI_YEDEKLEME = dr_Next("ZAMANLI_YEDEKLEME")
        ' The table stores the interval as text, and the field holds the matching number: "3
        ' Saatte Bir" gives 180. AYARLAR_KAYDET maps the number back with the reverse Select Case,
        ' so both lists must stay in step.
        Dim YEDEKLEME_SURESI_GELEN As String = dr_Next("YEDEKLEME_SURESI")
        Select Case YEDEKLEME_SURESI_GELEN
            Case "1 Saatte Bir"
                YEDEKLEME_SURESI = 60
            Case "3 Saatte Bir"
                YEDEKLEME_SURESI = 180
            Case "6 Saatte Bir"
                YEDEKLEME_SURESI = 360
            Case "12 Saatte Bir"
                YEDEKLEME_SURESI = 720
            Case "24 Saatte Bir"
                YEDEKLEME_SURESI = 1440
        End Select
        STOK_TERAZI_BAYRAK_KODU = dr_Next("STOK_TERAZI_BAYRAK_KODU")
        STOK_TERAZI_MIKTAR_BOLME = dr_Next("STOK_TERAZI_MIKTAR_BOLME")
        ' Columns guarded this way may be null; on null the field keeps its current value, for
        ' example the "" initializer on a fresh instance.
        If IsDBNull(dr_Next("STOK_EAN13_FIRMA_KODU")) = False Then STOK_EAN13_FIRMA_KODU = dr_Next("STOK_EAN13_FIRMA_KODU")
        If IsDBNull(dr_Next("YEDEKLEME_YOLU")) = False Then YEDEKLEME_YOLU = dr_Next("YEDEKLEME_YOLU")
        ONDALIK_BASAMAK_PARA = dr_Next("ONDALIK_BASAMAK_PARA")
        ONDALIK_BASAMAK_NUM = dr_Next("ONDALIK_BASAMAK_NUM")
        If IsDBNull(dr_Next("FATURALAR_YAZICI")) = False Then FATURALAR_YAZICI = dr_Next("FATURALAR_YAZICI")
        FATURALAR_YAZDIRMA_TERCIH = dr_Next("FATURALAR_YAZDIRMA_TERCIH")
        FATURALAR_KOPYASAYISI = dr_Next("FATURALAR_KOPYASAYISI")
        If IsDBNull(dr_Next("FATURALAR_PROFORMA_KOPYASAYISI")) = False Then FATURALAR_PROFORMA_KOPYASAYISI = dr_Next("FATURALAR_PROFORMA_KOPYASAYISI")
        If IsDBNull(dr_Next("IRSALIYELER_YAZICI")) = False Then IRSALIYELER_YAZICI = dr_Next("IRSALIYELER_YAZICI")
        IRSALIYELER_YAZDIRMA_TERCIH = dr_Next("IRSALIYELER_YAZDIRMA_TERCIH")
        IRSALIYELER_KOPYASAYISI = dr_Next("IRSALIYELER_KOPYASAYISI")
        If IsDBNull(dr_Next("ISLEMLER_YAZICI")) = False Then ISLEMLER_YAZICI = dr_Next("ISLEMLER_YAZICI")
        ISLEMLER_YAZDIRMA_TERCIH = dr_Next("ISLEMLER_YAZDIRMA_TERCIH")
        ISLEMLER_KOPYASAYISI = dr_Next("ISLEMLER_KOPYASAYISI")
        If IsDBNull(dr_Next("MAKBUZ_YAZICI")) = False Then MAKBUZ_YAZICI = dr_Next("MAKBUZ_YAZICI")
        MAKBUZ_YAZDIRMA_TERCIH = dr_Next("MAKBUZ_YAZDIRMA_TERCIH")
        MAKBUZ_KOPYASAYISI = dr_Next("MAKBUZ_KOPYASAYISI")
        If IsDBNull(dr_Next("BARKOD_YAZICI")) = False Then BARKOD_YAZICI = dr_Next("BARKOD_YAZICI")
        BARKOD_YAZDIRMA_TERCIH = dr_Next("BARKOD_YAZDIRMA_TERCIH")
        If IsDBNull(dr_Next("FIS_YAZICI")) = False Then FIS_YAZICI = dr_Next("FIS_YAZICI")
        FIS_KOPYASAYISI = dr_Next("FIS_KOPYASAYISI")

        If IsDBNull(dr_Next("GIDERLER_OTOMATIK_ODEME_YAP")) = False Then GIDERLER_OTOMATIK_ODEME_YAP = dr_Next("GIDERLER_OTOMATIK_ODEME_YAP")
        ' The stored integer is converted to the enum: 0 gives KASA and 1 gives BANKA.
        If IsDBNull(dr_Next("GIDERLER_ODEMESI_OLAN_GIDERLER")) = False Then GIDERLER_ODEMESI_OLAN_GIDERLER = dr_Next("GIDERLER_ODEMESI_OLAN_GIDERLER")
        If IsDBNull(dr_Next("GIDERLER_ODEME_KASA_ID")) = False Then GIDERLER_ODEME_KASA_ID = dr_Next("GIDERLER_ODEME_KASA_ID")
        If IsDBNull(dr_Next("GIDERLER_ODEME_BANKA_ID")) = False Then GIDERLER_ODEME_BANKA_ID = dr_Next("GIDERLER_ODEME_BANKA_ID")

        dr_Next = Nothing
        ' In Visual Basic an empty string equals Nothing. An empty or null path therefore leaves
        ' ElleFen.SelectionLoader.cancelCache as it was.
        If YEDEKLEME_YOLU <> Nothing Then ElleFen.SelectionLoader.cancelCache = YEDEKLEME_YOLU
    End Sub
    ''' <summary>
    ''' Saves the settings in two phases. First it gathers the fields and the current form state
    ''' into parallel column/value arrays and sends them as one UPDATE. Then it updates the format
    ''' globals and reloads the fields through AYARLAR_OKU, so the fields match what was written,
    ''' including values taken from the form, such as the copy counts.
    ''' </summary>
    Sub AYARLAR_KAYDET()
        AYARLAR_KAYDI_KONTROL()
        ' My.Forms returns the project's default AYARLAR instance, so the controls read below are
        ' those of that instance.
        Dim frm_Ayarlar As AYARLAR = My.Forms.AYARLAR
        ' Snapshots of the fields are taken here and written as they are; these settings are not
        ' read back from the form in this routine.
        Dim WINDOWS_ILE_BASLAS As Boolean = WINDOWS_ILE_BASLA
        Dim WINDOWS_ILE_SATIS_BASLAS As Boolean = WINDOWS_ILE_SATIS_BASLA
        Dim HER_ACILISTA_YEDEKLES As Boolean = HER_ACILISTA_YEDEKLE
        Dim HER_KAPANISTA_YEDEKLES As Boolean = HER_KAPANISTA_YEDEKLE
        Dim ZAMANLI_YEDEKLEMES As Boolean = ZAMANLI_YEDEKLEME
        Dim FATURALAR_YAZDIRMA_TERCIHS As Boolean
        ' If both boxes are checked, checkBox2 wins and the value is False. If neither is checked,
        ' the Boolean default False is kept.
        If frm_Ayarlar.FATURALAR_KAGIDI_OZELLIKLERI.checkBox1.Checked = True Then FATURALAR_YAZDIRMA_TERCIHS = True
        If frm_Ayarlar.FATURALAR_KAGIDI_OZELLIKLERI.checkBox2.Checked = True Then FATURALAR_YAZDIRMA_TERCIHS = False
        Dim sender_KagitAyarlari As KagitAyarlari = frm_Ayarlar.KagitAyarlari
        Dim FATURALAR_KOPYASAYISIS As Integer = 1
        ' The copy count is the number of list entries, never below 1: an empty list saves 1, and
        ' three entries save 3.
        If sender_KagitAyarlari.ListBox3.Items.Count > 0 Then FATURALAR_KOPYASAYISIS = sender_KagitAyarlari.ListBox3.Items.Count
        Dim FATURALAR_PROFORMA_KOPYASAYISIS As Integer = 1
        If sender_KagitAyarlari.ListBox4.Items.Count > 0 Then FATURALAR_PROFORMA_KOPYASAYISIS = sender_KagitAyarlari.ListBox4.Items.Count
        Dim ds_dim As New DataSet
        ds_dim = ElleFen.Baglanti.SorguDataSet("Select * From ayarlar")
        Dim Column_update(), Value_update() As String
        ' ReDim with 52 gives slots 0 to 52. Column_update(i) is paired with Value_update(i), so
        ' the order of the assignments below does not matter, only that each index carries a
        ' matching name and value.
        ReDim Column_update(52), Value_update(52)
        ' Value_update holds strings, so Booleans, numbers and the enum are converted to their
        ' text form on assignment.
        Column_update(0) = "WINDOWS_ILE_BASLA" : Value_update(0) = WINDOWS_ILE_BASLAS
        Column_update(1) = "WINDOWS_ILE_SATIS_BASLA" : Value_update(1) = WINDOWS_ILE_SATIS_BASLAS
        Column_update(2) = "STOK_EAN8_ILK3_HANE" : Value_update(2) = STOK_EAN8_ILK3_HANE
        Column_update(3) = "STOK_EAN13_ILK3_HANE" : Value_update(3) = STOK_EAN13_ILK3_HANE
        Column_update(4) = "STOK_BITEN_STOKLARI_VURGULA" : Value_update(4) = STOK_BITEN_STOKLARI_VURGULA
        Column_update(5) = "STOK_EKSI_STOKLARI_VURGULA" : Value_update(5) = STOK_EKSI_STOKLARI_VURGULA
        Column_update(6) = "STOK_VARSAYILAN_ALIS_KDVSI" : Value_update(6) = STOK_VARSAYILAN_ALIS_KDVSI
        Column_update(7) = "STOK_VARSAYILAN_SATIS_KDVSI" : Value_update(7) = STOK_VARSAYILAN_SATIS_KDVSI
        Column_update(8) = "STOK_VARSAYILAN_KDV_YUZDESI" : Value_update(8) = STOK_VARSAYILAN_KDV_YUZDESI
        Column_update(9) = "HER_ACILISTA_YEDEKLE" : Value_update(9) = HER_ACILISTA_YEDEKLES
        Column_update(10) = "HER_KAPANISTA_YEDEKLE" : Value_update(10) = HER_KAPANISTA_YEDEKLES
        Column_update(11) = "ZAMANLI_YEDEKLEME" : Value_update(11) = ZAMANLI_YEDEKLEMES
        ' Reverse of the mapping in AYARLAR_OKU: 180 gives "3 Saatte Bir". A number that matches
        ' no case leaves PARTI_YEDEKLEME_SURESI unassigned, and Nothing is passed for that column.
        Dim PARTI_YEDEKLEME_SURESI As String
        Select Case YEDEKLEME_SURESI
            Case 60
                PARTI_YEDEKLEME_SURESI = "1 Saatte Bir"
            Case 180
                PARTI_YEDEKLEME_SURESI = "3 Saatte Bir"
            Case 360
                PARTI_YEDEKLEME_SURESI = "6 Saatte Bir"
            Case 720
                PARTI_YEDEKLEME_SURESI = "12 Saatte Bir"
            Case 1440
                PARTI_YEDEKLEME_SURESI = "24 Saatte Bir"
        End Select
        Column_update(12) = "YEDEKLEME_SURESI" : Value_update(12) = PARTI_YEDEKLEME_SURESI
        Column_update(13) = "STOK_TERAZI_BAYRAK_KODU" : Value_update(13) = STOK_TERAZI_BAYRAK_KODU
        Column_update(14) = "STOK_TERAZI_MIKTAR_BOLME" : Value_update(14) = STOK_TERAZI_MIKTAR_BOLME
        Column_update(15) = "STOK_EAN13_FIRMA_KODU" : Value_update(15) = STOK_EAN13_FIRMA_KODU
        Column_update(16) = "YEDEKLEME_YOLU" : Value_update(16) = YEDEKLEME_YOLU
        Column_update(17) = "ONDALIK_BASAMAK_PARA" : Value_update(17) = ONDALIK_BASAMAK_PARA
        Column_update(18) = "ONDALIK_BASAMAK_NUM" : Value_update(18) = ONDALIK_BASAMAK_NUM

        Column_update(19) = "FATURALAR_YAZICI" : Value_update(19) = FATURALAR_YAZICI
        Column_update(20) = "FATURALAR_YAZDIRMA_TERCIH" : Value_update(20) = FATURALAR_YAZDIRMA_TERCIHS
        Column_update(21) = "FATURALAR_KOPYASAYISI" : Value_update(21) = FATURALAR_KOPYASAYISIS
        ' Slot 50 sits apart from its neighbours but is still paired by index with its column
        ' name, like every other slot.
        Column_update(50) = "FATURALAR_PROFORMA_KOPYASAYISI" : Value_update(50) = FATURALAR_PROFORMA_KOPYASAYISIS
        Column_update(22) = "IRSALIYELER_YAZICI" : Value_update(22) = IRSALIYELER_YAZICI
        Column_update(23) = "IRSALIYELER_YAZDIRMA_TERCIH" : Value_update(23) = IRSALIYELER_YAZDIRMA_TERCIH
        Column_update(24) = "IRSALIYELER_KOPYASAYISI" : Value_update(24) = IRSALIYELER_KOPYASAYISI
        Column_update(25) = "ISLEMLER_YAZICI" : Value_update(25) = ISLEMLER_YAZICI
        Column_update(26) = "ISLEMLER_YAZDIRMA_TERCIH" : Value_update(26) = ISLEMLER_YAZDIRMA_TERCIH
        Column_update(27) = "ISLEMLER_KOPYASAYISI" : Value_update(27) = ISLEMLER_KOPYASAYISI
        Column_update(28) = "MAKBUZ_YAZICI" : Value_update(28) = MAKBUZ_YAZICI
        Column_update(29) = "MAKBUZ_YAZDIRMA_TERCIH" : Value_update(29) = MAKBUZ_YAZDIRMA_TERCIH
        Column_update(30) = "MAKBUZ_KOPYASAYISI" : Value_update(30) = MAKBUZ_KOPYASAYISI
        Column_update(31) = "BARKOD_YAZICI" : Value_update(31) = BARKOD_YAZICI
        Column_update(32) = "BARKOD_YAZDIRMA_TERCIH" : Value_update(32) = BARKOD_YAZDIRMA_TERCIH
        Column_update(33) = "FIS_YAZICI" : Value_update(33) = FIS_YAZICI
        Column_update(34) = "FIS_KOPYASAYISI" : Value_update(34) = FIS_KOPYASAYISI
        Column_update(35) = "GIDERLER_OTOMATIK_ODEME_YAP" : Value_update(35) = GIDERLER_OTOMATIK_ODEME_YAP
        Column_update(36) = "GIDERLER_ODEMESI_OLAN_GIDERLER" : Value_update(36) = GIDERLER_ODEMESI_OLAN_GIDERLER
        Column_update(37) = "GIDERLER_ODEME_KASA_ID" : Value_update(37) = GIDERLER_ODEME_KASA_ID
        Column_update(38) = "GIDERLER_ODEME_BANKA_ID" : Value_update(38) = GIDERLER_ODEME_BANKA_ID

        Dim sender_FaturaBasligi As FaturaBasligi = frm_Ayarlar.FaturaBasligi
        ' These two values come straight from the invoice header page's NumericUpDown controls and
        ' are converted from Decimal to text.
        Column_update(46) = "FATURA_BASLIGI_GENISLIK" : Value_update(46) = sender_FaturaBasligi.NumericUpDown1_genislik.Value
        Column_update(47) = "FATURA_BASLIGI_YUKSEKLIK" : Value_update(47) = sender_FaturaBasligi.NumericUpDown2_yukseklik.Value

        Dim sender_Harici As Harici = frm_Ayarlar.Harici
        ' The Harici texts are saved from the form here. AYARLAR_GOSTER shows them from the cached
        ' row, not from fields, since this class has no fields for them.
        Column_update(48) = "Harici_Opsiyonel_Yazi_1" : Value_update(48) = sender_Harici.TextBox1.Text
        Column_update(49) = "Harici_Opsiyonel_Yazi_2" : Value_update(49) = sender_Harici.TextBox2.Text
        Column_update(39) = "Harici_Opsiyonel_Mesaj_1" : Value_update(39) = sender_Harici.TextBox3.Text
        Column_update(40) = "Harici_Opsiyonel_Mesaj_2" : Value_update(40) = sender_Harici.TextBox4.Text
        Column_update(41) = "Harici_Opsiyonel_Mesaj_3" : Value_update(41) = sender_Harici.TextBox5.Text
        Column_update(42) = "Harici_Opsiyonel_Mesaj_4" : Value_update(42) = sender_Harici.TextBox6.Text

        ' One UPDATE covers all the columns, aimed at the row selected by "AYARLAR_ID=1".
        Dim tamam As Boolean = SQL_ExecuteNonQuery_OLD("ayarlar", "UPDATE", Column_update, Value_update, "", "AYARLAR_ID=1", "", Nothing)
        ' The format globals take the field values as they stand before the reload below.
        PARA_FORMAT = ONDALIK_BASAMAK_PARA
        NUM_FORMAT = ONDALIK_BASAMAK_NUM
        ' The name of the selected Express tab is copied from the form into the global that other
        ' parts of the program read.
        Ayarlar_Express_Kullanim_Sekme_menusu = frm_Ayarlar.Express_secili_sekme_adi
        ds_dim = Nothing
        frm_Ayarlar = Nothing
        ' Re-reads the table so every field reflects the stored row, including the copy counts
        ' taken from the list boxes.
        AYARLAR_OKU()
    End Sub
    ''' <summary>
    ''' Fills the settings form controls from the fields and from its pages, and sets the defaults
    ''' for empty choices.
    ''' </summary>
    Sub AYARLAR_GOSTER()
        ' ds_Next is re-queried first because the Harici boxes below read the cached row directly.
        AYARLAR_KAYDI_KONTROL()
        Dim frm_Ayarlar As AYARLAR = My.Forms.AYARLAR
        Dim sender_GenelBilgiler As GenelBilgiler = frm_Ayarlar.GenelBilgiler
        Dim sender_FaturaBasligi As FaturaBasligi = frm_Ayarlar.FaturaBasligi
        Dim sender_Harici As Harici = frm_Ayarlar.Harici
        Dim sender_WindowsBaslangici As WindowsBaslangici = frm_Ayarlar.WindowsBaslangici
        Dim sender_StokSeceneklerKodlar As StokSeceneklerKodlar = frm_Ayarlar.StokSeceneklerKodlar
        Dim sender_ParaForrmati As ParaForrmati = frm_Ayarlar.ParaForrmati
        Dim sender_Yazicilar As Yazicilar = frm_Ayarlar.Yazicilar
        Dim sender_KagitAyarlari As KagitAyarlari = frm_Ayarlar.KagitAyarlari
        Dim sender_VeritabaniYedekleme As VeritabaniYedekleme = frm_Ayarlar.VeritabaniYedekleme
        Dim sender_Express As Express = frm_Ayarlar.Express
        ' ListBox2 is cleared before it is refilled at the end, so calling this routine again does
        ' not duplicate the Express entries.
        sender_Express.ListBox2.Items.Clear()

        sender_GenelBilgiler.TextBox1_firmaismi.Text = frm_Ayarlar.GenelBilgiler.TextBox1_firmaismi.Text
        sender_GenelBilgiler.TextBox2_firma_yetlisi.Text = frm_Ayarlar.GenelBilgiler.TextBox2_firma_yetlisi.Text
        sender_GenelBilgiler.TextBox3_yetkli_antetli.Text = frm_Ayarlar.GenelBilgiler.TextBox3_yetkli_antetli.Text
        sender_GenelBilgiler.TextBox4_Unvan.Text = frm_Ayarlar.GenelBilgiler.TextBox4_Unvan.Text
        sender_GenelBilgiler.TextBox5_adres1.Text = frm_Ayarlar.GenelBilgiler.TextBox5_adres1.Text
        sender_GenelBilgiler.TextBox6_adres2.Text = frm_Ayarlar.GenelBilgiler.TextBox6_adres2.Text
        sender_GenelBilgiler.TextBox7_adres3.Text = frm_Ayarlar.GenelBilgiler.TextBox7_adres3.Text
        sender_GenelBilgiler.TextBox8_adres4.Text = frm_Ayarlar.GenelBilgiler.TextBox8_adres4.Text
        sender_GenelBilgiler.TextBox9_adres5.Text = frm_Ayarlar.GenelBilgiler.TextBox9_adres5.Text
        sender_GenelBilgiler.TextBox10_fatura_iletisim_bilgileri.Text = frm_Ayarlar.GenelBilgiler.TextBox10_fatura_iletisim_bilgileri.Text
        sender_GenelBilgiler.TextBox11_email.Text = frm_Ayarlar.GenelBilgiler.TextBox11_email.Text
        sender_GenelBilgiler.TextBox12_web.Text = frm_Ayarlar.GenelBilgiler.TextBox12_web.Text
        sender_GenelBilgiler.TextBox13_ticari_sicil.Text = frm_Ayarlar.GenelBilgiler.TextBox13_ticari_sicil.Text
        sender_GenelBilgiler.TextBox14_teknik_servis_tel.Text = frm_Ayarlar.GenelBilgiler.TextBox14_teknik_servis_tel.Text
        sender_GenelBilgiler.TextBox15_fax.Text = frm_Ayarlar.GenelBilgiler.TextBox15_fax.Text
        sender_GenelBilgiler.TextBox16_gsm.Text = frm_Ayarlar.GenelBilgiler.TextBox16_gsm.Text


        sender_GenelBilgiler.TextBox46_ozel_aciklama_1.Text = frm_Ayarlar.GenelBilgiler.TextBox46_ozel_aciklama_1.Text
        sender_GenelBilgiler.TextBox47_ozel_aciklama_2.Text = frm_Ayarlar.GenelBilgiler.TextBox47_ozel_aciklama_2.Text
        sender_GenelBilgiler.TextBox48_ozel_aciklama_3.Text = frm_Ayarlar.GenelBilgiler.TextBox48_ozel_aciklama_3.Text

        sender_FaturaBasligi.TextBox1_firmaismi.Text = frm_Ayarlar.FaturaBasligi.TextBox1_firmaismi.Text
        sender_FaturaBasligi.TextBox2_firma_yetlisi.Text = frm_Ayarlar.FaturaBasligi.TextBox2_firma_yetlisi.Text
        sender_FaturaBasligi.TextBox3_yetkli_antetli.Text = frm_Ayarlar.FaturaBasligi.TextBox3_yetkli_antetli.Text
        sender_FaturaBasligi.TextBox4_Unvan.Text = frm_Ayarlar.FaturaBasligi.TextBox4_Unvan.Text
        sender_FaturaBasligi.TextBox5_adres1.Text = frm_Ayarlar.FaturaBasligi.TextBox5_adres1.Text
        sender_FaturaBasligi.TextBox6_adres2.Text = frm_Ayarlar.FaturaBasligi.TextBox6_adres2.Text
        sender_FaturaBasligi.TextBox7_adres3.Text = frm_Ayarlar.FaturaBasligi.TextBox7_adres3.Text
        sender_FaturaBasligi.TextBox8_adres4.Text = frm_Ayarlar.FaturaBasligi.TextBox8_adres4.Text
        sender_FaturaBasligi.TextBox9_adres5.Text = frm_Ayarlar.FaturaBasligi.TextBox9_adres5.Text
        sender_FaturaBasligi.TextBox10_fatura_iletisim_bilgileri.Text = frm_Ayarlar.FaturaBasligi.TextBox10_fatura_iletisim_bilgileri.Text
        sender_FaturaBasligi.TextBox11_email.Text = frm_Ayarlar.FaturaBasligi.TextBox11_email.Text
        sender_FaturaBasligi.TextBox12_web.Text = frm_Ayarlar.FaturaBasligi.TextBox12_web.Text
        sender_FaturaBasligi.TextBox13_ticari_sicil.Text = frm_Ayarlar.FaturaBasligi.TextBox13_ticari_sicil.Text
        sender_FaturaBasligi.TextBox14_teknik_servis_tel.Text = frm_Ayarlar.FaturaBasligi.TextBox14_teknik_servis_tel.Text
        sender_FaturaBasligi.TextBox15_fax.Text = frm_Ayarlar.FaturaBasligi.TextBox15_fax.Text
        sender_FaturaBasligi.TextBox16_gsm.Text = frm_Ayarlar.FaturaBasligi.TextBox16_gsm.Text

        ' These values come from the cached row, not from a field, and a DBNull in any of these
        ' columns cannot be converted for the Text property.
        sender_Harici.TextBox1.Text = ds_Next.Tables(0).Rows(0)("Harici_Opsiyonel_Yazi_1")
        sender_Harici.TextBox2.Text = ds_Next.Tables(0).Rows(0)("Harici_Opsiyonel_Yazi_2")

        sender_Harici.TextBox3.Text = ds_Next.Tables(0).Rows(0)("Harici_Opsiyonel_Mesaj_1")
        sender_Harici.TextBox4.Text = ds_Next.Tables(0).Rows(0)("Harici_Opsiyonel_Mesaj_2")
        sender_Harici.TextBox5.Text = ds_Next.Tables(0).Rows(0)("Harici_Opsiyonel_Mesaj_3")
        sender_Harici.TextBox6.Text = ds_Next.Tables(0).Rows(0)("Harici_Opsiyonel_Mesaj_4")


        ' The check boxes and text boxes on the startup, stock and backup pages are set straight
        ' from the fields loaded by AYARLAR_OKU.
        sender_WindowsBaslangici.CheckBox1_indikleri_butun_pencereleri_kapat.Checked = WINDOWS_ILE_BASLA
        sender_WindowsBaslangici.CheckBox2_satis_ekrani.Checked = WINDOWS_ILE_SATIS_BASLA
        sender_StokSeceneklerKodlar.TextBox1_EAN8_Client_Prefix.Text = STOK_EAN8_ILK3_HANE
        sender_StokSeceneklerKodlar.TextBox2_EAN13_Client_Prefix.Text = STOK_EAN13_ILK3_HANE
        sender_StokSeceneklerKodlar.CheckBox1_stoklari_renklendir.Checked = STOK_BITEN_STOKLARI_VURGULA
        sender_StokSeceneklerKodlar.CheckBox2_eksi_stoklari_renklendir.Checked = STOK_EKSI_STOKLARI_VURGULA
        sender_StokSeceneklerKodlar.ComboBox1_stokalisKDV.Text = STOK_VARSAYILAN_ALIS_KDVSI
        sender_StokSeceneklerKodlar.ComboBox2_stok_satis_kdv.Text = STOK_VARSAYILAN_SATIS_KDVSI
        sender_StokSeceneklerKodlar.KDV_ORANLARI(sender_StokSeceneklerKodlar.NumericUpDown1.Value, sender_StokSeceneklerKodlar.ComboBox3_stok_kdv_yuzdesi)
        sender_StokSeceneklerKodlar.ComboBox3_stok_kdv_yuzdesi.Text = STOK_VARSAYILAN_KDV_YUZDESI
        sender_VeritabaniYedekleme.ListView1.Items.Clear()
        sender_VeritabaniYedekleme.CheckBox1_her_acilista.Checked = HER_ACILISTA_YEDEKLE
        sender_VeritabaniYedekleme.CheckBox2_her_kapanista.Checked = HER_KAPANISTA_YEDEKLE
        sender_VeritabaniYedekleme.CheckBox3_zamanli_yedekleme.Checked = ZAMANLI_YEDEKLEME

        ' When nothing is selected, index 2 is chosen first. Setting SelectedItem to a value the
        ' combo box does not contain leaves the selection unchanged, so that default stays in
        ' place.
        If sender_ParaForrmati.ComboBox1_ondalik_basamak_para.SelectedItem = Nothing Then
            sender_ParaForrmati.ComboBox1_ondalik_basamak_para.SelectedIndex = 2
        End If
        sender_ParaForrmati.ComboBox1_ondalik_basamak_para.SelectedItem = ONDALIK_BASAMAK_PARA
        If sender_ParaForrmati.ComboBox2_ondalik_basamak_num.SelectedItem = Nothing Then
            sender_ParaForrmati.ComboBox2_ondalik_basamak_num.SelectedIndex = 2
        End If
        sender_ParaForrmati.ComboBox2_ondalik_basamak_num.SelectedItem = ONDALIK_BASAMAK_NUM

        '---------yazicilar
        sender_Yazicilar.ComboBox1_faturalar_yazici.Text = frm_Ayarlar.Combo_Yazici_Faturalar.Text
        ' The printer page is filled from the main form's own printer controls, not from the
        ' printer fields of this class.
        sender_Yazicilar.CheckBox6_faturalar.Checked = frm_Ayarlar.CheckBox_Yazici_Faturalar.Checked
        sender_Yazicilar.NumericUpDown1_faturalar_kopya.Value = frm_Ayarlar.NumericUpDown_Yazici_Faturalar.Value

        '-----fatura yazdirma kagit ozellikleri sekmesi
        sender_KagitAyarlari.ListBox3.Items.Clear()
        ' Adds FATURALAR_YAZICI once per saved copy: a count of 2 gives two entries, and 0 or less
        ' gives none. Because AYARLAR_KAYDET saves the entry count with a floor of 1, a stored 0
        ' shows an empty list but is saved back as 1.
        Dim i As Integer = 1
        ' CInt throws OverflowException if the stored Int64 is outside the Integer range.
        Dim kopyasayisi As Integer = CInt(FATURALAR_KOPYASAYISI)
She:
        If i <= kopyasayisi Then
            sender_KagitAyarlari.ListBox3.Items.Add(FATURALAR_YAZICI)
            i = i + 1
            GoTo She
        End If

        sender_KagitAyarlari.ListBox4.Items.Clear()
        Dim k As Integer = 1
        ' The proforma count comes from its own field, read by AYARLAR_OKU.
        Dim kopyasayisi_proforma As Integer = CInt(FATURALAR_PROFORMA_KOPYASAYISI)
k1:
        ' Same loop as above, for the proforma list. Its entries also show the invoice printer
        ' name, since only the count is read back on save.
        If k <= kopyasayisi_proforma Then
            sender_KagitAyarlari.ListBox4.Items.Add(FATURALAR_YAZICI)
            k = k + 1
            GoTo k1
        End If

        '---------------------------------------------------
        sender_Yazicilar.ComboBox2_irsaliyeler_yazici.Text = frm_Ayarlar.Combo_Yazici_Irsaliyeler.Text
        sender_Yazicilar.CheckBox7_irsaliyeler.Checked = frm_Ayarlar.CheckBox_Yazici_Irsaliyeler.Checked
        sender_Yazicilar.NumericUpDown2_irsaliyeler_kopya.Value = frm_Ayarlar.NumericUpDown_Yazici_Irsaliyeler.Value
        sender_Yazicilar.ComboBox3_islemler_yazici.Text = frm_Ayarlar.Combo_Yazici_Islemler.Text
        sender_Yazicilar.CheckBox8_islemler.Checked = frm_Ayarlar.CheckBox_Yazici_Islemler.Checked
        sender_Yazicilar.NumericUpDown3_islemler_kopya.Value = frm_Ayarlar.NumericUpDown_Yazici_Islemler.Value
        sender_Yazicilar.ComboBox4_makbuz_yazici.Text = frm_Ayarlar.Combo_Yazici_Makbuz.Text
        sender_Yazicilar.CheckBox9_makbuz.Checked = frm_Ayarlar.CheckBox_Yazici_Makbuz.Checked
        sender_Yazicilar.NumericUpDown4_makbuz_kopya.Value = frm_Ayarlar.NumericUpDown_Yazici_Makbuz.Value
        sender_Yazicilar.ComboBox5_barkod_yazici.Text = frm_Ayarlar.Combo_Yazici_Barkod.Text
        sender_Yazicilar.CheckBox10_barkod.Checked = frm_Ayarlar.CheckBox_Yazici_Barkod.Checked
        sender_Yazicilar.ComboBox6_fis_yazici.Text = frm_Ayarlar.Combo_Yazici_Fis.Text
        sender_Yazicilar.NumericUpDown5_fis_kopya.Value = frm_Ayarlar.NumericUpDown_Yazici_Fis.Value

        '-----------gider modulunden acilan giderlerin otomatik odeme yapma bilgileri
        If GIDERLER_OTOMATIK_ODEME_YAP = True Then
            frm_Ayarlar.RadioButton_Giderler_OtomatikOdemeYap.Checked = True
        Else
            frm_Ayarlar.RadioButton_Giderler_OtomatikOdemeYap.Checked = False
        End If
        ' The enum value doubles as the combo box index: KASA is 0 and BANKA is 1. A value of 0
        ' is set as index 0 as well, so the combo box always shows the stored choice.
        If GIDERLER_ODEMESI_OLAN_GIDERLER >= 0 Then
            frm_Ayarlar.Combo_Giderler_OtomatikOdemesiOlanGiderler.SelectedIndex = GIDERLER_ODEMESI_OLAN_GIDERLER
        End If
        ' The fallback to ID 1 happens before SelectedValue is set, so the combo box never
        ' receives 0.
        If GIDERLER_ODEME_KASA_ID = 0 Then GIDERLER_ODEME_KASA_ID = 1
        frm_Ayarlar.Combo_OdemeYapilacakKasa.SelectedValue = GIDERLER_ODEME_KASA_ID
        If GIDERLER_ODEME_BANKA_ID = 0 Then GIDERLER_ODEME_BANKA_ID = 1
        frm_Ayarlar.Combo_OdemeYapilacakBanka.SelectedValue = GIDERLER_ODEME_BANKA_ID

        '-----------express menu acikliklari--------------
        For Each item In Ayarlar_Express_Kullanim.ListBox1.Items
            sender_Express.ListBox2.Items.Add(item)
        Next
        ' Only this local reference is cleared; the default form instance stays available through
        ' My.Forms.
        frm_Ayarlar = Nothing
    End Sub
End Class
End Namespace
