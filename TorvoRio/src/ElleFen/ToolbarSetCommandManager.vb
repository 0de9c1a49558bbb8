' Shares one TorvoRio.CARI_SEC reference, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class ToolbarSetCommandManager

    Friend Shared nextVersion As TorvoRio.CARI_SEC

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
