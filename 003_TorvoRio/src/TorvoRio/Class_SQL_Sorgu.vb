Namespace TorvoRio
Partial Public Class Class_SQL_Sorgu
End Class
End Namespace
