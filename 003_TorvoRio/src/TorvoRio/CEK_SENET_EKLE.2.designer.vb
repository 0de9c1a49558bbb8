Namespace TorvoRio
Partial Class CEK_SENET_EKLE
    Inherits System.Windows.Forms.Form

End Class
End Namespace
