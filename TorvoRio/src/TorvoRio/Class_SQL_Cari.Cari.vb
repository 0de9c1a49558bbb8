Namespace TorvoRio
Partial Public Class Class_SQL_Cari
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
End Class
End Namespace
