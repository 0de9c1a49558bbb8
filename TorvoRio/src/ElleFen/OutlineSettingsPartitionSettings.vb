' Shares one CARI_HAREKET_EKLE reference, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class OutlineSettingsPartitionSettings

    Friend Shared nextVersion As TorvoRio.CARI_HAREKET_EKLE

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
