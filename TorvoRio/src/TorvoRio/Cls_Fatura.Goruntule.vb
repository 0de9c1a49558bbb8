Imports FirebirdSql.Data.FirebirdClient

Namespace TorvoRio
''' <summary>
''' What FATURA_GORUNTULE (Cls_Fatura.FaturaGoruntule) and the helpers of Cls_Fatura.TutarBul work with: the queries they
''' run, the state of the open invoice, and the writing of a stored invoice into Fatura_Ekle.
''' </summary>
Partial Public Class Cls_Fatura

    ''' <summary>
    ''' The kinds of document by the number they are stored under.
    ''' </summary>
    Private Enum FATURA_TURLERI
        ALIS_FATURA
        SATIS_FATURA
        ALIS_IADE_FATURA
        SATIS_IADE_FATURA
        ALIS_IRSALIYE
        SATIS_IRSALIYE
        ALIS_IADE_IRSALIYE
        SATIS_IADE_IRSALIYE
    End Enum

    Private Enum Fatura_Detay_Turu
        SATIR_NUM
    End Enum

    Private Enum EnumSettingLocal
        ENABLED_TRUE
        ENABLED_FALSE
    End Enum

    ''' <summary>
    ''' Set while a stored invoice is shown, with its kind, and once its screen has been filled.
    ''' </summary>
    Private Fatura_Detay As Boolean
    Private Aktif_Fatura_Tipi As Fatura_Tipi
    Private form_acildi As Boolean

    Private ReadOnly Property FrmFaturaEkle As Fatura_Ekle
        Get
            Return My.Forms.Fatura_Ekle
        End Get
    End Property

    ''' <summary>
    ''' Runs KOMUT on the program's database.
    ''' </summary>
    Protected Shared Function SQL_ExecuteDataset(ByVal KOMUT As FbCommand) As DataSet
        Dim DS As New DataSet
        Using BAG As New FbConnection(ElleFen.SelectionLoader.userDataToken)
            KOMUT.Connection = BAG
            Using OKU As New FbDataAdapter(KOMUT)
                OKU.Fill(DS)
            End Using
        End Using
        Return DS
    End Function

    Private Function BosDataSetGetir() As DataSet
        Return New DataSet
    End Function

    Private Function BosDataSet(ByVal TANIM As Object) As DataSet
        Return New DataSet
    End Function

    ''' <summary>
    ''' A query with its values as parameters, given as name and value pairs.
    ''' </summary>
    Protected Shared Function PARAMETRELI(ByVal SQL As String, ByVal ParamArray DEGERLER() As Object) As FbCommand
        Dim KOMUT As New FbCommand(SQL)
        For I As Integer = 0 To DEGERLER.Length - 2 Step 2
            KOMUT.Parameters.AddWithValue("@" & CStr(DEGERLER(I)), DEGERLER(I + 1))
        Next
        Return KOMUT
    End Function

    ''' <summary>
    ''' The lines (S19), the extra details (S20) and the header with its totals (S21) of an invoice.
    ''' </summary>
    Private Function S19(ByVal FATURA_ID As Long) As FbCommand
        Return PARAMETRELI("SELECT * FROM FATURA_HAREKET WHERE FATURA_ID = @FATURA_ID ORDER BY FATURA_HAREKET_ID", "FATURA_ID", FATURA_ID)
    End Function

    Private Function S20(ByVal TIPI As Integer, ByVal FATURA_ID As Long) As FbCommand
        Return PARAMETRELI("SELECT * FROM FATURA_EKBILGI WHERE FATURA_ID = @FATURA_ID", "FATURA_ID", FATURA_ID)
    End Function

    Private Function S21(ByVal TIPI As Integer, ByVal FATURA_ID As Long) As FbCommand
        Return PARAMETRELI("SELECT * FROM FATURA WHERE FATURA_ID = @FATURA_ID", "FATURA_ID", FATURA_ID)
    End Function

    ''' <summary>
    ''' SELECT * from TABLO where each named column equals its value.
    ''' </summary>
    Private Function TABLO_PARAMETRELI_SELECT_GETIR(ByVal TABLO As String, ByVal PARAMETRELER() As String) As FbCommand
        Dim KOSUL As New List(Of String)
        Dim DEGERLER As New List(Of Object)
        For I As Integer = 0 To PARAMETRELER.Length - 2 Step 2
            KOSUL.Add(PARAMETRELER(I) & " = @" & PARAMETRELER(I))
            DEGERLER.Add(PARAMETRELER(I)) : DEGERLER.Add(PARAMETRELER(I + 1))
        Next
        Return PARAMETRELI("SELECT * FROM " & TABLO & " WHERE " & String.Join(" AND ", KOSUL), DEGERLER.ToArray())
    End Function

    ''' <summary>
    ''' The cheques and notes given or taken for an invoice.
    ''' </summary>
    Private Const ALISVERIS_CEK_SENET_TABLO_ADI As String = "ALISVERIS_CEK_SENET"

    Private NotInheritable Class TUBITAK_SORGULARI
        Friend Shared Function A_FATURA_ISLEM_ID___AL(ByVal ISLEM_KODU As String) As FbCommand
            Return PARAMETRELI("SELECT FATURA_ID FROM FATURA WHERE FATURA_ISLEM_NO = @ISLEM_KODU", "ISLEM_KODU", ISLEM_KODU)
        End Function

        Friend Shared Function A_FATURA_HAREKET_ID___GETIR(ByVal FATURA_ID As Long) As FbCommand
            Return PARAMETRELI("SELECT FATURA_ISLEM_HAREKET_ID FROM FATURA_ISLEM_HAREKET WHERE FATURA_ID = @FATURA_ID", "FATURA_ID", FATURA_ID)
        End Function

        ''' <summary>
        ''' The account movements of the cheque's operation take the cheque's document number.
        ''' </summary>
        Friend Shared Function A_CARI_HAREKETLER_EVRAK_NO_GUNCELLE(ByVal ALISVERIS_CEK_SENET_ID As Long, ByVal EVRAK_NO As String) As FbCommand
            Return PARAMETRELI("UPDATE CARI_HAREKET SET ISLEMNO = @EVRAK_NO WHERE ISLEMNO = (SELECT C.ISLEM_NO FROM ALISVERIS_CEK_SENET A JOIN CEK_SENET C ON C.CEK_SENET_ID = A.CEK_SENET_ID WHERE A.ALISVERIS_CEK_SENET_ID = @ID)", "EVRAK_NO", EVRAK_NO, "ID", ALISVERIS_CEK_SENET_ID)
        End Function
    End Class

    Private NotInheritable Class EVTEVIK_HESAPLAMALAR
        ''' <summary>
        ''' The number of the cheque or note of an invoice.
        ''' </summary>
        Friend Shared Function EVRAK_NO_ADINI_GETIR(ByVal ALISVERIS_CEK_SENET_ID As Long) As String
            Dim DS As DataSet = SQL_ExecuteDataset(PARAMETRELI("SELECT C.NUMARASI FROM ALISVERIS_CEK_SENET A JOIN CEK_SENET C ON C.CEK_SENET_ID = A.CEK_SENET_ID WHERE A.ALISVERIS_CEK_SENET_ID = @ID", "ID", ALISVERIS_CEK_SENET_ID))
            If DS.Tables(0).Rows.Count = 0 OrElse IsDBNull(DS.Tables(0).Rows(0)(0)) Then Return ""
            Return CStr(DS.Tables(0).Rows(0)(0))
        End Function
    End Class

    Private Function YUVARLA(ByVal DEGER As Decimal, ByVal BASAMAK As Integer) As Decimal
        Return Math.Round(DEGER, BASAMAK, MidpointRounding.AwayFromZero)
    End Function

    ''' <summary>
    ''' A stored invoice can be shown only while the open invoice screen has an account.
    ''' </summary>
    Private Function FaturaKontrol(ByVal TIPI As Fatura_Tipi) As Boolean
        Return FrmFaturaEkle.COMBO_CARIKARTI.Text <> ""
    End Function

    Private Function MetinKontrol(ByVal METIN As String) As String
        Return Trim(METIN)
    End Function

    Private ReadOnly Property ProgramAdi As String
        Get
            Return PROGRAM_KODU
        End Get
    End Property

    ''' <summary>
    ''' The stored kind number as text, so that it compares with FATURA_TURLERI.
    ''' </summary>
    Private Function GetDevDoubleAllDBCommon(ByVal KOD As Integer) As String
        Return CStr(KOD)
    End Function

    Private Function GetTableNameTurkish(ByVal DEGER As Object) As String
        Return ToUpperTurk(DEGER)
    End Function

    Private Function ToUpperTurk(ByVal DEGER As Object) As String
        Return If(IsDBNull(DEGER) OrElse DEGER Is Nothing, "", CStr(DEGER).ToUpper(TR_KULTUR))
    End Function

    ''' <summary>
    ''' The payments tab of the invoice screen is shown when the invoice has payments.
    ''' </summary>
    Private Sub ExtractCommand(ByVal FATURA_ID As Long)
        FrmFaturaEkle.DGV_ISLEMLER.Visible = FATURA_ISLEM_HAREKET_VARMI(FATURA_ID)
    End Sub

    ''' <summary>
    ''' The header of a stored invoice written into its screen.
    ''' </summary>
    Private Sub formislem(ByVal FORM As Fatura_Ekle, ByVal DEGER As Object)
        FORM.Tag = DEGER
    End Sub

    Private Sub MusteriAd(ByVal FORM As Fatura_Ekle, ByVal DEGER As Object)
        FORM.Text_Unvani.Text = ToUpperTurk(DEGER)
    End Sub

    Private Sub cariFirmaKodu(ByVal FORM As Fatura_Ekle, ByVal DEGER As Object)
        FORM.COMBO_CARIKARTI.Text = CStr(DEGER)
    End Sub

    Private Sub Fatura_Turu(ByVal FORM As Fatura_Ekle, ByVal TIPI As Integer)
        FORM.FATURA_TIPI = CType(TIPI, Fatura_Tipi)
    End Sub

    Private Sub FaturaTipi(ByVal FORM As Fatura_Ekle, ByVal TIPI As Integer)
        FORM.FATURA_TIPI = CType(TIPI, Fatura_Tipi)
    End Sub

    Private Sub FaturaIdGir(ByVal FORM As Fatura_Ekle, ByVal FATURA_ID As Long)
        FORM.FATURA_ID = FATURA_ID
    End Sub

    Private Sub FISNO(ByVal FORM As Fatura_Ekle, ByVal DEGER As Object)
        FORM.Text_FaturaNo.Text = CStr(DEGER)
    End Sub

    Private Sub Aciklama(ByVal FORM As Fatura_Ekle, ByVal DEGER As Object)
        FORM.Text_Aciklama.Text = CStr(DEGER)
    End Sub

    Private Sub DateSeciliTarih(ByVal FORM As Fatura_Ekle, ByVal DEGER As Object)
        FORM.DT_TARIH.Value = CDate(DEGER)
    End Sub

    Private Sub TutarGir(ByVal FORM As Fatura_Ekle, ByVal DEGER As Object)
        FORM.Label_ToplamTutar.Text = FormatNumber(FONK.AGAGA(DEGER), 2)
    End Sub

    Private Sub KDVGir(ByVal FORM As Fatura_Ekle, ByVal DEGER As Object)
        FORM.Combo_Kdv.Text = CStr(DEGER)
    End Sub

    ''' <summary>
    ''' The values of the first line, and the transport details, that the screen keeps without a
    ''' field of its own.
    ''' </summary>
    Private Sub stokGir(ByVal FORM As Fatura_Ekle, ByVal DEGER As Object)
        FORM.GORUNTULENEN("STOK_KODU") = DEGER
    End Sub

    Private Sub stokAd(ByVal FORM As Fatura_Ekle, ByVal DEGER As Object)
        FORM.GORUNTULENEN("STOK_ADI") = DEGER
    End Sub

    Private Sub MiktarGir(ByVal FORM As Fatura_Ekle, ByVal DEGER As Object)
        FORM.GORUNTULENEN("MIKTAR") = DEGER
    End Sub

    Private Sub miktarOnayla(ByVal FORM As Fatura_Ekle, ByVal DEGER As Object)
        FORM.GORUNTULENEN("MIKTAR_ONAY") = DEGER
    End Sub

    Private Sub BirimFiyatGir(ByVal FORM As Fatura_Ekle, ByVal DEGER As Object)
        FORM.GORUNTULENEN("BIRIM_FIYAT") = DEGER
    End Sub

    Private Sub KDVDahilOlaraksatirKodu(ByVal FORM As Fatura_Ekle, ByVal DEGER As Object)
        FORM.GORUNTULENEN("KDV_DAHIL") = DEGER
    End Sub

    Private Sub DepoGir(ByVal FORM As Fatura_Ekle, ByVal DEGER As Object)
        FORM.GORUNTULENEN("DEPO_KODU") = DEGER
    End Sub

    Private Sub DepoAd(ByVal FORM As Fatura_Ekle, ByVal DEGER As Object)
        FORM.GORUNTULENEN("DEPO_ADI") = DEGER
    End Sub

    Private Sub okut(ByVal FORM As Fatura_Ekle, ByVal DEGER As Object)
        FORM.GORUNTULENEN("BIRIM") = DEGER
    End Sub

    Private Sub UcretsizIslenirmi(ByVal FORM As Fatura_Ekle, ByVal DEGER As Object)
        FORM.GORUNTULENEN("UCRETSIZ") = DEGER
    End Sub

    Private Sub GirisCikis(ByVal FORM As Fatura_Ekle, ByVal DEGER As Object)
        FORM.GORUNTULENEN("GIRIS_CIKIS") = DEGER
    End Sub

    Private Sub sipNo(ByVal FORM As Fatura_Ekle, ByVal DEGER As Object)
        FORM.GORUNTULENEN("SIP_NO") = DEGER
    End Sub

    Private Sub TasiyiciFirmaText(ByVal FORM As Fatura_Ekle, ByVal DEGER As Object)
        FORM.GORUNTULENEN("TASIYICI_FIRMA") = DEGER
    End Sub

    Private Sub PlakaText(ByVal FORM As Fatura_Ekle, ByVal DEGER As Object)
        FORM.GORUNTULENEN("PLAKA") = DEGER
    End Sub

    Private Sub SoforText(ByVal FORM As Fatura_Ekle, ByVal DEGER As Object)
        FORM.GORUNTULENEN("SOFOR") = DEGER
    End Sub

    Private Sub TCText(ByVal FORM As Fatura_Ekle, ByVal DEGER As Object)
        FORM.GORUNTULENEN("TC") = DEGER
    End Sub

    Private Sub TxtProje(ByVal FORM As Fatura_Ekle, ByVal DEGER As Object)
        FORM.GORUNTULENEN("PROJE_KODU") = DEGER
    End Sub

    Private Sub TxtBirim(ByVal FORM As Fatura_Ekle, ByVal DEGER As Object)
        FORM.GORUNTULENEN("BIRIM_ADI") = DEGER
    End Sub

    ''' <summary>
    ''' Where the screen shows the charges and totals of a stored invoice.
    ''' </summary>
    Private Function CIKIS_UCRETI(ByVal FORM As Fatura_Ekle) As Control
        Return FORM.CIKIS_UCRETI_ETIKETI
    End Function

    Private Function GIRIS_UCRETI(ByVal FORM As Fatura_Ekle) As Control
        Return FORM.GIRIS_UCRETI_ETIKETI
    End Function

    Private Function PALET_UCRETI(ByVal FORM As Fatura_Ekle) As Control
        Return FORM.PALET_UCRETI_ETIKETI
    End Function

    Private Function TEVKIFAT(ByVal FORM As Fatura_Ekle) As Control
        Return FORM.Label_TevkifEdilenKDV
    End Function

    Private Function TutarTOPLAM(ByVal FORM As Fatura_Ekle) As Control
        Return FORM.Label_GenelToplamTutar
    End Function

    Private Function ARATOPLAM(ByVal FORM As Fatura_Ekle) As Control
        Return FORM.Label_AraTutar
    End Function

    Private Function KDVTUTARI(ByVal FORM As Fatura_Ekle) As Control
        Return FORM.Label_KdvTutari
    End Function

    ''' <summary>
    ''' Prepares the line grid of the screen for ADET stored lines.
    ''' </summary>
    Private Sub Fatura_Ekle_Duzenle(ByVal FORM As Fatura_Ekle, ByVal TUR As Fatura_Detay_Turu, ByVal AYAR As Object, ByVal ADET As Integer)
        FORM.DGV_FATURA.Rows.Clear()
    End Sub

    Private Function GetDataGridViewName(ByVal TUR As Fatura_Detay_Turu) As DataGridView
        Return FrmFaturaEkle.DGV_FATURA
    End Function

    Private Sub dataGridView_Line_Add(ByVal LISTE As DataGridView, ByVal SATIR As DataGridViewRow)
        LISTE.Rows.Add(SATIR)
    End Sub

    ''' <summary>
    ''' A stored line is built as a new row of its own cells, read-only, numbered in Tag.
    ''' </summary>
    Private Function DataGridView_New_Row() As DataGridViewRow
        Return New DataGridViewRow
    End Function

    Private Sub NewRowVisibleFalse(ByVal SATIR As DataGridViewRow, ByVal AYAR As EnumSettingLocal)
        SATIR.ReadOnly = (AYAR = EnumSettingLocal.ENABLED_FALSE)
    End Sub

    Private Sub RowIDGiverHidden(ByVal SATIR As DataGridViewRow, ByVal NO As Integer)
        SATIR.Tag = NO
    End Sub

    Private Function NewtxtStyle() As DataGridViewTextBoxCell
        Return New DataGridViewTextBoxCell
    End Function

    Private Function NewTxt_of_Combo() As DataGridViewComboBoxCell
        Return New DataGridViewComboBoxCell
    End Function

    Private Sub FlatStyleChanger(ByVal HUCRE As DataGridViewComboBoxCell, ByVal STIL As FlatStyle)
        HUCRE.FlatStyle = STIL
    End Sub

    Private Function celltext(ByVal HUCRE As DataGridViewCell, ByVal METIN As String) As DataGridViewCell
        HUCRE.Tag = METIN
        Return HUCRE
    End Function

    Private Sub Taransinformation(ByVal SATIR As DataGridViewRow, ByVal HUCRE As DataGridViewCell)
        SATIR.HeaderCell.ToolTipText = CStr(HUCRE.Tag)
    End Sub

    Private Sub OkutaSetValue(ByVal HUCRE As DataGridViewCell, ByVal DEGER As Object)
        HUCRE.Value = If(IsDBNull(DEGER), "", DEGER)
    End Sub

    Private Sub hucreText(ByVal HUCRE As DataGridViewComboBoxCell, ByVal DEGER As Object)
        Dim METIN As String = If(IsDBNull(DEGER), "", CStr(DEGER))
        If Not HUCRE.Items.Contains(METIN) Then HUCRE.Items.Add(METIN)
        HUCRE.Value = METIN
    End Sub

    Private Sub OBJhucreIcinSayiYaz(ByVal HUCRE As DataGridViewCell, ByVal DEGER As Object)
        HUCRE.Value = FONK.AGAGA(DEGER).ToString()
    End Sub

    ''' <summary>
    ''' An amount with two decimals, into a grid cell or onto a control.
    ''' </summary>
    Private Sub OBJhucreParaYaz(ByVal HEDEF As Object, ByVal DEGER As Object)
        Dim METIN As String = FormatNumber(FONK.AGAGA(DEGER), 2)
        If TypeOf HEDEF Is DataGridViewCell Then DirectCast(HEDEF, DataGridViewCell).Value = METIN Else DirectCast(HEDEF, Control).Text = METIN
    End Sub

    Private Function NewRowMultiTextReadOnly(ByVal SATIR As DataGridViewRow, ByVal ParamArray HUCRELER() As DataGridViewCell) As DataGridViewRow
        SATIR.Cells.AddRange(HUCRELER)
        SATIR.ReadOnly = True
        Return SATIR
    End Function

    ''' <summary>
    ''' The VAT of a stored line is worked out again from its amount (cell 9) and rate (cell 10) into
    ''' cell 11, in the order NewRowMultiTextReadOnly is given them.
    ''' </summary>
    Private Sub VergiResetle(ByVal SATIR As DataGridViewRow)
        SATIR.Cells(11).Value = FormatNumber(FONK.AGAGA(SATIR.Cells(9).Value) * FONK.AGAGA(SATIR.Cells(10).Value) / 100, 2)
    End Sub
End Class
End Namespace
