Imports FirebirdSql.Data.FirebirdClient
Namespace TorvoRio
''' <summary>
''' The bank movements (KASABANKA_HAREKET) as the detailed bank movement report reads them: each
''' query returns the movements, under their BANKAHR_ names, that match one criterion, narrowed by
''' the extra condition the report passes (its SQL_EK, empty or starting with AND).
''' </summary>
Public Class Class_Banka_Hareketleri

    ''' <summary>
    ''' The description the movements are searched for.
    ''' </summary>
    Public BANKAHR_ACIKLAMA As String

    Private Const SECIM As String = "SELECT ID, TARIH AS BANKAHR_TARIH, ISLEMNO AS BANKAHR_ISLEMNO, ISLEM_TURU AS BANKAHR_ISLEM_TURU, " &
        "ACILAMA AS BANKAHR_ACIKLAMA, BANKA_ID, BANKA_KODU, BANKA_ADI, KASA_KODU, CARI_KODU, GIREN AS ALACAK, CIKAN AS BORC FROM KASABANKA_HAREKET"

    Public Function Get_Select_CariKod(ByVal BAGLANTI As FbConnection, ByVal CARI As String, ByVal SQL_EK As String) As DataSet
        Return SORGU(BAGLANTI, " WHERE CARI_KODU = @P " & SQL_EK, CARI)
    End Function

    Public Function Get_Select_Banka_Kodu(ByVal BAGLANTI As FbConnection, ByVal BANKA As String, ByVal SQL_EK As String) As DataSet
        Return SORGU(BAGLANTI, " WHERE BANKA_KODU = @P " & SQL_EK, BANKA)
    End Function

    Public Function Get_Select_KasaKodu(ByVal BAGLANTI As FbConnection, ByVal KASA As String, ByVal SQL_EK As String) As DataSet
        Return SORGU(BAGLANTI, " WHERE KASA_KODU = @P " & SQL_EK, KASA)
    End Function

    ''' <summary>
    ''' Movements whose number starts with ISLEM_NO; with TAM set, only that number.
    ''' </summary>
    Public Function Get_Select_IslemNo_Like(ByVal BAGLANTI As FbConnection, ByVal ISLEM_NO As String, ByVal TAM As Boolean, ByVal SQL_EK As String) As DataSet
        Return SORGU(BAGLANTI, " WHERE ISLEMNO LIKE @P " & SQL_EK, If(TAM, ISLEM_NO, ISLEM_NO & "%"))
    End Function

    ''' <summary>
    ''' Movements whose description holds the searched one, in the order SIRALAMA (a column list) when
    ''' one is given.
    ''' </summary>
    Public Function Get_Select_Like(ByVal BAGLANTI As FbConnection, ByVal ARANAN As Class_Banka_Hareketleri, ByVal SIRALAMA As String, ByVal SQL_EK As String) As DataSet
        Return SORGU(BAGLANTI, " WHERE UPPER(ACILAMA) LIKE @P " & SQL_EK & If(SIRALAMA = "", "", " ORDER BY " & SIRALAMA), "%" & UCase(ARANAN.BANKAHR_ACIKLAMA) & "%")
    End Function

    Private Shared Function SORGU(ByVal BAGLANTI As FbConnection, ByVal KOSUL As String, ByVal DEGER As String) As DataSet
        Dim Komut As New FbCommand(SECIM & KOSUL, BAGLANTI)
        Komut.Parameters.AddWithValue("@P", DEGER)
        Dim Sonuc As New DataSet
        Using Adaptor As New FbDataAdapter(Komut)
            Adaptor.Fill(Sonuc)
        End Using
        Return Sonuc
    End Function

End Class
End Namespace
