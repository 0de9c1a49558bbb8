Namespace TorvoRio
Public Class Class_SQL_Sorgu
End Class
End Namespace
