Imports FirebirdSql.Data.FirebirdClient
Namespace TorvoRio
Partial Public Class CEK_SENET_DETAYLI_ARA

    Enum AramaTuru
        CekSenetAna
    End Enum

    ''' <summary>
    ''' Where the search results go. It stays CekSenetAna, the only target this form serves.
    ''' </summary>
    Friend Shared CEK_SENET_ARAMA_TURU As AramaTuru = AramaTuru.CekSenetAna
    Friend Shared Tum_Kayitlar_Listesi_Form As Integer
    Private Const FRM_CARI_BUL As Integer = 1
    Private ReadOnly Tema_Stili_Form As Color = SystemColors.Control

    Private Shared Sub ALTKOYTU_DUZENLE(FRM As Form, RENK As Color)
        FRM.BackColor = RENK
    End Sub

    Private Shared Sub SplashFormYaziDegistir(FRM As Form, BEKLE As Boolean)
        FRM.UseWaitCursor = BEKLE
    End Sub

    ''' <summary>
    ''' Empties every text box of the form; with KAPAT the form is hidden as well.
    ''' </summary>
    Private Shared Sub VTemizle(KAP As Control, Optional KAPAT As Boolean = False)
        For Each K As Control In KAP.Controls
            If TypeOf K Is TextBoxBase Then K.Text = ""
            VTemizle(K)
        Next
        If KAPAT Then KAP.Hide()
    End Sub

    Private Shared Function FN_TABLO_BILGILERI(TABLO As String) As DataSet
        Return ElleFen.BuilderSettings.SplitMenu("SELECT * FROM " & TABLO)
    End Function

    ''' <summary>
    ''' Cheques and notes matching every filter given; a filter left Nothing or empty is not applied.
    ''' TARIH is stored as dd.MM.yyyy text, so the range compares it rearranged to yyyyMMdd. The
    ''' columns carry the names of the list grid's columns.
    ''' </summary>
    Friend Shared Function FN_SENET_CEK_SORGULARI(BAGLANTI As String, TARIH1 As String, TARIH2 As String, NUMARASI As String, ISLEM_TURU As String, ISLEM_NO As String, DURUMU As String, CARI_ID As String, ACIKLAMA As String) As DataSet
        Dim SORGU As String = Class_CekSenet_Listesi.LISTE_SORGUSU
        Dim KOMUT As New FbCommand()
        Const GUN As String = "SUBSTRING(TARIH FROM 7 FOR 4) || SUBSTRING(TARIH FROM 4 FOR 2) || SUBSTRING(TARIH FROM 1 FOR 2)"
        If TARIH1 <> Nothing Then SORGU &= " AND " & GUN & " >= @TARIH1" : KOMUT.Parameters.AddWithValue("@TARIH1", Format(CDate(TARIH1), "yyyyMMdd"))
        If TARIH2 <> Nothing Then SORGU &= " AND " & GUN & " <= @TARIH2" : KOMUT.Parameters.AddWithValue("@TARIH2", Format(CDate(TARIH2), "yyyyMMdd"))
        If NUMARASI <> Nothing Then SORGU &= " AND NUMARASI = @NUMARASI" : KOMUT.Parameters.AddWithValue("@NUMARASI", NUMARASI)
        If ISLEM_TURU <> Nothing Then SORGU &= " AND SENET_TURU = @ISLEM_TURU" : KOMUT.Parameters.AddWithValue("@ISLEM_TURU", ISLEM_TURU)
        If ISLEM_NO <> Nothing Then SORGU &= " AND ISLEM_NO = @ISLEM_NO" : KOMUT.Parameters.AddWithValue("@ISLEM_NO", ISLEM_NO)
        If DURUMU <> Nothing Then SORGU &= " AND DURUMU = @DURUMU" : KOMUT.Parameters.AddWithValue("@DURUMU", DURUMU)
        If CARI_ID <> Nothing Then SORGU &= " AND CARI_ID = @CARI_ID" : KOMUT.Parameters.AddWithValue("@CARI_ID", CLng(CARI_ID))
        If ACIKLAMA <> Nothing Then SORGU &= " AND ACIKLAMA CONTAINING @ACIKLAMA" : KOMUT.Parameters.AddWithValue("@ACIKLAMA", ACIKLAMA)
        Dim DS As New DataSet
        Using BAG As New FbConnection(BAGLANTI)
            KOMUT.Connection = BAG
            KOMUT.CommandText = SORGU & " ORDER BY CEK_SENET_ID"
            Using DA As New FbDataAdapter(KOMUT)
                DA.Fill(DS)
            End Using
        End Using
        Class_CekSenet_Listesi.TUTARLARI_COZ(DS)
        Return DS
    End Function

End Class
End Namespace
