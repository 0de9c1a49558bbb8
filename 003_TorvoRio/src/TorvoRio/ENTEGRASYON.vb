Namespace TorvoRio
Public Class ENTEGRASYON
End Class
End Namespace
