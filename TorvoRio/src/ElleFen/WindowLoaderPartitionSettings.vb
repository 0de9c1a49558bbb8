' Shares one KULLANICI_HESAPLARI reference, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class WindowLoaderPartitionSettings

    Friend Shared nextVersion As TorvoRio.KULLANICI_HESAPLARI

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
