' Allocates e ToolStripItem slots, all Nothing (upper bound e - 1); e = 0 gives empty.
Namespace ElleFen
Friend NotInheritable Class SymbolContextPartitionSettings
    Friend Shared Function SplitMenu(e As Integer) As System.Windows.Forms.ToolStripItem()
        Return New ToolStripItem(e - 1) {}
    End Function
End Class
End Namespace
