Namespace TorvoRio
Public Class Class_Firma
End Class
End Namespace
