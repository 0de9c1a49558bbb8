' Returns the RuntimeTypeHandle of TorvoRio.GIRIS, fixed at compile time through GetType.
Namespace ElleFen
Friend NotInheritable Class ResourceTreePartitionSettings
    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.GIRIS).TypeHandle
    End Function
End Class
End Namespace
