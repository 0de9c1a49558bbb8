Namespace TorvoRio
Public Class FIRMA_KONTROL
    Inherits System.Windows.Forms.Form
End Class
End Namespace
