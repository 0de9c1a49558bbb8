Imports FirebirdSql.Data.FirebirdClient
Namespace TorvoRio
Partial Public Class KASA_ANA

    ''' <summary>
    ''' The screens that share the cash loader (KASA_KARTLARI_YUKLE); this window is the cash list.
    ''' </summary>
    Private Const screenCodeKasaListe As Integer = 0
    Private Const screenCodeIcbas As Integer = 1
    Private Const screenCodeIcIade As Integer = 2
    Private Const screenCodeIcSatis As Integer = 3
    Private Const screenCodeIcSatisIade As Integer = 4
    Private ScreenCode As Integer = screenCodeKasaListe

    ''' <summary>
    ''' The grid column that holds the user id a sheet row is looked up by.
    ''' </summary>
    Private Const dgvKasaModuleID As String = "C_ID"
    Private FisTable As DataTable
    Private SQLTEXT As String
    Private ODS As DataSet

    ''' <summary>
    ''' First and last day of the period the list shows; Nothing shows every date.
    ''' </summary>
    Private KasaFromToDate As Date()
    Private Const GetKasaHareketView As String = "KASA_HAREKETLERI"

    ''' <summary>
    ''' The view fields of the list, one per grid column field (C_ID shows ID).
    ''' </summary>
    Private Shared ReadOnly KasaHareketAlanlari As String() = {"ID", "TARIH", "ISLEM_NO", "ISLEM_TURU", "ACIKLAMA", "CARI", "BANKAADI", "GIREN", "CIKAN"}
    Private ReadOnly Property LoadKasaHareketFieldCount As Integer
        Get
            Return KasaHareketAlanlari.Length
        End Get
    End Property

    Private Function ALAN_ADI(ByVal Kolon As DataGridViewColumn) As String
        Return KasaHareketAlanlari(Array.IndexOf({C_ID, C_TARIH, C_ISLEM_NO, C_ISLEM_TURU, C_ACIKLAMA, C_CARI, C_BANKAADI, C_GIREN, C_CIKAN}, Kolon))
    End Function

    Private Sub KASA_ANA_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        KASA_HAREKET_ARA()
    End Sub

    Private Sub BTN_SORGULA_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BTN_SORGULA.Click
        KASA_HAREKET_ARA()
    End Sub

    ''' <summary>
    ''' The add button drops down the menu of cash movement kinds.
    ''' </summary>
    Private Sub BTN_EKLE_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BTN_EKLE.Click
        ContextMenuStrip3.Show(BTN_EKLE, New Point(0, BTN_EKLE.Height))
    End Sub

    ''' <summary>
    ''' Each item of the movement menu opens the entry window for a new movement of its kind; the
    ''' items stand in the order of Cls_KasaHareket.Kasa_Hareket_Tipi.
    ''' </summary>
    Private Sub KASA_HAREKETI_EKLE_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuButton_GelirEkle.Click, MenuButton_GiderEkle.Click,
            MenuButton_CariTahsilat.Click, MenuButton_CariOdeme.Click, MenuButton_BankadanCekilen.Click, MenuButton_BankayaYatirilan.Click,
            MenuButton_VirmanGiris.Click, MenuButton_VirmanCikis.Click
        Dim Turler As ToolStripMenuItem() = {MenuButton_GelirEkle, MenuButton_GiderEkle, MenuButton_CariTahsilat, MenuButton_CariOdeme,
                                             MenuButton_BankadanCekilen, MenuButton_BankayaYatirilan, MenuButton_VirmanGiris, MenuButton_VirmanCikis}
        ElleFen.ToolboxProvider.cas = CType(Array.IndexOf(Turler, sender), Cls_KasaHareket.Kasa_Hareket_Tipi)
        ElleFen.ToolboxProvider.nextVersion = 1
        My.Forms.KASA_HAREKET_EKLE.ShowDialog()
    End Sub

    Private Sub Button_DetayliAra_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_DetayliAra.Click
        My.Forms.KASA_HAREKET_DETAYLI_ARA.ShowDialog()
    End Sub

    ''' <summary>
    ''' The items of the Listele menu choose the period: today, the last week, two weeks, month,
    ''' three months, six months, year, or every date.
    ''' </summary>
    Private Sub DONEM_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BugünküHareketlerToolStripMenuItem.Click,
            SonBirHaftadakiHareketlerToolStripMenuItem.Click, SonİkiHaftadakiHareketlerToolStripMenuItem.Click, SonBirAydakiHareketlerToolStripMenuItem.Click,
            SonÜçAydakiHareketlerToolStripMenuItem.Click, SonAltıAydakiHareketlerToolStripMenuItem.Click, SonBirYıldakiHareketlerToolStripMenuItem.Click,
            TümHareketlerToolStripMenuItem.Click
        Dim Bugun As Date = Today
        Dim Baslangic As Date? = Nothing
        If sender Is BugünküHareketlerToolStripMenuItem Then Baslangic = Bugun
        If sender Is SonBirHaftadakiHareketlerToolStripMenuItem Then Baslangic = Bugun.AddDays(-7)
        If sender Is SonİkiHaftadakiHareketlerToolStripMenuItem Then Baslangic = Bugun.AddDays(-14)
        If sender Is SonBirAydakiHareketlerToolStripMenuItem Then Baslangic = Bugun.AddMonths(-1)
        If sender Is SonÜçAydakiHareketlerToolStripMenuItem Then Baslangic = Bugun.AddMonths(-3)
        If sender Is SonAltıAydakiHareketlerToolStripMenuItem Then Baslangic = Bugun.AddMonths(-6)
        If sender Is SonBirYıldakiHareketlerToolStripMenuItem Then Baslangic = Bugun.AddYears(-1)
        KasaFromToDate = If(Baslangic.HasValue, {Baslangic.Value, Bugun}, Nothing)
        KASA_HAREKET_ARA()
    End Sub

    ''' <summary>
    ''' Shows the movements in DS (a search result) in the list.
    ''' </summary>
    Friend Sub HAREKETLERI_GOSTER(ByVal DS As DataSet)
        LoadDataGridView(DS, Me)
    End Sub

    ''' <summary>
    ''' Fills the grid with the rows of the data set's default view, one cell per column named
    ''' after the column's field, and puts the totals under it.
    ''' </summary>
    Private Shared Sub LoadDataGridView(ByVal DS As DataSet, ByVal FORM As KASA_ANA)
        Dim Giren, Cikan As Decimal
        FORM.DGV_KASA.Rows.Clear()
        For Each Satir As DataRowView In DS.Tables(0).DefaultView
            Dim Hucreler As New List(Of Object)
            For Each Kolon As DataGridViewColumn In FORM.DGV_KASA.Columns
                Dim Alan As String = FORM.ALAN_ADI(Kolon)
                Hucreler.Add(If(DS.Tables(0).Columns.Contains(Alan), Satir(Alan), Nothing))
            Next
            FORM.DGV_KASA.Rows.Add(Hucreler.ToArray())
            If Not IsDBNull(Satir("GIREN")) Then Giren += CDec(Satir("GIREN"))
            If Not IsDBNull(Satir("CIKAN")) Then Cikan += CDec(Satir("CIKAN"))
        Next
        FORM.LBL_GIRENTUTAR.Text = FormatNumber(Giren, 2)
        FORM.LBL_CIKANTUTAR.Text = FormatNumber(Cikan, 2)
        FORM.LBL_KASATOPLAMI.Text = FormatNumber(Giren - Cikan, 2)
    End Sub

    ''' <summary>
    ''' The query of the cash list.
    ''' </summary>
    Private NotInheritable Class QueryBuilder

        ''' <summary>
        ''' SELECT of the fields behind the first FIELDS grid columns from VIEW, for the cash account
        ''' chosen in the list (every account while none is chosen).
        ''' </summary>
        Friend Shared Function BuildSelectQuery(ByVal FORM As KASA_ANA, ByVal FIELDS As Integer, ByVal VIEW As String) As String
            Return "SELECT " & String.Join(", ", KasaHareketAlanlari.Take(FIELDS)) & " FROM " & VIEW & " WHERE (@KASA_ID = 0 OR KASA_ID = @KASA_ID)"
        End Function

        ''' <summary>
        ''' Runs SQL for PERIOD (every date when Nothing), keeps the rows whose COLUMN field holds
        ''' the text of the search box, and orders them as chosen from the Sort menu.
        ''' </summary>
        Friend Shared Function GetQueryDataSet(ByVal SQL As String, ByVal FIELDS As Integer, ByVal COLUMN As DataGridViewColumn, ByVal PERIOD As Date(), ByVal FORM As KASA_ANA) As DataSet
            Dim Komut As New FbCommand(SQL, ElleFen.Baglanti.SqlCon)
            Komut.Parameters.AddWithValue("@KASA_ID", ElleFen.SelectionLoader.dpi.KASA_HAREKET_SECILEN_KASA_ID)
            If PERIOD IsNot Nothing Then
                Komut.CommandText &= " AND TARIH BETWEEN @ILK AND @SON"
                Komut.Parameters.AddWithValue("@ILK", PERIOD(0))
                Komut.Parameters.AddWithValue("@SON", PERIOD(1).AddDays(1).AddSeconds(-1))
            End If
            Dim Sonuc As New DataSet
            Using Adaptor As New FbDataAdapter(Komut)
                Adaptor.Fill(Sonuc)
            End Using
            Dim Aranan As String = Trim(FORM.TEXT1.Text)
            If Aranan <> "" Then Sonuc.Tables(0).DefaultView.RowFilter = "CONVERT(" & FORM.ALAN_ADI(COLUMN) & ", 'System.String') LIKE '%" & Aranan.Replace("'", "''").Replace("[", "[[]").Replace("%", "[%]").Replace("*", "[*]") & "%'"
            Sonuc.Tables(0).DefaultView.Sort = SIRALAMA(ElleFen.SelectionLoader.dpb.KASA___KASA_HAREKET_SECILEN_SIRALAMA)
            Return Sonuc
        End Function

        Private Shared Function SIRALAMA(ByVal SIRA As Class_Query.KASA_HAREKETLER_SIRALAMA) As String
            Select Case SIRA
                Case Class_Query.KASA_HAREKETLER_SIRALAMA.EN_YUKSEK_GIREN : Return "GIREN DESC"
                Case Class_Query.KASA_HAREKETLER_SIRALAMA.EN_DUSUK_GIREN : Return "GIREN ASC"
                Case Class_Query.KASA_HAREKETLER_SIRALAMA.EN_YUKSEK_CIKAN : Return "CIKAN DESC"
                Case Class_Query.KASA_HAREKETLER_SIRALAMA.EN_DUSUK_CIKAN : Return "CIKAN ASC"
                Case Class_Query.KASA_HAREKETLER_SIRALAMA.EN_YENI_KAYDEDILEN : Return "ID DESC"
                Case Class_Query.KASA_HAREKETLER_SIRALAMA.ACIKLAMA_ALFABETIK_A_Z : Return "ACIKLAMA ASC"
                Case Class_Query.KASA_HAREKETLER_SIRALAMA.ACIKLAMA_ALFABETIK_Z_A : Return "ACIKLAMA DESC"
                Case Class_Query.KASA_HAREKETLER_SIRALAMA.ISLEMTURU_ALFABETIK_A_Z : Return "ISLEM_TURU ASC"
                Case Class_Query.KASA_HAREKETLER_SIRALAMA.ISLEMTURU_ALFABETIK_Z_A : Return "ISLEM_TURU DESC"
            End Select
            Return "ID ASC"
        End Function

    End Class

    ''' <summary>
    ''' The cash accounts and the sheets booked for an account.
    ''' </summary>
    Private NotInheritable Class KasaSQL

        Friend Shared Function LoadCashDataSet() As DataSet
            Return SORGU("SELECT * FROM KASA")
        End Function

        Friend Shared Function LoadFiscalSheets(ByVal CARI_ID As Object) As DataSet
            Return SORGU("SELECT * FROM FIS_GENEL WHERE CARIID = @P", CARI_ID)
        End Function

    End Class

    ''' <summary>
    ''' The account (party) a sheet is booked for.
    ''' </summary>
    Private NotInheritable Class KasaWsPartySQL

        Friend Shared Function LoadParty(ByVal FIS_ID As Object) As Object
            Return SORGU("SELECT CARIID FROM FIS_GENEL WHERE FISID = @P", FIS_ID).Tables(0).Rows(0)("CARIID")
        End Function

    End Class

    ''' <summary>
    ''' Named lookup lists (table LOOKUP): row 0 of a list is its head, whose DATA is "T" when the
    ''' list is switched off and otherwise the number of rows; each later row gives a TEXT and its DATA.
    ''' </summary>
    Private NotInheritable Class LookUpSQL

        ''' <summary>
        ''' The rows of the list loaded last.
        ''' </summary>
        Friend Shared LoadLookUpTable As DataTable

        Friend Shared Function LoadLookUpDataSet(ByVal LISTE As String) As DataSet
            Dim Sonuc As DataSet = SORGU("SELECT * FROM LOOKUP WHERE LOOKUP_NAME = @P ORDER BY ROW_NO", LISTE)
            LoadLookUpTable = Sonuc.Tables(0)
            Return Sonuc
        End Function

        Friend Shared Function GetLookUpData(ByVal SATIR As DataRow, ByVal ALAN As String) As String
            Return CStr(SATIR(ALAN))
        End Function

    End Class

    ''' <summary>
    ''' Reads the sheet rows of a lookup list: each carries the USERID it belongs to and the cash
    ''' account (KASA_ID) it books on.
    ''' </summary>
    Private NotInheritable Class KasaWsSheetSQL

        Friend Shared Function GetSheetTable(ByVal TABLO As DataTable) As DataTable
            Return TABLO
        End Function

        Friend Shared Function GetSheetRowCashID(ByVal SATIR As DataRow) As Long
            Return CLng(SATIR("KASA_ID"))
        End Function

        Friend Shared Function GetSheetTableCashID(ByVal TABLO As DataTable, ByVal SIRA As Integer) As Long
            Return GetSheetRowCashID(TABLO.Rows(SIRA))
        End Function

        Friend Shared Function GetSheetTableRows(ByVal TABLO As DataTable, ByVal SIRA As Integer) As DataRow
            Return TABLO.Rows(SIRA)
        End Function

        Friend Shared Function GetSheetTableCashOpening(ByVal DS As DataSet) As String
            Return CStr(DS.Tables(0).Rows(0)("DATA"))
        End Function

        ''' <summary>
        ''' The DATA of a row, or the head's DATA when VARSAYILAN is True.
        ''' </summary>
        Friend Shared Function GetSheetDefaultType(ByVal SATIR As DataRow, ByVal VARSAYILAN As Boolean) As Object
            Return If(VARSAYILAN, SATIR.Table.Rows(0), SATIR)("DATA")
        End Function

    End Class

    ''' <summary>
    ''' A list-design item orders the cash list by the order in its Tag.
    ''' </summary>
    Private NotInheritable Class TextBoxManager

        Friend Shared Sub ListManager(ByVal sender As Object, ByVal e As EventArgs)
            ElleFen.SelectionLoader.dpb.KASA___KASA_HAREKET_SECILEN_SIRALAMA = CType(CInt(CType(sender, ToolStripItem).Tag), Class_Query.KASA_HAREKETLER_SIRALAMA)
            My.Forms.KASA_ANA.KASA_HAREKET_ARA()
        End Sub

    End Class

    Private NotInheritable Class ExceptionTable

        Friend Shared Sub ExceptionLogging(ByVal HATA As Exception)
            Hata_Kontrol(HATA)
        End Sub

    End Class

    ''' <summary>
    ''' The report designs of a screen: one item per .frx file in the Raporlar\&lt;screen&gt; folder
    ''' under the program, which shows that report.
    ''' </summary>
    Private Sub LoadReportDesigns(ByVal EKRAN As Integer, ByVal MENU As ToolStripMenuItem)
        Dim Klasor As String = IO.Path.Combine(Application.StartupPath, "Raporlar", CStr(EKRAN))
        If Not IO.Directory.Exists(Klasor) Then Exit Sub
        For Each Dosya As String In IO.Directory.GetFiles(Klasor, "*.frx")
            MENU.DropDownItems.Add(IO.Path.GetFileNameWithoutExtension(Dosya), Nothing,
                                   Sub()
                                       Report1 = New FastReport.Report()
                                       Report1.Load(Dosya)
                                       If Report1.Prepare() Then Report1.ShowPrepared()
                                   End Sub)
        Next
    End Sub

    Private Shared Function SORGU(ByVal SQL As String, Optional ByVal DEGER As Object = Nothing) As DataSet
        Dim Komut As New FbCommand(SQL, ElleFen.Baglanti.SqlCon)
        If DEGER IsNot Nothing Then Komut.Parameters.AddWithValue("@P", DEGER)
        Dim Sonuc As New DataSet
        Using Adaptor As New FbDataAdapter(Komut)
            Adaptor.Fill(Sonuc)
        End Using
        Return Sonuc
    End Function

End Class
End Namespace
