Namespace TorvoRio
Partial Class CEK_SENET_ANA
    Inherits System.Windows.Forms.Form

    Private WithEvents ContextMenuStrip3 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SonİkiHaftadakiHareketlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
End Namespace
