' Fills and controls five summary panels on the main form ANA: critical stock, invoice balances,
' backup, cheque/note due dates and expenses. Each panel has an integer offset property whose
' setter rewrites a title text color in My.Settings by adding the offset to that panel's stored
' base R, G and B values. The setter also reloads the panel's boolean flag from settings, but only
' when the offset lands exactly on 30 or -100. The *_KONTROL_YUKLE functions query the database
' through ElleFen.Baglanti.SorguDataSet, refill the form's grids, rewrite button captions and
' return whether the panel has something to show. ACIKBALONKAPAT closes whichever panels are
' currently selected in the form's navigation.
Namespace TorvoRio
Public Class Class_AnaMenuBilgi
    ''' <summary>
    ''' Offsets and flags start from their saved settings values, not from zero and False, so the
    ''' first setter call carries on from the stored state.
    ''' </summary>
    Public Sub New()
        _KRITIKSTOKBACKCOLOR = My.Settings.AnaMenuKRITIKSTOKBASLIKBACKCOLOR
        KRITIKSTOKBACKCOLOR_DONGUARTIR = My.Settings.AnaMenuKRITIKSTOKBASLIKTextColor_DONGU
        nextVersion = New Class1()
        _FATURADURUMBACKCOLOR = My.Settings.AnaMenuFATURADURUMBASLIKBACKCOLOR
        FATURADURUMBACKCOLOR_DONGUARTIR = My.Settings.AnaMenuFATURADURUMBASLIKTextColor_DONGU
        _YEDEKLEMEBACKCOLOR = My.Settings.AnaMenuYEDEKLEMEBASLIKBACKCOLOR
        YEDEKLEMEBACKCOLOR_DONGUARTIR = My.Settings.AnaMenuYEDEKLEMEBASLIKTextColor_DONGU
        _CEKSENETVADEBACKCOLOR = My.Settings.AnaMenuCEKSENETVadeBASLIKBACKCOLOR
        CEKSENETVADEBACKCOLOR_DONGUARTIR = My.Settings.AnaMenuCEKSENETVadeBASLIKTextColor_DONGU
        _GIDERLERKONTROLBACKCOLOR = My.Settings.AnaMenuGIDERLERKONTROLBASLIKBACKCOLOR
        GIDERLERKONTROLBACKCOLOR_DONGUARTIR = My.Settings.AnaMenuGIDERLERKONTROLBASLIKTextColor_DONGU
    End Sub
    ''' <summary>
    ''' Public backing field: writing it directly skips the setter, so the settings color and the
    ''' flag are left unchanged.
    ''' </summary>
    Public _KRITIKSTOKBACKCOLOR As Integer
    ''' <summary>
    ''' Reassigned only by the setter when the offset is exactly 30 or -100; any other value leaves
    ''' the last flag in place.
    ''' </summary>
    Public KRITIKSTOKBACKCOLOR_DONGUARTIR As Boolean
    Public Property KRITIKSTOKBACKCOLOR As Integer
        Get
            Return _KRITIKSTOKBACKCOLOR
        End Get
        Set(value As Integer)

            ' Base components are re-read on every set and the offset is added to each one, not
            ' accumulated. For example, base (200, 100, 50) with value 30 gives (230, 130, 80).
            ' Color.FromArgb throws ArgumentException if any sum leaves 0–255, and then the
            ' backing field keeps its old value.
            Dim RR As Integer = My.Settings.AnaMenuKRITIKSTOKBASLIKTextColor_R
            Dim GG As Integer = My.Settings.AnaMenuKRITIKSTOKBASLIKTextColor_G
            Dim BB As Integer = My.Settings.AnaMenuKRITIKSTOKBASLIKTextColor_B
            ' Stored through the Item indexer by name, so the key string must match a setting of
            ' type Color.
            My.Settings.Item("AnaMenuKRITIKSTOKBASLIKTextColor") = Color.FromArgb(RR + value, GG + value, BB + value)
            _KRITIKSTOKBACKCOLOR = value
            ' Exact equality: a caller whose steps skip past 30 or -100 without landing on them
            ' never changes the flag.
            If value = 30 Then
                KRITIKSTOKBACKCOLOR_DONGUARTIR = My.Settings.AnaMenuKRITIKSTOKBASLIKTextColor_DONGU_ARTIR
            ElseIf value = -100 Then
                KRITIKSTOKBACKCOLOR_DONGUARTIR = My.Settings.AnaMenuKRITIKSTOKBASLIKTextColor_DONGU_AZALT
            End If
        End Set
    End Property
    Private nextVersion As Class1
    Public _FATURADURUMBACKCOLOR As Integer
    Public FATURADURUMBACKCOLOR_DONGUARTIR As Boolean
    ''' <summary>
    ''' Same scheme as KRITIKSTOKBACKCOLOR, using the invoice-status settings keys and the same 30 /
    ''' -100 bounds.
    ''' </summary>
    Public Property FATURADURUMBACKCOLOR As Integer
        Get
            Return _FATURADURUMBACKCOLOR
        End Get
        Set(value As Integer)

            Dim RR As Integer = My.Settings.AnaMenuFATURADURUMBASLIKTextColor_R
            Dim GG As Integer = My.Settings.AnaMenuFATURADURUMBASLIKTextColor_G
            Dim BB As Integer = My.Settings.AnaMenuFATURADURUMBASLIKTextColor_B
            My.Settings.Item("AnaMenuFATURADURUMBASLIKTextColor") = Color.FromArgb(RR + value, GG + value, BB + value)
            _FATURADURUMBACKCOLOR = value
            If value = 30 Then
                FATURADURUMBACKCOLOR_DONGUARTIR = My.Settings.AnaMenuFATURADURUMBASLIKTextColor_DONGU_ARTIR
            ElseIf value = -100 Then
                FATURADURUMBACKCOLOR_DONGUARTIR = My.Settings.AnaMenuFATURADURUMBASLIKTextColor_DONGU_AZALT
            End If
        End Set
    End Property
    Public _YEDEKLEMEBACKCOLOR As Integer
    Public YEDEKLEMEBACKCOLOR_DONGUARTIR As Boolean
    ''' <summary>
    ''' Same scheme for the backup panel. Base values come from the YEDEKLEME settings, and the sums
    ''' must stay inside 0–255.
    ''' </summary>
    Public Property YEDEKLEMEBACKCOLOR As Integer
        Get
            Return _YEDEKLEMEBACKCOLOR
        End Get
        Set(value As Integer)
            Dim RR As Integer = My.Settings.AnaMenuYEDEKLEMEBASLIKTextColor_R
            Dim GG As Integer = My.Settings.AnaMenuYEDEKLEMEBASLIKTextColor_G
            Dim BB As Integer = My.Settings.AnaMenuYEDEKLEMEBASLIKTextColor_B
            My.Settings.Item("AnaMenuYEDEKLEMEBASLIKTextColor") = Color.FromArgb(RR + value, GG + value, BB + value)
            _YEDEKLEMEBACKCOLOR = value
            If value = 30 Then
                YEDEKLEMEBACKCOLOR_DONGUARTIR = My.Settings.AnaMenuYEDEKLEMEBASLIKTextColor_DONGU_ARTIR
            ElseIf value = -100 Then
                YEDEKLEMEBACKCOLOR_DONGUARTIR = My.Settings.AnaMenuYEDEKLEMEBASLIKTextColor_DONGU_AZALT
            End If
        End Set
    End Property
    Public _CEKSENETVADEBACKCOLOR As Integer
    Public CEKSENETVADEBACKCOLOR_DONGUARTIR As Boolean
    ''' <summary>
    ''' Same scheme for the cheque/note due panel. The settings keys spell "CEKSENETVade" in mixed
    ''' case, and the string key on the Item line must match it.
    ''' </summary>
    Public Property CEKSENETVADEBACKCOLOR As Integer
        Get
            Return _CEKSENETVADEBACKCOLOR
        End Get
        Set(value As Integer)

            Dim RR As Integer = My.Settings.AnaMenuCEKSENETVadeBASLIKTextColor_R
            Dim GG As Integer = My.Settings.AnaMenuCEKSENETVadeBASLIKTextColor_G
            Dim BB As Integer = My.Settings.AnaMenuCEKSENETVadeBASLIKTextColor_B
            My.Settings.Item("AnaMenuCEKSENETVadeBASLIKTextColor") = Color.FromArgb(RR + value, GG + value, BB + value)
            _CEKSENETVADEBACKCOLOR = value
            If value = 30 Then
                CEKSENETVADEBACKCOLOR_DONGUARTIR = My.Settings.AnaMenuCEKSENETVadeBASLIKTextColor_DONGU_ARTIR
            ElseIf value = -100 Then
                CEKSENETVADEBACKCOLOR_DONGUARTIR = My.Settings.AnaMenuCEKSENETVadeBASLIKTextColor_DONGU_AZALT
            End If

        End Set
    End Property
    Public _GIDERLERKONTROLBACKCOLOR As Integer
    Public GIDERLERKONTROLBACKCOLOR_DONGUARTIR As Boolean
    ''' <summary>
    ''' Same scheme for the expenses panel. The offset replaces the previous one, so setting -100
    ''' after 30 gives base minus 100, not base minus 70.
    ''' </summary>
    Public Property GIDERLERKONTROLBACKCOLOR As Integer
        Get
            Return _GIDERLERKONTROLBACKCOLOR
        End Get
        Set(value As Integer)

            Dim RR As Integer = My.Settings.AnaMenuGIDERLERKONTROLBASLIKTextColor_R
            Dim GG As Integer = My.Settings.AnaMenuGIDERLERKONTROLBASLIKTextColor_G
            Dim BB As Integer = My.Settings.AnaMenuGIDERLERKONTROLBASLIKTextColor_B
            My.Settings.Item("AnaMenuGIDERLERKONTROLBASLIKTextColor") = Color.FromArgb(RR + value, GG + value, BB + value)
            _GIDERLERKONTROLBACKCOLOR = value
            If value = 30 Then
                GIDERLERKONTROLBACKCOLOR_DONGUARTIR = My.Settings.AnaMenuGIDERLERKONTROLBASLIKTextColor_DONGU_ARTIR
            ElseIf value = -100 Then
                GIDERLERKONTROLBACKCOLOR_DONGUARTIR = My.Settings.AnaMenuGIDERLERKONTROLBASLIKTextColor_DONGU_AZALT
            End If
        End Set
    End Property
    ''' <summary>
    ''' Returns True when at least one stock item is at or below its minimum level. The critical
    ''' rows are listed in DGV_KRITIKSTOK, the stock button caption shows their count, and the
    ''' balloon on P_ANA_KRITIKSTOKBILGI is shown or hidden.
    ''' </summary>
    Public Function KRITIKSTOKSEVIYE_KONTROL_YUKLE() As Boolean
        Dim KRITIKSTOKSEVIYE_SAYACI_BOOL As Boolean = False
        Dim KRITIKSTOKSEVIYE_SAYACI As Decimal = 0
        Dim STOKSEVIYEFINDSTRING As String = ""
        Dim MevcutKayit As Integer = 0
        stok_kontrol_menu_metodu(GENELPARABIRIMI)
        ' Both rows and columns are cleared before the query runs, so nothing from a previous call
        ' stays in the grid.
        My.Forms.ANA.DGV_KRITIKSTOK.Rows.Clear()
        My.Forms.ANA.DGV_KRITIKSTOK.Columns.Clear()
        Dim ds As DataSet = ElleFen.Baglanti.SorguDataSet(STRSQL_SORGU.stok_seviye_control(ENUZUNVADELICEKSENETTARIHI))
        ' MaxRowCount minus one is the last index. An empty result gives -1, so the loop body
        ' never runs and the method returns False.
        Dim SAYI As Integer = MaxRowCount(ds) - 1
        For i As Integer = 0 To SAYI
            ' Quantities are compared after STRtoInt conversion, and equality counts as critical:
            ' quantity 5 with minimum 5 is listed.
            If STRtoInt(ds.Tables(0)(i)("STK_STOKMIKTARI")) <= STRtoInt(ds.Tables(0)(i)("STK_MINISEVIYE")) Then
                If KRITIKSTOKSEVIYE_SAYACI_BOOL = False Then
                    KRITIKSTOKSEVIYE_SAYACI_BOOL = True
                End If
                KRITIKSTOKSEVIYE_SAYACI = KRITIKSTOKSEVIYE_SAYACI + 1
                ' Values are added by position: ID, the general currency, then name, barcode,
                ' status, quantity, critical level, minimum, price 2, location, group, producer
                ' code and the three special codes.
                My.Forms.ANA.DGV_KRITIKSTOK.Rows.Add(ds.Tables(0)(i)("ID"), GENELPARABIRIMI, ds.Tables(0)(i)("STK_ADI"), ds.Tables(0)(i)("STK_BARKODNO"), ds.Tables(0)(i)("STK_ISLEMDURUMU"), ds.Tables(0)(i)("STK_STOKMIKTARI"), ds.Tables(0)(i)("STK_KRITIKSTOKSEVIYESI"), ds.Tables(0)(i)("STK_MINISEVIYE"), ds.Tables(0)(i)("STK_SATISFIYAT2"), ds.Tables(0)(i)("STK_STOKYERI"), ds.Tables(0)(i)("STK_STOKGRUBU"), ds.Tables(0)(i)("STK_URETICIKODU"), ds.Tables(0)(i)("STK_OZELKOD1"), ds.Tables(0)(i)("STK_OZELKOD2"), ds.Tables(0)(i)("STK_OZELKOD3"))
            End If
        Next
        ' The Decimal counter is concatenated into the caption, so three critical items give
        ' "Stoklarım(3) ".
        My.Forms.ANA.BUTTON_KRITIKSTOKBILGI.Text = "Stoklarım(" & KRITIKSTOKSEVIYE_SAYACI & ") "
        ' When MEVCUT_STOK_KRITIK_BALON_KAPATILSINMI is set, the balloon stays hidden even if
        ' items are critical, although the grid and caption are still updated.
        If MEVCUT_STOK_KRITIK_BALON_KAPATILSINMI = True Then
            My.Forms.ANA.ToolTip1.Hide_(My.Forms.ANA.P_ANA_KRITIKSTOKBILGI)
        Else
            If KRITIKSTOKSEVIYE_SAYACI_BOOL = True Then
                My.Forms.ANA.ToolTip1.Show_(KRITIKSTOKSEVIYE_SAYACI & " adet ürün stoğu minimuma ulaştı", My.Forms.ANA.P_ANA_KRITIKSTOKBILGI, False)
            Else
                My.Forms.ANA.ToolTip1.Hide_(My.Forms.ANA.P_ANA_KRITIKSTOKBILGI)
            End If
        End If
        Return (KRITIKSTOKSEVIYE_SAYACI_BOOL)
    End Function
    ''' <summary>
    ''' Builds DGV_FATURADURUM as a table of customer, supplier, cash and bank balances plus one
    ''' column per account named in the query. One row is added per result row, then a totals row.
    ''' It returns True whenever it runs to the end.
    ''' </summary>
    Public Function FATURADURUMU_KONTROL_YUKLE() As Boolean
        Dim FATURADURUMU_BOOL As Boolean = False
        Dim FATURADURUMU_SAYACI As Decimal = 0
        Dim STOKSEVIYEFINDSTRING As String = ""
        Dim MevcutKayit As Integer = 0
        FATURABAKIYESI_kontrol_menu_metodu(GENELPARABIRIMI)
        My.Forms.ANA.DGV_FATURADURUM.Rows.Clear()
        My.Forms.ANA.DGV_FATURADURUM.Columns.Clear()
        Dim dss As DataSet = ElleFen.Baglanti.SorguDataSet(STRSQL_SORGU.FATURA_BAKIYE_CHECK)
        ' With n result rows, SAYI1 is n-1 and the header array holds n+6 slots: seven fixed
        ' headers plus n-1 account names. For 3 rows that gives nine columns, with slots 7 and 8
        ' taken from rows 0 and 1. The query must return at least one row, because with none the
        ' array has only six slots and slot 6 cannot be assigned.
        Dim SAYI1 As Integer = MaxRowCount(dss) - 1
        Dim dizi(0 To SAYI1 + 6) As String
        dizi(0) = "."
        dizi(1) = "Müşteriler"
        dizi(2) = "Tedarikçiler"
        dizi(3) = "."
        dizi(4) = "Kasalar"
        dizi(5) = "Bankalar"
        dizi(6) = "."
        For kk As Integer = 0 To SAYI1 - 1
            dizi(7 + kk) = dss.Tables(0)(kk)("KRD_HESAPADI")
        Next


        ' Each header text is used as both the column name and the header, so the three "."
        ' columns share one name.
        For Each BASLIK As String In dizi : My.Forms.ANA.DGV_FATURADURUM.Columns.Add(BASLIK, BASLIK) : Next
        ' Each result row becomes one grid row with the same layout as the headers: labels in
        ' slots 0, 3 and 6, formatted balances elsewhere, and HESAP0 onward filling the account
        ' slots.
        For i As Integer = 0 To SAYI1
            Dim ARRAYHESAPBAKIYESI(0 To SAYI1 + 6) As String
            ARRAYHESAPBAKIYESI(0) = "TOPLAM BORÇ:"
            ARRAYHESAPBAKIYESI(1) = FaturaBakiyesiFormatliStringd(dss.Tables(0)(i)("MUSTERI_BORC_BAKIYE"), GENELPARABIRIMI, "", False, 2)
            ARRAYHESAPBAKIYESI(2) = FaturaBakiyesiFormatliStringd(dss.Tables(0)(i)("TEDARIKCI_BORC_BAKIYE"), GENELPARABIRIMI, "", False, 2)
            ARRAYHESAPBAKIYESI(3) = "TOPLAM ALACAK:"
            ARRAYHESAPBAKIYESI(4) = FaturaBakiyesiFormatliStringd(dss.Tables(0)(i)("KASA_ALACAK_BAKIYE"), GENELPARABIRIMI, "", False, 2)
            ARRAYHESAPBAKIYESI(5) = FaturaBakiyesiFormatliStringd(dss.Tables(0)(i)("BANKA_ALACAK_BAKIYE"), GENELPARABIRIMI, "", False, 2)
            ARRAYHESAPBAKIYESI(6) = "HESAP BORÇ/ALACAK"
            For kk As Integer = 0 To SAYI1 - 1
                ARRAYHESAPBAKIYESI(7 + kk) = FaturaBakiyesiFormatliStringd(dss.Tables(0)(i)("HESAP" & kk), GENELPARABIRIMI, "", False, 2)
            Next

            My.Forms.ANA.DGV_FATURADURUM.Rows.Add(ARRAYHESAPBAKIYESI)
        Next
        ' Column totals are computed by STRtoDataGridTotalSum over the rows just added. They are
        ' passed through SIFIRDANBUYUKMU and then formatted with the same currency and two
        ' decimals as the data cells.
        Dim efefqf1 = SIFIRDANBUYUKMU(STRtoDataGridTotalSum(My.Forms.ANA.DGV_FATURADURUM, "MUSTERI_BORC_BAKIYE", True))
        Dim efefqf2 = SIFIRDANBUYUKMU(STRtoDataGridTotalSum(My.Forms.ANA.DGV_FATURADURUM, "TEDARIKCI_BORC_BAKIYE", True))
        Dim efefqf3 = SIFIRDANBUYUKMU(STRtoDataGridTotalSum(My.Forms.ANA.DGV_FATURADURUM, "KASA_ALACAK_BAKIYE", True))
        Dim efefqf4 = SIFIRDANBUYUKMU(STRtoDataGridTotalSum(My.Forms.ANA.DGV_FATURADURUM, "BANKA_ALACAK_BAKIYE", True))
        Dim ARRAYHESAPBAKIYESITOP(0 To SAYI1 + 6) As String
        ARRAYHESAPBAKIYESITOP(0) = "."
        ARRAYHESAPBAKIYESITOP(1) = FaturaBakiyesiFormatliStringd(efefqf1, GENELPARABIRIMI, "", False, 2)
        ARRAYHESAPBAKIYESITOP(2) = FaturaBakiyesiFormatliStringd(efefqf2, GENELPARABIRIMI, "", False, 2)
        ARRAYHESAPBAKIYESITOP(3) = "."
        ARRAYHESAPBAKIYESITOP(4) = FaturaBakiyesiFormatliStringd(efefqf3, GENELPARABIRIMI, "", False, 2)
        ARRAYHESAPBAKIYESITOP(5) = FaturaBakiyesiFormatliStringd(efefqf4, GENELPARABIRIMI, "", False, 2)
        ARRAYHESAPBAKIYESITOP(6) = "HESAP BORÇ/ALACAK"

        ' Totals for the account columns use the same "HESAP" & kk names as the per-row lookups,
        ' so the two loops must keep the same range.
        For kk As Integer = 0 To SAYI1 - 1
            Dim efefqf = SIFIRDANBUYUKMU(STRtoDataGridTotalSum(My.Forms.ANA.DGV_FATURADURUM, "HESAP" & kk, True))
            ARRAYHESAPBAKIYESITOP(7 + kk) = FaturaBakiyesiFormatliStringd(efefqf, GENELPARABIRIMI, "", False, 2)
        Next
        My.Forms.ANA.DGV_FATURADURUM.Rows.Add(ARRAYHESAPBAKIYESITOP)
        FATURADURUMU_BOOL = True
        ' The caption gets a fixed "-" instead of a count.
        My.Forms.ANA.BUTTON_FATURADURUMBILGI.Text = "Görünüm(" & "-" & ") "
        Return (FATURADURUMU_BOOL)
    End Function
    ''' <summary>
    ''' Returns False when a backup file for the database already exists in the cancelCache folder.
    ''' Otherwise, if the database file was last written on an earlier calendar day, it runs a
    ''' backup and returns True. On the same day it returns the configured automatic-backup setting.
    ''' </summary>
    Public Function YEDEKLEME_KONTROL_YUKLE() As Boolean
        Dim YEDEKLEME_BOOL As Boolean = True
        Dim YEDEKLEMEfindstring As String = ""
        Dim yedeklemeyapilacakmi As Boolean = STR_INTER_BOOL(DefaultSayisal(OTOMATIKYEDEKLEME))
        ' The message box shows the exact backup path that the existence check tests, before the
        ' check runs.
        MsgBox(ElleFen.SelectionLoader.cancelCache & "Yedek_" & My.Settings.YEDEKLEMEONEKI & "_" & MY_SERVER_DETAIL("DATABASE_FILE"))
        ' The backup name is built as cancelCache + "Yedek_" + YEDEKLEMEONEKI + "_" + the database
        ' file value. When the file exists, control skips the Try block and reaches the final
        ' Return False.
        If FileIO.FileSystem.FileExists(ElleFen.SelectionLoader.cancelCache & "Yedek_" & My.Settings.YEDEKLEMEONEKI & "_" & MY_SERVER_DETAIL("DATABASE_FILE")) Or FileIO.FileSystem.FileExists(ElleFen.SelectionLoader.cancelCache & "Yedek_" & My.Settings.YEDEKLEMEONEKI & "_" & MY_SERVER_DETAIL("DATABASE_FILE")) Then
            YEDEKLEME_BOOL = False
        Else
            Try
                Dim dosyatarihi As DateTime = FileDateTime(MY_SERVER_DETAIL("DATABASE_FILE"))
                Dim tarih_control As DateTime = Date.Now
                ' DateDiff by Day counts calendar-day boundaries, not 24-hour spans. A file dated
                ' 23:59 yesterday checked at 00:01 today gives 1, which triggers a backup.
                If DateDiff(DateInterval.Day, dosyatarihi, tarih_control) > 0 Then
                    If yedeklemeyapilacakmi = False Then
                        yedeklemeyapilacakmi = True
                    End If
                    ' YEDEKLEME_KONTROL runs before the simulated click on the backup button, so
                    ' the click sees whatever state that call leaves.
                    YEDEKLEME_KONTROL()
                    My.Forms.ANA.BUTTON_YEDEKLEMEBILGI_YEDEKLE.PERFORM_CLICK()
                End If
                Return (yedeklemeyapilacakmi)
            Catch ex As Exception
                Hata_Kontrol(ex)
            End Try
        End If
        Return (False)
    End Function
    ''' <summary>
    ''' Does nothing and returns False unless VADEGELENEVRAK is on. When it is on, it optionally
    ''' refills DGV_CEKSENETBILGI with due cheques and notes, recolors and filters the grid, counts
    ''' cheques and notes, and writes the counts into the button caption.
    ''' </summary>
    Public Function CEKSENETVADE_KONTROL_YUKLE() As Boolean
        Dim VADEGELENEVRAKVAR As Boolean = False
        Dim VADEGELENEVRAKSAYISI As Integer = 0
        Dim CEKSAYACI As Integer = 0
        Dim SENETSAYACI As Integer = 0
        Dim MevcutKayit As Integer = 0
        Dim VADEFINDSTRING As String = ""
        If STR_INTER_BOOL(DefaultSayisal(VADEGELENEVRAK)) = True Then
            ' With VADEGELENEVRAK_GETIR off, the existing grid rows are kept but are still
            ' recolored, filtered and counted below.
            If STR_INTER_BOOL(DefaultSayisal(VADEGELENEVRAK_GETIR)) = True Then
                My.Forms.ANA.DGV_CEKSENETBILGI.Rows.Clear()

                ' The due window starts at the current time and spans CEKSENETTARIHIGUN days.
                Dim dsfaturakalemi As DataSet = ElleFen.Baglanti.SorguDataSet(STRSQL_SORGU.ANA_MENU_VADEYAKLASAN_CEK_SENET_SORGUSU(Date.Now, CEKSENETTARIHIGUN))
                Dim SAYIfaturakalemi As Integer = MaxRowCount(dsfaturakalemi) - 1
                For i As Integer = 0 To SAYIfaturakalemi
                    Dim val As String = dsfaturakalemi.Tables(0)(i)("RAPOR_TARIHI")
                    ' Only a row whose report date equals today plus CEKSENETTARIHIGUN days is
                    ' relabelled "Bugün"; other dates keep their text.
                    If val = Date.Today.AddDays(CEKSENETTARIHIGUN) Then
                        val = "Bugün"
                    End If

                    Dim issonuc As String
                    ' NE4 of 0 marks the document as "Borç", and any other value marks it as
                    ' "Alacak".
                    If dsfaturakalemi.Tables(0)(i)("NE4") = 0 Then
                        issonuc = "Borç"
                    Else
                        issonuc = "Alacak"
                    End If
                    CEK_SENET_DURUM_ID_ROW_HIGHLIGHT(
                    My.Forms.ANA.DGV_CEKSENETBILGI, dsfaturakalemi.Tables(0)(i)("ID"), dsfaturakalemi.Tables(0)(i)("VR2_MASTERID"), + dsfaturakalemi.Tables(0)(i)("VR3_MASTERID"), val, issonuc, dsfaturakalemi.Tables(0)(i)("NE8"), dsfaturakalemi.Tables(0)(i)("NE9"), dsfaturakalemi.Tables(0)(i)("NE10"), dsfaturakalemi.Tables(0)(i)("NE11"), dsfaturakalemi.Tables(0)(i)("NE12"), dsfaturakalemi.Tables(0)(i)("NE13"), dsfaturakalemi.Tables(0)(i)("NE14"), dsfaturakalemi.Tables(0)(i)("NE15"), dsfaturakalemi.Tables(0)(i)("NE16"), dsfaturakalemi.Tables(0)(i)("NE17"))
                Next
                ' Rows are sorted ascending by the third column after every row has been added.
                My.Forms.ANA.DGV_CEKSENETBILGI.Sort(My.Forms.ANA.DGV_CEKSENETBILGI.Columns(2), System.ComponentModel.ListSortDirection.Ascending)
            End If
            CEK_SENET_DURUM_ID_ROW_COLORED(My.Forms.ANA.DGV_CEKSENETBILGI)

            Dim vadefindstring1 As String = "="
            DataViewGrid(My.Forms.ANA.DGV_CEKSENETBILGI, vadefindstring1)
            GUNCELSATIRSTRING = "0"
            Dim CEKSAYACI1 As Integer = 0
            Dim SENETSAYACI1 As Integer = 0

            ' Only rows whose TİP is exactly "Çek" or "Senet" are counted; any other type is
            ' ignored.
            For i As Integer = 0 To MaxRowCount(CekSenetRAPORIDDATASIgrid) - 1
                If CekSenetRAPORIDDATASIgrid(i)("TİP") = "Çek" Then
                    CEKSAYACI1 = CEKSAYACI1 + 1
                ElseIf CekSenetRAPORIDDATASIgrid(i)("TİP") = "Senet" Then
                    SENETSAYACI1 = SENETSAYACI1 + 1
                End If
            Next
            Dim CEKSAYACI2 As Integer = 0
            Dim SENETSAYACI2 As Integer = 0

            Dim SONtext As String = ""
            ' CEKSAYACI, SENETSAYACI and VADEGELENEVRAKVAR are assigned nowhere else in this
            ' method, so the caption and the return value reflect whatever this call leaves in
            ' them.
            CEKSENET_BASLIK_SAYISI(CEKSAYACI1, SENETSAYACI1, VADEGELENEVRAKSAYISI, VADEGELENEVRAKVAR, CEKSAYACI, SENETSAYACI)
            My.Forms.ANA.BUTTON_CEKSENETBILGI.Text = "Çek/Senet" & " (" & CEKSAYACI & "/" & SENETSAYACI & ")" & SONtext

        End If
        Return (VADEGELENEVRAKVAR)
    End Function
    ''' <summary>
    ''' Returns False without querying anything.
    ''' </summary>
    Public Function GIDERLER_KONTROL_YUKLE() As Boolean
        Return (False)
    End Function
    ''' <summary>
    ''' Each of the five panels is checked separately, in the order backup, expenses, invoice,
    ''' stock, cheque/note, so several selected panels can be closed in one call. Closing a panel
    ''' clicks its navigation button's properties and then the panel itself.
    ''' </summary>
    Public Sub ACIKBALONKAPAT()
        If NAVIGATION_SECILI_MI(My.Forms.ANA.BUTTON_YEDEKLEMEBILGI) = 1 Then
            My.Forms.ANA.BUTTON_YEDEKLEMEBILGI.PROPERTIES_PERFORM_CLICK()
            My.Forms.ANA.P_ANA_YEDEKLEMEBILGI.PERFORM_CLICK()
        End If
        If NAVIGATION_SECILI_MI(My.Forms.ANA.BUTTON_GIDERLERBILGI) = 1 Then
            My.Forms.ANA.BUTTON_GIDERLERBILGI.PROPERTIES_PERFORM_CLICK()
            My.Forms.ANA.P_ANAGIDERLERBILGI.PERFORM_CLICK()
        End If
        If NAVIGATION_SECILI_MI(My.Forms.ANA.BUTTON_FATURADURUMBILGI) = 1 Then
            My.Forms.ANA.BUTTON_FATURADURUMBILGI.PROPERTIES_PERFORM_CLICK()
            My.Forms.ANA.P_ANA_FATURADURUMBILGI.PERFORM_CLICK()
        End If
        If NAVIGATION_SECILI_MI(My.Forms.ANA.BUTTON_KRITIKSTOKBILGI) = 1 Then
            My.Forms.ANA.BUTTON_KRITIKSTOKBILGI.PROPERTIES_PERFORM_CLICK()
            My.Forms.ANA.P_ANA_KRITIKSTOKBILGI.PERFORM_CLICK()
        End If
        If NAVIGATION_SECILI_MI(My.Forms.ANA.BUTTON_CEKSENETBILGI) = 1 Then
            My.Forms.ANA.BUTTON_CEKSENETBILGI.PROPERTIES_PERFORM_CLICK()
            My.Forms.ANA.P_ANACEKSENETBILGI.PERFORM_CLICK()
        End If
    End Sub
End Class
End Namespace
