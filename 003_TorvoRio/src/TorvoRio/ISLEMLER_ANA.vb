Namespace TorvoRio
Public Class ISLEMLER_ANA
    Inherits System.Windows.Forms.Form
End Class
End Namespace
