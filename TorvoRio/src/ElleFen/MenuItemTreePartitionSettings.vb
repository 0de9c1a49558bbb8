' Returns the RuntimeTypeHandle of TorvoRio.STOK_ISLEMYAP, fixed at compile time through GetType.
Namespace ElleFen
Friend NotInheritable Class MenuItemTreePartitionSettings
    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.STOK_ISLEMYAP).TypeHandle
    End Function
End Class
End Namespace
