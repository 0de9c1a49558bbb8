Namespace TorvoRio
Partial Public Class Class_Ayarlar
    ''' <summary>
    ''' The database kind that makes the entry screens read their menu settings from the server.
    ''' </summary>
    Public Const Mikro_soft_Sql_Kullanıyor As Integer = 1
End Class
End Namespace
