' Returns the RuntimeTypeHandle of TorvoRio.IRSALIYE_ANA, fixed at compile time through GetType.
Namespace ElleFen
Friend NotInheritable Class ToolbarServicePartitionSettings
    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.IRSALIYE_ANA).TypeHandle
    End Function
End Class
End Namespace
