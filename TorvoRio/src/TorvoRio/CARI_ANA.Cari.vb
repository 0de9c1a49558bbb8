Namespace TorvoRio
Partial Public Class CARI_ANA
    Inherits System.Windows.Forms.Form

    ' What a list cell holds: the record number, plain text, a telephone number or an e-mail address.
    Private Const SIFRE_KURMAY As Integer = 0
    Private Const SIFRE_METIN As Integer = 1
    Private Const SIFRE_TELEFON As Integer = 2
    Private Const SIFRE_EPOSTA As Integer = 3

    ' Where a click on the list landed: on the record-number cell or on another cell of a row.
    Private Const KARE_ICI_TIK As Integer = 1
    Private Const KARE_DIS_TIK As Integer = 2

    ''' <summary>
    ''' The last quick-search result.
    ''' </summary>
    Private oTables As DataSet
    ''' <summary>
    ''' The document keys of the clicked card; a key that is not there reads as Nothing.
    ''' </summary>
    Private secilen_mbs As New Hashtable
    Private CARI_KARTI_DOS_ADI As String = ""
    Private ReadOnly FATURA_PATH As String = IO.Path.Combine(Application.StartupPath, "FATURALAR")
    Private AKTIF_KART_TURU As TABLO_NO
    ' The printed account list: its design in the report folder, its name, and no extra values.
    Private Const RAPOR_DOSYASI As String = "Cari_Listesi.frx"
    Private Const RAPOR_ADI As String = "Cari Hesap Listesi"
    Private ReadOnly RAPOR_BASLIGI As New List(Of String)
    Private ana_doviz_cinsi_islem_cindeksi As Integer

    ''' <summary>
    ''' The list designs the column-width handler stores.
    ''' </summary>
    Friend Enum TABLO_NO
        CARI_FISI
    End Enum

    Private Sub CARI_LISTESI_SATIR_DATAGRIDVIEW_HUCRE_YAZDIR(ByVal SATIR As Integer, ByVal SUTUN As Integer, ByVal METIN As String, ByVal TURU As Integer)
        If TURU = SIFRE_EPOSTA Then METIN = METIN.ToLowerInvariant()
        If TURU = SIFRE_TELEFON OrElse TURU = SIFRE_KURMAY Then METIN = METIN.Trim()
        DGV_CARI.Rows(SATIR).Cells(SUTUN).Value = METIN
    End Sub

    ''' <summary>
    ''' An empty list leaves nothing to show, delete or book a movement on.
    ''' </summary>
    Private Sub CARI_YETKI_0()
        BTN_GOSTER.Enabled = False
        BTN_SIL.Enabled = False
        Button_IslemYap.Enabled = False
    End Sub

    Private Sub CARI_LISTESI_KONTROL_DURUM(ByVal LISTE As DataGridView)
        BTN_GOSTER.Enabled = True
        BTN_SIL.Enabled = True
        Button_IslemYap.Enabled = True
        LISTE.MultiSelect = False
    End Sub

    Private Sub DUZENLE()
        KAYDETGERI(Me, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Empties the search box and takes the whole list again.
    ''' </summary>
    Private Sub ARAMA_TEMIZLE(ByVal sender As Object, ByVal e As EventArgs)
        TEXT1.Text = ""
        DS = CARI_LISTESI_SORGULA("", "", "", "")
    End Sub

    Private Sub CARI_LISTESI_YENILE()
        DS = CARI_LISTESI_SORGULA(TEXT1.Text, TEXT1.Text, TEXT1.Text, TEXT1.Text)
        CARI_SORGU_LISTESI_YUKLE(DS)
        TOPLAM_CARI_MEBLAG(Me)
    End Sub

    Private Function CARI_LISTELE(ByVal ONCEKI As DataSet, ByVal KODU As String, ByVal UNVANI As String, ByVal YETKILI As String, ByVal GRUP As String) As DataSet
        oTables = CARI_LISTESI_SORGULA(KODU, UNVANI, YETKILI, GRUP)
        Return oTables
    End Function

    ''' <summary>
    ''' The form shows the wait cursor while DURUM is True.
    ''' </summary>
    Private Sub CLOSE_FORM(ByVal FORM As Form, ByVal DURUM As Boolean)
        FORM.UseWaitCursor = DURUM
    End Sub

    Private Sub CLEAR_FORM_CONTEXT(ByVal FORM As CARI_ANA, ByVal SONUC As DataSet)
        FORM.CARI_SORGU_LISTESI_YUKLE(SONUC)
    End Sub

    ''' <summary>
    ''' The list's row count and its debtor and creditor totals, shown under the list and kept for the
    ''' printed list.
    ''' </summary>
    Private Sub TOPLAM_CARI_MEBLAG(ByVal FORM As CARI_ANA)
        Dim TUM As DataSet = CARI_LISTESI_SORGULA("", "", "", "")
        FORM.ToplamDeger1 = 0
        FORM.ToplamDeger2 = 0
        FORM.ToplamDeger3 = TUM.Tables(0).Rows.Count
        For Each SATIR As DataRow In TUM.Tables(0).Rows
            Dim BAKIYE As Decimal = If(IsDBNull(SATIR("C_BAKIYE")), 0D, CDec(SATIR("C_BAKIYE")))
            If BAKIYE > 0 Then FORM.ToplamDeger1 += BAKIYE
            If BAKIYE < 0 Then FORM.ToplamDeger2 -= BAKIYE
        Next
        FORM.LBL_TOPLAMCARI.Text = CStr(FORM.ToplamDeger3)
        FORM.LBL_TOPLAMBORCLUCARI.Text = FormatNumber(FORM.ToplamDeger1, 2)
        FORM.LBL_TOPLAMALACAKLICARI.Text = FormatNumber(FORM.ToplamDeger2, 2)
    End Sub

    ''' <summary>
    ''' The selected card is remembered for the movement screens opened next.
    ''' </summary>
    Private Sub CARI_EKSTRA_INFO(ByVal FORM As CARI_ANA, ByVal LISTE As DataGridView)
        If LISTE.CurrentRow IsNot Nothing Then ElleFen.SelectionLoader.dpi.CARI_HAREKET_SECILEN_CARI_ID = CLng(Val(LISTE.CurrentRow.Cells(0).Value))
    End Sub

    Private Sub YETKI_YUKLE(ByVal FORM As Form, ByVal DURUM As Boolean)
        FORM.Enabled = DURUM
    End Sub

    Private Sub YETKI_PANEL_ENABLE(ByVal PANEL As Panel, ByVal DURUM As Boolean)
        PANEL.Enabled = DURUM
    End Sub

    ''' <summary>
    ''' The search box keeps what was typed but selects it, so typing again replaces it.
    ''' </summary>
    Private Sub DESENLER(ByVal FORM As CARI_ANA)
        FORM.AcceptButton = FORM.BTN_SORGULA
    End Sub

    Private Function DESEN_UYGULA(ByVal KUTU As TextBox) As Boolean
        KUTU.SelectAll()
        Return KUTU.TextLength > 0
    End Function

    Private Sub CLEAR_CONDITION_STRING(ByVal KUTU As TextBox)
        KUTU.Text = KUTU.Text.Trim()
    End Sub

    ''' <summary>
    ''' Cancels the search: the box is emptied and the whole list is shown again.
    ''' </summary>
    Private Sub filtre_iptal(ByVal FORM As CARI_ANA, ByVal KUTU As TextBox)
        KUTU.Text = ""
        FORM.CARI_LISTESI_YENILE()
    End Sub

    ''' <summary>
    ''' After a regrouping the totals follow the list that is now shown.
    ''' </summary>
    Private Sub SQL_DOSYASINDAN_IHRACAT(ByVal FORM As CARI_ANA)
        TOPLAM_CARI_MEBLAG(FORM)
    End Sub

    Private Sub KOLON_GENISLIGI_DUZENLE(ByVal SUTUN As Integer, ByVal FORM As CARI_ANA)
        ElleFen.SelectionLoader.doz.CARI_KARTLAR_LISTESI_DIZAYN_OLUSTUR(FORM.DGV_CARI, False)
    End Sub

    Private Function DETAY_ACIK_PENCERE_SATIR_SECIMI_KONTROL(ByVal e As MouseEventArgs) As Integer
        Dim YER As DataGridView.HitTestInfo = DGV_CARI.HitTest(e.X, e.Y)
        If YER.RowIndex < 0 Then Return 0
        If YER.ColumnIndex = 0 Then Return KARE_ICI_TIK
        Return KARE_DIS_TIK
    End Function

    Private Sub CARI_TIKLA_ACILAN_PENCERE_DOSYASINI_SEC(ByVal DOSYA As Object)
        CARI_KARTI_DOS_ADI = If(DOSYA Is Nothing, "", CStr(DOSYA))
    End Sub

    Private Function DOSYA_BUL(ByVal KLASOR As String, ByVal AD As String) As String
        If AD = "" Then Return ""
        Dim YOL As String = IO.Path.Combine(KLASOR, AD)
        Return If(IO.File.Exists(YOL), YOL, "")
    End Function

    Private Function MDI_KONTROL() As Form
        Return Me.MdiParent
    End Function

    ''' <summary>
    ''' Opens the card's document with the program the system gives its type; without one nothing opens.
    ''' </summary>
    Private Sub ISLEM_PENCERESI_GOSTER(ByVal DOSYA As String, ByVal SAHIP As Form)
        If DOSYA <> "" Then Process.Start(DOSYA)
    End Sub
End Class
End Namespace
