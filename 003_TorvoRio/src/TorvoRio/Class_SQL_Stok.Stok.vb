Imports FirebirdSql.Data.FirebirdClient

Namespace TorvoRio
Partial Public Class Class_SQL_Stok

    ''' <summary>
    ''' Yes/no flags are stored as 1/0, as the other modules store DEVIR_DURUMU.
    ''' </summary>
    Private Function Evet_Hayir(ByVal DEGER As Boolean) As Integer
        Return If(DEGER, 1, 0)
    End Function

    ''' <summary>
    ''' Runs a query on SQL_CONNECTX with its values as parameters @P0, @P1 … in the order given.
    ''' </summary>
    Public Function SORGU(ByVal SQL As String, ByVal ParamArray DEGERLER() As Object) As DataSet
        Dim SONUC As New DataSet
        Using KOMUT As New FbCommand(SQL, SQL_CONNECTX)
            For I As Integer = 0 To DEGERLER.Length - 1
                KOMUT.Parameters.AddWithValue("@P" & I, If(DEGERLER(I), DBNull.Value))
            Next
            Using ADAPTOR As New FbDataAdapter(KOMUT)
                ADAPTOR.Fill(SONUC)
            End Using
        End Using
        Return SONUC
    End Function

    ''' <summary>
    ''' Runs one write command on SQL_CONNECTX with its values as parameters @P0, @P1 ….
    ''' </summary>
    Public Sub KOMUT(ByVal SQL As String, ByVal ParamArray DEGERLER() As Object)
        Using KMT As New FbCommand(SQL, SQL_CONNECTX)
            For I As Integer = 0 To DEGERLER.Length - 1
                KMT.Parameters.AddWithValue("@P" & I, If(DEGERLER(I), DBNull.Value))
            Next
            SQL_CONNECTX.Open()
            Try
                KMT.ExecuteNonQuery()
            Finally
                SQL_CONNECTX.Close()
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Dates go into the SQL text day first with dots, which Firebird reads as DD.MM.YYYY.
    ''' </summary>
    Private Function TarihFormat(ByVal TARIH As String) As String
        Return Format(CDate(TARIH), "dd.MM.yyyy")
    End Function

End Class
End Namespace
