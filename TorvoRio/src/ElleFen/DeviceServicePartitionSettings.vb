' Returns the RuntimeTypeHandle of TorvoRio.GIDER_DETAYLI_ARA, which is the same value on every
' call.
Namespace ElleFen
Friend NotInheritable Class DeviceServicePartitionSettings

    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.GIDER_DETAYLI_ARA).TypeHandle
    End Function

End Class
End Namespace
