' Returns the RuntimeTypeHandle of TorvoRio.LISANSLAMA, which is the same value on every call.
Namespace ElleFen
Friend NotInheritable Class DeviceStreamCommandManager

    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.LISANSLAMA).TypeHandle
    End Function

End Class
End Namespace
