Namespace TorvoRio
Public Class FIRMA_BILGILERI
    Inherits System.Windows.Forms.Form
End Class
End Namespace
