Namespace TorvoRio
Public Class Cls_Temel
End Class
End Namespace
