Namespace TorvoRio
Partial Public Class Class_SQL_Stok

    ''' <summary>
    ''' Yes/no flags are stored as 1/0, as the other modules store DEVIR_DURUMU.
    ''' </summary>
    Private Function Evet_Hayir(ByVal DEGER As Boolean) As Integer
        Return If(DEGER, 1, 0)
    End Function

    ''' <summary>
    ''' Dates go into the SQL text day first with dots, which Firebird reads as DD.MM.YYYY.
    ''' </summary>
    Private Function TarihFormat(ByVal TARIH As String) As String
        Return Format(CDate(TARIH), "dd.MM.yyyy")
    End Function

End Class
End Namespace
