Imports FirebirdSql.Data.FirebirdClient

Namespace TorvoRio
Partial Public Class Class_Log
    ''' <summary>
    ''' Records that the program opened the company's working year, in OTURUMLAR, and returns the
    ''' number of that session.
    ''' </summary>
    Public Function OTURUM_AC() As Long
        Dim BAGLANTI As FbConnection = ElleFen.Baglanti.SqlCon
        If BAGLANTI.State <> ConnectionState.Closed Then BAGLANTI.Close()
        BAGLANTI.Open()
        Dim KOMUT As New FbCommand("INSERT INTO OTURUMLAR (FIRMA_ID, CALISMA_YILI, ACILIS) VALUES (@FIRMA_ID, @CALISMA_YILI, CURRENT_TIMESTAMP) RETURNING ID", BAGLANTI)
        KOMUT.Parameters.AddWithValue("@FIRMA_ID", FIRMA_ID)
        KOMUT.Parameters.AddWithValue("@CALISMA_YILI", CALISMA_YILI)
        OTURUM_AC = CLng(KOMUT.ExecuteScalar())
        BAGLANTI.Close()
    End Function
End Class
End Namespace
