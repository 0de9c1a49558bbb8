Imports FirebirdSql.Data.FirebirdClient

Namespace TorvoRio
Partial Public Class Class_KayitGoster

    ''' <summary>
    ''' The document number of the cash movement being saved, and the one it had when it was opened
    ''' for editing.
    ''' </summary>
    Public Shared SeciliBelgeNo As String
    Public Shared EskiBelgeNo As String
    ''' <summary>
    ''' The query that reads back the movement opened for editing.
    ''' </summary>
    Public Shared Sorgu As String

    Public Shared ReadOnly Property Baglanti As FbConnection
        Get
            Return ElleFen.Baglanti.SqlCon
        End Get
    End Property

    ''' <summary>
    ''' True when another cash movement already carries document number BELGE_NO. An empty number
    ''' is linked to nothing.
    ''' </summary>
    Public Shared Function BagliBelgeVarMi(ByVal BELGE_NO As String, ByVal ISLEM As ISLEM_BILGI_ID) As Boolean
        If String.IsNullOrEmpty(BELGE_NO) Then Return False
        Using KOMUT As New FbCommand("SELECT COUNT(*) FROM KASA_HAREKET WHERE ISLEM_NO = @NO", Baglanti)
            KOMUT.Parameters.AddWithValue("@NO", BELGE_NO)
            If Baglanti.State <> ConnectionState.Open Then Baglanti.Open()
            Try
                Return CInt(KOMUT.ExecuteScalar()) > 0
            Finally
                Baglanti.Close()
            End Try
        End Using
    End Function

    ''' <summary>
    ''' After a save the saved document number becomes the movement's stored number.
    ''' </summary>
    Public Shared Sub KasaHarGetir()
        EskiBelgeNo = SeciliBelgeNo
    End Sub

End Class
End Namespace
