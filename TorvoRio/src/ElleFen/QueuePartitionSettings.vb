' Returns the RuntimeTypeHandle of TorvoRio.RAPOR_STOK_HAREKETLER, fixed at compile time through
' GetType.
Namespace ElleFen
Friend NotInheritable Class QueuePartitionSettings
    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.RAPOR_STOK_HAREKETLER).TypeHandle
    End Function
End Class
End Namespace
