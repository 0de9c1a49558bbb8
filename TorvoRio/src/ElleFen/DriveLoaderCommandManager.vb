' Returns the RuntimeTypeHandle of TorvoRio.CEK_SENET_ANA, which is the same value on every call.
Namespace ElleFen
Friend NotInheritable Class DriveLoaderCommandManager

    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.CEK_SENET_ANA).TypeHandle
    End Function

End Class
End Namespace
