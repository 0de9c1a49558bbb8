Namespace TorvoRio
Partial Class CEK_SENET_ANA
    Inherits System.Windows.Forms.Form

    Private WithEvents ContextMenuStrip3 As System.Windows.Forms.ContextMenuStrip
End Class
End Namespace
