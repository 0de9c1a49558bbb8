Namespace TorvoRio
Public Class Cls_Formatlama
End Class
End Namespace
