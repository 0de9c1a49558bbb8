Namespace TorvoRio
Public Class Class_FTP
End Class
End Namespace
