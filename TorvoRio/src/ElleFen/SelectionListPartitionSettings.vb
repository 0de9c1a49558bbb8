' Shares one BANKA_GOSTER reference, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class SelectionListPartitionSettings

    Friend Shared nextVersion As TorvoRio.BANKA_GOSTER

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
