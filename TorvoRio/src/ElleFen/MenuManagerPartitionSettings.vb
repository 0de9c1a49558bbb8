' Returns the RuntimeTypeHandle of TorvoRio.STOK_DETAYLI_ARA, fixed at compile time through
' GetType.
Namespace ElleFen
Friend NotInheritable Class MenuManagerPartitionSettings
    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.STOK_DETAYLI_ARA).TypeHandle
    End Function
End Class
End Namespace
