' Returns the RuntimeTypeHandle of TorvoRio.CEK_SENET_IADE, which is the same value on every call.
Namespace ElleFen
Friend NotInheritable Class FunctionSitePartitionSettings

    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.CEK_SENET_IADE).TypeHandle
    End Function

End Class
End Namespace
