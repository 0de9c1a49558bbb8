Namespace TorvoRio
Partial Class GIDER_GOSTER
    Inherits System.Windows.Forms.Form

End Class
End Namespace
