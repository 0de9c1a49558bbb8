' Returns the RuntimeTypeHandle of TorvoRio.BANKA_SEC, fixed at compile time through GetType.
Namespace ElleFen
Friend NotInheritable Class OutlineStackPartitionSettings
    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.BANKA_SEC).TypeHandle
    End Function
End Class
End Namespace
