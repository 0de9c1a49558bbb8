' Returns the RuntimeTypeHandle of TorvoRio.GIDER_HAREKET_DETAYLI_ARA, which is the same value on
' every call.
Namespace ElleFen
Friend NotInheritable Class DeploymentPartitionSettings

    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.GIDER_HAREKET_DETAYLI_ARA).TypeHandle
    End Function

End Class
End Namespace
