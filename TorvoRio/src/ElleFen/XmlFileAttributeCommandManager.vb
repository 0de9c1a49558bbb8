' Returns the RuntimeTypeHandle of TorvoRio.CARI_EKLE, fixed at compile time through GetType.
Namespace ElleFen
Friend NotInheritable Class XmlFileAttributeCommandManager
    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.CARI_EKLE).TypeHandle
    End Function
End Class
End Namespace
