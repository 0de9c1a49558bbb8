' Returns the RuntimeTypeHandle of TorvoRio.DOGRULA, which is the same value on every call.
Namespace ElleFen
Friend NotInheritable Class DiskScopePartitionSettings

    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.DOGRULA).TypeHandle
    End Function

End Class
End Namespace
