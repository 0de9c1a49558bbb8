Namespace TorvoRio
Public Class Class_SayiCevir
End Class
End Namespace
