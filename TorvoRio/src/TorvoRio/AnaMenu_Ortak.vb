Imports System.Runtime.CompilerServices

Namespace TorvoRio
''' <summary>
''' What the information tiles of the main window (Class_AnaMenuBilgi) read: the queries, the options
''' that switch a tile's check on, the sums and formats of its grid, and the clicks and balloons of
''' its header.
''' </summary>
Module AnaMenu_Ortak

    Public GENELPARABIRIMI As String = "TL"
    Public MEVCUT_STOK_KRITIK_BALON_KAPATILSINMI As Boolean
    Public ENUZUNVADELICEKSENETTARIHI As Date = Date.Today

    ' The cheque/note tile: whether it warns of documents coming due, whether it reads them again, and
    ' how many days ahead "today" is counted.
    Public VADEGELENEVRAK As Integer
    Public VADEGELENEVRAK_GETIR As Integer
    Public CEKSENETTARIHIGUN As Integer
    Public GUNCELSATIRSTRING As String
    Public CekSenetRAPORIDDATASIgrid As New DataView

    ''' <summary>
    ''' The backup tile runs its check when backups are timed.
    ''' </summary>
    Public ReadOnly Property OTOMATIKYEDEKLEME As Boolean
        Get
            Return ElleFen.SelectionLoader.dog.ZAMANLI_YEDEKLEME
        End Get
    End Property

    Public Sub stok_kontrol_menu_metodu(ByVal PARABIRIMI As String)
    End Sub

    Public Sub FATURABAKIYESI_kontrol_menu_metodu(ByVal PARABIRIMI As String)
    End Sub

    Public Function MaxRowCount(ByVal VERI As DataSet) As Integer
        Return VERI.Tables(0).Rows.Count
    End Function

    Public Function MaxRowCount(ByVal VERI As DataView) As Integer
        Return VERI.Count
    End Function

    Public Function DefaultSayisal(ByVal DEGER As Object) As Decimal
        Try
            Return CDec(DEGER)
        Catch ex As InvalidCastException
            Return 0
        End Try
    End Function

    Public Function STR_INTER_BOOL(ByVal DEGER As Decimal) As Boolean
        Return DEGER <> 0
    End Function

    Public Function STRtoInt(ByVal DEGER As Object) As Integer
        Return CInt(DefaultSayisal(DEGER))
    End Function

    Public Function SIFIRDANBUYUKMU(ByVal DEGER As Decimal) As Decimal
        Return If(DEGER > 0, DEGER, 0)
    End Function

    ''' <summary>
    ''' The sum of the grid's column of that name; 0 when the grid has no such column.
    ''' </summary>
    Public Function STRtoDataGridTotalSum(ByVal LISTE As DataGridView, ByVal KOLON As String, ByVal SAYISAL As Boolean) As Decimal
        If Not LISTE.Columns.Contains(KOLON) Then Return 0
        Return LISTE.Rows.Cast(Of DataGridViewRow).Sum(Function(SATIR) DefaultSayisal(SATIR.Cells(KOLON).Value))
    End Function

    Public Function FaturaBakiyesiFormatliStringd(ByVal DEGER As Object, ByVal PARABIRIMI As String, ByVal ONEK As String, ByVal ISARETLI As Boolean,
                                                  ByVal BASAMAK As Integer) As String
        Dim TUTAR As Decimal = DefaultSayisal(DEGER)
        If Not ISARETLI Then TUTAR = Math.Abs(TUTAR)
        Return ONEK & TUTAR.ToString("N" & BASAMAK) & " " & PARABIRIMI
    End Function

    ''' <summary>
    ''' The database file of the company's working year.
    ''' </summary>
    Public Function MY_SERVER_DETAIL(ByVal BILGI As String) As String
        If BILGI = "DATABASE_FILE" Then Return ElleFen.SelectionLoader.windowCount
        Return ""
    End Function

    ''' <summary>
    ''' Makes sure the backup folder is there before a backup is started.
    ''' </summary>
    Public Sub YEDEKLEME_KONTROL()
        If ElleFen.SelectionLoader.cancelCache <> "" Then IO.Directory.CreateDirectory(ElleFen.SelectionLoader.cancelCache)
    End Sub

    Public Sub CEK_SENET_DURUM_ID_ROW_HIGHLIGHT(ByVal LISTE As DataGridView, ByVal ParamArray DEGERLER() As Object)
        LISTE.Rows.Add(DEGERLER)
    End Sub

    ''' <summary>
    ''' Marks the documents that come due today (their date cell reads "Bugün").
    ''' </summary>
    Public Sub CEK_SENET_DURUM_ID_ROW_COLORED(ByVal LISTE As DataGridView)
        For Each SATIR As DataGridViewRow In LISTE.Rows
            If SATIR.Cells.Count > 3 AndAlso CStr(SATIR.Cells(3).Value) = "Bugün" Then SATIR.DefaultCellStyle.BackColor = Color.MistyRose
        Next
    End Sub

    ''' <summary>
    ''' The rows of the grid as a view (CekSenetRAPORIDDATASIgrid), one column a grid column, filtered by FILTRE.
    ''' </summary>
    Public Sub DataViewGrid(ByVal LISTE As DataGridView, ByVal FILTRE As String)
        Dim TABLO As New DataTable
        For Each KOLON As DataGridViewColumn In LISTE.Columns
            TABLO.Columns.Add(KOLON.HeaderText)
        Next
        For Each SATIR As DataGridViewRow In LISTE.Rows
            TABLO.Rows.Add(SATIR.Cells.Cast(Of DataGridViewCell).Select(Function(HUCRE) HUCRE.Value).ToArray())
        Next
        CekSenetRAPORIDDATASIgrid = New DataView(TABLO)
    End Sub

    Public Sub CEKSENET_BASLIK_SAYISI(ByVal CEK As Integer, ByVal SENET As Integer, ByRef VADE_SAYISI As Integer, ByRef VADE_VAR As Boolean,
                                      ByRef CEK_SAYISI As Integer, ByRef SENET_SAYISI As Integer)
        CEK_SAYISI = CEK
        SENET_SAYISI = SENET
        VADE_SAYISI = CEK + SENET
        VADE_VAR = VADE_SAYISI > 0
    End Sub

    ''' <summary>
    ''' 1 when the tile under this header is open.
    ''' </summary>
    Public Function NAVIGATION_SECILI_MI(ByVal BASLIK As Control) As Integer
        Return If(BASLIK.Parent IsNot Nothing AndAlso BASLIK.Parent.Height > BASLIK.Height * 2, 1, 0)
    End Function

    <Extension()>
    Public Sub PERFORM_CLICK(ByVal DUGME As Button)
        DUGME.PerformClick()
    End Sub

    <Extension()>
    Public Sub PROPERTIES_PERFORM_CLICK(ByVal DUGME As Button)
        DUGME.PerformClick()
    End Sub

    ''' <summary>
    ''' Closes the balloon shown over the tile.
    ''' </summary>
    <Extension()>
    Public Sub PERFORM_CLICK(ByVal KUTU As Panel)
        My.Forms.ANA.ToolTip1.Hide(KUTU)
    End Sub

    <Extension()>
    Public Sub Show_(ByVal BALON As ToolTip, ByVal METIN As String, ByVal KUTU As Control, ByVal KALICI As Boolean)
        BALON.IsBalloon = True
        BALON.Show(METIN, KUTU)
    End Sub

    <Extension()>
    Public Sub Hide_(ByVal BALON As ToolTip, ByVal KUTU As Control)
        BALON.Hide(KUTU)
    End Sub

End Module

''' <summary>
''' The queries of the information tiles, with their columns under the names the tiles read.
''' </summary>
Public NotInheritable Class STRSQL_SORGU
    Public Shared Function stok_seviye_control(ByVal TARIH As Date) As String
        Return "SELECT ID, ADI AS STK_ADI, BARKODU AS STK_BARKODNO, STOK_DURUM AS STK_ISLEMDURUMU, MIKTAR AS STK_STOKMIKTARI, " &
               "KRITIKMIKTAR AS STK_KRITIKSTOKSEVIYESI, KRITIKMIKTAR AS STK_MINISEVIYE, SATIS_FIYATI_2 AS STK_SATISFIYAT2, " &
               "'' AS STK_STOKYERI, GRUP AS STK_STOKGRUBU, URETICI AS STK_URETICIKODU, ARA_GRUP AS STK_OZELKOD1, " &
               "ALT_GRUP AS STK_OZELKOD2, TURU AS STK_OZELKOD3 FROM TIGER3STOK WHERE STOK_DURUM = 1"
    End Function

    ''' <summary>
    ''' The totals of the open invoices: what customers owe and what is owed to suppliers.
    ''' </summary>
    Public Shared ReadOnly Property FATURA_BAKIYE_CHECK As String
        Get
            Return "SELECT 'TOPLAM' AS KRD_HESAPADI, " &
                   "COALESCE(SUM(IIF(FATURA_TURU CONTAINING 'SATIS', GENEL_TOPLAM_TUTAR, 0)), 0) AS MUSTERI_BORC_BAKIYE, " &
                   "COALESCE(SUM(IIF(FATURA_TURU CONTAINING 'ALIS', GENEL_TOPLAM_TUTAR, 0)), 0) AS TEDARIKCI_BORC_BAKIYE, " &
                   "0 AS KASA_ALACAK_BAKIYE, 0 AS BANKA_ALACAK_BAKIYE FROM FATURA WHERE FATURA_DURUMU <> 'KAPALI'"
        End Get
    End Property

    ''' <summary>
    ''' The cheques and notes that come due within GUN days.
    ''' </summary>
    Public Shared Function ANA_MENU_VADEYAKLASAN_CEK_SENET_SORGUSU(ByVal TARIH As Date, ByVal GUN As Integer) As String
        Return "SELECT CEK_SENET_ID AS ID, CARI_ID AS VR2_MASTERID, 0 AS VR3_MASTERID, VADE_TARIHI AS RAPOR_TARIHI, " &
               "CEKSENETTURU AS NE4, TIP AS NE8, NUMARASI AS NE9, CARI_UNVANI AS NE10, TUTAR AS NE11, BANKA_NAME AS NE12, " &
               "BANKA_SUBESI AS NE13, KESIDEYERI AS NE14, DURUMU AS NE15, ACIKLAMA AS NE16, PB_TURU AS NE17 FROM CEK_SENET " &
               "WHERE CAST(VADE_TARIHI AS DATE) <= DATEADD(" & GUN & " DAY TO CURRENT_DATE)"
    End Function
End Class
End Namespace
