' Returns the RuntimeTypeHandle of TorvoRio.KASA_KARTI_EKLE, fixed at compile time through
' GetType.
Namespace ElleFen
Friend NotInheritable Class ProcessCollectionPartitionSettings
    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.KASA_KARTI_EKLE).TypeHandle
    End Function
End Class
End Namespace
