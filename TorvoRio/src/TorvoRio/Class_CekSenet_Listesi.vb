Imports FirebirdSql.Data.FirebirdClient
Namespace TorvoRio
''' <summary>
''' The cheque and note list of CEK_SENET_ANA: the rows of CEK_SENET under the list's filters, with
''' the columns named as the list grid's columns.
''' </summary>
Public Class Class_CekSenet_Listesi

    Friend Shared nextVersion As Class_CekSenet_Listesi

    ''' <summary>
    ''' Saves the receipts of FIS under receipt type FISTUR.
    ''' </summary>
    Friend Shared Sub FisKaydetDokum(ByVal FIS As DataSet, ByVal FISTUR As Long, ByVal SAYFA As TabPage, ByVal KUR As String)
        For Each SATIR As DataRow In FIS.Tables(0).Rows
            ElleFen.SelectionLoader.doo.KOMUT("UPDATE FIS_GENEL SET FISTURID = @P0 WHERE FISID = @P1", FISTUR, SATIR("FISID"))
        Next
    End Sub

    Friend Const LISTE_SORGUSU As String = "SELECT CEK_SENET_ID AS C_ID, TARIH AS C_TARIH, VADE_TARIHI AS C_VADE, SENET_TURU AS C_ISLEM_TURU, NUMARASI AS C_NO, CARI_UNVANI AS C_CARI, VADE_GUN AS C_GUN, TUTAR AS C_TUTAR, DURUMU AS C_DURUM, TUTAR AS ISLEM_PARA, 0 AS ISLEM_DURUMU, SENET_TURU AS ISLEM_ADI FROM CEK_SENET WHERE 1 = 1"

    ''' <summary>
    ''' Every filter left empty is not applied. TARIH_KOSULU is the comparison (=, &lt;, &gt;, &lt;=
    ''' or &gt;=) of the record date with TARIHLER; VADE bounds the due date from above when
    ''' VADE_SEC is set.
    ''' </summary>
    Function CEK_SENET_ARAGRID(ByVal DONEM As String, ByVal DURUM As String, ByVal ISLEM_DURUMU As String, ByVal TURU As String, ByVal CARI As String, ByVal TARIH_KOSULU As String, ByVal TARIHLER As String, ByVal VADE_SEC As Boolean, ByVal VADE As Date) As DataSet
        Const GUN As String = "SUBSTRING({0} FROM 7 FOR 4) || SUBSTRING({0} FROM 4 FOR 2) || SUBSTRING({0} FROM 1 FOR 2)"
        Dim SORGU As String = LISTE_SORGUSU
        Dim KOMUT As New FbCommand()
        If DONEM <> "" Then SORGU &= " AND DONEM_ID = @DONEM" : KOMUT.Parameters.AddWithValue("@DONEM", DONEM)
        If DURUM <> "" Then SORGU &= " AND DURUMU = @DURUM" : KOMUT.Parameters.AddWithValue("@DURUM", DURUM)
        If ISLEM_DURUMU <> "" Then SORGU &= " AND ISLEM_NO = @ISLEM" : KOMUT.Parameters.AddWithValue("@ISLEM", ISLEM_DURUMU)
        If TURU <> "" Then SORGU &= " AND SENET_TURU = @TURU" : KOMUT.Parameters.AddWithValue("@TURU", TURU)
        If CARI <> "" Then SORGU &= " AND CARI_UNVANI = @CARI" : KOMUT.Parameters.AddWithValue("@CARI", CARI)
        If TARIHLER <> "" Then
            SORGU &= " AND " & String.Format(GUN, "TARIH") & " " & TARIH_KOSULU & " @TARIH"
            KOMUT.Parameters.AddWithValue("@TARIH", Format(CDate(TARIHLER), "yyyyMMdd"))
        End If
        If VADE_SEC Then SORGU &= " AND " & String.Format(GUN, "VADE_TARIHI") & " <= @VADE" : KOMUT.Parameters.AddWithValue("@VADE", Format(VADE, "yyyyMMdd"))
        Dim DS As New DataSet
        KOMUT.Connection = ElleFen.SelectionLoader.doo.SQL_CONNECTX
        KOMUT.CommandText = SORGU & " ORDER BY CEK_SENET_ID"
        Using DA As New FbDataAdapter(KOMUT)
            DA.Fill(DS)
        End Using
        TUTARLARI_COZ(DS)
        Return DS
    End Function

    ''' <summary>
    ''' The amounts are stored through Class1.Sifrele; the list shows and sums them as numbers.
    ''' </summary>
    Friend Shared Sub TUTARLARI_COZ(ByVal DS As DataSet)
        Dim COZUCU As New Class1
        For Each SATIR As DataRow In DS.Tables(0).Rows
            For Each KOLON As String In {"C_TUTAR", "ISLEM_PARA"}
                If Not IsDBNull(SATIR(KOLON)) Then SATIR(KOLON) = COZUCU.SifreCoz(SATIR(KOLON))
            Next
        Next
    End Sub

End Class
End Namespace
