Namespace TorvoRio
Public Class Version1
End Class
End Namespace
