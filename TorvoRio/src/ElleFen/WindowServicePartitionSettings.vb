' Returns the RuntimeTypeHandle of TorvoRio.KASA_ANA, fixed at compile time through GetType.
Namespace ElleFen
Friend NotInheritable Class WindowServicePartitionSettings
    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.KASA_ANA).TypeHandle
    End Function
End Class
End Namespace
