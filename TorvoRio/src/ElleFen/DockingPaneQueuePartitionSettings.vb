' Shared TorvoRio.CARI_GOSTER field, Nothing until assigned; the private method body is empty.
Namespace ElleFen
Friend NotInheritable Class DockingPaneQueuePartitionSettings
    Friend Shared nextVersion As TorvoRio.CARI_GOSTER

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
