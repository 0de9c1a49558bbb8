Namespace TorvoRio
Public Class RAPOR_GUNLUK_ISLEM
    Inherits System.Windows.Forms.Form
End Class
End Namespace
