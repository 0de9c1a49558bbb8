Namespace TorvoRio
Partial Class CEK_SENET_ANA
    Inherits System.Windows.Forms.Form

    Friend WithEvents ContextMenuStrip3 As System.Windows.Forms.ContextMenuStrip
End Class
End Namespace
