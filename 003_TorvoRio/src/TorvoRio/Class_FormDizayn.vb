Namespace TorvoRio
Public Class Class_FormDizayn
End Class
End Namespace
