' Returns the RuntimeTypeHandle of TorvoRio.CARI_HAREKETLER, fixed at compile time through
' GetType.
Namespace ElleFen
Friend NotInheritable Class ServerAttributePartitionSettings
    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.CARI_HAREKETLER).TypeHandle
    End Function
End Class
End Namespace
