Namespace TorvoRio
Public Class RAPOR_KARZARAR
    Inherits System.Windows.Forms.Form
End Class
End Namespace
