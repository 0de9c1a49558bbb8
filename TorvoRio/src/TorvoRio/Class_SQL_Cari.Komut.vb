Namespace TorvoRio
Partial Public Class Class_SQL_Cari
    ''' <summary>
    ''' Runs one write command through SQL_DATABASE_SOURCE_X. The flag the callers pass (True in
    ''' Class_SQL_Kasa, False in Class_SQL_Cari) selects nothing that the code shows.
    ''' </summary>
    Public Sub SQL_KOMUT_CALISTIR(ByVal SORGU As String, ByVal BAYRAK As Boolean)
        SQL_DATABASE_SOURCE_X(SORGU)
    End Sub
End Class
End Namespace
