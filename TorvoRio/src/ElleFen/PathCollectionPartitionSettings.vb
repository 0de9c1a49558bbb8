' Shares one CEK_SENET_ANA reference, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class PathCollectionPartitionSettings

    Friend Shared nextVersion As TorvoRio.CEK_SENET_ANA

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
