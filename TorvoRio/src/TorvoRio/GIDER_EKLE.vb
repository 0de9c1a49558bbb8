Namespace TorvoRio
Public Class GIDER_EKLE
    Inherits System.Windows.Forms.Form
End Class
End Namespace
