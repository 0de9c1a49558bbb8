' Returns the RuntimeTypeHandle of TorvoRio.CARI_TANIMLAR, fixed at compile time through GetType.
Namespace ElleFen
Friend NotInheritable Class RegistrySerializerCommandManager
    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.CARI_TANIMLAR).TypeHandle
    End Function
End Class
End Namespace
