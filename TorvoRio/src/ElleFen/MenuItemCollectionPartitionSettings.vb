' Returns the RuntimeTypeHandle of TorvoRio.GIDER_GOSTER, fixed at compile time through GetType.
Namespace ElleFen
Friend NotInheritable Class MenuItemCollectionPartitionSettings
    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.GIDER_GOSTER).TypeHandle
    End Function
End Class
End Namespace
