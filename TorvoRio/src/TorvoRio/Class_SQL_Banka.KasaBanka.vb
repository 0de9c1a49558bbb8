Namespace TorvoRio
Partial Public Class Class_SQL_Banka

    ''' <summary>
    ''' Runs one write command through SQL_DATABASE_SOURCE_X, as Class_SQL_Kasa does. The flag the
    ''' callers pass selects nothing.
    ''' </summary>
    Sub SQL_DATABASE_SELECT_EXECUTER(ByVal CMD_SOURCE As String, ByVal BAYRAK As Boolean)
        SQL_DATABASE_SOURCE_X(CMD_SOURCE)
    End Sub

    ''' <summary>
    ''' A date as Firebird reads it in a literal, with and without the time of day.
    ''' </summary>
    Private Shared Function SQL_DATE_FULL(ByVal TARIH As Date) As String
        Return TARIH.ToString("yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
    End Function

    Private Shared Function SQL_DATE_NORMAL_WITHOUTMINUTE(ByVal TARIH As Date) As String
        Return TARIH.ToString("yyyy-MM-dd", Globalization.CultureInfo.InvariantCulture)
    End Function

End Class
End Namespace
