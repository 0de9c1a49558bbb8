' Returns the RuntimeTypeHandle of TorvoRio.GIDERLER_ANA, fixed at compile time through GetType.
Namespace ElleFen
Friend NotInheritable Class XmlFileStreamPartitionSettings
    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.GIDERLER_ANA).TypeHandle
    End Function
End Class
End Namespace
