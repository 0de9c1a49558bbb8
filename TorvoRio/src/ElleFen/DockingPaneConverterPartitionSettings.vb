' Returns the RuntimeTypeHandle of TorvoRio.RAPOR_CARI_BAKIYELER, which is the same value on every
' call.
Namespace ElleFen
Friend NotInheritable Class DockingPaneConverterPartitionSettings

    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.RAPOR_CARI_BAKIYELER).TypeHandle
    End Function

End Class
End Namespace
