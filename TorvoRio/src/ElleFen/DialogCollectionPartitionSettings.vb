' Returns the RuntimeTypeHandle of TorvoRio.DESTEK_TALEP, which is the same value on every call.
Namespace ElleFen
Friend NotInheritable Class DialogCollectionPartitionSettings

    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.DESTEK_TALEP).TypeHandle
    End Function

End Class
End Namespace
