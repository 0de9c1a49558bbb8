' Returns the RuntimeTypeHandle of TorvoRio.RAPOR_STOK_ENVANTER, fixed at compile time through
' GetType.
Namespace ElleFen
Friend NotInheritable Class PathHelperPartitionSettings
    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.RAPOR_STOK_ENVANTER).TypeHandle
    End Function
End Class
End Namespace
