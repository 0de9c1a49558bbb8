Namespace TorvoRio
Public Class BANKA_EKLE
    Inherits System.Windows.Forms.Form
End Class
End Namespace
