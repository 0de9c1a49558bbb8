' Returns the RuntimeTypeHandle of TorvoRio.FORM_MESAJ, which is the same value on every call.
Namespace ElleFen
Friend NotInheritable Class DeploymentStreamPartitionSettings

    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.FORM_MESAJ).TypeHandle
    End Function

End Class
End Namespace
