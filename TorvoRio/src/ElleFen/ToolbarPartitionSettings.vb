' Shares one TorvoRio.AYARLAR reference, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class ToolbarPartitionSettings

    Friend Shared nextVersion As TorvoRio.AYARLAR

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
