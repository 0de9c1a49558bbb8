' Returns the RuntimeTypeHandle of TorvoRio.RAPORLAR_ANA, fixed at compile time through GetType.
Namespace ElleFen
Friend NotInheritable Class TextFileCollectionPartitionSettings
    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.RAPORLAR_ANA).TypeHandle
    End Function
End Class
End Namespace
