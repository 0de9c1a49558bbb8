Namespace TorvoRio
Public Class ucFaturaBilgi
End Class
End Namespace
