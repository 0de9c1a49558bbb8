' Shares one BARKOD_YAZDIR reference, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class TextFileFactoryPartitionSettings

    Friend Shared nextVersion As TorvoRio.BARKOD_YAZDIR

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
