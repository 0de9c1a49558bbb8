Namespace TorvoRio
Public Class DEVIR_UYARI
    Inherits System.Windows.Forms.Form
End Class
End Namespace
