' Returns the RuntimeTypeHandle of TorvoRio.BANKA_GOSTER, which is the same value on every call.
Namespace ElleFen
Friend NotInheritable Class DeploymentLoaderPartitionSettings

    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.BANKA_GOSTER).TypeHandle
    End Function

End Class
End Namespace
