Namespace TorvoRio
Partial Class IRSALIYE_ANA
    Inherits System.Windows.Forms.Form

    Friend WithEvents SonİkiHaftadakiFaturalarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PerakendeSatışİadeFaturasıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToptanSatışİadeFaturasıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MalAlımİadeFaturasıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents ContextMenuStrip3 As System.Windows.Forms.ContextMenuStrip
End Class
End Namespace
