' Shares one KASA_KARTLARI reference, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class PartitionQueueCommandManager

    Friend Shared nextVersion As TorvoRio.KASA_KARTLARI

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
