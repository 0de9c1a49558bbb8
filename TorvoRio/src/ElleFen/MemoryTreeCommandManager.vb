' Casts its Object argument to ToolStripMenuItem with DirectCast; any other type throws
' InvalidCastException, and Nothing passes through.
Option Strict On
Option Explicit On

Namespace ElleFen
Friend NotInheritable Class MemoryTreeCommandManager
    Friend Shared Function SplitMenu(e As Object) As System.Windows.Forms.ToolStripMenuItem
        Return DirectCast(e, ToolStripMenuItem)
    End Function
End Class
End Namespace
