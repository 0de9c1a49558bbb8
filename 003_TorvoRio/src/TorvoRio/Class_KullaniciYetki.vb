Namespace TorvoRio
Public Class Class_KullaniciYetki
End Class
End Namespace
