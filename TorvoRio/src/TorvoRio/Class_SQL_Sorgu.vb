Imports FirebirdSql.Data.FirebirdClient
Namespace TorvoRio
Public Class Class_SQL_Sorgu
    ''' <summary>
    ''' The rows of the table TABLO whose operation code is KOD; EK is appended to the condition.
    ''' </summary>
    Public Function SORGU_DATASET(ByVal TABLO As String, ByVal KOD As String, ByVal EK As String) As DataSet
        SORGU_DATASET = New DataSet
        Dim KOMUT As New FbCommand("SELECT * FROM " & TABLO & " WHERE ISLEM_KODU = @KOD " & EK, ElleFen.Baglanti.SqlCon)
        KOMUT.Parameters.AddWithValue("@KOD", KOD)
        Using ADAPTOR As New FbDataAdapter(KOMUT)
            ADAPTOR.Fill(SORGU_DATASET)
        End Using
    End Function
End Class
End Namespace
