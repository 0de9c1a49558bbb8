' Converts to ToolStripMenuItem with TryCast, returning Nothing instead of throwing when the
' argument is another type.
Namespace ElleFen
Friend NotInheritable Class PartitionSettingsCommandManager
    Friend Shared Function SplitMenu(e As Object) As System.Windows.Forms.ToolStripMenuItem
        Return TryCast(e, ToolStripMenuItem)
    End Function
End Class
End Namespace
