' Shares one STOK_ISLEMYAP reference, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class ToolboxSettingsPartitionSettings

    Friend Shared nextVersion As TorvoRio.STOK_ISLEMYAP

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
