Namespace TorvoRio
Partial Public Class Class_SQL_Stok

    ''' <summary>
    ''' Yes/no flags are stored as 1/0, as the other modules store DEVIR_DURUMU.
    ''' </summary>
    Private Function Evet_Hayir(ByVal DEGER As Boolean) As Integer
        Return If(DEGER, 1, 0)
    End Function

    ''' <summary>
    ''' The rows a query gives on SQL_CONNECTX, its values bound in order as @P0, @P1 ….
    ''' </summary>
    Public Function SORGU(ByVal SQL As String, ByVal ParamArray DEGERLER() As Object) As DataSet
        Return PARAMETRELI_SORGU(SQL_CONNECTX, SQL, DEGERLER)
    End Function

    ''' <summary>
    ''' Runs one write command on SQL_CONNECTX, its values bound in order as @P0, @P1 ….
    ''' </summary>
    Public Sub KOMUT(ByVal SQL As String, ByVal ParamArray DEGERLER() As Object)
        PARAMETRELI_KOMUT(SQL_CONNECTX, SQL, DEGERLER)
    End Sub

    ''' <summary>
    ''' Dates go into the SQL text day first with dots, which Firebird reads as DD.MM.YYYY.
    ''' </summary>
    Private Function TarihFormat(ByVal TARIH As String) As String
        Return Format(CDate(TARIH), "dd.MM.yyyy")
    End Function

End Class
End Namespace
