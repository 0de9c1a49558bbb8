Imports FirebirdSql.Data.FirebirdClient

Namespace TorvoRio
Partial Public Class Class_SQL_Giderler
    ''' <summary>
    ''' Runs one write command through SQL_DATABASE_SOURCE_X, as the sibling Class_SQL_ classes do.
    ''' The flag the callers pass selects nothing that the code shows.
    ''' </summary>
    Public Sub SQL_KOMUT_CALISTIR(ByVal SORGU As String, ByVal BAYRAK As Boolean)
        SQL_DATABASE_SOURCE_X(SORGU)
    End Sub

    ''' <summary>
    ''' Runs one write command whose values are given as the parameters @P0, @P1, ... in order.
    ''' </summary>
    Public Sub KOMUT(ByVal SQL As String, ByVal ParamArray DEGERLER() As Object)
        Using KMT As New FbCommand(SQL, SQL_CONNECTX)
            For SIRA As Integer = 0 To DEGERLER.Length - 1
                KMT.Parameters.AddWithValue("@P" & SIRA, DEGERLER(SIRA))
            Next
            If SQL_CONNECTX.State <> ConnectionState.Open Then SQL_CONNECTX.Open()
            Try
                KMT.ExecuteNonQuery()
            Finally
                SQL_CONNECTX.Close()
            End Try
        End Using
    End Sub
End Class
End Namespace
