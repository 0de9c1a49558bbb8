Imports FirebirdSql.Data.FirebirdClient
Namespace TorvoRio
Partial Public Class Cls_Fatura

    ''' <summary>
    ''' Whether any payment or collection movement is recorded against the invoice.
    ''' </summary>
    Public Function OdemesiVar(ByVal FATURA_ID As Long) As Boolean
        Dim BAGLANTI As FbConnection = ElleFen.SelectionLoader.dol.SQL_CONNECTX
        Using KOMUT As New FbCommand("SELECT COUNT(*) FROM FATURA_ISLEM_HAREKET WHERE FATURA_ID = @ID", BAGLANTI)
            KOMUT.Parameters.AddWithValue("@ID", FATURA_ID)
            BAGLANTI.Open()
            Try
                Return CInt(KOMUT.ExecuteScalar()) > 0
            Finally
                BAGLANTI.Close()
            End Try
        End Using
    End Function

End Class
End Namespace
