' Returns the RuntimeTypeHandle of TorvoRio.CARI_HAREKET_EKLE, which is the same value on every
' call.
Namespace ElleFen
Friend NotInheritable Class ComponentTokenPartitionSettings

    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.CARI_HAREKET_EKLE).TypeHandle
    End Function

End Class
End Namespace
