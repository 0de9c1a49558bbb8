' Returns the RuntimeTypeHandle of TorvoRio.CEK_SENET_EKLE, fixed at compile time through GetType.
Namespace ElleFen
Friend NotInheritable Class RegistryTypePartitionSettings
    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.CEK_SENET_EKLE).TypeHandle
    End Function
End Class
End Namespace
