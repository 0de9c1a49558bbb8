' Returns the RuntimeTypeHandle of TorvoRio.RAPOR_CARI_HAREKETLER, which is the same value on
' every call.
Namespace ElleFen
Friend NotInheritable Class FormListPartitionSettings

    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.RAPOR_CARI_HAREKETLER).TypeHandle
    End Function

End Class
End Namespace
