' Returns the RuntimeTypeHandle of TorvoRio.STOK_GOSTER, which is the same value on every call.
Namespace ElleFen
Friend NotInheritable Class DriveTreeCommandManager

    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.STOK_GOSTER).TypeHandle
    End Function

End Class
End Namespace
