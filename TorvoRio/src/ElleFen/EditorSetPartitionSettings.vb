' Returns the RuntimeTypeHandle of TorvoRio.CARI_DETAYLI_ARA, which is the same value on every
' call.
Namespace ElleFen
Friend NotInheritable Class EditorSetPartitionSettings

    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.CARI_DETAYLI_ARA).TypeHandle
    End Function

End Class
End Namespace
