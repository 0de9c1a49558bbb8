Namespace TorvoRio
Partial Class IRSALIYE_ANA
    Inherits System.Windows.Forms.Form

    Private WithEvents ContextMenuStrip3 As System.Windows.Forms.ContextMenuStrip
End Class
End Namespace
