' Shares one STOK_TANIMLAR reference, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class WindowHelperPartitionSettings

    Friend Shared nextVersion As TorvoRio.STOK_TANIMLAR

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
