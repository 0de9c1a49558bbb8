' Returns the RuntimeTypeHandle of TorvoRio.CEKSENET_ISLEM_RAPOR, which is the same value on every
' call.
Namespace ElleFen
Friend NotInheritable Class BookmarkAttributePartitionSettings

    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.CEKSENET_ISLEM_RAPOR).TypeHandle
    End Function

End Class
End Namespace
