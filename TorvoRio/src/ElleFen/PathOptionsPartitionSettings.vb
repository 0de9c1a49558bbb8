' Shares one FATURA_HAREKET reference, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class PathOptionsPartitionSettings

    Friend Shared nextVersion As TorvoRio.FATURA_HAREKET

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
