Namespace TorvoRio
Public Class FATURA_YAPILANISLEMLER
    Inherits System.Windows.Forms.Form
End Class
End Namespace
