' Returns the RuntimeTypeHandle of TorvoRio.YILSONU_DEVIR, which is the same value on every call.
Namespace ElleFen
Friend NotInheritable Class ConfigHelperPartitionSettings

    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.YILSONU_DEVIR).TypeHandle
    End Function

End Class
End Namespace
