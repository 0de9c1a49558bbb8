Namespace TorvoRio
Public Class DOVIZ_KURLARI
    Inherits System.Windows.Forms.Form
End Class
End Namespace
