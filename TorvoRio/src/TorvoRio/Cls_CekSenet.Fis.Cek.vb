Namespace TorvoRio
Partial Public Class Cls_CekSenet

    ' ---- the receipts (FIS_GENEL) that a cheque or note payroll is posted on ----

    Private Const FISTUR_CekSenetCekFisi As Long = 1
    Private Const FISTUR_SAHsisCekSenetFisi As Long = 2
    Private Const FISTUR_Kasa_CekFisi As Long = 3
    Private Const FISTUR_Tahsilat As Long = 4
    Private Const ODEYONT_CEK_ALINANCEK As Integer = 1
    Private Const ODEYONT_CEK_ALINANSENET As Integer = 2
    Private Const ODEYONT_CEK_VERILENCEK As Integer = 3
    Private Const ODEYONT_CEK_VERILENSENET As Integer = 4
    Private Const SENET_KULLANILDI As Integer = 1
    Private Const CikisEfektGirisID As Long = -1
    Private Const CikisEfektCikisID As Long = -2

    Private CariID As Long
    Private CID As Long
    Private CID_Old As Long
    Private FisNo As Long
    Private ListelemeTarihAraligi As Integer
    Private KurBilgiSabitle As String = ""

    ''' <summary>
    ''' The cash receipts, saved like the list receipts of Class_CekSenet_Listesi.
    ''' </summary>
    Private NotInheritable Class Kasalar
        Friend Shared nextVersion As Object
        Shared Sub FisKaydetDokum(ByVal FIS As DataSet, ByVal FISTUR As Long, ByVal SAYFA As TabPage, ByVal KUR As String)
            Class_CekSenet_Listesi.FisKaydetDokum(FIS, FISTUR, SAYFA, KUR)
        End Sub
    End Class

    Private Shared Function Sorgu(ByVal SQL As String, ByVal ParamArray DEGERLER() As Object) As DataTable
        Return ElleFen.SelectionLoader.doo.SORGU(SQL, DEGERLER).Tables(0)
    End Function

    Private Shared Function TekDeger(ByVal SQL As String, ByVal ParamArray DEGERLER() As Object) As Object
        Dim TABLO As DataTable = Sorgu(SQL, DEGERLER)
        If TABLO.Rows.Count = 0 OrElse IsDBNull(TABLO.Rows(0)(0)) Then Return 0
        Return TABLO.Rows(0)(0)
    End Function

    Private Shared Function ST_CEKSENET_BUL(ByVal CEK_SENET_ID As Object, ByVal KOLON As String) As Object
        Return TekDeger("SELECT """ & KOLON & """ FROM CEK_SENET WHERE CEK_SENET_ID = @P0", CEK_SENET_ID)
    End Function

    Private Shared Function ST_CARI_BUL(ByVal CARI_ID As Long, ByVal KOLON As String) As String
        Return CStr(TekDeger("SELECT """ & KOLON & """ FROM CARI_KARTI WHERE CARI_ID = @P0", CARI_ID))
    End Function

    Private Shared Function CariIDBul(ByVal FIS_ID As Long, ByVal FISTUR As Long, ByVal KOLON As String) As Long
        Return CLng(TekDeger("SELECT """ & KOLON & """ FROM FIS_GENEL WHERE FISID = @P0 AND FISTURID = @P1", FIS_ID, FISTUR))
    End Function

    Private Shared Function CekSenetIDBul(ByVal FIS_ID As Long, ByVal FISTUR As Long) As Long
        Return CLng(TekDeger("SELECT CEKSENETID FROM FIS_GENEL WHERE FISID = @P0 AND FISTURID = @P1", FIS_ID, FISTUR))
    End Function

    Private Shared Function FIS_SIRANO_AL(ByVal FISTUR As Long) As Long
        Return CLng(TekDeger("SELECT MAX(SIRANO) FROM FIS_GENEL WHERE FISTURID = @P0", FISTUR)) + 1
    End Function

    Private Shared Function ST_FIS_GENEL(Optional ByVal BAGLI_TUR As Long = 0, Optional ByVal FIS_ID As Object = 0, Optional ByVal CARI_ID As Long = 0, Optional ByVal FISTUR As Long = 0, Optional ByVal TIP As Integer = 0, Optional ByVal LISTE As Object = Nothing) As DataSet
        Return ElleFen.SelectionLoader.doo.SORGU("SELECT * FROM FIS_GENEL WHERE FISID = @P0 AND FISTURID = @P1", FIS_ID, FISTUR)
    End Function

    ''' <summary>
    ''' The receipts of type FISTUR bound to receipt FIS_ID, with their totals.
    ''' </summary>
    Private Shared Function ST_ALISFIS_BILGILERI(ByVal FISTUR As Long, Optional ByVal CARI_ID As Long = 0, Optional ByVal FIS_ID As Long = 0, Optional ByVal SIRANO As Long = 0, Optional ByVal TIP As Integer = 0, Optional ByVal BAGLI_TUR As Long = 0) As DataSet
        Return ElleFen.SelectionLoader.doo.SORGU("SELECT TOPLAMTUTAR_ORJ FROM FIS_GENEL WHERE FISTURID = @P0 AND BAGLI_FISID = @P1", FISTUR, FIS_ID)
    End Function

    Private Shared Function ST_FATURA_ADAT(ByVal CARI_ID As Long, Optional ByVal FATURA_ID As Long = 0, Optional ByVal FISTUR As Long = 0, Optional ByVal FIS_ID As Long = 0) As DataSet
        Return ElleFen.SelectionLoader.doo.SORGU("SELECT TOPLAMTUTAR_ORJ FROM FIS_GENEL WHERE CARIID = @P0 AND BAGLI_FISID = @P1 AND FISTURID <> @P2", CARI_ID, FIS_ID, FISTUR)
    End Function

    Private Shared Function ST_CEKSENET_TL_BUL(ByVal CARI_ID As Long, ByVal FISTUR As Long, ByVal FIS_ID As Long) As Double
        Return CDbl(TekDeger("SELECT SUM(TUTAR_CEKSENET) FROM FIS_GENEL WHERE CARIID = @P0 AND FISTURID = @P1 AND FISID = @P2", CARI_ID, FISTUR, FIS_ID))
    End Function

    Private Shared Function ST_CEKSENET_SATIR(ByVal CARI_ID As Long, ByVal FISTUR As Long, ByVal FIS_ID As Long, Optional ByVal CEK_SENET_ID As Long = 0, Optional ByVal TIP As Integer = 0) As DataSet
        Return ElleFen.SelectionLoader.doo.SORGU("SELECT * FROM FIS_GENEL WHERE CARIID = @P0 AND FISTURID = @P1 AND (FISID = @P2 OR CEKSENETID = @P3)", CARI_ID, FISTUR, FIS_ID, CEK_SENET_ID)
    End Function

    Private Shared Function ST_CEKSENET_CESIT_BUL(ByVal CARI_ID As Long, ByVal TIP As Integer, ByVal BELGE_TUR As Integer) As Long
        Return CLng(TekDeger("SELECT MIN(FISID) FROM FIS_GENEL WHERE CARIID = @P0 AND FISTURID = @P1 AND CEKBELGETURID = @P2", CARI_ID, TIP, BELGE_TUR))
    End Function

    Private Shared Sub KUR_HESAPLA_Dokum(ByVal FIS_TURU As Long, ByVal KUR As String, ByVal ADAT1 As DataSet, ByVal ADAT2 As DataSet)
    End Sub

    Private Shared Sub SatirToplamlariniGuncelle(ByVal FISTUR As Long, ByVal FIS_ID As Long, ByVal KOLON As String)
        ElleFen.SelectionLoader.doo.KOMUT("UPDATE FIS_GENEL SET TOPLAMTUTAR_ORJ = """ & KOLON & """ WHERE FISID = @P0 AND FISTURID = @P1", FIS_ID, FISTUR)
    End Sub

    ''' <summary>
    ''' The receipt's total grows by the totals of the receipts bound to it.
    ''' </summary>
    Private Shared Sub FisToplamlariniGuncelle(ByVal FISTUR As Long, ByVal FIS_ID As Long, ByVal ADAT1 As DataSet, ByVal ADAT2 As DataSet)
        Dim EK As Double = 0
        For Each ADAT As DataSet In {ADAT1, ADAT2}
            For Each SATIR As DataRow In ADAT.Tables(0).Rows
                If Not IsDBNull(SATIR("TOPLAMTUTAR_ORJ")) Then EK += CDbl(SATIR("TOPLAMTUTAR_ORJ"))
            Next
        Next
        ElleFen.SelectionLoader.doo.KOMUT("UPDATE FIS_GENEL SET TOPLAMTUTAR_ORJ = COALESCE(TOPLAMTUTAR_ORJ, 0) + @P0 WHERE FISID = @P1 AND FISTURID = @P2", EK, FIS_ID, FISTUR)
    End Sub

    ''' <summary>
    ''' The account windows that are open show the account again.
    ''' </summary>
    Private Shared Sub SAHSIKART_KAYDET(ByVal CARI_ID As Long)
        For Each FRM As Form In Application.OpenForms
            If TypeOf FRM Is CARI_ANA Then FRM.Refresh()
        Next
    End Sub

    Private Shared Sub UrunSayfasiToplamlariniGuncelle(ByVal CARI_ID As Long, ByVal ODEME_TIPI As Integer)
        SAHSIKART_KAYDET(CARI_ID)
    End Sub

    Private Shared Sub CARI_HAREKET_YENILEMEK(ByVal CARI_ADI As String, ByVal CARI_KODU As String, ByVal ESKI_CARI As Long, ByVal CARI_ID As Long, ByVal FISTUR As Long, Optional ByVal TIP As Integer = 0, Optional ByVal FIS_TURU As Integer = 0, Optional ByVal YENILE As Boolean = False)
        SAHSIKART_KAYDET(CARI_ID)
    End Sub

    ''' <summary>
    ''' The receipt's information is written to the log before it is changed.
    ''' </summary>
    Private Shared Sub BILGI_KAYIT_DOKUM_AKTAR(ByVal FISTUR As Long, ByVal FIS_ID As Long, ByVal BAGLI_FIS_ID As Long, Optional ByVal CARI_ID As Long = 0, Optional ByVal TIP As Integer = 0, Optional ByVal SAYFA As TabPage = Nothing, Optional ByVal LISTE As Object = Nothing)
        ElleFen.SelectionLoader.IslemKaydet(CStr(FISTUR) & " " & CStr(FIS_ID), KULLANICI_ADI_SOYADI, Class_KayitGoster.ISLEM_BILGI_ID.CEK_SENET___Alinan_Cek, ElleFen.SelectionLoader.ViewSerializer.designRef2, FIS_ID)
    End Sub

End Class
End Namespace
