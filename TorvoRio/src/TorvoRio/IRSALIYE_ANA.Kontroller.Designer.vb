Namespace TorvoRio
Partial Class IRSALIYE_ANA
    Inherits System.Windows.Forms.Form

    Friend WithEvents ContextMenuStrip3 As System.Windows.Forms.ContextMenuStrip
End Class
End Namespace
