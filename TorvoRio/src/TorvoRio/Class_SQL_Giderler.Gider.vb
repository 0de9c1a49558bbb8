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
    ''' Runs one write command on SQL_CONNECTX, its values bound in order as @P0, @P1 ….
    ''' </summary>
    Public Sub KOMUT(ByVal SQL As String, ByVal ParamArray DEGERLER() As Object)
        PARAMETRELI_KOMUT(SQL_CONNECTX, SQL, DEGERLER)
    End Sub
End Class
End Namespace
